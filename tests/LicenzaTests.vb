Imports Dip

Public Class LicenzaTests

    <Fact>
    Public Sub LaVerificaDiLicenzaRifiutaUnaMacchinaSenzaInstallazione()
        Nuovo()
        Azienda("0001", "Alfa srl")
        Dim login As New init_brinebex()
        login.Show()
        ' controllacopia reads the installed version first (versione.leggiver): with no installation
        ' in the registry the check stops there, and the company list is never filled.
        Dim ex = Assert.Single(Errori)
        Assert.Contains("versione.leggiver", ex.StackTrace)
        Assert.Contains("init_brinebex.controllacopia", ex.StackTrace)
        Assert.Equal(0, login.AziendeDataSet.AZIENDE.Count)
        Assert.False(DIPE.DefInstance.Visible)
    End Sub
End Class
