''' <summary>
''' Shown when the demo period has ended or an update is not licensed: it tells the user to renew.
''' It only closes; the caller ends the program.
''' </summary>
Public Class rinnovo

    Private Sub btn_chiudi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_chiudi.Click
        Me.Close()
    End Sub
End Class
