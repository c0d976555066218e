Option Strict Off
Option Explicit On
''' <summary>
''' Form that gates access to the program. On Load it verifies the key and the licence, then fills
''' the company list. Choosing a company loads its user names. Command1, or Enter in the password
''' box, checks the entered credentials against UTENTI in that company's GEADB.MDB, then hides this
''' form and shows DIPE.
''' </summary>
Friend Class init_brinebex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives the string returned by leggiver in controllacopia.
    ''' </summary>
    Dim P_productID As String

    ''' <summary>
    ''' Looks the company up by name, then scans its UTENTI rows for a trimmed name and password
    ''' match. On the first match it sets UT_ATTIVO to True, stores the typed name in AZI_User and
    ''' switches to DIPE. If no row matches, the message at the end is shown.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Armadio As DAO.Database
        Dim headers As DAO.Recordset
        Dim qdAzienda As DAO.QueryDef
        Dim Indice As Integer
        Dim Attivo As Boolean


        assegnadir()
        Armadio = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")

        ' The company name goes in as a query parameter, so quotes in it are read as text and not
        ' as SQL. An empty recordset means no company has exactly that AZRAG.
        qdAzienda = Armadio.CreateQueryDef("", "PARAMETERS pRag Text(255); SELECT ALL * FROM AZIENDE WHERE AZRAG=pRag")
        qdAzienda.Parameters("pRag").Value = sceltazienda.Text
        headers = qdAzienda.OpenRecordset()
        If headers.NoMatch Or headers.EOF Then
            MsgBox("Azienda inesistente")
            headers.Close()
            Armadio.Close()
            Exit Sub
        End If
        ' assegnadir runs again once G_azi holds the matched code, before G_dir is used to open
        ' that company's password-protected user database.
        G_azi = headers.Fields("AZCOD").Value
        assegnadir()
        G_rag = headers.Fields("AZRAG").Value
        headers.Close()
        Armadio.Close()
        Armadio = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
        headers = Armadio.OpenRecordset("UTENTI")
        ' A company with no users returns silently, without the invalid-login message.
        If headers.NoMatch Or headers.EOF Then
            headers.Close()
            Armadio.Close()
            Exit Sub
        End If
        headers.MoveFirst()
        Indice = 0
        Do While Not (headers.NoMatch Or headers.EOF)
            ' A UT_ATTIVO value that cannot be read as Boolean, such as a Null field, counts as
            ' not active.
            Try
                Attivo = headers.Fields("UT_ATTIVO").Value
            Catch ex As Exception
                Attivo = False
            End Try
            ' Appending an empty string turns a Null name or password into text that Trim can
            ' compare. Leading and trailing spaces on either side are ignored, so " anna " matches
            ' "anna".
            If Trim(editUSERNAME.Text) = Trim(headers.Fields("UT_NOME").Value & "") And Trim(password.Text) = Trim(headers.Fields("UT_PASSWORD").Value & "") Then

                If Attivo = True Then
                    Attivo = False
                End If
                If Attivo = False Then
                    ' Pessimistic locking holds the record from Edit until Update, so another
                    ' session cannot write the same row in between.
                    headers.LockEdits = True
                    headers.Edit()
                    headers.Fields("UT_ATTIVO").Value = True
                    headers.Update()
                    ' Recordset and database are closed here because Exit Sub skips the cleanup
                    ' after the loop.
                    headers.Close()
                    Armadio.Close()
                    AZI_User = editUSERNAME.Text
                    init_brinebex.DefInstance.Visible = False
                    DIPE.DefInstance.Visible = True
                    Exit Sub
                End If
            End If
            headers.MoveNext()
        Loop
        headers.Close()
        Armadio.Close()
        MsgBox("Nome utente e/o password non valida")

    End Sub

    ''' <summary>
    ''' The key check comes first. End terminates the whole process at once, so the form never
    ''' appears without a key or without passing controllacopia.
    ''' </summary>
    Private Sub init_brinebex_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim init As New Utility.ver_key
        Dim chiaveok As Boolean
        init = New Utility.ver_key
        init.verifica_chiave()
        chiaveok = init.Protezione
        If chiaveok = False Then
            MsgBox("Chiave non presente")
            End
        End If

        assegnadir()
        controllacopia()

        ' Loads the AZIENDE rows into the data set before the selection is cleared below.
        Me.AZIENDETableAdapter.Fill(Me.AziendeDataSet.AZIENDE)

        lbl_versione.Text = "Versione " & CStr(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart)
        lbl_versione.Text = lbl_versione.Text & "." & CStr(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart)
        lbl_versione.Text = lbl_versione.Text & "." & CStr(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FilePrivatePart)

        ' Clearing the text leaves no company preselected, and sceltazienda_SelectedIndexChanged
        ' ignores a blank text.
        sceltazienda.Text = ""

    End Sub

    Private Sub Frame1_Click()
        init_brinebex.DefInstance.Visible = False
        init_brinebex.DefInstance.Close()
        DIPE.DefInstance.Visible = True
    End Sub

    ''' <summary>
    ''' End stops the application immediately without raising form closing events.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' When a company is picked, copies its code, name, directory, email and SMTP server into the
    ''' shared globals. It then reloads editUSERNAME with the names from that company's UTENTI
    ''' table.
    ''' </summary>
    Private Sub sceltazienda_SelectedIndexChanged(sender As Object, e As EventArgs) Handles sceltazienda.SelectedIndexChanged
        Dim Armadio As DAO.Database
        Dim headers As DAO.Recordset
        Dim Indice As Integer
        Dim utenti(,) As String
        Dim psw As String

        If Trim(sceltazienda.Text) = "" Then
            Exit Sub
        End If

        assegnadir()
        Armadio = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")

        headers = Armadio.OpenRecordset("AZIENDE")

        headers.MoveFirst()
        ' Linear scan comparing AZRAG exactly, case and spaces included, with the combo text. The
        ' first equal row wins and ends the loop.
        Do While Not headers.NoMatch
            If headers.Fields("AZRAG").Value = sceltazienda.Text Then
                G_azi = headers.Fields("AZCOD").Value
                G_rag = headers.Fields("AZRAG").Value
                ' Company data lives in a subfolder of Percorso named after the code. For example,
                ' code 005 gives Percorso\005.
                G_dir = Percorso & "\" & G_azi
                Try
                    ' A missing or Null email or SMTP field falls back to an empty string.
                    G_email = headers.Fields("AZEMAIL").Value
                Catch ex As Exception
                    G_email = ""
                End Try
                Try
                    G_smtp = headers.Fields("AZSMTP").Value
                Catch ex As Exception
                    G_smtp = ""
                End Try
                Exit Do

            End If
            headers.MoveNext()

        Loop

        headers.Close()
        Armadio.Close()

        ' Sized for row indexes 0 to 100, that is up to 101 users. Column 0 holds the name, 1 the
        ' password and 2 "S" or "N" for the active flag.
        ReDim utenti(3, 100)
        'si suppone di avere gi impostato il percorso dal file di init
        'bisogna aprire il file degli utenti dal direttorio della societ
        Armadio = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
        headers = Armadio.OpenRecordset("UTENTI")
        If headers.NoMatch Or headers.EOF Then
            headers.Close()
            Armadio.Close()
            Exit Sub
        End If
        headers.MoveFirst()
        Indice = 0
        ' Clearing first keeps names from a previously chosen company out of the list.
        editUSERNAME.Items.Clear()
        Do While Not (headers.NoMatch Or headers.EOF)
            Try
                psw = headers.Fields("UT_PASSWORD").Value
            Catch ex As Exception
                psw = ""
            End Try
            utenti(0, Indice) = headers.Fields("UT_NOME").Value
            utenti(1, Indice) = psw
            If headers.Fields("UT_ATTIVO").Value = True Then
                utenti(2, Indice) = "S"
            Else
                utenti(2, Indice) = "N"
            End If
            editUSERNAME.Items.Add(Trim(headers.Fields("UT_NOME").Value))
            headers.MoveNext()
            Indice = Indice + 1
        Loop
        headers.Close()
        Armadio.Close()


    End Sub

    Private Sub password_Enter(sender As Object, e As EventArgs) Handles password.Enter

        ' Yellow marks the focused password box, and the Leave handler restores Gainsboro.
        password.BackColor = Color.Yellow

    End Sub

    Private Sub password_Leave(sender As Object, e As EventArgs) Handles password.Leave
        password.BackColor = Color.Gainsboro

    End Sub

    Private Sub password_TextChanged(sender As Object, e As EventArgs) Handles password.TextChanged

    End Sub

    ''' <summary>
    ''' Pressing Enter runs the same company lookup and credential scan as Command1. Any other key
    ''' does nothing here.
    ''' </summary>
    Private Sub password_KeyDown(sender As Object, e As KeyEventArgs) Handles password.KeyDown
        Dim Armadio As DAO.Database
        Dim headers As DAO.Recordset
        Dim qdAzienda As DAO.QueryDef
        Dim Indice As Integer
        Dim Attivo As Boolean


        If e.KeyCode = Keys.Enter Then
            assegnadir()
            Armadio = DAODBEngine_definst.OpenDatabase(Percorso & "\AZIENDE.MDB")

            qdAzienda = Armadio.CreateQueryDef("", "PARAMETERS pRag Text(255); SELECT ALL * FROM AZIENDE WHERE AZRAG=pRag")
            qdAzienda.Parameters("pRag").Value = sceltazienda.Text
            headers = qdAzienda.OpenRecordset()
            If headers.NoMatch Or headers.EOF Then
                MsgBox("Azienda inesistente")
                headers.Close()
                Armadio.Close()
                Exit Sub
            End If
            G_azi = headers.Fields("AZCOD").Value
            assegnadir()
            G_rag = headers.Fields("AZRAG").Value
            headers.Close()
            Armadio.Close()
            Armadio = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD_PLACEHOLDER")
            headers = Armadio.OpenRecordset("UTENTI")
            If headers.NoMatch Or headers.EOF Then
                headers.Close()
                Armadio.Close()
                Exit Sub
            End If
            headers.MoveFirst()
            Indice = 0
            Do While Not (headers.NoMatch Or headers.EOF)
                Try
                    Attivo = headers.Fields("UT_ATTIVO").Value
                Catch ex As Exception
                    Attivo = False
                End Try
                ' Same trimmed, Null-tolerant comparison as in the Command1 handler.
                If Trim(editUSERNAME.Text) = Trim(headers.Fields("UT_NOME").Value & "") And Trim(password.Text) = Trim(headers.Fields("UT_PASSWORD").Value & "") Then

                    If Attivo = True Then
                        Attivo = False
                    End If
                    If Attivo = False Then
                        headers.LockEdits = True
                        headers.Edit()
                        headers.Fields("UT_ATTIVO").Value = True
                        headers.Update()
                        headers.Close()
                        Armadio.Close()
                        AZI_User = editUSERNAME.Text
                        init_brinebex.DefInstance.Visible = False
                        DIPE.DefInstance.Visible = True
                        Exit Sub
                    End If
                End If
                headers.MoveNext()
            Loop
            headers.Close()
            Armadio.Close()
            MsgBox("Nome utente e/o password non valida")

        End If
    End Sub

    ''' <summary>
    ''' Licence check run on load. The steps are, in order: installation id, activation, current
    ''' version, key type, demo period, machine code and allowed version. Each failed step shows a
    ''' message and ends the process with End, so the company list is reached only when every step
    ''' passes.
    ''' </summary>
    Private Sub controllacopia()
        Dim init As New Utility.versione
        Dim codmac As String
        Dim activd As String
        Dim act As String
        Dim ver As String
        Dim curver As String
        Dim d2, d3, d As Date
        Dim strid As String
        Dim stractivd As String
        Dim strd As String
        Dim cod3 As String
        Dim verold As Integer
        Dim ver2 As Integer

        strid = init.leggiver
        P_productID = strid
        strid = init.leggi_id()
        ' An empty id means no installation data. Any id other than the fixed one is refused as
        ' well.
        If strid = "" Then
            MsgBox("Copia non autorizzata o installazione errata")
            End
        End If
        If strid <> "1212AB" Then
            MsgBox("Utilizzo non consentito. Reinstallare setup iniziale")
            End
        End If
        act = init.leggi_activ
        ' Without an activation record the activation dialog opens. If P_attiva is still False
        ' when it closes, the program ends; otherwise the checks continue.
        If Trim(act) = "" Then
            MsgBox("Attivare programma")
            Dim prg As New Utility.attivaprog
            prg = New Utility.attivaprog
            prg.ShowDialog()
            If prg.P_attiva = False Then
                End
                Exit Sub
            End If
        End If

        curver = init.leggi_curver
        If curver = "" Then
            MsgBox("Versione non identificabile o errata. Reinstallare setup iniziale")
            End
        End If
        ver = init.leggiver()

        codmac = init.QCOD2
        activd = init.QCOD
        strd = init.demo
        ' The key type must be "D", which gets the demonstration-period check below, or "A".
        ' Anything else opens the activation dialog and then ends.
        If strd <> "D" And strd <> "A" Then
            MsgBox("Codice chiave errato. Richeidere nuovo codice attivazione", MsgBoxStyle.Critical, "A T T E N Z I O N E!")
            Dim prg As New Utility.attivaprog
            prg = New Utility.attivaprog
            prg.ShowDialog()
            End
        End If
        If strd = "D" Then
            ' If the first read throws, upd is called before the code reads again.
            Try
                d3 = init.read
            Catch ex As Exception
                init.upd()
            End Try

            ' d2 keeps the value read before the next upd call.
            d2 = init.read
            init.upd()
            d3 = init.read

            d = Date.Today
            d = FormatDateTime(d, 2)
            d = init.leggi_activd()
            ' d3 becomes one month after the date from leggi_activd. An activation on the 10th
            ' gives a limit on the 10th of the following month.
            d3 = d.AddMonths(1)
            d = init.read

            ' The demo ends when that limit is before today, or when d2 is later than today. With
            ' a limit on the 10th and today the 11th, the renewal dialog opens and the program
            ' ends.
            If d3 < Date.Today Or d2 > Date.Today Then
                MsgBox("Periodo di dimostrazione terminato.", MsgBoxStyle.Critical, "A T T E N Z I O N E! ")
                Dim rnn As New Utility.rinnovo
                rnn.ShowDialog()
                End
            End If

        End If
        ' The program continues only when QCOD equals QCOD2; otherwise it reports that it is not
        ' activated for this computer and ends.
        If activd <> codmac Then
            MsgBox("Programma non attivato per questo computer. Copia non autorizzata", MsgBoxStyle.Exclamation, "A T T E N Z I O N E")
            End
        End If
        stractivd = init.leggi_activd
        cod3 = init.leggi_cod3()
        verold = Val(cod3)
        ' The first two characters of ver are read as a number and compared with cod3. For
        ' example, ver "0412" gives 4, so with cod3 "3" the check fails and the renewal dialog
        ' opens before End.
        ver2 = Val(Mid(ver, 1, 2))
        If ver2 > verold Then
            MsgBox("È stata installato un aggiornamento non dovuto. Reinstallare versione precedente alla versione:" & ver & vbCr & "Attivare programma")
            Dim rnn As New Utility.rinnovo
            rnn.ShowDialog()
            End
        End If

    End Sub


End Class
