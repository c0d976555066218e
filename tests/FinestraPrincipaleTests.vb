Imports System.IO
Imports Dip

Public Class FinestraPrincipaleTests

    Private Shared Function Chiudi(ByVal dipe As DIPE, ByVal pulsante As String) As FormClosingEventArgs
        Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
        Dialoghi(Sub() Chiama(dipe, "GEAII_FormClosing", dipe, e),
                 Sub(f) CType(f.Controls(pulsante), Button).PerformClick())
        Return e
    End Function

    <Fact>
    Public Sub LaChiusuraAnnullaApreIlBackupOTermina()
        Nuovo()
        Dim db = Azienda("0001", "Alfa srl")
        Sql(db, "INSERT INTO UTENTI (UT_NOME) VALUES ('alfa')")
        AZI_User = "mario"
        Dim dipe As New DIPE()
        dipe.Show()
        ' Annulla: the window stays open and nothing opens.
        Assert.True(Chiudi(dipe, "btn_annulla").Cancel)
        Assert.Empty(dipe.MdiChildren)
        ' Backup: the backup window opens as a child and the window stays open.
        Assert.True(Chiudi(dipe, "btn_backup").Cancel)
        Dim bk = Assert.IsType(Of backup)(Assert.Single(dipe.MdiChildren))
        ' It works on the current company: its code shown, its database copied into the folder chosen.
        Assert.Equal("0001", bk.lbl_codazi.Text)
        Dim cartella = Path.Combine(Prove, "ch" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(cartella)
        bk.win_dir.SelectedPath = cartella
        Assert.Contains("Backup terminato", Dialoghi(Sub() bk.btn_backup.PerformClick(), Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()))
        Dim copia = Assert.Single(Directory.GetFiles(cartella))
        Assert.Matches("^0001_\d{8}_\d{4}\.mdb$", Path.GetFileName(copia))
        Assert.Equal("alfa", Valore(copia, "SELECT GROUP_CONCAT(UT_NOME) FROM UTENTI"))
        Assert.Equal(1L, Valore(db, "SELECT COUNT(*) FROM LOG WHERE LOG_UTENTE = 'mario' AND LOG_DES LIKE 'Backup: 0001_%'"))
        ' Esci gives "END", on which DIPE ends the program.
        Dim da As New Dia_chiusura()
        Dialoghi(Sub() da.ShowDialog(), Sub(f) CType(f.Controls("btn_esci"), Button).PerformClick())
        Assert.Equal("END", da.P_chiusura)
        Assert.Empty(Errori)
    End Sub

    <Fact>
    Public Sub InfoMostraLaVersioneDelProgramma()
        Nuovo()
        Azienda("0001", "Alfa srl")
        Dim dipe As New DIPE()
        dipe.Show()
        Chiama(dipe, "InfoToolStripMenuItem_Click", dipe, EventArgs.Empty)
        Dim finestra = Assert.IsType(Of info)(Assert.Single(dipe.MdiChildren))
        Assert.Matches("^Versione \d+\.\d+\.\d+$", finestra.lbl_versione.Text)
        Assert.Empty(Errori)
    End Sub
    <Fact>
    Public Sub OgniVoceApreIlSuoModuloUnaVolta()
        Nuovo()
        ' A company whose folder has not been made yet: Load makes its files from the templates.
        Sql(AZIENDE, "INSERT INTO AZIENDE (AZCOD, AZRAG) VALUES ('0003', 'Gamma snc')")
        G_azi = "0003"
        G_rag = "Gamma snc"
        assegnadir()
        AZI_User = "mario"
        Dim dipe As New DIPE()
        dipe.Show()
        Assert.Equal("Ge.A.Net - Azienda: Gamma snc", dipe.Text)
        Assert.True(File.Exists("c:\brinebex.net\arc\0003\GEADB.MDB"))
        Assert.True(File.Exists("c:\brinebex.net\arc\0003\EVSAZA.mdb"))
        Dim voci = {"Anagrafica Azienda", "Anagrafica Dipendenti", "Presenze", "Planning", "Tabella orari", "Backup", "Utenti", "Progressivi"}
        Assert.Equal(voci, dipe.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
        ' Each item opens its window as a child; a second double click focuses it.
        For Each voce In voci
            For Each i As ListViewItem In dipe.ListView1.Items
                i.Selected = (i.Text = voce)
            Next
            Dialoghi(Sub() Chiama(dipe.ListView1, "OnDoubleClick", EventArgs.Empty))
            Dialoghi(Sub() Chiama(dipe.ListView1, "OnDoubleClick", EventArgs.Empty))
        Next
        Assert.Equal(voci, dipe.MdiChildren.Select(Function(f) f.Text))
        ' The company and the user are handed on.
        For Each f As Object In dipe.MdiChildren.Skip(1)
            Assert.Equal("0003", f.AZI_Codice)
            Assert.Equal("mario", f.AZI_User)
        Next
        Assert.Empty(Errori)
    End Sub
End Class
