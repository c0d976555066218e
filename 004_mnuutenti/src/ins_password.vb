''' <summary>
''' Lets the user named in AZI_User change their password in the UTENTI table of GEADB.mdb, and
''' records the change in the LOG table. The caller must set AZI_User and AZI_Codice before the form
''' loads, because Load uses them to find the database and filter the bound row. Saving pushes the
''' typed value through the binding to the database.
''' </summary>
Public Class ins_password
    ''' <summary>
    ''' Set by the caller before the form is shown; AZI_User selects the UTENTI row and is written
    ''' to the log.
    ''' </summary>
    Public AZI_User, AZI_Codice As String

    Private Sub ins_password_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' G_azi takes AZI_Codice before assegnadir() runs; G_dir then gives the folder of
        ' GEADB.mdb.
        G_azi = AZI_Codice
        assegnadir()

        UTENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"

        UTENTITableAdapter.Fill(UtentiDS.UTENTI)

        ' Quotes are doubled, so ab'c becomes ab''c and stays inside the filter literal.
        UTENTIBindingSource.Filter = "(UT_NOME='" + Replace(AZI_User, "'", "''") + "')"

    End Sub

    Private Sub btn_salva_Click(sender As System.Object, e As System.EventArgs) Handles btn_salva.Click
        ' Only matching entries are saved; WriteValue pushes the text into the current row, then
        ' EndEdit and Update commit it.
        If pass1.Text = pass2.Text Then
            editPASSWORD.Text = pass1.Text
            editPASSWORD.DataBindings("Text").WriteValue()
            UTENTIBindingSource.EndEdit()
            UTENTITableAdapter.Update(UtentiDS.UTENTI)
            UtentiDS.AcceptChanges()
            MsgBox("Password aggiornata", MsgBoxStyle.Information, "Password")
            agg_log("Aggiornamento password")
        Else
            MsgBox("Password diverse")
        End If

    End Sub

    Public Sub agg_log(ByVal descri As String)

        Dim ws As DAO.Database

        ws = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir + "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")

        Dim rs As DAO.Recordset

        rs = ws.OpenRecordset("LOG")

        rs.AddNew()

        rs.Fields("LOG_UTENTE").Value = AZI_User ' nome utente collegato
        rs.Fields("LOG_DATA").Value = FormatDateTime(Date.Today, DateFormat.ShortDate)
        rs.Fields("LOG_ORA").Value = FormatDateTime(TimeOfDay, DateFormat.ShortTime)
        ' Mid from position 1 keeps at most 50 characters, so a 60-character text keeps its first
        ' 50.
        rs.Fields("LOG_DES").Value = Mid(descri, 1, 50)
        rs.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
        rs.Close()

        ws.Close()

    End Sub

    ''' <summary>
    ''' Each focused field turns yellow and goes back to gainsboro when focus leaves.
    ''' </summary>
    Private Sub pass1_Enter(sender As Object, e As System.EventArgs) Handles pass1.Enter
        pass1.BackColor = Color.Yellow
    End Sub

    Private Sub pass1_Leave(sender As Object, e As System.EventArgs) Handles pass1.Leave
        pass1.BackColor = Color.Gainsboro
    End Sub

    Private Sub pass1_TextChanged(sender As System.Object, e As System.EventArgs) Handles pass1.TextChanged

    End Sub

    Private Sub pass2_Enter(sender As Object, e As System.EventArgs) Handles pass2.Enter
        pass2.BackColor = Color.Yellow
    End Sub

    Private Sub pass2_Leave(sender As Object, e As System.EventArgs) Handles pass2.Leave
        pass2.BackColor = Color.Gainsboro
    End Sub

    Private Sub pass2_TextChanged(sender As System.Object, e As System.EventArgs) Handles pass2.TextChanged

    End Sub

    Private Sub editPASSWORD_Enter(sender As Object, e As System.EventArgs) Handles editPASSWORD.Enter
        editPASSWORD.BackColor = Color.Yellow
    End Sub

    Private Sub editPASSWORD_Leave(sender As Object, e As System.EventArgs) Handles editPASSWORD.Leave
        editPASSWORD.BackColor = Color.Gainsboro
    End Sub

    Private Sub editPASSWORD_TextChanged(sender As System.Object, e As System.EventArgs) Handles editPASSWORD.TextChanged

    End Sub
End Class
