Imports Dip
Imports Utility

''' <summary>
''' Checks the site picker Dia_cantieri against a company's EVSAZA.mdb, seeded with four clients and
''' six sites. As a name is typed into edit_cliente, the grid narrows to the matching clients'
''' sites, and the row chosen comes back in P_codcli, P_ragsoc and P_ragsoc2. SearchCli is then
''' called directly with known codes, an unknown code, and names written in two cases.
''' </summary>
Public Class CantieriTests

    <Fact>
    Public Sub CantieriPerNomeEPerCodice()
        Nuovo()
        Azienda("0001", "Alfa srl")
        Dim dipe As New DIPE()
        dipe.Show()
        Dim evsaza = "c:\brinebex.net\arc\0001\EVSAZA.mdb"
        Sql(evsaza, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (10, 'Rossi Costruzioni'), (20, 'Rosa Edilizia'), (30, 'Verdi spa'), (40, 'Edil Sud srl')")
        Sql(evsaza, "INSERT INTO CL_LOCALITA (LO_CODCLI, LO_INDI, LO_CITTA) VALUES (10, 'Via Roma 1', 'Milano'), (10, 'Via Po 2', 'Torino'), (20, 'Piazza Duomo', 'Monza'), (30, 'Corso Italia', 'Pavia'), (40, 'Via Bari 3', 'Lecce'), (40, 'Via Napoli 4', 'Bari')")

        ' As regpre's F3 opens it: the name typed narrows the sites, the one chosen comes back.
        Dim d As New Dia_cantieri With {.P_codcli = 0, .AZI_Codice = "0001", .AZI_User = "mario"}
        Dim righe As New List(Of String)
        Dialoghi(Sub() d.ShowDialog(),
                 Sub(x)
                     d.edit_cliente.Text = "R"
                     ' Only the grid after "Ross" is read, and it holds Rossi Costruzioni's two
                     ' sites but not Rosa Edilizia's.
                     d.edit_cliente.Text = "Ross"
                     righe.AddRange(d.grd_clienti.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("RAGCLI").Value) & ", " & CStr(r.Cells("LO_INDI").Value)))
                     d.grd_clienti.CurrentCell = d.grd_clienti.Rows(1).Cells("RAGCLI")
                     d.Button1.PerformClick()
                 End Sub)
        Assert.Equal({"Rossi Costruzioni, Via Roma 1", "Rossi Costruzioni, Via Po 2"}, righe)
        ' P_codcli comes back as 2 for client 10's second site, which is the second CL_LOCALITA
        ' row inserted, not the client code 10.
        Assert.Equal({"2", "Via Po 2", "Torino"}, {CStr(d.P_codcli), d.P_ragsoc, d.P_ragsoc2})

        ' SearchCli: a code gives its first site (a client may have more than one), a name fills the list.
        d = New Dia_cantieri With {.P_codcli = 0}
        d.Show()
        Assert.Empty(Dialoghi(Sub() d.SearchCli("10", "0001")))
        Assert.Equal({"1", "Via Roma 1", "Milano"}, {CStr(d.P_codcli), d.P_ragsoc, d.P_ragsoc2})
        Assert.Empty(Dialoghi(Sub() d.SearchCli("20", "0001")))
        ' Client 20's only site is the third CL_LOCALITA row inserted, and P_codcli is 3.
        Assert.Equal({"3", "Piazza Duomo", "Monza"}, {CStr(d.P_codcli), d.P_ragsoc, d.P_ragsoc2})
        Assert.Equal({"Codice cliente inesistente"}, Dialoghi(Sub() d.SearchCli("99", "0001")))
        ' An unknown code leaves both P_codcli and P_ragsoc at 0.
        Assert.Equal({"0", "0"}, {CStr(d.P_codcli), d.P_ragsoc})
        d = New Dia_cantieri
        d.Show()
        d.SearchCli("Ver", "0001")
        ' "Ver" matches only Verdi spa, which has one site.
        Assert.Equal("Verdi spa", Assert.Single(d.grd_clienti.Rows.Cast(Of DataGridViewRow)).Cells("RAGCLI").Value)
        ' A name compares as Jet compares it, without regard to case.
        Dim griglia = Function() d.grd_clienti.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("RAGCLI").Value) & ", " & CStr(r.Cells("LO_INDI").Value)).ToList()
        d.SearchCli("Edil", "0001")
        Assert.Equal({"Edil Sud srl, Via Bari 3", "Edil Sud srl, Via Napoli 4"}, griglia())
        d.SearchCli("edil", "0001")
        Assert.Equal({"Edil Sud srl, Via Bari 3", "Edil Sud srl, Via Napoli 4"}, griglia())
        Assert.Empty(Errori)
    End Sub
End Class
