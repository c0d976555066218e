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
        Dim dipe As New DIPE()
        ' Annulla: the window stays open and nothing opens.
        Assert.True(Chiudi(dipe, "btn_annulla").Cancel)
        Assert.Empty(dipe.MdiChildren)
        ' Backup: the backup window opens as a child and the window stays open.
        Assert.True(Chiudi(dipe, "btn_backup").Cancel)
        Assert.IsType(Of backup)(Assert.Single(dipe.MdiChildren))
        ' Esci gives "END", on which DIPE ends the program.
        Dim da As New Dia_chiusura()
        Dialoghi(Sub() da.ShowDialog(), Sub(f) CType(f.Controls("btn_esci"), Button).PerformClick())
        Assert.Equal("END", da.P_chiusura)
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
End Class
