''' <summary>
''' Maintains the company register stored in the AZIENDE table of AZIENDE.MDB, using a typed table
''' adapter and a binding source that feed the form's text boxes. Two global flags turn the form
''' into a small state machine. G_azivis is set while existing rows are shown for browsing and
''' editing, G_azinew while a new row is being entered, and both start cleared. Text boxes are bound
''' to the binding source only while one of these modes is active and are unbound and blanked when
''' it ends. Saving a new company also adds its default ledger-account row, creates its folder and
''' copies a template database into it. A separate button makes the displayed company the active one
''' by filling the G_dir, G_azi and G_rag globals.
''' </summary>
Public Class aziende2


    Private Sub aziende2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string is built at run time from Percorso, so the table adapter always
        ' reads AZIENDE.MDB in that folder, whatever connection the designer set.
        Me.AZIENDETableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Percorso & "\AZIENDE.MDB;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER"
        Me.AZIENDETableAdapter.Fill(Me.AziendeDS.AZIENDE)
        ' Both flags start cleared, so the form opens idle: save writes nothing and selecting a
        ' company is refused until Visualizza is pressed.
        G_azinew = False
        G_azivis = False
    End Sub

    Private Sub objds_aziende_PositionChanged()
        ' Position is zero-based, so the first of 12 rows reads "1 di  12". An empty source has
        ' Position -1, which reads "0 di  0".
        lblNavLocation.Text = Me.AZIENDEBindingSource.Position + 1 & " di  " & Me.AZIENDEBindingSource.Count
    End Sub
    Private Sub btnCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.AZIENDEBindingSource.CancelEdit()
    End Sub

    ' change color of text entry fields when we "Enter" or "Leave" them
    Private Sub editAZCOD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCOD.Enter
        editAZCOD.BackColor = Color.Yellow
    End Sub
    Private Sub editAZANN_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZANN.Enter
        editAZANN.BackColor = Color.Yellow
    End Sub

    Private Sub editAZCAP_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCAP.Enter
        editAZCAP.BackColor = Color.Yellow
    End Sub

    Private Sub editAZCIT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCIT.Enter
        editAZCIT.BackColor = Color.Yellow
    End Sub

    Private Sub editAZIND_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIND.Enter
        editAZIND.BackColor = Color.Yellow
    End Sub

    Private Sub editAZIVA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIVA.Enter
        editAZIVA.BackColor = Color.Yellow
    End Sub

    Private Sub editAZPRO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZPRO.Enter
        editAZPRO.BackColor = Color.Yellow
    End Sub

    Private Sub editAZRAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZRAG.Enter
        editAZRAG.BackColor = Color.Yellow
    End Sub

    Private Sub editAZTEL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZTEL.Enter
        editAZTEL.BackColor = Color.Yellow
    End Sub

    Private Sub editREPACC_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPACC.Enter
        editREPACC.BackColor = Color.Yellow
    End Sub

    Private Sub editREPDDT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPDDT.Enter
        editREPDDT.BackColor = Color.Yellow
    End Sub

    Private Sub editREPFDT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPFDT.Enter
        editREPFDT.BackColor = Color.Yellow
    End Sub

    Private Sub editREPIMM_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPIMM.Enter
        editREPIMM.BackColor = Color.Yellow
    End Sub

    Private Sub editREPPRE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPPRE.Enter
        editREPPRE.BackColor = Color.Yellow
    End Sub

    Private Sub editREPPRE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPPRE.Leave
        editREPPRE.BackColor = Color.Gainsboro
    End Sub
    Private Sub editREPIMM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPIMM.Leave
        editREPIMM.BackColor = Color.Gainsboro
    End Sub
    Private Sub editREPFDT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPFDT.Leave
        editREPFDT.BackColor = Color.Gainsboro
    End Sub
    Private Sub editREPDDT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPDDT.Leave
        editREPDDT.BackColor = Color.Gainsboro
    End Sub
    Private Sub editREPACC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPACC.Leave
        editREPACC.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZTEL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZTEL.Leave
        editAZTEL.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZRAG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZRAG.Leave
        editAZRAG.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZPRO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZPRO.Leave
        editAZPRO.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZIVA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIVA.Leave
        editAZIVA.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZIND_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZIND.Leave
        editAZIND.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZCOD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCOD.Leave
        editAZCOD.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZCIT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCIT.Leave
        editAZCIT.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZCAP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCAP.Leave
        editAZCAP.BackColor = Color.Gainsboro
    End Sub
    Private Sub editAZANN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZANN.Leave
        editAZANN.BackColor = Color.Gainsboro
    End Sub

    Private Sub crea_arc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crea_arc.Click
        ' Delegates entirely to CreaArticoli; nothing on this form is read or changed here.
        CreaArticoli()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog's result is not checked, so the box receives whatever SelectedPath holds once
        ' the dialog closes, even after a cancel.
        FinestraApri.ShowDialog()
        editDIRFILE.Text = ""
        editDIRFILE.Text = FinestraApri.SelectedPath
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Selecting a company needs view mode, because the code, name and folder are read from the
        ' bound boxes of the current row.
        If G_azivis = False Then Exit Sub

        ' With a folder of C:\dati and code 0003, G_dir becomes C:\dati\0003.
        G_dir = editDIRFILE.Text & "\" & editAZCOD.Text
        dipe.Text = "Ge.A.Net - Azienda: " & editAZRAG.Text
        G_azi = editAZCOD.Text

        Dim dbA As DAO.Database
        Dim rsA As DAO.Recordset
        ' The lookup opens AZIENDE.MDB in the folder typed in editDIRFILE, not in Percorso, and
        ' scans the AZIENDE table from its first record.
        dbA = UpgradeSupport.DAODBEngine_definst.OpenDatabase(editDIRFILE.Text + "\AZIENDE.MDB")
        rsA = dbA.OpenRecordset("AZIENDE")
        rsA.MoveFirst()
        ' The scan stops at the first row whose AZCOD equals the code text exactly, or at the end
        ' of the table. When nothing matches, the form caption and G_rag keep their earlier
        ' values.
        Do While Not rsA.NoMatch And Not rsA.EOF
            If rsA.Fields("AZCOD").Value = G_azi Then
                Me.Text = "Ge.A.Net - Azienda: " & rsA.Fields("AZCOD").Value & " - " & rsA.Fields("AZRAG").Value
                G_rag = rsA.Fields("AZRAG").Value
                Exit Do
            End If
            rsA.MoveNext()
        Loop
        ' The recordset is closed before the database that owns it.
        rsA.Close()
        dbA.Close()
    End Sub

    Private Sub editREPFAB_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPFAB.Enter
        editREPFAB.BackColor = Color.Yellow
    End Sub

    Private Sub editREPFAB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPFAB.Leave
        editREPFAB.BackColor = Color.Gainsboro
    End Sub
    Private Sub editREPNOC_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPNOC.Enter
        editREPNOC.BackColor = Color.Yellow
    End Sub

    Private Sub editREPNOC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editREPNOC.Leave
        editREPNOC.BackColor = Color.Gainsboro
    End Sub
    Private Sub editRISIMM_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISIMM.Enter
        editRISIMM.BackColor = Color.Yellow
    End Sub

    Private Sub editRISIMM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISIMM.Leave
        editRISIMM.BackColor = Color.Gainsboro
    End Sub
    Private Sub editRISACC_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISACC.Enter
        editRISACC.BackColor = Color.Yellow
    End Sub

    Private Sub editRISACC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISACC.Leave
        editRISACC.BackColor = Color.Gainsboro
    End Sub
    Private Sub editRISPRE_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISPRE.Enter
        editRISPRE.BackColor = Color.Yellow
    End Sub

    Private Sub editRISPRE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISPRE.Leave
        editRISPRE.BackColor = Color.Gainsboro
    End Sub

    Private Sub editRISNOT_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISNOT.Enter
        editRISNOT.BackColor = Color.Yellow
    End Sub

    Private Sub editRISNOT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editRISNOT.Leave
        editRISNOT.BackColor = Color.Gainsboro
    End Sub

    Private Sub editAZCODFIS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCODFIS.Enter
        editAZCODFIS.BackColor = Color.Yellow
    End Sub

    Private Sub editAZCODFIS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editAZCODFIS.Leave
        editAZCODFIS.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' Toggles view mode. The toggle is ignored during new entry, because rebinding would detach
    ''' the boxes from the pending new row.
    ''' </summary>
    Private Sub btnLoad_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If G_azinew = True Then Exit Sub
        If G_azivis = False Then
            btnLoad.Text = "Fine Visualizza"
            G_azivis = True
            ' Rows are reloaded from disk each time viewing starts, because leaving view mode
            ' clears the dataset.
            Me.AZIENDETableAdapter.Fill(Me.AziendeDS.AZIENDE)
            ' Binding after the fill makes the boxes show the first row at once, and the label is
            ' then set by hand.
            binda_campi()
            Call objds_aziende_PositionChanged()
            G_azivis = True
        Else
            G_azivis = False
            ' Bindings are removed first, so the blank text written by azz_campi reaches no row.
            ' Clearing the dataset discards any edits or deletions that were not saved.
            libera_campi()
            btnLoad.Text = "Visualizza"
            Me.AziendeDS.Clear()
            lblNavLocation.Text = ""
            azz_campi()
        End If

    End Sub
    Private Sub editAZRAG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editAZRAG.TextChanged

    End Sub

    Private Sub editAZCOD_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editAZCOD.TextChanged

    End Sub
    ''' <summary>
    ''' Removes every binding that binda_campi adds, so the two lists must name the same controls.
    ''' Adding a second Text binding to a box that is still bound raises an exception in WinForms,
    ''' so this must run before each new call to binda_campi.
    ''' </summary>
    Private Sub libera_campi()
        Me.editAZANN.DataBindings.Clear()
        Me.editAZCAP.DataBindings.Clear()
        Me.editAZCIT.DataBindings.Clear()
        Me.editAZCOD.DataBindings.Clear()
        Me.editAZCODFIS.DataBindings.Clear()
        Me.editAZIND.DataBindings.Clear()
        Me.editAZIVA.DataBindings.Clear()
        Me.editAZPRO.DataBindings.Clear()
        Me.editAZRAG.DataBindings.Clear()
        Me.editAZTEL.DataBindings.Clear()
        Me.editREPACC.DataBindings.Clear()
        Me.editREPDDT.DataBindings.Clear()
        Me.editREPFAB.DataBindings.Clear()
        Me.editREPFDT.DataBindings.Clear()
        Me.editREPIMM.DataBindings.Clear()
        Me.editREPNOC.DataBindings.Clear()
        Me.editREPPRE.DataBindings.Clear()
        Me.editRISACC.DataBindings.Clear()
        Me.editRISIMM.DataBindings.Clear()
        Me.editRISNOT.DataBindings.Clear()
        Me.editRISPRE.DataBindings.Clear()
        Me.editDIRFILE.DataBindings.Clear()
        Me.editFISINDIR.DataBindings.Clear()
        Me.editFISCITTA.DataBindings.Clear()
        Me.editFISCAP.DataBindings.Clear()
        Me.editFISPR.DataBindings.Clear()
    End Sub

    ''' <summary>
    ''' Binds each box's Text to a column of the binding source's current row. Edits in a box reach
    ''' the row when the box is validated, and moving the position shows another row.
    ''' </summary>
    Private Sub binda_campi()
        Me.editAZANN.DataBindings.Add("Text", AZIENDEBindingSource, "AZANN")
        Me.editAZCAP.DataBindings.Add("Text", AZIENDEBindingSource, "AZCAP")
        Me.editAZCIT.DataBindings.Add("Text", AZIENDEBindingSource, "AZCIT")
        Me.editAZCOD.DataBindings.Add("Text", AZIENDEBindingSource, "AZCOD")
        Me.editAZCODFIS.DataBindings.Add("Text", AZIENDEBindingSource, "AZCODFIS")
        Me.editAZIND.DataBindings.Add("Text", AZIENDEBindingSource, "AZIND")
        Me.editAZIVA.DataBindings.Add("Text", AZIENDEBindingSource, "AZIVA")
        Me.editAZPRO.DataBindings.Add("Text", AZIENDEBindingSource, "AZPRO")
        Me.editAZRAG.DataBindings.Add("Text", AZIENDEBindingSource, "AZRAG")
        Me.editAZTEL.DataBindings.Add("Text", AZIENDEBindingSource, "AZTEL")
        Me.editREPACC.DataBindings.Add("Text", AZIENDEBindingSource, "REPACC")
        Me.editREPDDT.DataBindings.Add("Text", AZIENDEBindingSource, "REPDDT")
        Me.editREPFAB.DataBindings.Add("Text", AZIENDEBindingSource, "REPFAB")
        Me.editREPFDT.DataBindings.Add("Text", AZIENDEBindingSource, "REPFDT")
        Me.editREPIMM.DataBindings.Add("Text", AZIENDEBindingSource, "REPIMM")
        Me.editREPNOC.DataBindings.Add("Text", AZIENDEBindingSource, "REPNOC")
        Me.editREPPRE.DataBindings.Add("Text", AZIENDEBindingSource, "REPPRE")
        Me.editRISACC.DataBindings.Add("Text", AZIENDEBindingSource, "RISACC")
        Me.editRISIMM.DataBindings.Add("Text", AZIENDEBindingSource, "RISIMM")
        Me.editRISNOT.DataBindings.Add("Text", AZIENDEBindingSource, "RISNOT")
        Me.editRISPRE.DataBindings.Add("Text", AZIENDEBindingSource, "RISPRE")
        Me.editDIRFILE.DataBindings.Add("Text", AZIENDEBindingSource, "DIRFILE")
        Me.editFISINDIR.DataBindings.Add("Text", AZIENDEBindingSource, "FIS_INDIR")
        Me.editFISCITTA.DataBindings.Add("Text", AZIENDEBindingSource, "FIS_CITTA")
        Me.editFISCAP.DataBindings.Add("Text", AZIENDEBindingSource, "FIS_CAP")
        Me.editFISPR.DataBindings.Add("Text", AZIENDEBindingSource, "FIS_PR")
    End Sub
    ''' <summary>
    ''' Blanks the unbound boxes. editDIRFILE is not included, so the folder path stays visible
    ''' after a mode ends.
    ''' </summary>
    Private Sub azz_campi()
        editAZANN.Text = ""
        editAZCAP.Text = ""
        editAZCIT.Text = ""
        editAZCOD.Text = ""
        editAZCODFIS.Text = ""
        editAZIND.Text = ""
        editAZIVA.Text = ""
        editAZPRO.Text = ""
        editAZRAG.Text = ""
        editAZTEL.Text = ""
        editREPACC.Text = ""
        editREPDDT.Text = ""
        editREPFAB.Text = ""
        editREPFDT.Text = ""
        editREPIMM.Text = ""
        editREPNOC.Text = ""
        editREPPRE.Text = ""
        editRISACC.Text = ""
        editRISIMM.Text = ""
        editRISNOT.Text = ""
        editRISPRE.Text = ""
        editFISINDIR.Text = ""
        editFISCITTA.Text = ""
        editFISCAP.Text = ""
        editFISPR.Text = ""
    End Sub

    Private Sub btn_nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nuovo.Click
        ' A second press while an entry is pending only warns; the pending row stays and is
        ' finished by saving.
        If G_azinew = True Then
            MsgBox("Fase nuovo inserimento iniziata")
            Exit Sub
        Else
            Dim s As String
            Dim i As Integer
            ' When browsing, the boxes are unbound and the button label is reset. The dataset
            ' itself is refilled and cleared inside creacod.
            If G_azivis = True Then
                libera_campi()
                btnLoad.Text = "Visualizza"
            End If
            ' The new code is the highest stored code plus one, zero-padded to four characters.
            ' From "0041": CInt gives 41, then 42; Str returns " 42" and Trim removes the space.
            ' "0000" & "42" is "000042", and Mid from position 6-3=3 for 4 characters gives
            ' "0042". An empty table yields "0", then "0001". A sum of 10000 or more keeps only
            ' its last four digits.
            s = creacod()
            i = CInt(s)
            i = i + 1
            s = "0000" & Trim(Str(i))
            s = Mid(s, Len(s) - 3, 4)
            G_azinew = True
            G_azivis = False
            ' creacod left the table empty, so AddNew appends the only row. The code is typed into
            ' editAZCOD after binding, so validation on save writes it into that row.
            Me.AZIENDEBindingSource.AddNew()
            binda_campi()
            editAZCOD.Text = s
        End If
    End Sub


    ''' <summary>
    ''' Finds the highest company code. Only editAZCOD is bound, the table is filled and sorted on
    ''' AZCOD, and the last row's code is read from the box. The sort compares text, so codes keep
    ''' numeric order only while they are zero-padded to equal length. Before returning, the dataset
    ''' is emptied and the binding removed, so the caller starts with an empty table and no
    ''' bindings.
    ''' </summary>
    Private Function creacod() As String
        editAZCOD.DataBindings.Add("Text", AZIENDEBindingSource, "AZCOD")
        Me.AZIENDETableAdapter.Fill(Me.AziendeDS.AZIENDE)
        Me.AZIENDEBindingSource.Sort = "AZCOD"
        Me.AZIENDEBindingSource.MoveLast()
        Dim cod As String = editAZCOD.Text
        ' With no rows, the box text does not come from any record, so "0" is used and the first
        ' code becomes 0001.
        If Me.AZIENDEBindingSource.Count = 0 Then cod = "0"
        Me.AziendeDS.Clear()
        editAZCOD.DataBindings.Clear()
        Return cod
    End Function

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' In new-record mode, saving also creates the company's ledger defaults, its folder and
        ' its database copy. In view mode, saving only writes the edits and deletions made while
        ' browsing.
        ' Validating the fields writes their text into the bound row (Mono's EndEdit does not).
        Me.ValidateChildren()
        If G_azinew = True Then
            ' EndEdit commits the pending new row, Update inserts it into the database, and
            ' AcceptChanges marks it unchanged. creacont reads the code from editAZCOD, so it must
            ' run before libera_campi and azz_campi blank the box.
            Me.AZIENDEBindingSource.EndEdit()
            Me.AZIENDETableAdapter.Update(Me.AziendeDS.AZIENDE)
            Me.AziendeDS.AcceptChanges()
            creacont()
            libera_campi()
            azz_campi()
            ' G_azivis stays cleared, so the form returns to idle. The saved row remains in the
            ' dataset until the next fill or clear.
            G_azinew = False
        Else
            ' Outside both modes there are no bound rows to write, so nothing is saved.
            If G_azivis = True Then
                ' Update sends both the edited rows and the rows marked deleted by btnDelete.
                ' AcceptChanges follows it so the same changes are not sent again.
                Me.AZIENDEBindingSource.EndEdit()
                Me.AZIENDETableAdapter.Update(Me.AziendeDS.AZIENDE)
                Me.AziendeDS.AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds one PERSCONTA row keyed by the new company code (CO_AZCOD), with a fixed default
    ''' account code for each posting purpose and empty strings for the purposes left unset. The row
    ''' is written with DAO on aziende.mdb under Percorso, apart from the table adapter's OLE DB
    ''' connection. Then the folder Percorso\code is created and the template arc\geadb.mdb is
    ''' copied into it as GEADB.MDB.
    ''' </summary>
    Private Sub creacont()
        Dim DB As DAO.Database
        Dim rs As DAO.Recordset
        DB = UpgradeSupport.DAODBEngine_definst.OpenDatabase(Percorso & "\aziende.mdb")
        rs = DB.OpenRecordset("PERSCONTA")
        rs.AddNew()
        rs.Fields("CO_AZCOD").Value = editAZCOD.Text
        rs.Fields("CO_CASSA").Value = "12.030.00001"
        rs.Fields("CO_ACQUISTI").Value = "50.001.00005"
        rs.Fields("CO_VENDITA").Value = "40.001.00001"
        rs.Fields("CO_CORRISP").Value = "40.001.00003"
        rs.Fields("CO_CORRVENT").Value = ""
        rs.Fields("CO_ERARIO").Value = "25.045.00014"
        rs.Fields("CO_IVAACQ").Value = "10.060.00015"
        rs.Fields("CO_IVAVEN").Value = "25.045.00015"
        rs.Fields("CO_IVASOSPACQ").Value = ""
        rs.Fields("CO_IVASOSPVEN").Value = "25.045.00016"
        rs.Fields("CO_IVAPRORACQ").Value = "50.015.00007"
        rs.Fields("CO_IVAPRORVEN").Value = "25.045.00015"
        rs.Fields("CO_IVAINDETRAIBILE").Value = "10.060.00016"
        rs.Fields("CO_GIROIVAIND").Value = "10.060.00016"
        rs.Fields("CO_IVAACQREGVEN").Value = "93.030.00002"
        rs.Fields("CO_IVARITARD").Value = ""
        rs.Fields("CO_INTPASS").Value = "72.020.00007"
        rs.Fields("CO_CONTOCLI").Value = "10.010.00000"
        rs.Fields("CO_CONTOFOR").Value = "25.030.00000"
        rs.Fields("CO_SPED_COSTI").Value = "50.001.00021"
        rs.Fields("CO_SPED_RICAVI").Value = "40.001.00006"
        rs.Fields("CO_SPES_IMB_COSTI").Value = "50.001.00004"
        rs.Fields("CO_SPES_IMB_RICAVI").Value = "40.001.00007"
        rs.Fields("CO_SPES_ACC_COSTI").Value = "50.001.00037"
        rs.Fields("CO_SPES_ACC_RICAVI").Value = "40.001.00015"
        rs.Fields("CO_SPES_CONTR_COS").Value = ""
        rs.Fields("CO_SPES_CONTR_RIC").Value = ""
        rs.Fields("CO_RESO_COSTI").Value = "40.001.00010"
        rs.Fields("CO_RESO_RICAVI").Value = "50.001.00010"
        rs.Fields("CO_ABBUONI_COSTI").Value = "40.001.00011"
        rs.Fields("CO_ABBUONI_RICAVI").Value = "50.001.00011"
        rs.Fields("CO_OMAGGIO_COSTI").Value = "50.001.00022"
        rs.Fields("CO_OMAGGIO_RICAVI").Value = "50.001.00011"
        rs.Fields("CO_IVAOMAGGIO").Value = "25.045.00017"
        rs.Fields("CO_BOLLI_COSTI").Value = "50.015.00001"
        rs.Fields("CO_BOLLI_RICAVI").Value = "40.001.00008"
        rs.Fields("CO_SPESEINC_COST").Value = "72.020.00008"
        rs.Fields("CO_SPESEINC_RIC").Value = "40.001.00009"
        rs.Fields("CO_STATOPATR_INI").Value = "91.010.00001"
        rs.Fields("CO_STATOPATR_FIN").Value = "91.010.00002"
        rs.Fields("CO_PROFPER").Value = "90.010.00001"
        rs.Fields("CO_RISESE").Value = "20.040.00001"
        rs.Fields("CO_RATATT").Value = "14.010.00001"
        rs.Fields("CO_RATPAS").Value = "27.010.00001"
        rs.Fields("CO_RISATT").Value = "14.010.00002"
        rs.Fields("CO_RISPAS").Value = "27.010.00002"
        rs.Fields("CO_PRESTAZIONI").Value = "40.001.00002"
        rs.Fields("CO_BANCHE").Value = "12.010.00000"
        rs.Fields("CO_SERAB").Value = "40.001.00020"
        rs.Fields("CO_RIFIUTI").Value = ""
        rs.Fields("CO_ARRATT").Value = "70.060.00012"
        rs.Fields("CO_ARRPAS").Value = "72.020.00012"
        rs.Update()
        rs.Close()
        DB.Close()
        ' Each file step has its own Try, so a failed folder creation is reported and the copy is
        ' still attempted. The PERSCONTA row is already written by then and stays in place if
        ' either step fails.
        Try
            My.Computer.FileSystem.CreateDirectory(Percorso + "\" + Trim(editAZCOD.Text))
        Catch ex As Exception
            ' Err.Description reports the exception just caught, shown in a message box titled
            ' with the module name.
            MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Modulo aziende2")
        End Try
        ' CopyFile is called without overwrite, so an existing GEADB.MDB in that folder raises an
        ' error that is reported, and the existing file is left in place.
        Try
            My.Computer.FileSystem.CopyFile(Percorso + "\arc\geadb.mdb", Percorso + "\" + Trim(editAZCOD.Text) + "\GEADB.MDB")
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.OkOnly, "modulo aziende2")
        End Try
    End Sub

    ''' <summary>
    ''' RemoveCurrent only marks the row deleted in the dataset. The deletion reaches the database
    ''' only when btn_salva runs in view mode, and leaving view mode without saving discards it.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' check number of rows in BindingSource 
        If Me.AZIENDEBindingSource.Count > 0 Then
            ' tell BindingSource to delete current record
            Me.AZIENDEBindingSource.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' CancelEdit undoes only the edit still pending on the current row. Edits already committed,
    ''' for example by moving to another row, stay in the dataset and are written by the next save.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' tell the BindingSource to forget any changes
        Me.AZIENDEBindingSource.CancelEdit()
    End Sub


    ''' <summary>
    ''' objds_aziende_PositionChanged has no Handles clause, so each navigation button must refresh
    ''' the label itself. Moving past either end leaves the position unchanged.
    ''' </summary>
    Private Sub btnNavFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavFirst.Click
        ' move the BindingSource to the first record
        Me.AZIENDEBindingSource.MoveFirst()
        ' update the label
        objds_aziende_PositionChanged()
    End Sub

    Private Sub btnNavPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavPrev.Click
        ' move the BindingSource to the prior record
        Me.AZIENDEBindingSource.MovePrevious()
        ' update the label
        objds_aziende_PositionChanged()
    End Sub

    Private Sub btnNavNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNavNext.Click
        ' move the BindingSource to the next record
        Me.AZIENDEBindingSource.MoveNext()
        ' update the label
        objds_aziende_PositionChanged()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        ' move the BindingSource to the last record
        Me.AZIENDEBindingSource.MoveLast()
        ' update the label
        objds_aziende_PositionChanged()
    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the given topic of a compiled help file at a fixed absolute path, with the form's
        ' parent control as owner.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\dipe.chm", "Anagrafica-azienda.html")
    End Sub
End Class
