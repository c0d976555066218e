''' <summary>
''' Form for editing the user table of the database file in G_dir. On load it sets G_azi from
''' AZI_Codice, calls assegnadir, points the table adapter at GEADB.mdb and fills the grid's
''' dataset. Saving checks the password against its confirmation, commits pending grid edits, drops
''' nameless rows and writes all changes back. The two password boxes turn yellow while focused and
''' keep a match label current.
''' </summary>
Public Class amministratore
    '--- eredita dalla classe chiamante
    Public AZI_User As String
    Public AZI_Codice As String

    Private Sub amministratore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is set before assegnadir runs, and G_dir is read only after it returns.
        G_azi = AZI_Codice
        assegnadir()
        UTENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        grd_utenti.AllowUserToAddRows = False
        UTENTITableAdapter.Fill(UtentiDS.UTENTI)
        grd_utenti.AllowUserToAddRows = True
    End Sub

    Private Sub btn_SALVA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SALVA.Click
        ' A password typed for the user shown is saved only when the confirmation matches it.
        Dim riga As DataRowView = UTENTIBindingSource1.Current
        Dim vecchia As String = ""
        ' A row added since the last save has no Original version, so its old password counts as
        ' empty.
        If riga IsNot Nothing AndAlso riga.Row.HasVersion(DataRowVersion.Original) Then vecchia = riga.Row("UT_PASSWORD", DataRowVersion.Original) & ""
        ' Saving stops only when the text differs from both the stored password and the
        ' confirmation: stored "abc", typed "xyz", confirmation "xy" exits; typed "abc" saves with
        ' any confirmation.
        If editUTPASSWORD.Text <> vecchia And editUTPASSWORD.Text <> confpass.Text Then Exit Sub
        ' A cell still being edited is pushed into the table first, so the delete and Update below
        ' see it.
        grd_utenti.CommitEdit(DataGridViewDataErrorContexts.Commit)
        UTENTIBindingSource1.EndEdit()
        ' Rows without a name, which Mono's grid adds as soon as its new-row line is entered, are dropped.
        For Each vuota As DataRow In UtentiDS.UTENTI.Select("UT_NOME IS NULL OR UT_NOME = ''")
            vuota.Delete()
        Next
        UTENTITableAdapter.Update(UtentiDS.UTENTI)
        ' Accepting makes the saved values the Original version that the next save compares
        ' against.
        UtentiDS.AcceptChanges()
    End Sub
   
#Region "cambio colore"
    Private Sub editUTPASSWORD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editUTPASSWORD.Enter
        editUTPASSWORD.BackColor = Color.Yellow
    End Sub

    Private Sub editUTPASSWORD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editUTPASSWORD.Leave
        editUTPASSWORD.BackColor = Color.Gainsboro
    End Sub
#End Region
    Private Sub editUTPASSWORD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editUTPASSWORD.TextChanged
        ' Both text handlers run the same comparison, so the label is correct whichever box
        ' changed last.
        If editUTPASSWORD.Text <> confpass.Text Then
            lbl_image.Text = "Errore"
            lbl_image.ForeColor = Color.Red
        Else
            lbl_image.Text = "Ok"
            lbl_image.ForeColor = Color.Green
        End If
    End Sub

   
#Region "cambio colore"
    Private Sub confpass_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles confpass.Enter
        confpass.BackColor = Color.Yellow
    End Sub

    Private Sub confpass_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles confpass.Leave
        confpass.BackColor = Color.Gainsboro
    End Sub
#End Region
    Private Sub confpass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles confpass.TextChanged
        If confpass.Text <> editUTPASSWORD.Text Then
            lbl_image.Text = "Errore"
            lbl_image.ForeColor = Color.Red
        Else
            lbl_image.Text = "Ok"
            lbl_image.ForeColor = Color.Green
        End If
    End Sub
End Class
