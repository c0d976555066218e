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

    ''' <summary>Picks a date in a CalendarColumn cell of the tariffs grid with its date picker.</summary>
    Private Shared Function Data(ByVal g As DataGridView, ByVal colonna As String, ByVal giorno As Date) As DataGridViewCell
        g.Focus()
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(colonna)
        g.BeginEdit(True)
        CType(g.EditingControl, CalendarEditingControl).Value = giorno
        g.EndEdit()
        Return g.CurrentCell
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

        ' Two new employees: the code shown is the one saved, the counter moves on, the tariff
        ' typed with the date picker is saved under the new code.
        f.btn_nuovo.PerformClick()
        Assert.Equal("1", f.editCODICE.Text)
        Scrivi(f.editNOME, "Rossi Mario")
        f.btn_salva.PerformClick()
        f.Close()
        f = Apri(dipe)
        f.btn_nuovo.PerformClick()
        Assert.Equal("2", f.editCODICE.Text)
        Scrivi(f.editNOME, "Bianchi Anna")
        Scrivi(f.editCITTA, "Milano")
        Dim cella = Data(f.grd_tar, "TADATAIN", New Date(2024, 1, 15))
        Assert.Equal("15/01/2024", cella.FormattedValue)
        f.btn_salva.PerformClick()
        f.Close()
        Assert.Equal("1:Rossi Mario,2:Bianchi Anna", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME) FROM (SELECT * FROM DIPENDENTI ORDER BY DI_COD)"))
        Assert.Equal(3L, Valore(geadb, "SELECT NUMDIP FROM CODDIPE"))
        Assert.Equal("2:2024-01-15 00:00:00", Valore(geadb, "SELECT group_concat(TA_DIP || ':' || TA_DATAIN) FROM TARIFFE"))

        ' Browse and change.
        f = Apri(dipe)
        f.btn_load.PerformClick()
        Assert.Equal("1 di  2", f.lblNavLocation.Text)
        f.btnNavNext.PerformClick()
        Assert.Equal("Bianchi Anna", f.editNOME.Text)
        Assert.Equal("00010002", f.lbl_codepass.Text)
        Assert.Equal(1, f.TariffeDS.TARIFFE.Count)
        Scrivi(f.editNOME, "Bianchi Anna Maria")
        f.btn_salva.PerformClick()
        Assert.Equal("Bianchi Anna Maria", Valore(geadb, "SELECT DI_NOME FROM DIPENDENTI WHERE DI_COD = 2"))

        ' Pass: the print row with the EAN13 barcode text of 00 + company + code, then the report.
        Assert.Equal({"Stampa pass - Report: st_pass.rpt"}, Dialoghi(Sub() Chiama(f, "btn_stpass_Click", f.btn_stpass, EventArgs.Empty)))
        Assert.Equal("000001000002", f.lbl_codepass.Text)
        Assert.Equal("0AAAABA*aaaacb+|Bianchi Anna Maria| Milano ", Valore(STAMPE, "SELECT STCODART || '|' || STDES1 || '|' || STDES3 FROM STCORPO"))

        ' List export to <folder>\<company>.txt.
        f.Folder.SelectedPath = Directory.GetCurrentDirectory()
        Dim file = f.Folder.SelectedPath & "\0001.txt"
        Assert.Contains("Dati salvati in: " & file, Dialoghi(Sub() f.btn_lisdipe.PerformClick()))
        Assert.Equal({"00010001" & "Rossi Mario".PadRight(40), "00010002" & "Bianchi Anna Maria".PadRight(40)}, IO.File.ReadAllLines(file))

        ' Delete the employee shown, with its tariffs.
        Conferma(Sub() f.btn_elimina.PerformClick())
        Assert.Equal(0L, Valore(geadb, "SELECT COUNT(*) FROM DIPENDENTI WHERE DI_COD = 2"))
        Assert.Equal(0L, Valore(geadb, "SELECT COUNT(*) FROM TARIFFE WHERE TA_DIP = 2"))
        f.Close()

        ' F3 on the name opens Dia_dipe; the employee chosen there comes back in the window.
        f = Apri(dipe)
        Dialoghi(Sub() Chiama(f, "editNOME_KeyDown", f.editNOME, New KeyEventArgs(Keys.F3)),
                 Sub(d) CType(d, Dia_dipe).OK_Button.PerformClick())
        Assert.Equal("1", f.editCODICE.Text)
        Assert.Equal("Rossi Mario", f.editNOME.Text)
        Assert.Equal("00010001", f.lbl_codepass.Text)
        Assert.Empty(Errori)
    End Sub
End Class
