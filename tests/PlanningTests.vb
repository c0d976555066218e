Imports System.IO
Imports Dip
Imports mnu_dipe

Public Class PlanningTests

    <Fact>
    Public Sub PlanningImportaMostraIlPeriodoIlDettaglioEStampa()
        Nuovo()
        Dim geadb = Azienda("0001", "Alfa srl")
        Sql(geadb, "INSERT INTO DIPENDENTI (DI_COD, DI_NOME) VALUES (1, 'Rossi Mario'), (2, 'Bianchi Luca')")
        ' The detail below shows F1 = 540 and F2 = 90 for a day worked 08:00–18:30, matching its
        ' 08:00–17:00 and 17:00–18:30 parts.
        Sql(geadb, "INSERT INTO TB_ORARI VALUES (1, '08:00', '17:00', '17:00', '20:00', '22:00', '06:00', '20:00', '22:00')")
        ' Only employee 1 has a tariff, and its 12.5 reappears as ST_F1COSTO in the detail's
        ' print.
        Sql(geadb, "INSERT INTO TARIFFE (TA_DIP, TA_COSTO) VALUES (1, 12.5)")
        Dim dipe As New DIPE()
        dipe.Show()
        dipe.ListView1.Items.Cast(Of ListViewItem).First(Function(v) v.Text = "Planning").Selected = True
        Chiama(dipe, "ListView1_DoubleClick", dipe.ListView1, EventArgs.Empty)
        ' The double click on Planning must have opened exactly one child window, a planning0.
        Dim p = Assert.IsType(Of planning0)(dipe.MdiChildren.Single())

        ' Import of the days that the Presenze export writes (<company>.txt, fixed columns).
        Dim cartella = Path.Combine(Prove, "plan-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        p.Apri.InitialDirectory = cartella
        ' Each line holds the employee number (0001) and a yymmddhhmm stamp (2603020800 is 2 March
        ' 2026, 08:00), then O, the entry stamp with E, the minutes worked (630) and the exit
        ' stamp with U; 08:00 plus 630 minutes is 18:30.
        File.WriteAllLines(Path.Combine(cartella, "0001.txt"), {
            "00012603020800".PadRight(25) & "O".PadRight(7) & "2603020800E" & "630".PadRight(7) & "2603021830U",
            "00022603050600".PadRight(25) & "O".PadRight(7) & "2603050600E" & "480".PadRight(7) & "2603051400U"})
        Dialoghi(Sub() p.btn_import.PerformClick(), Sub(f) ScegliFile(p.Apri, Path.Combine(cartella, "0001.txt")))
        ' Each exit stamp lands in PL_BOOK2, one PLAN row per imported line.
        Assert.Equal(2L, Valore(geadb, "SELECT COUNT(*) FROM PLAN WHERE PL_BOOK2 IN ('2603021830', '2603051400')"))

        ' A reversed range is refused; March shows one column a day and a P on each planned day.
        p.dt_start.Value = #3/31/2026#
        p.dt_end.Value = #3/1/2026#
        Assert.Equal({"Intervallo date errato"}, Dialoghi(Sub() p.btn_agg.PerformClick()))
        p.dt_start.Value = #3/1/2026#
        p.dt_end.Value = #3/31/2026#
        p.btn_agg.PerformClick()
        ' One row-header column plus 31 day columns for March, so column n is day n.
        Assert.Equal(32, p.grd_plan.ColumnCount)
        Assert.Equal("MA D 01", p.grd_plan.Columns(1).HeaderText)
        Assert.Equal({"Rossi Mario", "Bianchi Luca"}, {p.grd_plan.Rows(0).HeaderCell.Value, p.grd_plan.Rows(1).HeaderCell.Value})
        ' Column 2 of row 0 is Rossi on the 2nd and column 5 of row 1 is Bianchi on the 5th, the
        ' two imported days.
        Assert.Equal({"P", "P"}, {p.grd_plan.Item(2, 0).Value, p.grd_plan.Item(5, 1).Value})
        ' No other cell of the month carries a P.
        Assert.Equal(2, p.grd_plan.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).Count(Function(c) "P".Equals(c.Value)))

        ' Double click: the detail of the employee's days, with hours and bands from TB_ORARI;
        ' a work site typed in the grid and saved.
        p.grd_plan.CurrentCell = p.grd_plan.Item(2, 0)
        Dim det As dispdetdipe = Nothing
        Dim visto As String() = Nothing
        Dialoghi(Sub() Chiama(p, "grd_plan_DoubleClick", p.grd_plan, EventArgs.Empty),
                 Sub(f)
                     det = CType(f, dispdetdipe)
                     Dim g = det.grd_plan
                     visto = {CStr(g.RowCount), g.Item("DIPE", 0).Value, g.Item("ENTRATA", 0).Value, g.Item("USCITA", 0).Value, g.Item("ORE", 0).Value, CStr(g.Item("F1", 0).Value), CStr(g.Item("F2", 0).Value)}
                     g.Item("PL_LUOGO", 0).Value = "Cantiere Nord"
                     det.btn_salva.PerformClick()
                     det.Close()
                 End Sub)
        ' The 630 minutes show as Ore 10 Min. 30, split into 540 + 90 over the two bands.
        Assert.Equal({"1", "Rossi Mario", "02/03/26   08:00", "02/03/26   18:30", "Ore 10 Min. 30", "540", "90"}, visto)
        Assert.Equal("Cantiere Nord", Valore(geadb, "SELECT PL_LUOGO FROM PLAN WHERE PL_BOOK1 = '2603020800'"))

        ' The detail's print: ST_PLANORE with the cost of TARIFFE, then its report.
        Assert.Equal({"Stampa Prospetto orario dipendenti - Report: st_dipore.rpt"}, Dialoghi(Sub() det.btn_stampa.PerformClick()))
        Assert.Equal("Rossi Mario|Ore 10 Min. 30|540|90|12.5|Cantiere Nord", Valore(STAMPE, "SELECT ST_DIPE || '|' || ST_ORE || '|' || F1 || '|' || F2 || '|' || ST_F1COSTO || '|' || ST_LUOGO FROM ST_PLANORE"))

        ' The month's print: ST_PLANDIPE one row per employee, STTEMP the title, then the report.
        Assert.Equal({"Stampa plan mensile - Report: plandipe.rpt"}, Dialoghi(Sub() p.btn_stampa.PerformClick()))
        ' ST_02 and ST_05 are the columns for days 2 and 5, so each employee's row carries its one
        ' P.
        Assert.Equal("Rossi Mario:P,Bianchi Luca:P", Valore(STAMPE, "SELECT group_concat(ST_DIPE || ':' || ifnull(ST_02, '') || ifnull(ST_05, '')) FROM ST_PLANDIPE"))
        Assert.Equal("Mese di Marzo", Valore(STAMPE, "SELECT RIGA01 FROM STTEMP"))

        ' An empty file imports nothing; an entry stamped at midnight counts from the end of its day.
        File.WriteAllText(Path.Combine(cartella, "0001.txt"), "")
        Dialoghi(Sub() p.btn_import.PerformClick(), Sub(f) ScegliFile(p.Apri, Path.Combine(cartella, "0001.txt")))
        ' Employee 0002 enters at 00:00 on 6 March and leaves at 08:00 on the 7th.
        Sql(geadb, "INSERT INTO PLAN (PL_ID, PL_BOOK1, PL_STATO1, PL_BOOK2, PL_STATO2) VALUES ('00022603060000', '2603060000', 'E', '2603070800', 'U')")
        ' The empty file added nothing: the 3 rows are the two imported ones plus the one inserted
        ' by hand.
        Assert.Equal(3L, Valore(geadb, "SELECT COUNT(*) FROM PLAN"))
        p.btn_agg.PerformClick()
        ' Column 6 of row 1 is Bianchi on the 6th; his detail lists two days, the 6th in row 1.
        p.grd_plan.CurrentCell = p.grd_plan.Item(6, 1)
        Dialoghi(Sub() Chiama(p, "grd_plan_DoubleClick", p.grd_plan, EventArgs.Empty),
                 Sub(f)
                     Dim g = CType(f, dispdetdipe).grd_plan
                     visto = {CStr(g.RowCount), g.Item("ENTRATA", 1).Value, g.Item("ORE", 1).Value}
                     f.Close()
                 End Sub)
        ' Counting from the end of the 6th, 00:00 to 08:00 the next morning gives 8 hours rather
        ' than 32.
        Assert.Equal({"2", "06/03/26   00:00", "Ore 8 Min. 0"}, visto)
        Assert.Empty(Errori)
    End Sub
End Class
