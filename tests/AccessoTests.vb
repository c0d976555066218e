Imports Dip

Public Class AccessoTests

    <Fact>
    Public Sub LUtenteGiustoEntraGliAltriNo()
        Nuovo()
        Dim beta = Azienda("0002", "Beta spa")
        Sql(beta, "INSERT INTO UTENTI (UT_NOME, UT_PASSWORD, UT_ATTIVO) VALUES ('gino', NULL, 0), ('luca', 'tre', 0)")
        Dim gea = Azienda("0001", "Alfa srl")
        Sql(gea, "INSERT INTO UTENTI (UT_NOME, UT_PASSWORD, UT_ATTIVO) VALUES ('anna', 'uno', 0), ('mario', 'segreta', 0), ('luca', 'tre', 0)")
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
        Assert.Equal({"anna", "mario", "luca"}, login.editUSERNAME.Items.Cast(Of String))
        login.editUSERNAME.Text = "mario"
        ' Wrong password, by Enter.
        login.password.Text = "sbagliata"
        Assert.Equal({"Nome utente e/o password non valida"}, Dialoghi(Sub() Chiama(login.password, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.False(CBool(Valore(gea, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'mario'")))
        ' With Alfa chosen from the list, the other company's name typed in the box's text field (as
        ' Jet compares it, without regard to case): the users are checked in that company's GEADB.MDB,
        ' so Alfa's user is refused.
        Dim scrivi = Sub(testo As String) Campo(Of TextBox)(login.sceltazienda, "textbox_ctrl").Text = testo
        scrivi("beta spa")
        login.password.Text = "segreta"
        Assert.Equal({"Nome utente e/o password non valida"}, Dialoghi(Sub() Chiama(login.Command1, "OnClick", EventArgs.Empty)))
        Assert.False(CBool(Valore(gea, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'mario'")))
        ' Right password: the user is marked active and DIPE opens on the company.
        scrivi("Alfa srl")
        Assert.Empty(Dialoghi(Sub() Chiama(login.Command1, "OnClick", EventArgs.Empty)))
        Assert.True(CBool(Valore(gea, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'mario'")))
        Assert.Equal("mario", AZI_User)
        Dim principale = DIPE.DefInstance
        ' The next tests start with no main window (it stays open: closing it ends the program).
        DIPE.DefInstance = Nothing
        Assert.True(principale.Visible)
        Assert.Equal("Ge.A.Net - Azienda: Alfa srl", principale.Text)
        ' Beta's user, by Enter, past a user with no password, gets into Beta: marked active in Beta's
        ' file, not in Alfa's.
        scrivi("beta spa")
        login.editUSERNAME.Text = "luca"
        login.password.Text = "tre"
        Assert.Empty(Dialoghi(Sub() Chiama(login.password, "OnKeyDown", New KeyEventArgs(Keys.Enter))))
        Assert.True(CBool(Valore(beta, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'luca'")))
        Assert.False(CBool(Valore(gea, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'luca'")))
        Assert.Equal("luca", AZI_User)
        principale = DIPE.DefInstance
        DIPE.DefInstance = Nothing
        Assert.Equal("Ge.A.Net - Azienda: Beta spa", principale.Text)
        Assert.Empty(Errori)
    End Sub
End Class
