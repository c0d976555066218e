''' <summary>
''' Closing dialog of DIPE: P_chiusura comes back "END" (end the program), "BACKUP" (open the
''' backup window) or "" (leave the program open).
''' </summary>
Public Class Dia_chiusura
    Public P_chiusura As String

    Private Sub btn_esci_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_esci.Click
        P_chiusura = "END"
        Me.Close()
    End Sub

    Private Sub btn_backup_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_backup.Click
        P_chiusura = "BACKUP"
        Me.Close()
    End Sub

    Private Sub btn_annulla_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_annulla.Click
        P_chiusura = ""
        Me.Close()
    End Sub
End Class
