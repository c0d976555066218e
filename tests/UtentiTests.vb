Imports Dip
Imports mnu_utenti

Public Class UtentiTests

    Private Shared Function Utenti(ByVal db As String) As String
        Return CStr(Valore(db, "SELECT GROUP_CONCAT(ifnull(UT_NOME, 'NULL') || ':' || UT_PASSWORD, ' ') FROM (SELECT * FROM UTENTI ORDER BY UT_NOME)"))
    End Function

    <Fact>
    Public Sub UtentiPasswordELogDelleOperazioni()
        Nuovo()
        Dim db = Azienda("0001", "Alfa srl")
        Sql(db, "INSERT INTO UTENTI (UT_NOME, UT_PASSWORD, UT_ATTIVO, UT_AMMINISTRATORE) VALUES ('admin', 'a1', 0, 1), ('luca', 'l1', 0, 0), ('mario', 'm1', 0, 0)")
        Dim oggi = Date.Today
        Sql(db, "INSERT INTO LOG (LOG_UTENTE, LOG_DATA, LOG_ORA, LOG_DES) VALUES ('mario', ?, ?, 'Backup: uno'), ('mario', ?, ?, 'Accesso'), ('mario', ?, ?, 'Vecchio')",
            oggi, oggi.AddHours(9), oggi.AddDays(-1), oggi.AddHours(10), oggi.AddDays(-30), oggi.AddHours(12))
        Dim dipe As New DIPE()
        dipe.Show()

        ' Utenti, from DIPE's list: the user changes his own password, moving from box to box (a bound
        ' box is written on leaving it); the confirmation is compared.
        Dim ut As New utenti With {.AZI_Codice = "0001", .AZI_User = "mario", .MdiParent = dipe}
        ut.Show()
        Assert.Equal("mario", ut.editUTNOME.Text)
        ut.ActiveControl = ut.editUTPASSWORD
        ut.editUTPASSWORD.Text = "m2"
        Assert.Equal("Errore", ut.lbl_image.Text)
        ut.ActiveControl = ut.confpass
        ut.confpass.Text = "m9"
        ut.btn_SALVA.PerformClick()
        Assert.Equal("admin:a1 luca:l1 mario:m1", Utenti(db))
        ut.confpass.Text = "m2"
        Assert.Equal("Ok", ut.lbl_image.Text)
        ut.btn_SALVA.PerformClick()
        Assert.Equal("admin:a1 luca:l1 mario:m2", Utenti(db))

        ' amministratore: the grid lists every user; the user picked shows in the password box, the
        ' confirmation typed is compared, Attivo and Amministratore are ticked in the grid, Salva writes it all.
        Dim am As New amministratore With {.AZI_Codice = "0001", .AZI_User = "admin"}
        am.Show()
        Dim g = am.grd_utenti
        Assert.Equal({"admin", "luca", "mario"}, g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("UT_NOME").Value)))
        am.ActiveControl = g
        g.CurrentCell = g.Rows(2).Cells("UT_NOME")
        Assert.Equal({"m2", ""}, {am.editUTPASSWORD.Text, am.confpass.Text})
        am.ActiveControl = am.editUTPASSWORD
        am.editUTPASSWORD.Text = "m3"
        am.ActiveControl = am.confpass
        am.confpass.Text = "m4"
        Assert.Equal("Errore", am.lbl_image.Text)
        am.btn_SALVA.PerformClick()
        Assert.Equal("admin:a1 luca:l1 mario:m2", Utenti(db))
        am.confpass.Text = "m3"
        Assert.Equal("Ok", am.lbl_image.Text)
        am.ActiveControl = g
        Dim spunta = Sub(riga As Integer, c As String)
                         g.CurrentCell = g.Rows(riga).Cells(c)
                         Chiama(g, "OnKeyDown", New KeyEventArgs(Keys.Space))
                         Chiama(g, "OnKeyUp", New KeyEventArgs(Keys.Space))
                         Assert.Equal(True, g.CurrentCell.EditedFormattedValue)
                     End Sub
        spunta(2, "UT_ATTIVO")
        spunta(2, "UT_AMMINISTRATORE")
        am.btn_SALVA.PerformClick()
        Assert.Equal("admin:a1 luca:l1 mario:m3", Utenti(db))
        Assert.Equal("admin01 luca00 mario11", Valore(db, "SELECT GROUP_CONCAT(UT_NOME || UT_ATTIVO || UT_AMMINISTRATORE, ' ') FROM (SELECT * FROM UTENTI ORDER BY UT_NOME)"))

        ' A new user typed on the new-row line, where Mono's grid adds rows as soon as it is entered:
        ' Salva writes that user alone, and the grid shows no empty line.
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells("UT_NOME")
        g.BeginEdit(True)
        g.EditingControl.Text = "dario"
        Dim dario = g.CurrentCell.RowIndex
        g.EndEdit()
        spunta(dario, "UT_ATTIVO")
        g.CurrentCell = g.Rows(dario).Cells("UT_NOME")
        am.ActiveControl = am.editUTPASSWORD
        am.editUTPASSWORD.Text = "d1"
        am.ActiveControl = am.confpass
        am.confpass.Text = "d1"
        am.btn_SALVA.PerformClick()
        Assert.Equal("admin:a1 dario:d1 luca:l1 mario:m3", Utenti(db))
        Assert.True(CBool(Valore(db, "SELECT UT_ATTIVO FROM UTENTI WHERE UT_NOME = 'dario'")))
        Assert.Equal({"admin", "luca", "mario", "dario"}, g.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("UT_NOME").Value)))

        ' ins_password: two different passwords are refused; equal ones are saved and logged.
        Dim ip As New ins_password With {.AZI_Codice = "0001", .AZI_User = "luca"}
        ip.Show()
        ip.pass1.Text = "l2"
        ip.pass2.Text = "l3"
        Assert.Equal({"Password diverse"}, Dialoghi(Sub() ip.btn_salva.PerformClick()))
        Assert.Equal("admin:a1 dario:d1 luca:l1 mario:m3", Utenti(db))
        ip.pass2.Text = "l2"
        Assert.Equal({"Password aggiornata"}, Dialoghi(Sub() ip.btn_salva.PerformClick()))
        Assert.Equal("admin:a1 dario:d1 luca:l2 mario:m3", Utenti(db))
        Assert.Equal("luca", Valore(db, "SELECT LOG_UTENTE FROM LOG WHERE LOG_DES = 'Aggiornamento password'"))

        ' log_file: every LOG row, then a user's rows between two dates.
        Dim lf As New log_file With {.AZI_Codice = "0001", .AZI_User = "mario", .MdiParent = dipe}
        lf.Show()
        Assert.Equal(4, lf.grd_log.RowCount)
        Assert.Equal({"admin", "dario", "luca", "mario"}, lf.edit_UTENTE.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("UT_NOME"))).OrderBy(Function(s) s))

        ' By user and dates: mario's rows of the last week.
        lf.edit_UTENTE.Text = "mario"
        lf.dt1.Value = oggi.AddDays(-7)
        lf.dt2.Value = oggi
        lf.btn_cerca.PerformClick()
        Assert.Equal({"Accesso", "Backup: uno"}, Righe(lf))

        ' Print: the rows shown go to ST_CAMP1, the heading to STTEMP, and the report opens.
        Assert.Equal({"Stampa file log - Report: st_log.rpt"}, Dialoghi(Sub() lf.btn_stampa.PerformClick()))
        Assert.Equal(2L, Valore(STAMPE, "SELECT COUNT(*) FROM ST_CAMP1 WHERE ST_COGNOME = 'mario'"))
        Assert.Equal("Dal " & lf.dt1.Text & " al " & lf.dt2.Text, Valore(STAMPE, "SELECT RIGA02 FROM STTEMP"))

        ' Delete: the rows shown are removed from LOG.
        lf.btn_elimina.PerformClick()
        Assert.Equal("Vecchio,Aggiornamento password", Valore(db, "SELECT GROUP_CONCAT(LOG_DES) FROM (SELECT LOG_DES FROM LOG ORDER BY ID)"))
        Assert.Equal(0, lf.grd_log.RowCount)

        ' A user without rows in the range finds nothing, and there is nothing to print.
        lf.edit_UTENTE.Text = "luca"
        lf.dt2.Value = oggi.AddDays(-1)
        lf.btn_cerca.PerformClick()
        Assert.Equal(0, lf.grd_log.RowCount)
        Assert.Equal({"Nulla da stampare"}, Dialoghi(Sub() lf.btn_stampa.PerformClick()))
        Assert.Empty(Errori)
    End Sub

    Private Shared Function Righe(ByVal lf As log_file) As String()
        Return lf.grd_log.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("LOGDES").Value)).OrderBy(Function(s) s).ToArray()
    End Function
End Class
