' Records employee clock-in and clock-out times in an Access database through DAO. The employee
' code can be typed, picked from a search dialog, or read from a contactless card through the
' PC/SC SCard functions. On the card path, controlla2 opens a context and connects, then runs
' loadkey, auth and leggi; each fills the shared SendBuff, SendLen and RecvLen before SendAPDU
' transmits. leggi leaves the code in editCODE for leggi_dip, which looks the employee up in
' DIPENDENTI and writes or completes a PLAN row for the day. Import fills DIPENDENTI from a
' fixed-width text file, and export writes each archive's PLAN table to a fixed-width text file.
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Public Class rileva
    Private G_plid As String
    ''' <summary>
    ''' Result of the latest SCard call; each card step overwrites it and compares it with
    ''' SCARD_S_SUCCESS.
    ''' </summary>
    Public retCode As Long
    ''' <summary>
    ''' Filled by SCardEstablishContext in init_card and needed by SCardConnect.
    ''' </summary>
    Public hContext As Long
    ''' <summary>
    ''' Card handle from SCardConnect, used by SCardTransmit and released by SCardDisconnect.
    ''' </summary>
    Public hCard As Long
    ''' <summary>
    ''' Protocol returned by SCardConnect; SendAPDU copies it into pioSendRequest before every
    ''' transmit.
    ''' </summary>
    Public Protocol As Long
    ''' <summary>
    ''' Tells connetti_card that a handle is still open and must be disconnected before hCard is
    ''' reused.
    ''' </summary>
    Public connActive As Boolean
    Public autoDet As Boolean
    Public validATS As Boolean
    ''' <summary>
    ''' Send and receive buffers with indexes 0 to 262. Each command method fills SendBuff from
    ''' index 0 and sets SendLen to the command length and RecvLen to the reply size it expects;
    ''' status bytes are then read at RecvLen - 2 and RecvLen - 1.
    ''' </summary>
    Public SendBuff(262) As Byte
    Public RecvBuff(262) As Byte
    Public SendLen, RecvLen, nBytesRet, reqType, Aprotocol, dwProtocol, cbPciLength As Integer
    Public dwState, dwActProtocol As Long
    Public pioSendRequest As SCARD_IO_REQUEST
    Public pioRecvRequest As SCARD_IO_REQUEST
    ''' <summary>
    ''' Reader name passed to SCardConnect by controlla2.
    ''' </summary>
    Private G_lettore As String
    ' Set by leggi_dip when it has written the entry or the exit.
    Private registrato As Boolean
    ''''''''''''''''''''''''''''
    ''''Campi x passare dati
    Public AZI_Codice As String
    ''' <summary>
    ''' AZI_user is passed on to both F3 search dialogs; AZI_Codice is copied into G_azi when the
    ''' form loads, so both must be set before the form is shown.
    ''' </summary>
    Public AZI_user As String

    Private Sub editCODE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODE.Enter
        editCODE.BackColor = Color.Yellow
    End Sub

    Private Sub editCODE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCODE.KeyDown
        Dim codice As String
        ' Enter registers the typed code right away; once registered, the name, company and time
        ' fields are reset for the next employee.
        If e.KeyCode = Keys.Enter Then
            ' registrato is True only after a PLAN Update succeeds. When the code is "00000000",
            ' unknown or rejected, no message appears and the labels keep the error text leggi_dip
            ' put there.
            Call leggi_dip()
            If Not registrato Then Exit Sub
            MsgBox("Registrazione effettuata")
            lbl_azi.Text = ""
            lbl_nome.Text = ""
            edit_ORA.Text = "06:00"
        End If

        ' F3 opens the employee search; the chosen number and name are read back from D_codcli and
        ' D_ragsoc after the dialog closes.
        If e.KeyCode = Keys.F3 Then

            Dim Diar_help As New Dia_dipe
            Diar_help.AZI_codice = G_azi
            Diar_help.AZI_user = AZI_user
            Call Diar_help.ShowDialog()

            editCODE.Text = D_codcli
            ' Builds the code that leggi_dip expects: the number zero-padded to four digits after
            ' the company code. D_codcli 25 gives "000025"; Mid from position 3 takes "0025"; with
            ' G_azi "0001" the code is "00010025".
            codice = "0000" & Trim(Str(D_codcli))
            codice = G_azi & Mid(codice, Len(codice) - 3, 4)
            editCODE.Text = codice

            lbl_nome.Text = D_ragsoc
            lbl_azi.Text = G_azi
        End If
    End Sub

    Private Sub editCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODE.Leave
        editCODE.BackColor = Color.White

        ' Status bar panel 1 shows today's date each time the code box loses focus.
        stb00.Panels(1).Text = DateTime.Now.Date
    End Sub

    Private Sub rileva_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Long
        ' G_azi is set before assegnadir runs; the F3 searches and leggi_dip read it.
        G_azi = AZI_Codice
        Call assegnadir()
        ' initialisethis array if intresting  of reade data
        For i = 0 To 262
            RecvBuff(i) = 0
            SendBuff(i) = 0
        Next i
        connActive = False
        validATS = False
        ' Default time; every reset path restores this same "06:00".
        edit_ORA.Text = "06:00"
    End Sub

    Private Sub auth()
        ' Sends a 10-byte command with a 2-byte reply expected. Only retCode is kept and the reply
        ' status is not checked; controlla2 runs this between loadkey and leggi.
        SendBuff(0) = &HFF
        SendBuff(1) = &H86
        SendBuff(2) = &H0
        SendBuff(3) = &H0
        SendBuff(4) = &H5
        SendBuff(5) = &H1
        SendBuff(6) = &H0
        SendBuff(7) = &H1
        SendBuff(8) = &H60
        SendBuff(9) = "&H1"
        SendLen = 10
        RecvLen = 2
        retCode = SendAPDU()
    End Sub
    ''''''''''''''''''''''''''''''''''
    'Carica chiave x scrivere su memoria flash
    ''''''''''''''''''''''''''''''''''
    Private Sub loadkey()
        Dim i As Integer
        Dim Recv As String = ""
        ' Sends an 11-byte command and expects only the 2-byte status reply.
        SendBuff(0) = &HFF
        SendBuff(1) = &H82
        SendBuff(2) = &H0
        SendBuff(3) = "&H1"
        SendBuff(4) = &H6
        SendBuff(5) = &HFF
        SendBuff(6) = &HFF
        SendBuff(7) = &HFF
        SendBuff(8) = &HFF
        SendBuff(9) = &HFF
        SendBuff(10) = &HFF

        SendLen = 11
        RecvLen = 2
        retCode = SendAPDU()
        ' On a transmit error editCODE is left unchanged.
        If retCode <> SCARD_S_SUCCESS Then Exit Sub
        ' Formats the two status bytes as hex pairs: 0x90 and 0x00 give "90 00 ", trimmed to "90
        ' 00". Any other status sets editCODE to "00000000", which leggi_dip treats as no code and
        ' leaves.
        For i = RecvLen - 2 To RecvLen - 1
            Recv = Recv & Microsoft.VisualBasic.Right("00" & Hex(RecvBuff(i)), 2) & " "
        Next
        If Recv.Trim <> "90 00" Then
            editCODE.Text = "00000000"
        End If
    End Sub
    ''''''''''''''''''''''''''''''''''
    'Invia comando al lettore
    ''''''''''''''''''''''''''''''''''
    Public Function SendAPDU()

        ' The protocol and structure size are refreshed before each transmit, and the same
        ' pioSendRequest is passed as both send and receive header.
        pioSendRequest.dwProtocol = Protocol
        pioSendRequest.cbPciLength = Len(pioSendRequest)
        ' Display Apdu In
        Dim i As Integer
        Dim Send, Recv As String
        Send = ""
        For i = 0 To SendLen - 1
            Send = Send & Microsoft.VisualBasic.Right("00" & Hex(SendBuff(i)), 2) & " "
        Next
        ' Passing SendBuff(0) and RecvBuff(0) hands the start of each array to the native call;
        ' SendLen bytes go out and up to RecvLen come back. The function returns retCode, which is
        ' SCARD_S_SUCCESS or the error code.
        retCode = SCardTransmit(hCard, pioSendRequest, SendBuff(0), SendLen, pioSendRequest, RecvBuff(0), RecvLen)
        If retCode <> SCARD_S_SUCCESS Then
            Return retCode
        End If
        Recv = ""
        For i = 0 To RecvLen - 1
            Recv = Recv & Microsoft.VisualBasic.Right("00" & Hex(RecvBuff(i)), 2) & " "
        Next
        Return retCode

    End Function
    ''''''''''''''''''''''''''
    'Leggi contenuto memoria flash
    ''''''''''''''''''''''''''''
    Private Sub leggi()
        Dim i As Integer
        Dim Recv As String = ""

        ' Read command expecting 18 bytes: 16 data bytes followed by 2 status bytes.
        SendBuff(0) = &HFF
        SendBuff(1) = &HB0
        SendBuff(2) = &H0
        SendBuff(3) = "&H1"
        SendBuff(4) = &H10

        SendLen = 5
        RecvLen = 18
        retCode = SendAPDU()
        If retCode <> SCARD_S_SUCCESS Then Exit Sub

        For i = RecvLen - 2 To RecvLen - 1
            Recv = Recv & Microsoft.VisualBasic.Right("00" & Hex(RecvBuff(i)), 2) & " "
        Next
        ' On "90 00" bytes 0 to 15 (RecvLen - 3 = 15) become 16 characters in editCODE. leggi_dip
        ' later cuts such a long code to characters 2 to 13.
        If Recv.Trim = "90 00" Then
            Recv = ""
            For i = 0 To RecvLen - 3
                Recv = Recv & Microsoft.VisualBasic.Chr(RecvBuff(i))
            Next
            editCODE.Text = Recv
        Else
            editCODE.Text = "00000000"
        End If
    End Sub
    ''''''''''''''''''''''''''''''''''''''
    'Inizializza Lettore
    ''''''''''''''''''''''''''''''''''''''
    Private Sub init_card()
        Dim i As Integer
        Dim cardname As String = ""
        Dim bufadd As Integer
        i = 0
        ' cardname is pre-filled with 256 NUL characters as the buffer for the reader list, with
        ' bufadd passed as 255.
        While (i < 256)
            cardname = cardname & Microsoft.VisualBasic.Chr(0)
            i = i + 1
        End While
        bufadd = 255
        ' User-scope context stored in hContext; on either failure the method stops and retCode
        ' keeps the error code.
        retCode = SCardEstablishContext(SCARD_SCOPE_USER, 0, 0, hContext)
        If retCode <> SCARD_S_SUCCESS Then Exit Sub
        retCode = SCardListReaders(hContext, "", cardname, bufadd)
        If retCode <> SCARD_S_SUCCESS Then Exit Sub
    End Sub
    ''''''''''''''''''''''''''''''''''''
    'Connetti lettore per comunicare con esso
    '''''''''''''''''''''''''''''''''''''
    Private Sub connetti_card(ByVal card As String)
        ' An earlier handle is released first so hCard is not overwritten while a card is still
        ' connected.
        If connActive Then
            retCode = SCardDisconnect(hCard, SCARD_UNPOWER_CARD)
        End If

        ' Shared access, T=1 only; Protocol receives the protocol actually in use.
        retCode = SCardConnect(hContext, card, SCARD_SHARE_SHARED, SCARD_PROTOCOL_T1, hCard, Protocol)
        ' On failure the form fields are cleared and focus goes back to the code box so the code
        ' can be typed instead.
        If retCode <> SCARD_S_SUCCESS Then
            editCODE.Text = ""
            lbl_azi.Text = ""
            lbl_nome.Text = ""
            edit_ORA.Text = "06:00"

            editCODE.Focus()
            Exit Sub
        End If
        connActive = True
    End Sub
    ''''''''''''''''''''''''
    'Leggi codice utente
    '''''''''''''''''''''''''
    Private Sub controlla2()
        ' Order needed by the card: context, connection to the fixed reader name, then loadkey,
        ' auth and leggi, each rebuilding SendBuff and the lengths for itself.
        Call init_card()
        G_lettore = "ACS ACR122U PICC Interface 0"
        Call connetti_card(G_lettore)
        validATS = False
        SendBuff(0) = &HFF
        SendBuff(1) = &HCA
        SendBuff(2) = &H0
        SendBuff(3) = &H0

        SendBuff(4) = &H0
        SendLen = SendBuff(4) + 5
        RecvLen = &HFF

        Call loadkey()
        Call auth()
        Call leggi()


        ' The card is unpowered and the flags cleared after every read, so the next read starts
        ' again from a fresh connection.
        retCode = SCardDisconnect(hCard, SCARD_UNPOWER_CARD)
        connActive = False
        validATS = False

        ' A non-blank code goes straight to registration; "00000000" is non-blank, but leggi_dip
        ' exits on it.
        If Trim(editCODE.Text) <> "" Then Call leggi_dip()

    End Sub
    ''''''''''''''''''''''''''''
    'Registra l'entrata oppure uscita
    '''''''''''''''''''''''''''''
    Private Sub leggi_dip()
        Dim data_reg, ora_reg, keycom, plid1 As String
        Dim gg_registro, mese_registro, anno_registro, ore_registro, minuti_registro As Integer
        Dim data_input, data_uscita As DateTime
        Dim db As DAO.Database
        Dim Rec1 As DAO.Recordset
        Dim dipe_AZICODE As String
        ' Cleared on entry so every early exit below leaves it False.
        registrato = False
        keycom = Trim(editCODE.Text)

        If keycom = "00000000" Then
            Exit Sub
        End If

        ' Characters 8 to 11 are shown until the employee name is found.
        lbl_nome.Text = Mid(keycom, 8, 4)

        ' Codes longer than 12 characters, such as the 16 read from a card, keep characters 2 to
        ' 13.
        If Len(keycom) > 12 Then
            keycom = Mid(keycom, 2, 12)
        End If
        lbl_azi.Text = G_azi
        ' The employee number is characters 5 to 8: "00010025" gives "0025", which CInt turns into
        ' 25 for the query.
        dipe_AZICODE = Mid(keycom, 5, 4)
        'ricerca il dipendente associandolo all'azienda
        keycom = Percorso & "\" & lbl_azi.Text & "\geadb.mdb"

        Try
            ' If the database cannot be opened, "Codice errato" is shown and nothing is
            ' registered.
            db = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")
        Catch ex As Exception
            MsgBox("Codice errato")
            Exit Sub
        End Try

        Try
            ' Non-digit characters make CInt throw, which is reported the same way as a bad
            ' database.
            Rec1 = db.OpenRecordset("SELECT ALL * FROM DIPENDENTI WHERE DI_COD =" & CInt(dipe_AZICODE), , , )
        Catch ex As Exception
            MsgBox("Codice errato")
            db.Close()
            Exit Sub
        End Try
        ' With no matching employee, the label explains and registrato stays False.
        If Rec1.NoMatch Or Rec1.EOF Then
            lbl_nome.Text = "Codice inesistente"
            Rec1.Close()
            db.Close()
            Exit Sub
        Else
            lbl_nome.Text = Rec1.Fields("DI_NOME").Value
        End If
        Rec1.Close()
        data_uscita = dt1.Text

        ' Reads dt1 as dd/mm/yyyy and builds yymmdd from the year's last two digits, the month and
        ' the day.
        data_reg = Mid(dt1.Text, 9, 2) & Mid(dt1.Text, 4, 2) & Mid(dt1.Text, 1, 2)
        ' "HH:MM" becomes "HHMM": "06:00" gives "0600".
        keycom = Mid(edit_ORA.Text, 1, 2)
        ora_reg = keycom
        keycom = Mid(edit_ORA.Text, 4, 2)
        ora_reg = ora_reg & keycom


        ' plid1 is the four-digit employee number plus yymmdd. PL_ID adds HHMM, so one employee's
        ' rows for one day share this 10-character prefix.
        plid1 = (dipe_AZICODE & data_reg)
        Try
            ' The text range from plid1 to plid1 & "99" takes in every HHMM suffix, since "0600"
            ' sorts below "99". Ordering by PL_ID puts the latest entry time last for MoveLast.
            Rec1 = db.OpenRecordset("SELECT ALL * FROM PLAN WHERE (PL_ID >='" & Replace(plid1, "'", "''") & "' AND PL_ID <='" & Replace(Trim(plid1), "'", "''") & "99') ORDER BY PL_ID", , , )
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        ' First registration of the day: an entry row with PL_STATO1 "E" and PL_ID2 "0", which
        ' marks the row as still open.
        If Rec1.NoMatch Or Rec1.EOF Then    'prima registrazione del giorno
            Rec1.AddNew()
            Rec1.Fields("PL_ID").Value = plid1 & ora_reg
            ' When several absence flags are checked, the later assignment wins, so S beats P,
            ' which beats O, and so on.
            If fl_CAS.Checked Then Rec1.Fields("PL_ID1").Value = "C"
            If fl_FER.Checked Then Rec1.Fields("PL_ID1").Value = "F"
            If fl_MAL.Checked Then Rec1.Fields("PL_ID1").Value = "M"
            If fl_ORD.Checked Then Rec1.Fields("PL_ID1").Value = "O"
            If fl_PER.Checked Then Rec1.Fields("PL_ID1").Value = "P"
            If fl_SCI.Checked Then Rec1.Fields("PL_ID1").Value = "S"
            Rec1.Fields("PL_BOOK1").Value = data_reg & ora_reg
            Rec1.Fields("PL_STATO1").Value = "E"
            Rec1.Fields("PL_BOOK2").Value = ""
            Rec1.Fields("PL_STATO2").Value = ""
            Rec1.Fields("PL_ID2").Value = "0"
            ' The job-site text is saved only on this first-of-day path.
            If Trim(editCOMMESSA.Text) <> "" Then Rec1.Fields("PL_LUOGO").Value = editCOMMESSA.Text

            ' Cleared before Update, so the code box is empty even if Update throws.
            editCODE.Text = ""
            Rec1.Update()
            registrato = True
        Else
            Rec1.MoveLast()
            ' PL_ID2 "0" means the latest row has an entry but no exit; this registration closes
            ' it.
            If Trim(Rec1.Fields("PL_ID2").Value) = "0" Then   're-registra l'uscita
                Rec1.Edit()
                Rec1.Fields("PL_BOOK2").Value = data_reg & ora_reg
                Rec1.Fields("PL_STATO2").Value = "U"
                Rec1.Fields("PL_ID2").Value = "1"
                keycom = Trim(Rec1.Fields("PL_BOOK1").Value)
                ' Both stamps are yymmddHHMM. The two-digit year goes to DateTime as is, and both
                ' sides use it the same way, so the minute difference still holds. Entry "0600"
                ' and exit "1430" on the same day store "510" in PL_ID2.
                anno_registro = Mid(keycom, 1, 2)
                mese_registro = Mid(keycom, 3, 2)
                gg_registro = Mid(keycom, 5, 2)
                ore_registro = Mid(keycom, 7, 2)
                minuti_registro = Mid(keycom, 9, 2)
                data_input = New DateTime(anno_registro, mese_registro, gg_registro, ore_registro, minuti_registro, 0)

                keycom = Trim(data_reg & ora_reg)
                anno_registro = Mid(keycom, 1, 2)
                mese_registro = Mid(keycom, 3, 2)
                gg_registro = Mid(keycom, 5, 2)
                ore_registro = Mid(keycom, 7, 2)
                minuti_registro = Mid(keycom, 9, 2)
                data_uscita = New DateTime(anno_registro, mese_registro, gg_registro, ore_registro, minuti_registro, 0)

                ' PL_ID2 now holds the minutes worked instead of "0", so the next registration
                ' that day opens a new row.
                Rec1.Fields("PL_ID2").Value = Trim(Str(DateDiff(DateInterval.Minute, data_input, data_uscita)))
                Try
                    Rec1.Update()
                    registrato = True
                Catch ex As Exception
                    editCODE.Text = ""
                    lbl_azi.Text = ""
                    lbl_nome.Text = "Registrazione già effettuta"
                    edit_ORA.Text = "06:00"

                End Try
            Else
                ' The latest row is closed, so a new entry row is opened for the same day, keyed
                ' by the current time.
                Rec1.AddNew()
                Rec1.Fields("PL_ID").Value = plid1 & ora_reg
                If fl_CAS.Checked Then Rec1.Fields("PL_ID1").Value = "C"
                If fl_FER.Checked Then Rec1.Fields("PL_ID1").Value = "F"
                If fl_MAL.Checked Then Rec1.Fields("PL_ID1").Value = "M"
                If fl_ORD.Checked Then Rec1.Fields("PL_ID1").Value = "O"
                If fl_PER.Checked Then Rec1.Fields("PL_ID1").Value = "P"
                If fl_SCI.Checked Then Rec1.Fields("PL_ID1").Value = "S"
                Rec1.Fields("PL_BOOK1").Value = data_reg & ora_reg
                Rec1.Fields("PL_STATO1").Value = "E"
                Rec1.Fields("PL_BOOK2").Value = ""
                Rec1.Fields("PL_STATO2").Value = ""
                Rec1.Fields("PL_ID2").Value = "0"
                Try
                    Rec1.Update()
                    registrato = True
                Catch ex As Exception
                    editCODE.Text = ""
                    lbl_azi.Text = ""
                    lbl_nome.Text = "Registrazione già effettuta"
                    edit_ORA.Text = "06:00"

                End Try
            End If
        End If

        ' Both objects are closed on every path that reaches this point, registered or not.
        Rec1.Close()
        db.Close()

        editCODE.Focus()

    End Sub

    Private Sub btn_importa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_importa.Click
        Dim rec_input, nome, fileinput, aziende As String
        Dim dipen1 As Integer
        Dim db As DAO.Database
        Dim Rec1 As DAO.Recordset

        Try
            Apri.Filter = "(*.txt)|*.txt"
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try

        ' Cancelling the dialog does nothing.
        If Apri.ShowDialog() <> DialogResult.OK Then Exit Sub
        fileinput = Apri.FileName
        ' The file name without ".txt" picks the company archive folder. "0001.txt" loads into
        ' c:\brinebex.net\arc\0001.
        aziende = Mid(Apri.SafeFileName, 1, Len(Apri.SafeFileName) - 4)
        ' If the company database cannot be opened, the import stops before reading the file.
        Try
            db = DAODBEngine_definst.OpenDatabase("c:\brinebex.net\arc\" & aziende & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            Exit Sub
        End Try

        Try
            Rec1 = db.OpenRecordset("DIPENDENTI", , , )
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
            db.Close()
            Exit Sub
        End Try

        Try
            ' Seek below searches through this index with the employee number, which needs a table
            ' recordset like the one opened above.
            Rec1.Index = "PrimaryKey"
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        End Try

        ' File number 1 is also used by the export; each of the two closes it when done.
        FileOpen(1, fileinput, OpenMode.Input)

        rec_input = ""
        Try
        Do Until EOF(1)
            Try
                rec_input = LineInput(1)
            Catch ex As Exception
                MsgBox(">>> " & Err.Description)
            End Try

            Try
                ' Characters 5 to 8 of each line are the employee number; the name is the 40
                ' characters after it, as the list export of dipendenti writes them.
                dipen1 = Mid(rec_input, 5, 4)
            Catch ex As Exception
                MsgBox(">>> " & Err.Description)
                Continue Do
            End Try
            nome = Trim(Mid(rec_input, 9, 40))

            ' Known employees get their name overwritten and new numbers are added, so running the
            ' same file twice leaves one row per number.
            Rec1.Seek("=", dipen1)
            If Rec1.NoMatch Or Rec1.EOF Then
                Rec1.AddNew()
                Rec1.Fields("DI_COD").Value = dipen1
                Rec1.Fields("DI_NOME").Value = nome
                Rec1.Update()
            Else
                Rec1.Edit()
                Rec1.Fields("DI_NOME").Value = nome
                Rec1.Update()
            End If


            ' EOF is also tested after a line has been processed, so the last line is still stored.
            If EOF(1) Then Exit Do
        Loop
        Catch ex As Exception
            MsgBox(">>> " & Err.Description)
        Finally
            ' File, recordset and database are closed even when an error ends the loop early.
            FileClose(1)
            Rec1.Close()
            db.Close()
        End Try


    End Sub

    Private Sub btn_esporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_esporta.Click
        Dim plid As String
        Dim db As DAO.Database
        Dim Rec1 As DAO.Recordset
        Dim file_out As String
        Dim trovato As Boolean

        Folder.Description = "Salva in"
        If Folder.ShowDialog() <> DialogResult.OK Then Exit Sub
        file_out = Folder.SelectedPath

        Dim di As System.IO.DirectoryInfo
        ' Every subfolder with a four-character name is treated as a company archive; others are
        ' ignored.
        Dim delle_Directory() As String = System.IO.Directory.GetDirectories("C:\BRINEBEX.NET\ARC\")
        For Each dato As String In delle_Directory       ''controlla gli archivi
            di = New System.IO.DirectoryInfo(dato)
            If Len(di.Name) = 4 Then
                trovato = True
                Try
                    ' When the database does not open, trovato is cleared and the folder is
                    ' skipped without a message.
                    db = DAODBEngine_definst.OpenDatabase("c:\brinebex.net\arc\" & di.Name & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")
                Catch ex As Exception
                    trovato = False
                End Try

                If trovato Then
                    trovato = True

                    Try
                        Rec1 = db.OpenRecordset("PLAN", , , )
                    Catch ex As Exception
                        trovato = False
                    End Try

                    If trovato Then

                        ' An empty PLAN table writes no file.
                        If Not (Rec1.NoMatch Or Rec1.EOF) Then
                            Rec1.MoveFirst()
                            ' The file is named after the folder, so archive "0001" gives
                            ' "0001.txt" in the chosen folder, matching the name the import
                            ' expects.
                            FileOpen(1, System.IO.Path.Combine(file_out, di.Name & ".txt"), OpenMode.Output)

                            While Not (Rec1.NoMatch Or Rec1.EOF)

                                ' Fixed-width line: PL_ID in 25 columns, PL_ID1 in 7, PL_BOOK1 in
                                ' 10, PL_STATO1 in 1, PL_ID2 in 7, PL_BOOK2 in 10, then PL_STATO2.
                                plid = (Trim(Rec1.Fields("PL_ID").Value)) & Space(25 - Len(Rec1.Fields("PL_ID").Value))
                                'ID

                                Try
                                    ' If reading, trimming or padding the value throws, the same
                                    ' number of blanks is written, so later columns keep their
                                    ' positions.
                                    plid = plid & (Trim(Rec1.Fields("PL_ID1").Value)) & Space(7 - Len(Rec1.Fields("PL_ID1").Value))
                                Catch ex As Exception
                                    plid = plid & Space(7)
                                End Try

                                Try
                                    plid = plid & (Trim(Rec1.Fields("PL_BOOK1").Value)) & Space(10 - Len(Rec1.Fields("PL_BOOK1").Value))
                                Catch ex As Exception
                                    plid = plid & Space(10)
                                End Try

                                Try
                                    plid = plid & (Trim(Rec1.Fields("PL_STATO1").Value))
                                Catch ex As Exception
                                    plid = plid & " "
                                End Try

                                Try
                                    plid = plid & (Trim(Rec1.Fields("PL_ID2").Value)) & Space(7 - Len(Rec1.Fields("PL_ID2").Value))
                                Catch ex As Exception
                                    plid = plid & Space(7)
                                End Try

                                Try
                                    plid = plid & (Trim(Rec1.Fields("PL_BOOK2").Value)) & Space(10 - Len(Rec1.Fields("PL_BOOK2").Value))
                                Catch ex As Exception
                                    plid = plid & Space(10)
                                End Try

                                Try
                                    plid = plid & Rec1.Fields("PL_STATO2").Value
                                Catch ex As Exception
                                    plid = plid & " "
                                End Try
                                PrintLine(1, plid)

                                Rec1.MoveNext()
                            End While
                            FileClose(1)
                            Try
                                Rec1.Close()
                            Catch ex As Exception
                                MsgBox(">>> " & Err.Description)
                            End Try
                            Try
                                db.Close()
                            Catch ex As Exception
                                MsgBox(">>> " & Err.Description)
                            End Try
                        Else
                            Rec1.Close()
                            db.Close()
                        End If
                    Else

                        Try
                            db.Close()
                        Catch ex As Exception
                            MsgBox(">>> " & Err.Description)
                        End Try
                    End If
                End If
            End If
        Next
        ' Shown once, after every folder has been tried.
        MsgBox("Terminato")
    End Sub

    Private Sub btn_registra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_registra.Click


        ' Unlike the Enter key, every field is cleared afterwards whether or not the registration
        ' succeeded.
        Call leggi_dip()

        lbl_azi.Text = ""
        lbl_nome.Text = ""
        edit_ORA.Text = "06:00"
        editCODE.Text = ""
        editLOID.Text = ""
        editCOMMESSA.Text = ""
    End Sub

    Private Sub editCOMMESSA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCOMMESSA.Enter
        editCOMMESSA.BackColor = Color.Yellow
    End Sub

    Private Sub editCOMMESSA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCOMMESSA.KeyDown
        ' F3 is the same search key used in editCODE.
        If e.KeyCode = Keys.F3 Then
            ' Job-site search; P_codcli is reset to 0 before the dialog opens. On return the code
            ' goes to editLOID and the name to editCOMMESSA, which leggi_dip stores as PL_LUOGO.
            Dim Diar_help As New Utility.Dia_cantieri
            Diar_help.P_codcli = 0
            Diar_help.AZI_Codice = G_azi
            Diar_help.AZI_User = AZI_user
            Diar_help.ShowDialog()

            editLOID.Text = Diar_help.P_codcli
            editCOMMESSA.Text = Diar_help.P_ragsoc
        End If
    End Sub

    Private Sub editCOMMESSA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCOMMESSA.Leave
        ' Gainsboro on leave, while editCODE returns to white.
        editCOMMESSA.BackColor = Color.Gainsboro
    End Sub

    Private Sub editCOMMESSA_TextChanged(sender As Object, e As EventArgs) Handles editCOMMESSA.TextChanged

    End Sub
End Class
