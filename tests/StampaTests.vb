''' <summary>
''' Opens st_documento with a report file and title, then checks that the caption joins the title
''' and file name and that the report loads from a fixed folder.
''' </summary>
Public Class StampaTests

    <Fact>
    Public Sub IlDocumentoMostraIlReportRichiesto()
        Dim doc As New st_documento With {.P_nomerep = "lisdipe.rpt", .P_titrep = "Elenco dipendenti"}
        doc.Show()
        Assert.Equal("Elenco dipendenti - Report: lisdipe.rpt", doc.Text)
        Assert.Equal("C:\brinebex.net\REPORT\lisdipe.rpt", doc.Report.ReportSource)
    End Sub
End Class
