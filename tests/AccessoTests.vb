Imports Dip

Public Class AccessoTests

    <Fact>
    Public Sub LUtenteGiustoEntraGliAltriNo()
        Nuovo()
        Azienda("0002", "Beta spa")
        Dim gea = Azienda("0001", "Alfa srl")
        Sql(gea, "INSERT INTO UTENTI (UT_NOME, UT_PASSWORD, UT_ATTIVO) VALUES ('anna', 'uno', 0), ('mario', 'segreta', 0)")
        DIPE.DefInstance = Nothing
        AZI_User = ""
        ' The window is not shown (its Load runs the licence check): its controls get the binding
        ' context a shown window has, and the companies from AZIENDE.MDB as Load fills them after the check.
        Dim login As New init_brinebex()
        login.BindingContext = New BindingContext()
        login.AZIENDETableAdapter.Fill(login.AziendeDataSet.AZIENDE)
        Assert.Equal({"Beta spa", "Alfa srl"}, login.AziendeDataSet.AZIENDE.Select(Function(r) r.AZRAG))
        ' A company that is not there.
        login.sceltazienda.Text = "Gamma snc"
        Assert.Equal({"Azienda inesistente"}, Dialoghi(Sub() Chiama(login.Command1, "OnClick", EventArgs.Empty)))
        ' Choosing a company fills its users from its GEADB.MDB.
        login.sceltazienda.SelectedIndex = 1
        Assert.Equal({"anna", "mario"}, login.editUSERNAME.Items.Cast(Of String))
        login.editUSERNAME.Text = "mario"
        ' Wrong password, by Enter.
        login.password.Text = "sbagliata"
        Assert.Equal({"Nome utente e/o password non valida"}, Dialoghi(Sub() Chiama(login.password, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.False(CBool(Valore(gea, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'mario'")))
        ' Right password: the user is marked active and DIPE opens on the company.
        login.password.Text = "segreta"
        Assert.Empty(Dialoghi(Sub() Chiama(login.Command1, "OnClick", EventArgs.Empty)))
        Assert.True(CBool(Valore(gea, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'mario'")))
        Assert.Equal("mario", AZI_User)
        Dim principale = DIPE.DefInstance
        ' The next tests start with no main window (it stays open: closing it ends the program).
        DIPE.DefInstance = Nothing
        Assert.True(principale.Visible)
        Assert.Equal("Ge.A.Net - Azienda: Alfa srl", principale.Text)
        Assert.Empty(Errori)
    End Sub
End Class
