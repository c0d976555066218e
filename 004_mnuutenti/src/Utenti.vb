''' <summary>
''' Lets one user edit their own UTENTI record in the GEADB.mdb Access database, saving a password
''' only when both entry boxes match. The caller must set AZI_Codice and AZI_User before the form
''' loads: loading copies the code to G_azi, calls assegnadir, opens the database in G_dir, fills
''' the table and filters it to that user.
''' </summary>
Public Class utenti
    Public AZI_User As String
    Public AZI_Codice As String
    Private Sub utenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_Codice
        assegnadir()
        UTENTITableAdapter.Connection.ConnectionString = _
          "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.UTENTITableAdapter.Fill(Me.UtentiDS.UTENTI)
        ' Doubling single quotes keeps names with apostrophes from breaking the filter, e.g.
        ' O'Neil becomes (UT_NOME='O''Neil').
        UTENTIBindingSource1.Filter = "(UT_NOME='" & Trim(AZI_User).Replace("'", "''") & "')"

    End Sub

    Private Sub btn_SALVA_Click(sender As Object, e As System.EventArgs) Handles btn_SALVA.Click
        ' A mismatch returns without any message, so lbl_image is the only feedback.
        If editUTPASSWORD.Text <> confpass.Text Then Exit Sub
        ' EndEdit pushes pending edits from the bound controls into the row before Update writes
        ' it.
        UTENTIBindingSource1.EndEdit()
        UTENTITableAdapter.Update(UtentiDS.UTENTI)
        UtentiDS.AcceptChanges()
    End Sub

    Private Sub editUTPASSWORD_Enter(sender As Object, e As System.EventArgs) Handles editUTPASSWORD.Enter
        editUTPASSWORD.BackColor = Color.Yellow
    End Sub

    Private Sub editUTPASSWORD_Leave(sender As Object, e As System.EventArgs) Handles editUTPASSWORD.Leave
        editUTPASSWORD.BackColor = Color.Gainsboro
    End Sub

    Private Sub editUTPASSWORD_TextChanged(sender As Object, e As System.EventArgs) Handles editUTPASSWORD.TextChanged
        ' Both TextChanged handlers run the same check, so the label is correct whichever box
        ' changed last.
        If editUTPASSWORD.Text <> confpass.Text Then
            lbl_image.Text = "Errore"
            lbl_image.ForeColor = Color.Red
        Else
            lbl_image.Text = "Ok"
            lbl_image.ForeColor = Color.Green
        End If
    End Sub

    Private Sub confpass_Enter(sender As Object, e As System.EventArgs) Handles confpass.Enter
        confpass.BackColor = Color.Yellow

    End Sub

    Private Sub confpass_Leave(sender As Object, e As System.EventArgs) Handles confpass.Leave
        confpass.BackColor = Color.Gainsboro
    End Sub

    Private Sub confpass_TextChanged(sender As Object, e As System.EventArgs) Handles confpass.TextChanged
        If confpass.Text <> editUTPASSWORD.Text Then
            lbl_image.Text = "Errore"
            lbl_image.ForeColor = Color.Red
        Else
            lbl_image.Text = "Ok"
            lbl_image.ForeColor = Color.Green
        End If
    End Sub

    Private Sub btn_help_Click(sender As Object, e As System.EventArgs) Handles btn_help.Click
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\dipe.chm", "Utenti.html")
    End Sub
End Class
