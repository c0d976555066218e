''' <summary>
''' Form that backs up, restores and compacts the company database GEADB.MDB in the folder G_dir,
''' each through DAO's CompactDatabase, which writes a compacted copy to a new file. The load
''' handler copies AZI_Codice into the shared G_azi, so the caller must set AZI_Codice and AZI_User
''' before the form loads. Each button handler disables all three buttons, does its file work inside
''' a Try that shows any error in a message box, re-enables the buttons and then appends a row to
''' the LOG table naming the user and the action. Restore only accepts files whose names start with
''' the company code, which is how backup names its copies.
''' </summary>
Public Class backup
    ''' <summary>
    ''' Written into LOG_UTENTE of every log row this form adds.
    ''' </summary>
    Public AZI_User As String
    Public AZI_Codice As String
    ''' <summary>
    ''' Destination folder chosen for the current backup; when empty, the backup goes to
    ''' Percorso\backup instead.
    ''' </summary>
    Dim G_dirback As String
    Private Sub backup_Load(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is shared state read by every handler below and by the log writes, so it is set
        ' before anything else runs.
        G_azi = AZI_Codice
        assegnadir()

        lbl_codazi.Text = G_azi
        lbl_data.Text = FormatDateTime(Date.Today, DateFormat.ShortDate)

    End Sub
    Private Sub btn_backup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_backup.Click
        ' All three buttons stay disabled while a file operation runs, and every exit path below
        ' turns them back on.
        btn_backup.Enabled = False
        btn_ripristina.Enabled = False
        btn_compatta.Enabled = False


        win_dir.Description = "Seleziona cartella di destinazione"

        ' ShowDialog returns a DialogResult, whose OK value equals MsgBoxResult.Ok, so a cancelled
        ' dialog restores the buttons and stops here.
        If win_dir.ShowDialog <> MsgBoxResult.Ok Then
            btn_backup.Enabled = True
            btn_ripristina.Enabled = True
            btn_compatta.Enabled = True
            Exit Sub
        End If

        If Trim(win_dir.SelectedPath.ToString) = "" Then
            G_dirback = ""
            btn_backup.Enabled = True
            btn_ripristina.Enabled = True
            btn_compatta.Enabled = True
            Exit Sub
        Else
            G_dirback = win_dir.SelectedPath.ToString
        End If

        Dim oraGet As Date
        Dim dataGet As Date
        oraGet = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        dataGet = FormatDateTime(Date.Today, DateFormat.ShortDate)
        Dim AZI_C As String = G_azi
        ' Takes characters 7–10, 4–5 and 1–2 of the short-date text, so a dd/mm/yyyy text becomes
        ' yyyymmdd.
        AZI_C = (AZI_C & "_" & Mid(dataGet, 7, 4) & Mid(dataGet, 4, 2) & _
                    Mid(dataGet, 1, 2)) & "_"
        ' Appends the hours and minutes of the hh:mm time text, so company A001 at 14:05 gives
        ' A001_yyyymmdd_1405.
        AZI_C = (AZI_C & (Mid(oraGet, 1, 2) & Mid(oraGet, 4, 2)))


        Dim path_ As String
        Dim path1 As String
        path_ = G_dir & "\GEADB.MDB"

        If Trim(G_dirback) = "" Then
            path1 = Percorso & "\backup\" & Trim(AZI_C) & ".mdb"
        Else
            path1 = IO.Path.Combine(G_dirback, Trim(AZI_C) & ".mdb")
        End If


        Try
            Dim Engine As New DAO.DBEngine

            ' Compacting the live file into the new file is what produces the backup copy. A
            ' failure jumps to the Catch, but the log row below is still written.
            Engine.CompactDatabase(path_, path1, , , ";pwd=YOUR_DB_PASSWORD")

            MessageBox.Show("Backup terminato")

        Catch myerror As Exception
            MessageBox.Show("Errore: " & myerror.Message)
        End Try

        btn_backup.Enabled = True
        btn_ripristina.Enabled = True
        btn_compatta.Enabled = True

        ' The log is written outside the Try, so a row is added whether or not the operation
        ' succeeded.
        Dim par As DAO.Database
        par = UpgradeSupport.DAODBEngine_definst.OpenDatabase(Percorso & "\" & G_azi & "\GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")

        Dim rs As DAO.Recordset

        rs = par.OpenRecordset("LOG")
        rs.AddNew()
        rs.Fields("LOG_UTENTE").Value = AZI_User
        rs.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        rs.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        rs.Fields("LOG_DES").Value = "Backup: " & AZI_C
        rs.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        rs.Close()

        par.Close()
    End Sub
    Private Sub btn_ripristina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ripristina.Click


        win_open.InitialDirectory = Percorso & "\backup"
        win_open.ShowDialog()

        Dim nome As String
        ' Backup names start with the company code, so the first four characters of the chosen
        ' file name must equal G_azi.
        nome = Mid(win_open.SafeFileName, 1, 4)

        If Trim(nome) <> Trim(G_azi) Then
            MsgBox("File selezionato errato" & Chr(13) & "deve iniziare con: " & Trim(G_azi))
            Exit Sub
        End If
        Dim response As MsgBoxResult
        response = MsgBox("File da rispristinare:" & win_open.SafeFileName, MsgBoxStyle.YesNo)
        If response <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        btn_backup.Enabled = False
        btn_ripristina.Enabled = False
        btn_compatta.Enabled = False

        Dim path_ As String
        Dim path1 As String
        path_ = Me.win_open.FileName.ToString
        path1 = G_dir & "\GEADB.MDB"


        Try

            ' CompactDatabase will not write over an existing file, so the backup is first
            ' compacted into a temporary file and the live file is replaced only after that.
            Dim pathTmp As String = G_dir & "\GEADB.TMP"
            ' Removes a temporary file left by an interrupted earlier run, because the compaction
            ' below needs a target that does not exist.
            If Dir(pathTmp) <> "" Then Kill(pathTmp)

            Dim Engine As New DAO.DBEngine

            ' Compacting the chosen backup into the temporary file copies it and opens it once. A
            ' damaged backup fails here, before the live file is touched.
            Engine.CompactDatabase(path_, pathTmp, , , ";pwd=YOUR_DB_PASSWORD")

            ' If Kill throws, the Rename is skipped and the live file stays in place. The
            ' temporary copy is then cleared at the start of the next run.
            Kill(G_dir & "\GEADB.MDB")
            Rename(pathTmp, path1)

            MessageBox.Show("Ripristino terminato")

        Catch myerror As Exception
            MessageBox.Show("Errore: " & myerror.Message)
        End Try

        btn_backup.Enabled = True
        btn_ripristina.Enabled = True
        btn_compatta.Enabled = True


        Dim par As DAO.Database
        par = UpgradeSupport.DAODBEngine_definst.OpenDatabase(Percorso & "\" & G_azi & "\GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")

        Dim rs As DAO.Recordset

        rs = par.OpenRecordset("LOG")
        rs.AddNew()
        rs.Fields("LOG_UTENTE").Value = AZI_User
        rs.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        rs.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        rs.Fields("LOG_DES").Value = "Ripristinato db: " & win_open.SafeFileName
        rs.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        rs.Close()

        par.Close()

    End Sub
    Private Sub btn_compatta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_compatta.Click

        btn_backup.Enabled = False
        btn_ripristina.Enabled = False
        btn_compatta.Enabled = False

        Dim path_ As String
        Dim path1 As String

        path_ = G_dir & "\GEADB.MDB"
        path1 = Percorso & "\backup\compatta.mdb"

        Try
            Dim Engine As New DAO.DBEngine
            ' Compacting takes two passes: first into compatta.mdb, then into a new file beside
            ' the original, which replaces it. The temporary file is then removed.
            Dim pathTmp As String = G_dir & "\GEADB.TMP"
            ' The intermediate compatta.mdb is deleted only when the source database exists, since
            ' CompactDatabase will not overwrite it.
            If Dir(path1) <> "" AndAlso Dir(path_) <> "" Then Kill(path1)
            If Dir(pathTmp) <> "" Then Kill(pathTmp)
            Engine.CompactDatabase(path_, path1, , , ";pwd=YOUR_DB_PASSWORD")

            ' The second pass writes beside the original in G_dir, so the final Rename stays
            ' within one folder.
            Engine.CompactDatabase(path1, pathTmp, , , ";pwd=YOUR_DB_PASSWORD")

            Kill(G_dir & "\GEADB.MDB")
            Rename(pathTmp, path_)

            ' Removes the intermediate copy only after the live file has been replaced.
            Kill(path1)

            MessageBox.Show("Database compattato")

        Catch myerror As Exception
            MessageBox.Show("Errore: " & myerror.Message)
        End Try

        btn_backup.Enabled = True
        btn_ripristina.Enabled = True
        btn_compatta.Enabled = True

        Dim par As DAO.Database
        par = UpgradeSupport.DAODBEngine_definst.OpenDatabase(Percorso & "\" & G_azi & "\GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")


        Dim rs As DAO.Recordset

        rs = par.OpenRecordset("LOG")
        rs.AddNew()
        rs.Fields("LOG_UTENTE").Value = AZI_User
        rs.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        rs.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        rs.Fields("LOG_DES").Value = "Compattato database"
        rs.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        rs.Close()

        par.Close()
    End Sub
    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub lbl_codazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_codazi.Click

    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click

        ' Opens the help file at the page for this form.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\dipe.chm", "Backup.html")

    End Sub
End Class
