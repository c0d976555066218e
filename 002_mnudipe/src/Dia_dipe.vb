''' <summary>
''' Lets the user pick an employee row from the GEADB.mdb database in folder G_dir, returning its
''' first two columns through the shared D_codcli and D_ragsoc. AZI_codice must be set before the
''' form loads.
''' </summary>
Public Class Dia_dipe
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim i As Integer

        i = DataGridView1.CurrentRow.Index
        Try
            ' A cell that is empty or not numeric makes CInt throw, so the code falls back to 0.
            D_codcli = CInt(DataGridView1.Item(0, i).Value)
        Catch ex As Exception
            D_codcli = 0
        End Try
        Try
            D_ragsoc = CStr(DataGridView1.Item(1, i).Value)
        Catch ex As Exception
            D_ragsoc = ""
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Both values are cleared so a caller cannot read an earlier pick after cancelling.
        D_codcli = 0
        D_ragsoc = ""
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dia_dipe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice

        assegnadir()

        ' G_dir is read only after assegnadir has run.
        DIPENDENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        Me.DIPENDENTITableAdapter.Fill(Me.DipeDS.DIPENDENTI)
    End Sub

End Class
