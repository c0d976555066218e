''' <summary>
''' On load, titles the window from P_titrep and P_nomerep, then shows that report file from a fixed
''' folder.
''' </summary>
Public Class st_documento
  Public P_nomerep As String
  Public P_titrep As String
  Private Sub st_docuemto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Text = P_titrep & " - Report: " & P_nomerep
    Report.ReportSource = "C:\brinebex.net\REPORT\" & P_nomerep
    Report.Refresh()
    Report.RefreshReport()
  End Sub

End Class
