' Maintains employee records (DIPENDENTI) and each employee's tariff rows (TARIFFE) in the Jet
' database in G_dir, through two table adapters whose binding sources feed the text boxes and the
' grd_tar grid. Two exclusive modes are kept in G_nuodip (entering a new employee) and G_visdip
' (browsing): entering either binds the boxes with binda_campi, and saving a new employee or
' leaving browse unbinds them with LIBERA_campi and blanks them with Azz_campi. Every move through
' the employees goes through PositionChanged, which refills the tariffs for the code in
' editCODICE. New codes come from the NUMDIP counter in the CODDIPE table, read through DAO when
' an entry starts and advanced on save. Other buttons write an EAN-13 pass row to a print table
' and open its report, or export the employee list to a text file; on closing, tariff rows with no
' employee are deleted from the database.
Imports System.Data.OleDb

Public Class dipendenti

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' Shared instance handed out by DefInstance; it is replaced whenever it is Nothing or has been
    ''' disposed, because a closed form cannot be shown again.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As dipendenti
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As dipendenti
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' m_InitializingDefInstance is True only while the constructor runs for
                ' DefInstance.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New dipendenti()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As dipendenti)
            m_vb6FormDefInstance = value
        End Set
    End Property

#End Region
    ''' <summary>
    ''' Length calc_bar pads the pass code to; btn_stpass_Click sets it to 12 just before calling
    ''' calc_bar.
    ''' </summary>
    Dim EANLen As Int16
    ''' <summary>
    ''' Encoded barcode text last produced by calc_bar; btn_stpass_Click writes it to STCODART.
    ''' </summary>
    Public P_lblcode As String
    ''' <summary>
    ''' True from btn_nuovo until the new employee is saved; while set, btn_nuovo and btn_load
    ''' refuse to start.
    ''' </summary>
    Dim G_nuodip As Boolean
    ''' <summary>
    ''' True while browsing after btn_load; while set, btn_nuovo refuses to start a new entry.
    ''' </summary>
    Dim G_visdip As Boolean
    ''' <summary>
    ''' Copied into G_azi on Load, before the connection strings are rebuilt.
    ''' </summary>
    Public AZI_Codice As String
    Public AZI_user As String
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The connection strings are built from G_dir, so assegnadir is called before them; Load
        ' builds them again after G_azi is set.
        Call assegnadir()
        TARIFFETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=" & G_dir & "\" & "geadb.mdb;" & _
        "Persist Security Info=True;" & _
        "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        DIPENDENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=" & G_dir & "\" & "geadb.mdb;" & _
        "Persist Security Info=True;" & _
        "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    End Sub

    ''' <summary>
    ''' Shows the 1-based position as "n di count", refills the tariffs of the code in editCODICE
    ''' and builds the pass code in lbl_codepass; with a zero or non-numeric code the tariff grid
    ''' stays empty and the label keeps its old text.
    ''' </summary>
    Private Sub PositionChanged()

        Me.lblNavLocation.Text = CStr(Me.DIPENDENTIBindingSource.Position + 1) & " di  " & (Me.DIPENDENTIBindingSource.Count.ToString)
        ' No new-row line while the grid is refilled: Mono's grid would add a row of its own there.
        grd_tar.AllowUserToAddRows = False
        ' Clearing first means a blank or invalid code never leaves the previous employee's
        ' tariffs on screen.
        TariffeDS.Clear()
        Dim l_codece As Integer
        l_codece = 0
        Dim cb As String
        Try
            ' CInt throws on empty or non-numeric text; the catch turns that into 0, which skips
            ' the fill.
            l_codece = CInt(editCODICE.Text)
        Catch ex As Exception
            l_codece = 0
        End Try
        If l_codece <> 0 Then

            ' FillDIPE takes a Short, so the code must lie in -32768..32767.
            TARIFFETableAdapter.FillDIPE(TariffeDS.TARIFFE, CShort(editCODICE.Text))
            cb = "0000" & Trim(editCODICE.Text)
            ' Keeps the last four characters of the zero-padded code: "27" gives "000027", Mid
            ' from 3 for 4 gives "0027", and the label becomes G_azi followed by "0027".
            cb = G_azi & Mid(cb, Len(cb) - 3, 4)
            lbl_codepass.Text = cb
        End If
        grd_tar.AllowUserToAddRows = True


    End Sub


    Private Sub dipendenti_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        DefInstance.Visible = False
    End Sub

    ''' <summary>
    ''' Each edit box turns yellow while it has focus and white when it loses it; the same pair of
    ''' handlers repeats for every box.
    ''' </summary>
    Private Sub editCITTA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITTA.Enter
        editCITTA.BackColor = Color.Yellow
    End Sub

    Private Sub editCITTA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCITTA.Leave
        editCITTA.BackColor = Color.White
    End Sub

    Private Sub editCODICE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODICE.Enter
        editCODICE.BackColor = Color.Yellow
    End Sub

    Private Sub editCODICE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODICE.Leave
        editCODICE.BackColor = Color.White
    End Sub

    Private Sub editINDIRIZZO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editINDIRIZZO.Enter
        editINDIRIZZO.BackColor = Color.Yellow
    End Sub

    Private Sub editINDIRIZZO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editINDIRIZZO.Leave
        editINDIRIZZO.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Despite its name, this pair handles the editQUALIFICA box.
    ''' </summary>
    Private Sub editPIVA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editQUALIFICA.Enter
        editQUALIFICA.BackColor = Color.Yellow
    End Sub

    Private Sub editPIVA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editQUALIFICA.Leave
        editQUALIFICA.BackColor = Color.White
    End Sub

    Private Sub editPR_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPR.Enter
        editPR.BackColor = Color.Yellow
    End Sub

    Private Sub editPR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editPR.Leave
        editPR.BackColor = Color.White
    End Sub

    Private Sub editNOME_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNOME.Enter
        editNOME.BackColor = Color.Yellow
        ' Status panel 1 shows the F3 hint only while the name box has focus; Leave puts the
        ' current date back.
        stb00.Panels(1).Text = "F3 - Ricerca"
    End Sub

    Private Sub editNOME_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editNOME.Leave
        editNOME.BackColor = Color.White
        stb00.Panels(1).Text = CStr(DateTime.Now.Date)
    End Sub

    Private Sub editTELEFONO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTELEFONO.Enter
        editTELEFONO.BackColor = Color.Yellow
    End Sub

    Private Sub editTELEFONO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTELEFONO.Leave
        editTELEFONO.BackColor = Color.White
    End Sub

    Private Sub edit_CAP_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCAP.Enter
        editCAP.BackColor = Color.Yellow
    End Sub

    Private Sub edit_CAP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCAP.Leave
        editCAP.BackColor = Color.White
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Enter moves focus forward in tab order; F3 opens the Dia_dipe search, handing over the typed
    ''' name in D_ragsoc and reading the chosen code and name back from D_codcli and D_ragsoc after
    ''' the dialog closes.
    ''' </summary>
    Private Sub editNOME_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editNOME.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The second argument is the comparison result, always True here, so focus moves
            ' forward.
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
        If e.KeyCode = Keys.F3 Then
            D_ragsoc = editNOME.Text
            Dim dlg_dipe As New Dia_dipe
            dlg_dipe.AZI_codice = G_azi
            dlg_dipe.AZI_user = Me.AZI_user
            dlg_dipe.ShowDialog()
            editCODICE.Text = D_codcli
            ' Val gives 0 for blank or non-numeric text, which is taken as "nothing chosen" and
            ' clears the box.
            If Val(editCODICE.Text) = 0 Then
                editCODICE.Text = ""
            Else
                editNOME.Text = D_ragsoc
                ' Loads the chosen employee's tariffs and pass code, then enables navigation.
                PositionChanged()
                Me.btnNavFirst.Enabled = True
                Me.btnNavNext.Enabled = True
                Me.btnLast.Enabled = True
                Me.btnNavPrev.Enabled = True

                Me.btnCancel.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control in tab order; the same handler repeats for each box
    ''' below.
    ''' </summary>
    Private Sub editCODICE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCODICE.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub edit_CAP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCAP.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editCITTA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editCITTA.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editINDIRIZZO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editINDIRIZZO.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editPIVA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editQUALIFICA.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editPR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editPR.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editTELEFONO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles editTELEFONO.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.GetNextControl(Me.ActiveControl, e.KeyCode = Keys.Enter).Focus()
        End If
    End Sub

    Private Sub editCODICE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCODICE.TextChanged

    End Sub


    Private Sub grd_tar_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_tar.CellContentClick

    End Sub


    ''' <summary>
    ''' True between scheduling rifiuta_tariffa and its run, so repeated UserAddedRow events for one
    ''' row schedule a single refusal.
    ''' </summary>
    Private rifiuto_in_attesa As Boolean

    ''' <summary>
    ''' Stamps the employee code into a tariff row the user has just started; without a numeric code
    ''' the row is refused later instead.
    ''' </summary>
    Private Sub grd_tar_UserAddedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles grd_tar.UserAddedRow
        If Not IsNumeric(editCODICE.Text) Then
            ' Mono's grid raises this again for the same row, and while the row is taken back: the
            ' refusal is made once, when the grid is idle (rifiuta_tariffa).
            If Not rifiuto_in_attesa Then BeginInvoke(New MethodInvoker(AddressOf rifiuta_tariffa))
            ' Set after the test, so only the first event of a burst calls BeginInvoke.
            rifiuto_in_attesa = True
            Exit Sub
        End If
        Dim k As Int32
        ' The row being typed is the grid's current row; column 1 of that row receives the
        ' employee code.
        k = grd_tar.CurrentRow.Index
        grd_tar.Item(1, k).Value = editCODICE.Text
        ' The row is kept and the grid bound again, so that Mono's grid leaves its new-row state
        ' (it would add a row at each cell left).
        TARIFFEBindingSource.EndEdit()
        grd_tar.DataSource = Nothing
        grd_tar.DataSource = TARIFFEBindingSource
        ' Mono's grid has also added an empty row of its own: it goes once the grid is idle.
        BeginInvoke(New MethodInvoker(AddressOf togli_vuote))

    End Sub

    ''' <summary>Drops the tariff rows that have no employee code; on save also those with nothing typed,
    ''' which Mono's grid adds, with the code, as soon as its new-row line is entered.</summary>
    Private Sub togli_vuote(Optional ByVal anche_senza_dati As Boolean = False)
        ' Without the flag only rows lacking TA_DIP match; with it, rows whose TA_DATAIN,
        ' TA_DATAFI and TA_COSTO are all null match as well. Delete removes rows still in Added
        ' state outright and marks loaded rows for deletion at the next Update.
        For Each vuota As DataRow In TariffeDS.TARIFFE.Select("TA_DIP IS NULL" & If(anche_senza_dati, " OR (TA_DATAIN IS NULL AND TA_DATAFI IS NULL AND TA_COSTO IS NULL)", ""))
            vuota.Delete()
        Next
    End Sub

    ''' <summary>Refuses the row added without an employee code: the row still being added and the
    ''' empty ones that Mono's grid left are taken back.</summary>
    Private Sub rifiuta_tariffa()
        ' Order matters: the binding source's pending new row is cancelled first, then the
        ' leftover empty rows are dropped, then the grid's own edit, and the flag is cleared last
        ' so a later bad row can be refused again.
        MsgBox("Codice dipendente errato")
        TARIFFEBindingSource.CancelEdit()
        togli_vuote()
        grd_tar.CancelEdit()
        rifiuto_in_attesa = False
    End Sub

    ''' <summary>
    ''' Starts a new employee only when neither mode is active: binds the boxes, appends a new row
    ''' and proposes the current NUMDIP counter as its code; the counter is advanced only when
    ''' saving.
    ''' </summary>
    Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click

        If G_nuodip = True Then
            MsgBox("Fase inserimento nuovo cliente iniziata")
            Exit Sub
        End If
        If G_visdip = True Then
            MsgBox("Fase visualizzazione iniziata")
            Exit Sub
        End If
        G_nuodip = True
        Me.btnNavFirst.Enabled = False
        Me.btnNavNext.Enabled = False
        Me.btnLast.Enabled = False
        Me.btnNavPrev.Enabled = False
        Me.btnCancel.Enabled = True
        ' Bindings come before AddNew so the boxes show the new row.
        binda_campi()
        Me.DIPENDENTIBindingSource.AddNew()
        ' The new row is the last one: Mono's AddNew does not move to it as Windows does.
        Me.DIPENDENTIBindingSource.MoveLast()
        Dim db1 As DAO.Database
        Dim rs01tmp As DAO.Recordset

        db1 = DAODBEngine_definst.OpenDatabase(G_dir & "\" & "GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        rs01tmp = db1.OpenRecordset("CODDIPE")
        ' An empty CODDIPE table leaves the recordset at EOF; a counter row with KEY01 "DIP" and
        ' NUMDIP 1 is created and 1 becomes the code.
        If rs01tmp.NoMatch = True Or rs01tmp.EOF = True Then
            ' busta["NUMDIP"] e' vuoto
            ' va inizializzato a 1
            rs01tmp.AddNew()
            rs01tmp.Fields("KEY01").Value = "DIP"
            rs01tmp.Fields("NUMDIP").Value = 1
            rs01tmp.Update()
            editCODICE.Text = 1
            rs01tmp.Close()
            db1.Close()
        Else
            ' The stored counter value is shown unchanged.
            editCODICE.Text = rs01tmp.Fields("NUMDIP").Value
            rs01tmp.Close()
            db1.Close()
        End If

        btn_load.Enabled = False
        Me.btnNavFirst.Enabled = False
        Me.btnNavPrev.Enabled = False
        Me.btnNavNext.Enabled = False
        Me.btnLast.Enabled = False
    End Sub

    ''' <summary>
    ''' In insert mode the code is taken from the counter, the counter is advanced and both tables
    ''' are saved, then the boxes are unbound and blanked; otherwise the tariffs are saved and
    ''' reloaded and the employee row is saved, keeping the boxes bound.
    ''' </summary>
    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' Validating the boxes writes their text into the bound row (Mono's EndEdit does not).
        Me.ValidateChildren()
        ' The cell being typed in is written too (Mono's grid does not end its edit when validated).
        grd_tar.EndEdit()
        ' Tariff rows left without an employee code or with nothing typed are dropped (see grd_tar_UserAddedRow).
        Me.TARIFFEBindingSource.EndEdit()
        ' No new-row line meanwhile: Mono's grid would add a row there as the current one is removed.
        grd_tar.AllowUserToAddRows = False
        ' Runs after the edits above are committed, so that rows with nothing typed are already in
        ' the table to be dropped.
        togli_vuote(True)
        grd_tar.AllowUserToAddRows = True
        If G_nuodip = True Then
            Dim db1 As DAO.Database
            Dim rs01tmp As DAO.Recordset

            db1 = DAODBEngine_definst.OpenDatabase(G_dir & "\" & "GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
            rs01tmp = db1.OpenRecordset("CODDIPE")
            rs01tmp.MoveFirst()
            If rs01tmp.NoMatch = True Or rs01tmp.EOF = True Then
                ' busta["NUMDIP"] e' vuoto
                ' va inizializzato a 1
                rs01tmp.AddNew()
                rs01tmp.Fields("KEY01").Value = "DIP"
                rs01tmp.Fields("NUMDIP").Value = 1
                rs01tmp.Update()
                editCODICE.Text = 1
                rs01tmp.Close()
                db1.Close()
            Else

                rs01tmp.Edit()
                ' The counter value becomes the code and the counter moves past it: NUMDIP 5 gives
                ' code 5 and leaves 6 for the next employee.
                editCODICE.Text = rs01tmp.Fields("NUMDIP").Value
                rs01tmp.Fields("NUMDIP").Value = rs01tmp.Fields("NUMDIP").Value + 1
                rs01tmp.Update()
                rs01tmp.Close()
                db1.Close()
            End If

            ' Tariffs are written before the employee row, and each DataSet is then marked
            ' unchanged.
            Me.TARIFFEBindingSource.EndEdit()
            Me.TARIFFETableAdapter.Update(Me.TariffeDS)
            TariffeDS.AcceptChanges()
            Me.DIPENDENTIBindingSource.EndEdit()
            Me.DIPENDENTITableAdapter.Update(Me.DipeDS.DIPENDENTI)
            DipeDS.AcceptChanges()
            G_nuodip = False
            ' Empties the grid ready for the next entry.
            TariffeDS.Clear()
            btn_load.Enabled = True
            Me.btnNavFirst.Enabled = False
            Me.btnNavNext.Enabled = False
            Me.btnLast.Enabled = False
            Me.btnNavPrev.Enabled = False
            Me.btnCancel.Enabled = False
            ' Unbinding before blanking keeps the empty texts out of the saved row.
            LIBERA_campi()
            Azz_campi()
        Else
            btn_load.Enabled = True
            Me.btnNavFirst.Enabled = True
            Me.btnNavPrev.Enabled = True
            Me.btnNavNext.Enabled = True
            Me.btnLast.Enabled = True
            Me.TARIFFEBindingSource.EndEdit()
            ' When there is more than one tariff row and the last has no TADIP value it is removed
            ' before Update: with 3 rows and a null TADIP in the third, only 2 are kept.
            Me.TARIFFEBindingSource.MoveLast()
            If TARIFFEBindingSource.Count > 1 Then
                If IsDBNull(grd_tar.Item("TADIP", grd_tar.CurrentCell.RowIndex).Value) = True Then
                    Me.TARIFFEBindingSource.RemoveCurrent()
                    TARIFFEBindingSource.EndEdit()
                End If
            End If

            Me.TARIFFETableAdapter.Update(Me.TariffeDS)
            TariffeDS.AcceptChanges()
            ' The tariffs are read back from the database, with no new-row line during the refill,
            ' as in PositionChanged.
            grd_tar.AllowUserToAddRows = False
            TariffeDS.Clear()
            ' Val turns a blank code into 0, so CShort does not throw here.
            TARIFFETableAdapter.FillDIPE(TariffeDS.TARIFFE, CShort(Val(editCODICE.Text)))
            grd_tar.AllowUserToAddRows = True
            Me.DIPENDENTIBindingSource.EndEdit()
            Me.DIPENDENTITableAdapter.Update(Me.DipeDS.DIPENDENTI)
            DipeDS.AcceptChanges()
        End If
    End Sub

    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click

    End Sub

    ''' <summary>
    ''' Works only in browse mode, when the button reads "Fine Visualizza"; after confirmation it
    ''' deletes the employee's tariffs and then the employee directly in the database by code.
    ''' </summary>
    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        If btn_load.Text = "Visualizza" Then Exit Sub
        Dim chiave As String
        chiave = MessageBox.Show("confermi?", "Cancellazione Dichiarazione", MessageBoxButtons.YesNo)
        ' The DialogResult is kept as text, and Yes converts to "6".
        If chiave = "6" Then
            Me.TARIFFETableAdapter.DeleteDIPE(CShort(editCODICE.Text))
            TariffeDS.AcceptChanges()
            Me.DIPENDENTITableAdapter.DeleteDIPE(CShort(editCODICE.Text))
            Me.DipeDS.AcceptChanges()
            PositionChanged()
        End If
    End Sub

    ''' <summary>
    ''' Pads cb with zeros on the right to EANLen characters and encodes it with EAN13: a
    ''' 10-character code becomes that code plus "00". An empty cb leaves lbl_code and P_lblcode
    ''' untouched; a padded string that is not 12 digits yields "".
    ''' </summary>
    Private Sub calc_bar(ByVal cb As String)
        If cb <> "" Then
            Dim ck As String
            Dim lblck As String

            lblck = cb & New String("0"c, EANLen - Len(cb))
            ck = EAN13(lblck)
            lbl_code.Text = ck
            P_lblcode = lbl_code.Text
        End If

    End Sub
    ''' <summary>
    ''' Takes exactly 12 digits and returns the text that draws an EAN-13 in a barcode font, or ""
    ''' for any other input. Because chaine is ByRef, the caller's string gets the check digit
    ''' appended.
    ''' </summary>
    Public Function EAN13(ByRef chaine As String) As String

        Dim i As Int16, j As Int16
        Dim res As String = ""

        If Len(chaine) = 12 Then
            For i = 1 To 12
                ' A non-digit sets i to 0 before leaving the loop; only a full pass ends with i =
                ' 13, which the next test requires.
                If Asc(Mid$(chaine, i, 1)) < 48 Or Asc(Mid$(chaine, i, 1)) > 57 Then
                    i = 0
                    Exit For
                End If
            Next
            If i = 13 Then
                ' Algorithme de calcul de la clé
                i = 12
                ' The digits at positions 12, 10, ..., 2 are weighted by 3 and those at 11, 9,
                ' ..., 1 by 1. For 400638133393: (0+6+8+3+3+3)·3 = 69, plus 4+0+3+1+3+9 = 20,
                ' gives 89, and (10 − 9) mod 10 = 1 is appended.
                Do
                    j += Val(Mid$(chaine, i, 1))
                    i -= 2
                Loop While i >= 1
                j *= 3

                i = 11
                Do
                    j += Val(Mid$(chaine, i, 1))
                    i -= 2
                Loop While i >= 1
                ' On met à jour le code barre
                chaine = chaine & ((10 - j Mod 10) Mod 10)

                ' Et on peut enfin créer l'EAN-13
                Dim temp As String

                ' Partie fixe
                temp = Mid$(chaine, 1, 1) & Chr(65 + Val(Mid$(chaine, 2, 1)))

                ' Juste pour que ce soit plus simple à lire
                j = Val(Mid$(chaine, 1, 1))

                ' Chiffres de contrôle
                For i = 3 To 7
                    ' Whether digits 3 to 7 use the "A" set or the "K" set depends on the first
                    ' digit: with first digit 4, positions 4 and 5 take "A" and positions 3, 6 and
                    ' 7 take "K".
                    Dim bDecalee As Boolean = False
                    Select Case i
                        Case 3
                            If j = 0 Or j = 1 Or j = 2 Or j = 3 Then bDecalee = True
                        Case 4
                            If j = 0 Or j = 4 Or j = 7 Or j = 8 Then bDecalee = True
                        Case 5
                            If j = 0 Or j = 1 Or j = 4 Or j = 5 Or j = 9 Then bDecalee = True
                        Case 6
                            If j = 0 Or j = 2 Or j = 5 Or j = 6 Or j = 7 Then bDecalee = True
                        Case 7
                            If j = 0 Or j = 3 Or j = 6 Or j = 8 Or j = 9 Then bDecalee = True
                    End Select
                    If bDecalee = True Then
                        ' Chr(65 + d) gives "A" to "J" and Chr(75 + d) gives "K" to "T" for digits
                        ' 0 to 9.
                        temp = temp & Chr(65 + Val(Mid$(chaine, i, 1)))
                    Else
                        temp = temp & Chr(75 + Val(Mid$(chaine, i, 1)))
                    End If
                Next

                ' Marqueur central
                temp = temp & "*"

                ' Autres nombres
                For i = 8 To 13
                    ' Digits 8 to 13, the check digit included, are written as "a" to "j".
                    temp = temp & Chr(97 + Val(Mid$(chaine, i, 1)))
                Next

                temp = temp & "+"
                res = temp

            End If
        End If

        EAN13 = res

    End Function
    ''' <summary>
    ''' Encodes a 2- or 5-digit add-on as "[" followed by one letter per digit, with "\" after every
    ''' digit but the last; any other length or a non-digit returns "". For 2 digits the selector is
    ''' 10 plus the number mod 4, the string being converted to a number implicitly: "12" gives 10,
    ''' both digits take the "A" set, and the result is "[B\C".
    ''' </summary>
    Public Function AddOn(ByRef chaine As String) As String

        Dim i As Int16
        Dim CheckDigit As Int16
        Dim res As String = ""

        ' The condition holds exactly when the length is 2 or 5.
        If Not (Len(chaine) <> 2 And Len(chaine) <> 5) Then
            For i = 1 To Len(chaine)
                If Asc(Mid$(chaine, i, 1)) < 48 Or Asc(Mid$(chaine, i, 1)) > 57 Then
                    GoTo Fin
                End If
            Next

            ' Calcul de la clé
            If Len(chaine) = 2 Then
                ' 2 chiffres
                CheckDigit = 10 + (chaine Mod 4)
            Else
                ' 5 chiffres
                For i = 1 To 5 Step 2
                    CheckDigit += Val(Mid$(chaine, i, 1))
                Next
                ' For "52495": (5+4+5)·3 = 42, plus (2+9)·9 = 99, gives 141, and 141 mod 10 = 1.
                CheckDigit = (CheckDigit * 3 + Val(Mid$(chaine, 2, 1)) * 9 + Val(Mid$(chaine, 4, 1)) * 9) Mod 10
            End If

            ' Construction du code barre
            res = "["
            For i = 1 To Len(chaine)
                Dim bDecalee As Boolean = False
                Select Case i
                    Case 1
                        Select Case CheckDigit
                            Case 4, 5, 6, 7, 8, 9, 10, 11
                                bDecalee = True
                        End Select
                    Case 2
                        Select Case CheckDigit
                            Case 1, 2, 3, 5, 6, 9, 10, 12
                                bDecalee = True
                        End Select
                    Case 3
                        Select Case CheckDigit
                            Case 0, 2, 3, 6, 7, 8
                                bDecalee = True
                        End Select
                    Case 4
                        Select Case CheckDigit
                            Case 0, 1, 3, 4, 8, 9
                                bDecalee = True
                        End Select
                    Case 5
                        Select Case CheckDigit
                            Case 0, 1, 2, 4, 5, 7
                                bDecalee = True
                        End Select
                End Select
                If bDecalee = True Then
                    res = res & Chr(65 + Val(Mid$(chaine, i, 1)))
                Else
                    res = res & Chr(75 + Val(Mid$(chaine, i, 1)))
                End If
                If (Len(chaine) = 2 And i = 1) Or (Len(chaine) = 5 And i < 5) Then
                    ' séparateur
                    res = res & "\"
                End If
            Next
        End If

Fin:

        AddOn = res

    End Function

    ''' <summary>
    ''' Empties STCORPO in the print database, writes one row holding the encoded pass code, name,
    ''' address and "CAP CITTA PR" line, then opens the st_pass.rpt report over it.
    ''' </summary>
    Private Sub btn_stpass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stpass.Click
        ' pulizia tabella stampa
        Dim db1 As DAO.Database
        db1 = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\ARC\STFATTURE.MDB")

        Dim doc1 As Utility.st_documento

        ' pulizia corpo stampa
        Dim rs01tmp As DAO.Recordset
        rs01tmp = db1.OpenRecordset("STCORPO")
        ' An empty table skips the delete loop; each remaining row is deleted and then passed.
        If (rs01tmp.NoMatch = True Or rs01tmp.EOF = True) Then
        Else
            rs01tmp.MoveFirst()
            While Not rs01tmp.EOF
                rs01tmp.Delete()
                rs01tmp.MoveNext()
            End While
        End If
        ' aggiorno corpo
        rs01tmp.AddNew()
        rs01tmp.Fields("STIND").Value = 1
        Dim t1 As String
        Dim tt As String
        ' stampopass
        tt = "00" & G_azi
        Dim t As String
        ' Str converts the text to a number and adds a leading space for positives, hence the
        ' Trim; the last six characters keep the code zero-padded: 27 gives "000027".
        t = "000000" & Trim(Str(editCODICE.Text))
        t = Mid(t, Len(t) - 5, 6)
        lbl_codepass.Text = tt & t

        t1 = lbl_codepass.Text

        EANLen = 12

        ' With a four-character G_azi, "00" plus four plus six characters is exactly 12; longer
        ' codes are cut to 12 and shorter ones are zero-padded by calc_bar.
        If Len(t1) > 12 Then
            t1 = Mid(t1, 1, 12)
        End If

        ' calc_bar fills P_lblcode, which the next line stores.
        calc_bar(Trim(t1))
        rs01tmp.Fields("STCODART").Value = P_lblcode
        rs01tmp.Fields("STDES1").Value = editNOME.Text
        rs01tmp.Fields("STDES2").Value = editINDIRIZZO.Text
        rs01tmp.Fields("STDES3").Value = Trim(editCAP.Text) & " " & Trim(editCITTA.Text) & " " & Trim(editPR.Text)

        rs01tmp.Update()
        rs01tmp.Close()
        db1.Close()
        doc1 = New Utility.st_documento
        doc1 = New Utility.st_documento
        doc1.P_titrep = "Stampa pass"
        doc1.P_nomerep = "st_pass.rpt"
        doc1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes one fixed-width line per DIPENDENTI row to a file named after G_azi in the chosen
    ''' folder: G_azi, the code padded to four digits, then the name padded or cut to 40 characters;
    ''' an empty table only shows a message.
    ''' </summary>
    Private Sub btn_lisdipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_lisdipe.Click
        Dim db1 As DAO.Database
        db1 = DAODBEngine_definst.OpenDatabase(G_dir & "\" & "GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")
        Dim cnome As String
        Dim rs01tmp As DAO.Recordset
        rs01tmp = db1.OpenRecordset("DIPENDENTI")
        If (rs01tmp.NoMatch = True Or rs01tmp.EOF = True) Then
            MsgBox("Archivio dipendenti vuoto")
            rs01tmp.Close()
            db1.Close()
            Exit Sub
        End If
        Folder.ShowDialog()


        Dim tes As String
        tes = Folder.SelectedPath
        rs01tmp.MoveFirst()


        tes = tes & "\" & G_azi & ".txt"


        ' File number 1 is opened in Output mode, which replaces an existing file of the same
        ' name.
        FileOpen(1, tes, OpenMode.Output)
        While Not (rs01tmp.NoMatch = True Or rs01tmp.EOF = True)
            Dim SKY As String
            SKY = "0000" & Trim(Str(rs01tmp.Fields("DI_COD").Value))
            SKY = G_azi & Mid(SKY, Len(SKY) - 3, 4)
            ' Appending 40 spaces and keeping the first 40 characters makes the name column a
            ' fixed 40 wide, so "ABC" is followed by 37 spaces.
            cnome = Trim(rs01tmp.Fields("DI_NOME").Value) & Space(40)
            cnome = Mid(cnome, 1, 40)
            SKY = SKY & cnome
            PrintLine(1, SKY)
            rs01tmp.MoveNext()

        End While
        FileClose(1)
        rs01tmp.Close()
        db1.Close()

        MsgBox("Dati salvati in: " & tes)
    End Sub
    ''' <summary>
    ''' Binds the eight boxes to DIPENDENTI columns. Adding a second binding to the same Text
    ''' property raises an error, so every call must be undone by LIBERA_campi before the next;
    ''' btn_nuovo/save and the two btn_load branches keep that pairing.
    ''' </summary>
    Private Sub binda_campi()
        editCODICE.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_COD"))
        editNOME.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_NOME"))
        editINDIRIZZO.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_INDI"))
        editCITTA.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_CIT"))
        editCAP.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_CAP"))
        editPR.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_PR"))
        editTELEFONO.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_TEL"))
        editQUALIFICA.DataBindings.Add(New Binding("Text", Me.DIPENDENTIBindingSource, "DI_QUAL"))

    End Sub
    ''' <summary>
    ''' Undoes binda_campi so the boxes no longer read or write the current row.
    ''' </summary>
    Private Sub LIBERA_campi()
        ' Mono's Clear leaves each binding on its box, still reading and writing the row: stop it first.
        For Each casella As Control In GroupBox1.Controls
            For Each b As Binding In casella.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                b.ControlUpdateMode = ControlUpdateMode.Never
            Next
        Next
        editCODICE.DataBindings.Clear()
        editNOME.DataBindings.Clear()
        editINDIRIZZO.DataBindings.Clear()
        editCITTA.DataBindings.Clear()
        editCAP.DataBindings.Clear()
        editPR.DataBindings.Clear()
        editTELEFONO.DataBindings.Clear()
        editQUALIFICA.DataBindings.Clear()
    End Sub
    ''' <summary>
    ''' Blanks the boxes and the pass label; callers unbind first so the blanks do not reach the
    ''' row.
    ''' </summary>
    Private Sub Azz_campi()
        editCODICE.Text = ""
        editNOME.Text = ""
        editINDIRIZZO.Text = ""
        editCITTA.Text = ""
        editCAP.Text = ""
        editPR.Text = ""
        editTELEFONO.Text = ""
        editQUALIFICA.Text = ""
        lbl_codepass.Text = ""
    End Sub

    Private Sub editTELEFONO_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editTELEFONO.TextChanged

    End Sub

    ''' <summary>
    ''' Toggles browse mode, refused during a new entry: entering binds, loads every employee and
    ''' shows the first; leaving unbinds, blanks the boxes and disables navigation.
    ''' </summary>
    Private Sub btn_load_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_load.Click
        If G_nuodip = True Then
            MsgBox("Fase nuovo inserimento iniziata")
            Exit Sub
        End If
        If G_visdip = False Then
            G_visdip = True

            binda_campi()
            btn_load.Text = "Fine Visualizza"
            ' Filled after binding, so the boxes show the first row straight away.
            Me.DIPENDENTITableAdapter.Fill(Me.DipeDS.DIPENDENTI)
            TariffeDS.Clear()
            Me.btnNavFirst.Enabled = True
            Me.btnNavNext.Enabled = True
            Me.btnLast.Enabled = True
            Me.btnNavPrev.Enabled = True

            Me.btnCancel.Enabled = True

            PositionChanged()
        Else
            G_visdip = False
            LIBERA_campi()
            Azz_campi()
            btn_load.Text = "Visualizza"
            TariffeDS.Clear()
            Me.btnNavFirst.Enabled = False
            Me.btnNavNext.Enabled = False
            Me.btnLast.Enabled = False
            Me.btnNavPrev.Enabled = False

            Me.btnCancel.Enabled = False
            Me.lblNavLocation.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Each navigation button moves the binding source and then calls PositionChanged to reload
    ''' that employee's tariffs.
    ''' </summary>
    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        DIPENDENTIBindingSource.MoveFirst()
        PositionChanged()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        DIPENDENTIBindingSource.MovePrevious()
        PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        DIPENDENTIBindingSource.MoveNext()
        PositionChanged()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        DIPENDENTIBindingSource.MoveLast()
        PositionChanged()
    End Sub

    ''' <summary>
    ''' Closes the adapter connections, then delvuoti removes tariff rows left without an employee
    ''' code.
    ''' </summary>
    Private Sub dipendenti_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        TARIFFETableAdapter.Connection.Close()
        DIPENDENTITableAdapter.Connection.Close()
        delvuoti()
    End Sub

    Private Sub dipendenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi must hold the company code before anything reads it, so it is set first.
        G_azi = AZI_Codice
        Call assegnadir()
        TARIFFETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=" & G_dir & "\" & "GEADB.mdb;" & _
        "Persist Security Info=True;" & _
        "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        DIPENDENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=" & G_dir & "\" & "GEADB.mdb;" & _
        "Persist Security Info=True;" & _
        "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        G_nuodip = False
        G_visdip = False
        stb00.Panels(1).Text = CStr(DateTime.Now.Date)

    End Sub
    ''' <summary>
    ''' Runs its own connection to delete every TARIFFE row whose TA_DIP is null; a failure is shown
    ''' in a message box rather than thrown.
    ''' </summary>
    Private Sub delvuoti()
        Dim objCommand As OleDbCommand
        Dim objConnection As New OleDbConnection
        Dim juridicConn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" & _
         "Data Source=" & G_dir & "\" & "GEADB.mdb;" & _
        "Persist Security Info=True;" & _
        "Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

        juridicConn.Open()
        objCommand = New OleDbCommand
        objCommand.Connection = juridicConn
        objConnection.InitializeLifetimeService()
        objCommand.CommandText = "DELETE FROM TARIFFE WHERE TA_DIP IS NULL"
        Try

            objCommand.ExecuteNonQuery()
        Catch ex As Exception   ' We want the exception text returned to us
            ' Err.Description carries the message of the exception just caught.
            MsgBox(Err.Description)
        End Try
        Threading.Thread.Sleep(100)
        Application.DoEvents()
        objCommand.Dispose()

        ' Shutdown the connection.
        juridicConn.Close()
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\dipe.chm", "dip_anadipe.html")
    End Sub
End Class
