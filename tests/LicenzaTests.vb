Public Class LicenzaTests

    <Fact>
    Public Sub LaVerificaDiLicenzaRifiutaUnaMacchinaSenzaInstallazione()
        ' init_brinebex reads the installed version first (versione.leggiver, in controllacopia):
        ' with no installation in the registry the check stops there and nothing goes on.
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Call New versione().leggiver())
        Assert.Contains("leggiver", ex.StackTrace)
    End Sub
End Class
