' Registers employees' working hours in the PLAN table of an Access database through DAO, after
' checking the employee code against DIPENDENTI. Saving runs an entry step and then an exit step.
' Each step either opens a new day record stamped with a yymmddhhmm time, or closes the day's
' latest open record and stores the minutes between the two stamps. The steps share the form's
' controls and G_azi, which is set when the form loads; emptying editCODE is how a refused write
' stops the exit step. Two buttons import employee names from a text file and export each
' four-character folder's PLAN table as fixed-width text.
Partial Public Class regpre

    Private G_plid As String
    Public retCode As Long
    Public hContext As Long
    Public hCard As Long
    Public Protocol As Long
    Public connActive As Boolean
    Public autoDet As Boolean
    Public validATS As Boolean

    ''' <summary>
    ''' Both buffers hold 263 bytes (indices 0 to 262). regpre_Load zeroes every element and sets
    ''' connActive and validATS to False when the form opens.
    ''' </summary>
    Public SendBuff(262) As Byte
    Public RecvBuff(262) As Byte
    Public SendLen, RecvLen, nBytesRet, reqType, Aprotocol As Integer
    Public dwProtocol, cbPciLength As Integer
    Public dwState, dwActProtocol As Long
    Public pioSendRequest As SCARD_IO_REQUEST
    Public pioRecvRequest As SCARD_IO_REQUEST

    Private G_lettore As String

    Public AZI_Codice As String
    Public AZI_user As String
    Private Sub editCODE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODE.Enter
        editCODE.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' F3 opens the employee picker modally, then builds the badge code from D_codcli. The number
    ''' is left-padded with zeros to four digits and prefixed with G_azi.
    ''' </summary>
    Private Sub editCODE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCODE.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim a1 As String
            Dim dlg_dipe As New Dia_dipe
            dlg_dipe.AZI_codice = G_azi
            dlg_dipe.AZI_user = Me.AZI_user
            dlg_dipe.ShowDialog()
            editCODE.Text = D_codcli
            ' Worked example: D_codcli 27 gives Str " 27", trimmed to "27", so a1 is "000027". Mid
            ' from position Len-3 = 3 keeps the last four characters, "0027". A longer number
            ' keeps only its last four digits.
            a1 = "0000" + Trim(Str(D_codcli))
            a1 = G_azi + Mid(a1, Len(a1) - 3, 4)
            editCODE.Text = a1
            lbl_nome.Text = D_ragsoc
            lbl_azi.Text = G_azi
        End If

    End Sub
    ''' <summary>
    ''' Leaving the code box restores its colour and writes today's date into the second panel of
    ''' the status bar.
    ''' </summary>
    Private Sub editCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODE.Leave
        editCODE.BackColor = Color.White
        Me.stb00.Panels(1).Text = DateTime.Now.Date
    End Sub

    Private Sub editCODE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODE.TextChanged
    End Sub

    ''' <summary>
    ''' G_azi is taken from AZI_Codice before assegnadir is called. The F3 pickers and both
    ''' registration steps read G_azi later.
    ''' </summary>
    Private Sub regpre_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = Me.AZI_Codice
        assegnadir()
        Dim J As Long
        For J = 0 To 262
            RecvBuff(J) = 0
            SendBuff(J) = 0
        Next

        connActive = False
        validATS = False


        ' This default entry time is restored after each save and after a refused write.
        edit_ORAIN.Text = "06:00"


    End Sub

    ''' <summary>
    ''' Registers the entry time from dt1 and edit_ORAIN for the employee in editCODE. It looks up
    ''' the name, then either opens a PLAN record for that day or closes the day's latest open one.
    ''' leggi_out repeats the same steps with dt2 and edit_ORAOUT, so a change here usually belongs
    ''' there too.
    ''' </summary>
    Private Sub leggi_dip()
        Dim cod As String
        Dim userDt1 As String
        Dim userD12 As Date

        cod = Trim(editCODE.Text)
        ' An all-zero code leaves everything untouched, including editCODE. btn_salva therefore
        ' still calls leggi_out, which exits the same way.
        If cod = "00000000" Then
            Exit Sub
        End If

        ' Shows part of the raw code until the lookup below replaces it with the name or an error
        ' text.
        lbl_nome.Text = Mid(cod, 8, 4)
        ' Codes longer than 12 characters lose their first character and are cut to the next 12,
        ' so the employee number stays at positions 5 to 8.
        If Len(cod) > 12 Then
            cod = Mid(cod, 2, 12)
        End If

        lbl_azi.Text = G_azi
        ' Characters 5 to 8 are the employee number. For the code "00010027" this is "0027", which
        ' CInt turns into 27 for the DI_COD match.
        Dim fl_cod As String = Mid(cod, 5, 4)

        cod = Percorso & "\" + lbl_azi.Text & "\geadb.mdb"
        Dim ggA1 As DAO.Database

        Try
            ' If the database cannot be opened, the method ends with a message and writes nothing.
            ggA1 = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
        Catch ex As Exception
            MsgBox("Codice errato")
            Exit Sub
        End Try

        Dim rs1 As DAO.Recordset
        Try
            ' If CInt cannot read the number part, it raises here and is reported with the same
            ' message as a failed open.
            rs1 = ggA1.OpenRecordset("SELECT ALL * FROM DIPENDENTI WHERE DI_COD =" + CStr(CInt(fl_cod)))
        Catch ex As Exception
            MsgBox("Codice errato")
            ggA1.Close()
            Exit Sub
        End Try
        ' An empty result means the employee does not exist, and the message replaces the name.
        ' editCODE is kept, so btn_salva also runs leggi_out, which shows the same text.
        If rs1.NoMatch Or rs1.EOF Then
            lbl_nome.Text = "Codice inesistente"
            rs1.Close()
            ggA1.Close()
            Exit Sub
        Else
            lbl_nome.Text = rs1.Fields("DI_NOME").Value
        End If
        rs1.Close()

        userD12 = CDate(dt1.Text)
        ' Rearranges a dd/mm/yyyy date into yymmdd: "05/03/2024" becomes "24"+"03"+"05" =
        ' "240305". The PL_ID and PL_BOOK values below depend on this fixed layout.
        userDt1 = Mid(dt1.Text, 9, 2) & Mid(dt1.Text, 4, 2) & Mid(dt1.Text, 1, 2)
        ' fl_book is the time as hhmm, taken from positions 1-2 and 4-5 of an "hh:mm" text:
        ' "06:00" gives "0600".
        cod = Mid(edit_ORAIN.Text, 1, 2)
        Dim fl_book As String = cod
        cod = Mid(edit_ORAIN.Text, 4, 2)
        fl_book = fl_book & cod

        Dim p_pl As String
        ' p_pl is the employee number plus the day, for example "0027240305". Each PLAN record of
        ' that day has a PL_ID made of p_pl followed by its hhmm.
        p_pl = fl_cod & userDt1
        Try
            ' The text range from p_pl to p_pl & "99" holds every hhmm suffix of that day; for
            ' example "00272403050600" sorts between the two bounds. Ordering by PL_ID therefore
            ' sorts the day's records by time. Quotes are doubled to keep the SQL literal intact.
            rs1 = ggA1.OpenRecordset("SELECT ALL * FROM PLAN WHERE (PL_ID >='" + Replace(p_pl, "'", "''") + "' AND PL_ID <='" + Replace(Trim(p_pl), "'", "''") + "99') ORDER BY PL_ID")
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        If rs1.NoMatch Or rs1.EOF Then

            rs1.AddNew()
            rs1.Fields("PL_ID").Value = p_pl & fl_book
            ' The checks run in a fixed order and each one overwrites the previous, so with
            ' several boxes ticked the later one wins, S last. With no box ticked PL_ID1 is not
            ' set.
            If fl_CAS.Checked Then rs1.Fields("PL_ID1").Value = "C"
            If fl_FER.Checked Then rs1.Fields("PL_ID1").Value = "F"
            If fl_MAL.Checked Then rs1.Fields("PL_ID1").Value = "M"
            If fl_ORD.Checked Then rs1.Fields("PL_ID1").Value = "O"
            If fl_PER.Checked Then rs1.Fields("PL_ID1").Value = "P"
            If fl_SCI.Checked Then rs1.Fields("PL_ID1").Value = "S"

            ' PL_BOOK1 is the yymmddhhmm stamp of the entry. PL_ID2 "0" marks the record as open,
            ' which the other branch tests for.
            rs1.Fields("PL_BOOK1").Value = userDt1 & fl_book
            rs1.Fields("PL_STATO1").Value = "E"
            rs1.Fields("PL_BOOK2").Value = ""
            rs1.Fields("PL_STATO2").Value = ""
            rs1.Fields("PL_ID2").Value = "0"

            ' The site text is stored only here, when the day has no record yet.
            If Trim(editCOMMESSA.Text) <> "" Then
                rs1.Fields("PL_LUOGO").Value = editCOMMESSA.Text
            End If
            rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        Else

            Dim userD21 As Date
            Dim userD22 As Date

            ' The last record in PL_ID order is the latest time of the day, and only that record
            ' is considered for closing.
            rs1.MoveLast()
            ' PL_ID2 "0" means the record has no exit yet, so this time closes it. Otherwise a new
            ' open record is started.
            If Trim(CStr(rs1.Fields("PL_ID2").Value)) = "0" Then

                rs1.Edit()
                rs1.Fields("PL_BOOK2").Value = userDt1 & fl_book
                rs1.Fields("PL_STATO2").Value = "U"
                ' A few lines down, this "1" is overwritten by the minute count.
                rs1.Fields("PL_ID2").Value = "1"

                cod = Trim(rs1.Fields("PL_BOOK1").Value)
                Dim iaa As Integer
                Dim iga As Integer
                Dim imm As Integer
                Dim iora As Integer
                Dim imin As Integer

                ' Both stamps are split as yy mm dd hh mm and built into dates the same way, with
                ' the two-digit year used as is. Only their difference is kept.
                iaa = CInt(Mid(cod, 1, 2))
                imm = CInt(Mid(cod, 3, 2))
                iga = CInt(Mid(cod, 5, 2))
                iora = CInt(Mid(cod, 7, 2))
                imin = CInt(Mid(cod, 9, 2))

                userD21 = New Date(iaa, imm, iga, iora, imin, 0)

                cod = Trim(userDt1 & fl_book)
                iaa = CInt(Mid(cod, 1, 2))
                imm = CInt(Mid(cod, 3, 2))
                iga = CInt(Mid(cod, 5, 2))
                iora = CInt(Mid(cod, 7, 2))
                imin = CInt(Mid(cod, 9, 2))
                userD22 = New Date(iaa, imm, iga, iora, imin, 0)

                ' Worked example: PL_BOOK1 "2403050600" and the new stamp "2403051430" give 510
                ' minutes. Str adds a leading space to positive numbers, which Trim removes, so
                ' PL_ID2 becomes "510". A time earlier than the entry gives a negative count.
                rs1.Fields("PL_ID2").Value = Trim(Str(DateDiff(DateInterval.Minute, userD21, userD22)))

                Try
                    ' A failed write is treated as an entry already made. The form is reset and
                    ' editCODE is emptied, which tells btn_salva to stop.
                    rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
                Catch ex As Exception
                    editCODE.Text = ""
                    lbl_azi.Text = ""
                    lbl_nome.Text = "Registrazione già effettuta"
                    edit_ORAIN.Text = "06:00"

                End Try

            Else

                ' The day's last record is already closed, so a new open record is added with the
                ' same fields as the first branch but without the site text.
                rs1.AddNew()
                rs1.Fields("PL_ID").Value = p_pl & fl_book
                If fl_CAS.Checked Then rs1.Fields("PL_ID1").Value = "C"
                If fl_FER.Checked Then rs1.Fields("PL_ID1").Value = "F"
                If fl_MAL.Checked Then rs1.Fields("PL_ID1").Value = "M"
                If fl_ORD.Checked Then rs1.Fields("PL_ID1").Value = "O"
                If fl_PER.Checked Then rs1.Fields("PL_ID1").Value = "P"
                If fl_SCI.Checked Then rs1.Fields("PL_ID1").Value = "S"

                rs1.Fields("PL_BOOK1").Value = userDt1 & fl_book
                rs1.Fields("PL_STATO1").Value = "E"
                rs1.Fields("PL_BOOK2").Value = ""
                rs1.Fields("PL_STATO2").Value = ""
                rs1.Fields("PL_ID2").Value = "0"

                Try
                    rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
                Catch ex As Exception
                    editCODE.Text = ""
                    lbl_azi.Text = ""
                    lbl_nome.Text = "Registrazione già effettuta"
                    edit_ORAIN.Text = "06:00"

                End Try

            End If
        End If
        rs1.Close()

        ggA1.Close()
        editCODE.Focus()
    End Sub
    ''' <summary>
    ''' Same steps as leggi_dip, using the exit date dt2 and edit_ORAOUT. If dt2 is the same day and
    ''' no later record exists, it finds the record leggi_dip just opened as the day's last open one
    ''' and closes it with the exit time.
    ''' </summary>
    Private Sub leggi_out()
        Dim cod As String
        Dim userDt1 As String
        Dim userD12 As Date
        cod = Trim(editCODE.Text)
        If cod = "00000000" Then
            Exit Sub
        End If
        lbl_nome.Text = Mid(cod, 8, 4)
        If Len(cod) > 12 Then
            cod = Mid(cod, 2, 12)
        End If
        lbl_azi.Text = G_azi


        Dim fl_cod As String = Mid(cod, 5, 4)

        cod = Percorso & "\" + lbl_azi.Text & "\geadb.mdb"


        Dim ggA1 As DAO.Database
        Try
            ggA1 = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
        Catch ex As Exception
            MsgBox("Codice errato")
            Exit Sub
        End Try
        Dim rs1 As DAO.Recordset
        Try
            rs1 = ggA1.OpenRecordset("SELECT ALL * FROM DIPENDENTI WHERE DI_COD =" + CStr(CInt(fl_cod)))
        Catch ex As Exception
            MsgBox("Codice errato")
            ggA1.Close()
            Exit Sub
        End Try
        If rs1.NoMatch Or rs1.EOF Then
            lbl_nome.Text = "Codice inesistente"
            rs1.Close()
            ggA1.Close()
            Exit Sub
        Else
            lbl_nome.Text = rs1.Fields("DI_NOME").Value
        End If
        rs1.Close()

        userD12 = CDate(dt2.Text)
        ' The exit stamp uses the same yymmdd and hhmm layout as the entry, so the two compare and
        ' subtract correctly.
        userDt1 = Mid(dt2.Text, 9, 2) & Mid(dt2.Text, 4, 2) & Mid(dt2.Text, 1, 2)
        cod = Mid(edit_ORAOUT.Text, 1, 2)
        Dim fl_book As String = cod
        cod = Mid(edit_ORAOUT.Text, 4, 2)
        fl_book = fl_book & cod

        Dim p_pl As String
        p_pl = fl_cod & userDt1
        Try
            rs1 = ggA1.OpenRecordset("SELECT ALL * FROM PLAN WHERE (PL_ID >='" + Replace(p_pl, "'", "''") + "' AND PL_ID <='" + Replace(Trim(p_pl), "'", "''") + "99') ORDER BY PL_ID")
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        If rs1.NoMatch Or rs1.EOF Then

            rs1.AddNew()
            rs1.Fields("PL_ID").Value = p_pl & fl_book
            If fl_CAS.Checked Then rs1.Fields("PL_ID1").Value = "C"
            If fl_FER.Checked Then rs1.Fields("PL_ID1").Value = "F"
            If fl_MAL.Checked Then rs1.Fields("PL_ID1").Value = "M"
            If fl_ORD.Checked Then rs1.Fields("PL_ID1").Value = "O"
            If fl_PER.Checked Then rs1.Fields("PL_ID1").Value = "P"
            If fl_SCI.Checked Then rs1.Fields("PL_ID1").Value = "S"

            rs1.Fields("PL_BOOK1").Value = userDt1 & fl_book
            rs1.Fields("PL_STATO1").Value = "E"
            rs1.Fields("PL_BOOK2").Value = ""
            rs1.Fields("PL_STATO2").Value = ""
            rs1.Fields("PL_ID2").Value = "0"

            If Trim(editCOMMESSA.Text) <> "" Then
                rs1.Fields("PL_LUOGO").Value = editCOMMESSA.Text
            End If
            ' Unlike leggi_dip, this branch empties editCODE before writing, when the exit day has
            ' no record yet.
            editCODE.Text = ""
            rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

        Else

            Dim userD21 As Date
            Dim userD22 As Date

            rs1.MoveLast()

            ' Example: entry 08:15 and exit 12:00 on the same day leave one record with PL_BOOK2
            ' ending "1200" and PL_ID2 "225".
            If Trim(CStr(rs1.Fields("PL_ID2").Value)) = "0" Then

                rs1.Edit()
                rs1.Fields("PL_BOOK2").Value = userDt1 & fl_book
                rs1.Fields("PL_STATO2").Value = "U"
                rs1.Fields("PL_ID2").Value = "1"

                cod = Trim(rs1.Fields("PL_BOOK1").Value)
                Dim iaa As Integer
                Dim iga As Integer
                Dim imm As Integer
                Dim iora As Integer
                Dim imin As Integer

                iaa = CInt(Mid(cod, 1, 2))
                imm = CInt(Mid(cod, 3, 2))
                iga = CInt(Mid(cod, 5, 2))
                iora = CInt(Mid(cod, 7, 2))
                imin = CInt(Mid(cod, 9, 2))

                userD21 = New Date(iaa, imm, iga, iora, imin, 0)

                cod = Trim(userDt1 & fl_book)
                iaa = CInt(Mid(cod, 1, 2))
                imm = CInt(Mid(cod, 3, 2))
                iga = CInt(Mid(cod, 5, 2))
                iora = CInt(Mid(cod, 7, 2))
                imin = CInt(Mid(cod, 9, 2))
                userD22 = New Date(iaa, imm, iga, iora, imin, 0)

                rs1.Fields("PL_ID2").Value = Trim(Str(DateDiff(DateInterval.Minute, userD21, userD22)))

                Try
                    ' A refused write resets edit_ORAOUT here, not edit_ORAIN.
                    rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
                Catch ex As Exception
                    editCODE.Text = ""
                    lbl_azi.Text = ""
                    lbl_nome.Text = "Registrazione già effettuta"
                    edit_ORAOUT.Text = "06:00"

                End Try

            Else

                rs1.AddNew()
                rs1.Fields("PL_ID").Value = p_pl & fl_book
                If fl_CAS.Checked Then rs1.Fields("PL_ID1").Value = "C"
                If fl_FER.Checked Then rs1.Fields("PL_ID1").Value = "F"
                If fl_MAL.Checked Then rs1.Fields("PL_ID1").Value = "M"
                If fl_ORD.Checked Then rs1.Fields("PL_ID1").Value = "O"
                If fl_PER.Checked Then rs1.Fields("PL_ID1").Value = "P"
                If fl_SCI.Checked Then rs1.Fields("PL_ID1").Value = "S"

                rs1.Fields("PL_BOOK1").Value = userDt1 & fl_book
                rs1.Fields("PL_STATO1").Value = "E"
                rs1.Fields("PL_BOOK2").Value = ""
                rs1.Fields("PL_STATO2").Value = ""
                rs1.Fields("PL_ID2").Value = "0"

                Try
                    rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
                Catch ex As Exception
                    editCODE.Text = ""
                    lbl_azi.Text = ""
                    lbl_nome.Text = "Registrazione già effettuta"
                    edit_ORAOUT.Text = "06:00"

                End Try

            End If


        End If
        rs1.Close()
        ggA1.Close()
        editCODE.Focus()

    End Sub

    ''' <summary>
    ''' Imports employee names from a text file into the DIPENDENTI table of the folder named after
    ''' the file. Each line's number is matched on the primary key, and the name is added or
    ''' updated.
    ''' </summary>
    Private Sub btn_importa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_importa.Click
        Try
            Apri.Filter = "(*.txt)|*.txt"

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        If Apri.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Dim fileI As String = Apri.FileName
        Dim p1 As String = Apri.SafeFileName
        Dim indice As String
        Dim idip As Integer

        Dim ggA1 As DAO.Database
        Dim rs1 As DAO.Recordset


        ' The file name without its last four characters (".txt") selects the folder: "0001.txt"
        ' opens c:\brinebex.net\arc\0001\GEADB.MDB.
        indice = Mid(p1, 1, Len(p1) - 4)
        Try
            ggA1 = UpgradeSupport.DAODBEngine_definst.OpenDatabase("c:\brinebex.net\arc\" + indice + "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            Exit Sub
        End Try

        Try
            ' Opening by table name gives a table-type recordset, which Index and Seek below
            ' require.
            rs1 = ggA1.OpenRecordset("DIPENDENTI")
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            ggA1.Close()
            Exit Sub
        End Try

        Try
            rs1.Index = "PrimaryKey"
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try
        Dim rline As String
        ' File number 1 stays open for reading until the Finally block closes it.
        FileOpen(1, fileI, OpenMode.Input)
        rline = ""
        Try

        ' The test sits at the bottom, so the body runs once even for an empty file. The failed
        ' read is reported, then the empty line fails CInt and is skipped.
        Do
            Try
                rline = LineInput(1)
            Catch ex As Exception
                MsgBox(">>> " & Err.Description)
            End Try
            Try
                ' A line whose positions 5 to 8 are not a number is reported and skipped. Continue
                ' Do still goes through the end-of-file test.
                idip = CInt(Mid(rline, 5, 4))
            Catch ex As Exception
                MsgBox(">>> " & Err.Description)
                Continue Do
            End Try

            Dim nome As String

            ' The name is the 40 characters after the number (characters 9 to 48), trimmed, as the
            ' list export of dipendenti writes them.
            nome = Trim(Mid(rline, 9, 40))
            ' Seek looks up idip on PrimaryKey. A miss adds the employee; a hit replaces only the
            ' name.
            rs1.Seek("=", idip)
            If rs1.NoMatch Or rs1.EOF Then
                rs1.AddNew()
                rs1.Fields("DI_COD").Value = idip
                rs1.Fields("DI_NOME").Value = nome
                rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
            Else
                rs1.Edit()
                rs1.Fields("DI_NOME").Value = nome
                rs1.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
            End If
        Loop While EOF(1) = False
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        Finally
            FileClose(1)
            rs1.Close()
            ggA1.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Writes one fixed-width text file per folder under C:\BRINEBEX.NET\ARC\, named after the
    ''' folder and placed in the chosen directory, with one line per PLAN record. Folders whose
    ''' database or PLAN table cannot be opened are skipped without a message.
    ''' </summary>
    Private Sub btn_esporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_esporta.Click
        Dim cartella As String
        Folder.Description = "Salva in"
        If Folder.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        cartella = Folder.SelectedPath

        Dim di As IO.DirectoryInfo

        Dim fileEntries As String() = System.IO.Directory.GetDirectories("C:\BRINEBEX.NET\ARC\")

        Dim ggA1 As DAO.Database
        Dim rs1 As DAO.Recordset
        Dim P1 As Boolean
        Dim righe As String

        For Each subdirectory As String In fileEntries
            di = New System.IO.DirectoryInfo(subdirectory)

            ' Only folder names of exactly four characters are exported; all others are passed
            ' over.
            If Len(di.Name) = 4 Then
                P1 = True
                Try
                    ggA1 = UpgradeSupport.DAODBEngine_definst.OpenDatabase("c:\brinebex.net\arc\" + di.Name + "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
                Catch ex As Exception
                    P1 = False
                End Try
                If P1 Then
                    P1 = True
                    Try
                        rs1 = ggA1.OpenRecordset("PLAN")
                    Catch ex As Exception
                        P1 = False
                    End Try
                    If P1 Then
                        ' An empty PLAN table produces no file.
                        If Not (rs1.NoMatch Or rs1.EOF) Then
                            rs1.MoveFirst()

                            ' OpenMode.Output replaces any existing file of the same name, and
                            ' file number 1 is reused for each folder.
                            FileOpen(1, IO.Path.Combine(cartella, di.Name + ".txt"), OpenMode.Output)
                            Do While Not (rs1.NoMatch Or rs1.EOF)

                                ' The columns are PL_ID padded to 25, PL_ID1 to 7, PL_BOOK1 to 10,
                                ' PL_STATO1 unpadded, PL_ID2 to 7, PL_BOOK2 to 10, then PL_STATO2.
                                ' The padding is computed from the untrimmed length.
                                righe = Trim(rs1.Fields("PL_ID").Value) & Space(25 - Len(rs1.Fields("PL_ID").Value))
                                Try
                                    ' A null field, or a value longer than its width, makes Trim
                                    ' or Space raise. The catch then writes blanks of the full
                                    ' width, or one blank for the state columns.
                                    righe = righe & Trim(rs1.Fields("PL_ID1").Value) & Space(7 - Len(rs1.Fields("PL_ID1").Value))
                                Catch ex As Exception
                                    righe = righe & Space(7)
                                End Try
                                Try
                                    righe = righe & Trim(rs1.Fields("PL_BOOK1").Value) & Space(10 - Len(rs1.Fields("PL_BOOK1").Value))
                                Catch ex As Exception
                                    righe = righe & Space(10)
                                End Try
                                Try
                                    righe = righe & Trim(rs1.Fields("PL_STATO1").Value)
                                Catch ex As Exception
                                    righe = righe & " "
                                End Try
                                Try
                                    righe = righe & Trim(rs1.Fields("PL_ID2").Value) & Space(7 - Len(rs1.Fields("PL_ID2").Value))
                                Catch ex As Exception
                                    righe = righe & Space(7)
                                End Try

                                Try
                                    righe = righe & Trim(rs1.Fields("PL_BOOK2").Value) & Space(10 - Len(rs1.Fields("PL_BOOK2").Value))
                                Catch ex As Exception
                                    righe = righe & Space(10)
                                End Try
                                Try
                                    righe = righe & rs1.Fields("PL_STATO2").Value
                                Catch ex As Exception
                                    righe = righe & " "
                                End Try

                                PrintLine(1, righe)
                                rs1.MoveNext()
                            Loop
                            FileClose(1)
                            Try
                                rs1.Close()
                            Catch ex As Exception
                                MsgBox(">>> " & Err.Description)
                            End Try
                            Try
                                ggA1.Close()
                            Catch ex As Exception
                                MsgBox(">>> " & Err.Description)
                            End Try
                        Else
                            rs1.Close()
                            ggA1.Close()
                        End If
                    Else
                        Try
                            ggA1.Close()
                        Catch ex As Exception
                            MsgBox(">>> " & Err.Description)
                        End Try
                    End If

                End If
            End If
        Next subdirectory
        MsgBox("Terminato")
    End Sub

    Private Sub editCOMMESSA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCOMMESSA.Enter
        editCOMMESSA.BackColor = Color.Yellow
    End Sub
    ''' <summary>
    ''' F3 opens the site picker with P_codcli reset to 0, then copies the chosen code into editLOID
    ''' and its name into editCOMMESSA. leggi_dip and leggi_out store that name as PL_LUOGO when
    ''' they create a day's first record.
    ''' </summary>
    Private Sub editCOMMESSA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCOMMESSA.KeyDown
        If e.KeyCode = Keys.F3 Then
            Dim dlg_cantieri As New Utility.Dia_cantieri
            dlg_cantieri.P_codcli = 0
            dlg_cantieri.AZI_Codice = G_azi
            dlg_cantieri.AZI_User = Me.AZI_user
            dlg_cantieri.ShowDialog()
            editLOID.Text = dlg_cantieri.P_codcli
            editCOMMESSA.Text = dlg_cantieri.P_ragsoc
        End If
    End Sub

    Private Sub editCOMMESSA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCOMMESSA.Leave
        editCOMMESSA.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCOMMESSA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editCOMMESSA.TextChanged

    End Sub

    ''' <summary>
    ''' Runs the entry step and then the exit step in that order, so the exit can close the record
    ''' the entry just opened.
    ''' </summary>
    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        leggi_dip()
        ' An entry already saved empties the code and leaves its message shown.
        If Me.editCODE.Text = "" Then Exit Sub
        ' After leggi_out the form is cleared for the next employee; edit_ORAOUT and both dates
        ' keep their values.
        leggi_out()
        Me.lbl_azi.Text = ""
        Me.lbl_nome.Text = ""
        Me.edit_ORAIN.Text = "06:00"
        Me.editCODE.Text = ""
        Me.editLOID.Text = ""
        Me.editCOMMESSA.Text = ""
    End Sub

    Private Sub editLOID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editLOID.TextChanged

    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the compiled help file at this form's topic.
        Help.ShowHelp(Parent, "c:\brinebex.net\Help\dipe.chm", "dip_rilevpre.html")
    End Sub

End Class
