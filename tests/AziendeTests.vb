Imports System.IO
Imports Dip

''' <summary>
''' Drives the company registry form aziende2 against the test databases, first checking that the
''' code it gives with AZIENDE empty is 0001. It then opens the form from DIPE's list over two
''' seeded companies, browses them and inserts a third. The new company is checked by its AZIENDE
''' row, its PERSCONTA row and its GEADB.MDB copy, then edited and deleted. The steps depend on
''' their order: the code 0003 and the "1 di  2" and "3 di  3" labels come from the rows that
''' earlier steps leave. Errori must stay empty, meaning no event handler threw.
''' </summary>
Public Class AziendeTests

    <Fact>
    Public Sub AnagraficaAziendaSfogliaAggiungeCambiaElimina()
        Nuovo()
        ' The first company: with AZIENDE empty, Nuovo gives the code 0001.
        assegnadir()
        Dim prima As New aziende2()
        prima.Show()
        prima.btn_nuovo.PerformClick()
        Assert.Equal("0001", prima.editAZCOD.Text)
        prima.Close()
        ' Beta is inserted first, so browsing shows it as record 1 and Alfa, 0001, as record 2.
        Azienda("0002", "Beta spa")
        Azienda("0001", "Alfa srl")
        AZI_User = "mario"
        Dim principale As New DIPE()
        principale.Show()
        principale.ListView1.Items(0).Selected = True
        Chiama(principale.ListView1, "OnDoubleClick", EventArgs.Empty)
        Dim azi = Assert.IsType(Of aziende2)(Assert.Single(principale.MdiChildren))
        ' Browse.
        azi.btnLoad.PerformClick()
        Assert.Equal("1 di  2", azi.lblNavLocation.Text)
        Assert.Equal("Beta spa", azi.editAZRAG.Text)
        azi.btnNavNext.PerformClick()
        Assert.Equal("0001", azi.editAZCOD.Text)
        azi.btnLoad.PerformClick()
        ' New company: the next code, its accounts, folder and database.
        azi.btn_nuovo.PerformClick()
        Assert.Equal("0003", azi.editAZCOD.Text)
        ' A second press during an insert only shows this message, and the save below still writes
        ' code 0003.
        Assert.Equal({"Fase nuovo inserimento iniziata"}, Dialoghi(Sub() azi.btn_nuovo.PerformClick()))
        azi.editAZRAG.Text = "Gamma snc"
        azi.editFISINDIR.Text = "Via Verdi 3"
        azi.editFISCITTA.Text = "Roma"
        azi.editFISCAP.Text = "00100"
        azi.editFISPR.Text = "RM"
        Assert.Empty(Dialoghi(Sub() azi.btn_salva.PerformClick()))
        Assert.Equal("Gamma snc", Valore(AZIENDE, "SELECT AZRAG FROM AZIENDE WHERE AZCOD = '0003'"))
        Assert.Equal("Via Verdi 3|Roma|00100|RM", Valore(AZIENDE, "SELECT FIS_INDIR || '|' || FIS_CITTA || '|' || FIS_CAP || '|' || FIS_PR FROM AZIENDE WHERE AZCOD = '0003'"))
        ' Once the save is done, the address fields on the form are cleared.
        Assert.Equal({"", "", "", ""}, {azi.editFISINDIR.Text, azi.editFISCITTA.Text, azi.editFISCAP.Text, azi.editFISPR.Text})
        Assert.Equal("12.030.00001", Valore(AZIENDE, "SELECT CO_CASSA FROM PERSCONTA WHERE CO_AZCOD = '0003'"))
        Assert.True(File.Exists("c:\brinebex.net\arc\0003\GEADB.MDB"))
        ' Change it, then delete it.
        azi.btnLoad.PerformClick()
        azi.btnLast.PerformClick()
        Assert.Equal("3 di  3", azi.lblNavLocation.Text)
        Assert.Equal({"Via Verdi 3", "Roma", "00100", "RM"}, {azi.editFISINDIR.Text, azi.editFISCITTA.Text, azi.editFISCAP.Text, azi.editFISPR.Text})
        azi.editAZRAG.Text = "Gamma sas"
        azi.btn_salva.PerformClick()
        Assert.Equal("Gamma sas", Valore(AZIENDE, "SELECT AZRAG FROM AZIENDE WHERE AZCOD = '0003'"))
        azi.btnDelete.PerformClick()
        azi.btn_salva.PerformClick()
        ' Delete followed by save removes 0003, which leaves the two seeded companies.
        Assert.Equal(2L, Valore(AZIENDE, "SELECT COUNT(*) FROM AZIENDE"))
        ' Nuovo while viewing ends the view and starts the next code.
        azi.btn_nuovo.PerformClick()
        ' After 0003 is deleted the highest code is 0002 again, so Nuovo gives 0003 once more, and
        ' btnLoad's text shows that viewing has ended.
        Assert.Equal({"0003", "Visualizza"}, {azi.editAZCOD.Text, azi.btnLoad.Text})
        Assert.Empty(Errori)
    End Sub
End Class
