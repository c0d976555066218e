''' <summary>
''' Info window of the menu: the program and its version, read as init_brinebex reads it.
''' </summary>
Public Class info

    Private Sub info_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim ver As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        lbl_versione.Text = "Versione " & ver.FileMajorPart & "." & ver.FileMinorPart & "." & ver.FilePrivatePart
    End Sub

    Private Sub btn_ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ok.Click
        Me.Close()
    End Sub
End Class
