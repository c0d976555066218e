Imports System.IO
Imports Utility.ArtiDSTableAdapters
Imports Utility.CantieriDSTableAdapters
Imports mnu_tabl.FadatiDSTableAdapters

Public Class ChiamatePubblicheTests

    <Fact>
    Public Sub ContiCausaliEAdattatoriDaChiamataPubblica()
        Nuovo()
        Dim geadb = Azienda("0001", "Alfa srl")
        Azienda("0002", "Beta srl")
        Sql(AZIENDE, "INSERT INTO PERSCONTA (CO_AZCOD, CO_CASSA, CO_BANCHE) VALUES ('0001', '1001', '1801'), ('0002', '2001', NULL)")
        ' The chosen company is 0002 (G_azi).
        Dim conta As New Var_conta()
        conta.varia()
        Assert.Equal("2001", conta.CO_CASSA)
        Assert.Equal("", conta.CO_BANCHE)
        ' A code with no PERSCONTA row leaves the accounts as they were.
        G_azi = "0009"
        conta.varia()
        Assert.Equal("2001", conta.CO_CASSA)
        G_azi = "0001"
        conta.varia()
        Assert.Equal({"1001", "1801"}, {conta.CO_CASSA, conta.CO_BANCHE})

        ' CreaEleCau (company 0001, year 25): a table made with CreateTableDef and filled by CreaCausali.
        G_ann = "25"
        ' The routine reads the query timeout of the database that its caller holds open.
        Dim aperto = DAODBEngine_definst.OpenDatabase(AZIENDE)
        CreaEleCau()
        ' Percorso, company and year joined with no separator, as the routine names its file.
        Dim db = "c:\brinebex.net\arc000125\geadb.mdb"
        Assert.Equal(8L, Valore(db, "SELECT COUNT(*) FROM ELECAU"))
        Assert.Equal("VENDITA", Valore(db, "SELECT ELDES FROM ELECAU WHERE ELCOD = '20'"))
        Assert.Equal(1L, Valore(db, "SELECT COUNT(*) FROM sqlite_master WHERE type = 'index' AND sql LIKE '%ELECAU%ELCOD%'"))
        ' Once the file exists, nothing is made or added again.
        CreaEleCau()
        Assert.Equal(8L, Valore(db, "SELECT COUNT(*) FROM ELECAU"))
        ' Nor by the other routines that build the year's database.
        Dim fatto = File.ReadAllBytes(db)
        CreaEleIva()
        CreaFornitori()
        Assert.Equal(fatto, File.ReadAllBytes(db))
        ' CreaFatture (year 26) makes the size/colour table too.
        G_ann = "26"
        CreaFatture()
        Assert.Equal(1L, Valore("c:\brinebex.net\arc000126\geadb.mdb", "SELECT COUNT(*) FROM sqlite_master WHERE name = 'TAGCOL'"))
        aperto.Close()

        ' The typed table adapters, on the files of company 0001.
        Dim evsaza = G_dir & "\EVSAZA.mdb"
        File.Copy("c:\brinebex.net\arc\arc\evsaza.mdb", evsaza)
        Dim stringa = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & evsaza

        ' ARTICOLI: a row added and then changed through Update, read back by Fill.
        Dim articoli As New ARTICOLITableAdapter()
        articoli.Connection.ConnectionString = stringa
        Dim ds As New ArtiDS()
        Dim riga = ds.ARTICOLI.NewARTICOLIRow()
        riga.KEY01 = "01CASCO"
        riga.CODMAG = "01"
        riga.CODART = "CASCO"
        riga.DESART = "Casco da cantiere"
        riga.PREZZO = 12.5
        ds.ARTICOLI.AddARTICOLIRow(riga)
        Assert.Equal(1, articoli.Update(ds.ARTICOLI))
        riga.PREZZO = 14
        Assert.Equal(1, articoli.Update(ds.ARTICOLI))
        Dim letto As New ArtiDS()
        Assert.Equal(1, articoli.Fill(letto.ARTICOLI))
        Assert.Equal("Casco da cantiere", letto.ARTICOLI(0).DESART)
        Assert.Equal(14.0, Valore(evsaza, "SELECT PREZZO FROM ARTICOLI WHERE KEY01 = '01CASCO'"))

        ' CLIENTI with their work sites: all, and by code.
        Sql(evsaza, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (1, 'Rossi spa'), (2, 'Verdi snc')")
        Sql(evsaza, "INSERT INTO CL_LOCALITA (LO_CODCLI, LO_INDI, LO_CITTA) VALUES (1, 'Via Roma 1', 'Milano'), (2, 'Via Po 2', 'Torino')")
        Dim clienti As New CLIENTITableAdapter()
        clienti.Connection.ConnectionString = stringa
        Dim cantieri As New CantieriDS()
        Assert.Equal(2, clienti.Fill(cantieri.CLIENTI))
        clienti.FillCODCLI(cantieri.CLIENTI, 2)
        Assert.Equal("Verdi snc|Torino", cantieri.CLIENTI(0).RAGCLI & "|" & cantieri.CLIENTI(0).LO_CITTA)
        Assert.Equal(1, cantieri.CLIENTI.Count)

        ' FADATI: Insert adds a row to the company database.
        Assert.Equal(1, New FADATITableAdapter().Insert(1S, "03/02/2025", "N", 7S, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal("03/02/2025|7", Valore(geadb, "SELECT FADATA || '|' || FACODCLI FROM FADATI WHERE FANUM = 1"))
    End Sub
End Class
