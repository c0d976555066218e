Imports System.IO
Imports Dip
Imports mnu_dipe

Public Class DipendentiTests

    ''' <summary>The window as DIPE opens it for "Anagrafica Dipendenti".</summary>
    Private Shared Function Apri(ByVal dipe As DIPE) As dipendenti
        Dim f As New dipendenti With {.AZI_Codice = G_azi, .AZI_user = "mario", .MdiParent = dipe}
        f.Show()
        Return f
    End Function

    Private Shared Sub Scrivi(ByVal casella As TextBox, ByVal testo As String)
        casella.Focus()
        casella.Text = testo
        casella.Parent.SelectNextControl(casella, True, True, True, True)
    End Sub

    ''' <summary>Clicks a cell of the tariffs grid (the new-row line when riga is -1), types valore in it
    ''' (a date with the date picker) and ends the edit, unless aperta is set.</summary>
    Private Shared Function Cella(ByVal g As DataGridView, ByVal riga As Integer, ByVal colonna As String, ByVal valore As Object, Optional ByVal aperta As Boolean = False) As DataGridViewCell
        g.Focus()
        g.CurrentCell = g.Rows(If(riga < 0, g.NewRowIndex, riga)).Cells(colonna)
        g.BeginEdit(True)
        If TypeOf valore Is Date Then CType(g.EditingControl, CalendarEditingControl).Value = valore Else g.EditingControl.Text = valore
        If Not aperta Then g.EndEdit()
        Return g.CurrentCell
    End Function

    ''' <summary>Adds a tariff on the grid's new-row line: its start date, then its hourly cost, left
    ''' with Tab when tab is set (as with Return, Mono's grid moves onto the new-row line and adds a row
    ''' there at once), or still being typed when aperta is set.</summary>
    Private Shared Sub Tariffa(ByVal g As DataGridView, ByVal giorno As Date, ByVal costo As String, Optional ByVal tab As Boolean = False, Optional ByVal aperta As Boolean = False)
        Cella(g, -1, "TADATAIN", giorno)
        Cella(g, g.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells("TADATAIN").Value, giorno)).Index, "TACOSTO", costo, aperta)
        If tab Then g.CurrentCell = g.Rows(g.NewRowIndex).Cells("TADATAIN")
    End Sub

    ''' <summary>What the tariffs grid shows, its new-row line left out.</summary>
    Private Shared Function Righe(ByVal g As DataGridView) As String()
        Return g.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells("TADATAIN").FormattedValue) & " " & Convert.ToString(r.Cells("TACOSTO").FormattedValue)).ToArray()
    End Function

    Private Shared Function Tariffe(ByVal geadb As String) As Object
        Return Valore(geadb, "SELECT group_concat(ifnull(TA_DIP, 'NULL') || ':' || ifnull(substr(TA_DATAIN, 1, 10), 'NULL') || ':' || ifnull(TA_COSTO, 'NULL'), ' ') FROM (SELECT * FROM TARIFFE ORDER BY TA_ID)")
    End Function

    ''' <summary>Answers Yes to the confirmation that azione asks.</summary>
    Private Shared Sub Conferma(ByVal azione As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each m As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If m.Modal Then m.DialogResult = DialogResult.Yes
                               Next
                           End Sub
        t.Start()
        Try
            azione()
        Finally
            t.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DipendentiNuovoModificaStampaEsportaCercaElimina()
        Nuovo()
        Dim geadb = Azienda("0001", "Alfa srl")
        Dim dipe As New DIPE()
        dipe.Show()
        Dim f = Apri(dipe)
        Assert.Equal({"Archivio dipendenti vuoto"}, Dialoghi(Sub() f.btn_lisdipe.PerformClick()))

        ' No employee code yet: entering the tariffs' new-row line is refused once, and no row is left.
        Assert.Equal({"Codice dipendente errato"}, Dialoghi(Sub() f.grd_tar.CurrentCell = f.grd_tar.Rows(f.grd_tar.NewRowIndex).Cells("TADATAIN")))
        Assert.Equal(1, f.grd_tar.Rows.Count)

        ' In one window: two new employees, with one and two tariffs typed on the new-row line; the code
        ' shown is the one saved, the counter moves on, no empty tariff is shown or written (nor the row
        ' that Mono's grid adds when Tab leaves a tariff).
        f.btn_nuovo.PerformClick()
        Assert.Equal("1", f.editCODICE.Text)
        Scrivi(f.editNOME, "Rossi Mario")
        Tariffa(f.grd_tar, New Date(2024, 1, 15), "10", tab:=True)
        f.btn_salva.PerformClick()
        f.btn_nuovo.PerformClick()
        Assert.Equal("2", f.editCODICE.Text)
        Scrivi(f.editNOME, "Bianchi Anna")
        Tariffa(f.grd_tar, New Date(2024, 2, 1), "11")
        Tariffa(f.grd_tar, New Date(2024, 3, 1), "12")
        Application.DoEvents()
        Assert.Equal({"01/02/2024 11", "01/03/2024 12"}, Righe(f.grd_tar))
        f.btn_salva.PerformClick()
        Assert.Equal("1:Rossi Mario,2:Bianchi Anna", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME) FROM (SELECT * FROM DIPENDENTI ORDER BY DI_COD)"))
        Assert.Equal(3L, Valore(geadb, "SELECT NUMDIP FROM CODDIPE"))
        Assert.Equal("1:2024-01-15:10.0 2:2024-02-01:11.0 2:2024-03-01:12.0", Tariffe(geadb))

        ' Browse: each employee with its own tariffs; a change and one more tariff go to the one shown.
        f.btn_load.PerformClick()
        Assert.Equal("1 di  2", f.lblNavLocation.Text)
        Assert.Equal({"15/01/2024 10"}, Righe(f.grd_tar))
        ' Nuovo is refused while browsing, and the employee shown stays.
        Assert.Equal({"Fase visualizzazione iniziata"}, Dialoghi(Sub() f.btn_nuovo.PerformClick()))
        Assert.Equal({"1", "Rossi Mario", "1 di  2"}, {f.editCODICE.Text, f.editNOME.Text, f.lblNavLocation.Text})
        f.btnNavNext.PerformClick()
        Assert.Equal("2 di  2", f.lblNavLocation.Text)
        Assert.Equal("Bianchi Anna", f.editNOME.Text)
        Assert.Equal("00010002", f.lbl_codepass.Text)
        Assert.Equal({"01/02/2024 11", "01/03/2024 12"}, Righe(f.grd_tar))
        Scrivi(f.editNOME, "Bianchi Anna Maria")
        Scrivi(f.editCITTA, "Milano")
        Tariffa(f.grd_tar, New Date(2024, 4, 1), "13", tab:=True)
        f.btn_salva.PerformClick()
        Assert.Equal({"01/02/2024 11", "01/03/2024 12", "01/04/2024 13"}, Righe(f.grd_tar))
        Assert.Equal("1:Rossi Mario:,2:Bianchi Anna Maria:Milano", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME || ':' || ifnull(DI_CIT, '')) FROM (SELECT * FROM DIPENDENTI ORDER BY DI_COD)"))
        Assert.Equal("1:2024-01-15:10.0 2:2024-02-01:11.0 2:2024-03-01:12.0 2:2024-04-01:13.0", Tariffe(geadb))

        ' Pass: the print row with the EAN13 barcode text of 00 + company + code, then the report.
        Assert.Equal({"Stampa pass - Report: st_pass.rpt"}, Dialoghi(Sub() Chiama(f, "btn_stpass_Click", f.btn_stpass, EventArgs.Empty)))
        Assert.Equal("000001000002", f.lbl_codepass.Text)
        Assert.Equal("0AAAABA*aaaacb+|Bianchi Anna Maria| Milano ", Valore(STAMPE, "SELECT STCODART || '|' || STDES1 || '|' || STDES3 FROM STCORPO"))

        ' List export to <folder>\<company>.txt.
        f.Folder.SelectedPath = Directory.GetCurrentDirectory()
        Dim file = f.Folder.SelectedPath & "\0001.txt"
        Assert.Contains("Dati salvati in: " & file, Dialoghi(Sub() f.btn_lisdipe.PerformClick()))
        Assert.Equal({"00010001" & "Rossi Mario".PadRight(40), "00010002" & "Bianchi Anna Maria".PadRight(40)}, IO.File.ReadAllLines(file))

        ' F3 on the name (out of browse mode) lists both employees in Dia_dipe; the one chosen comes back.
        f.btn_load.PerformClick()
        Dim elenco As New List(Of String)
        Dialoghi(Sub() Chiama(f, "editNOME_KeyDown", f.editNOME, New KeyEventArgs(Keys.F3)),
                 Sub(d)
                     Dim dia = CType(d, Dia_dipe)
                     elenco.AddRange(dia.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(0).Value) & " " & Convert.ToString(r.Cells(1).Value)))
                     dia.OK_Button.PerformClick()
                 End Sub)
        Assert.Equal({"1 Rossi Mario", "2 Bianchi Anna Maria"}, elenco)
        Assert.Equal({"1", "Rossi Mario", "00010001"}, {f.editCODICE.Text, f.editNOME.Text, f.lbl_codepass.Text})

        ' Delete the employee shown, with its tariffs: No deletes nothing, Yes deletes it alone.
        f.btn_load.PerformClick()
        f.btnNavNext.PerformClick()
        Assert.Equal({"confermi?"}, Dialoghi(Sub() f.btn_elimina.PerformClick()))
        Assert.Equal(2L, Valore(geadb, "SELECT COUNT(*) FROM DIPENDENTI"))
        Assert.Equal(4L, Valore(geadb, "SELECT COUNT(*) FROM TARIFFE"))
        Conferma(Sub() f.btn_elimina.PerformClick())
        Assert.Equal("1:Rossi Mario:", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME || ':' || ifnull(DI_CIT, '')) FROM DIPENDENTI"))
        Assert.Equal("1:2024-01-15:10.0", Tariffe(geadb))

        ' Out of browse mode, a new employee is added and no other is changed; the cost still being typed
        ' when Salva is clicked is saved.
        f.btn_load.PerformClick()
        f.btn_nuovo.PerformClick()
        Scrivi(f.editNOME, "Verdi Luca")
        Tariffa(f.grd_tar, New Date(2024, 5, 1), "14", aperta:=True)
        f.btn_salva.PerformClick()
        ' Salva again, with no employee in the boxes, changes nothing.
        f.btn_salva.PerformClick()
        Assert.Equal("1:Rossi Mario,3:Verdi Luca", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME) FROM (SELECT * FROM DIPENDENTI ORDER BY DI_COD)"))
        Assert.Equal("1:2024-01-15:10.0 3:2024-05-01:14.0", Tariffe(geadb))

        ' The window closes at the first click, and on closing tariffs without an employee are removed.
        Sql(geadb, "INSERT INTO TARIFFE (TA_COSTO) VALUES (1)")
        f.Close()
        Assert.True(f.IsDisposed)
        Assert.Equal("1:2024-01-15:10.0 3:2024-05-01:14.0", Tariffe(geadb))
        Assert.Empty(Errori)
    End Sub
End Class
