Imports System.IO
Imports Dip
Imports mnu_dipe

Public Class PlanningTests

    <Fact>
    Public Sub PlanningMostraIlPeriodoEIlDettaglio()
        Nuovo()
        Dim geadb = Azienda("0001", "Alfa srl")
        Sql(geadb, "INSERT INTO DIPENDENTI (DI_COD, DI_NOME) VALUES (1, 'Rossi Mario'), (2, 'Bianchi Luca')")
        Sql(geadb, "INSERT INTO TB_ORARI VALUES (1, '08:00', '17:00', '17:00', '20:00', '22:00', '06:00', '20:00', '22:00')")
        Sql(geadb, "INSERT INTO TARIFFE (TA_DIP, TA_COSTO) VALUES (1, 12.5)")
        Dim dipe As New DIPE()
        dipe.Show()
        dipe.ListView1.Items.Cast(Of ListViewItem).First(Function(v) v.Text = "Planning").Selected = True
        Chiama(dipe, "ListView1_DoubleClick", dipe.ListView1, EventArgs.Empty)
        Dim p = Assert.IsType(Of planning0)(dipe.MdiChildren.Single())

        Dim file = Path.Combine(Path.GetTempPath(), "imp" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(file)
        file = Path.Combine(file, "0001.txt")
        IO.File.WriteAllLines(file, {
            "00012603020800".PadRight(25) & "O".PadRight(7) & "2603020800E" & "630".PadRight(7) & "2603021830U",
            "00022603050600".PadRight(25) & "O".PadRight(7) & "2603050600E" & "480".PadRight(7) & "2603051400U"})
        Dim testi = Dialoghi(Sub() p.btn_import.PerformClick(), Sub(f) ScegliFile(p.Apri, file))
        Console.WriteLine("imp: " & String.Join("|", testi) & " PLAN: " & CStr(Valore(geadb, "SELECT group_concat(PL_ID || ',' || PL_ID1 || ',' || PL_BOOK1 || ',' || PL_STATO1 || ',' || PL_ID2 || ',' || PL_BOOK2 || ',' || PL_STATO2 || ',' || ifnull(PL_LUOGO,'-'), ';') FROM PLAN")))

        p.dt_start.Value = #3/10/2026#
        p.dt_end.Value = #3/1/2026#
        testi = Dialoghi(Sub() p.btn_agg.PerformClick())
        Console.WriteLine("agg1: " & String.Join("|", testi))
        p.dt_start.Value = #3/1/2026#
        p.dt_end.Value = #3/31/2026#
        testi = Dialoghi(Sub() p.btn_agg.PerformClick())
        Console.WriteLine("agg2: " & String.Join("|", testi) & " cols=" & p.grd_plan.ColumnCount & " rows=" & p.grd_plan.RowCount)
        For r = 0 To p.grd_plan.RowCount - 1
            Dim riga = p.grd_plan.Rows(r)
            Console.WriteLine(r & ": " & CStr(riga.HeaderCell.Value) & " " & String.Join("", riga.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value Is Nothing, ".", CStr(c.Value)))))
        Next
        Console.WriteLine("header1=" & p.grd_plan.Columns(1).HeaderText)
        p.grd_plan.CurrentCell = p.grd_plan.Item(2, 0)
        Dim det As dispdetdipe = Nothing
        testi = Dialoghi(Sub() Chiama(p, "grd_plan_DoubleClick", p.grd_plan, EventArgs.Empty),
                         Sub(f)
                             If det IsNot Nothing Then
                                 If f IsNot det Then f.Close()
                                 Return
                             End If
                             det = CType(f, dispdetdipe)
                             Dim g = det.grd_plan
                             For r = 0 To g.RowCount - 1
                                 Console.WriteLine("det " & r & ": " & String.Join(" | ", g.Rows(r).Cells.Cast(Of DataGridViewCell).Select(Function(c) g.Columns(c.ColumnIndex).Name & "=" & Convert.ToString(c.Value))))
                             Next
                             g.Item("PL_LUOGO", 0).Value = "Cantiere Nord"
                             det.btn_salva.PerformClick()
                             Console.WriteLine("after salva: " & Convert.ToString(g.Item("ORE", 0).Value) & " F1=" & Convert.ToString(g.Item("F1", 0).Value))
                             det.Close()
                         End Sub)
        Console.WriteLine("det: " & String.Join("|", testi))
        testi = Dialoghi(Sub() det.btn_stampa.PerformClick())
        Console.WriteLine("detstampa: " & String.Join("|", testi))
        Console.WriteLine("PLAN: " & CStr(Valore(geadb, "SELECT group_concat(PL_ID || ',' || ifnull(PL_LUOGO,'-'), ';') FROM PLAN")))
        Console.WriteLine("ST_PLANORE: " & Convert.ToString(Valore(STAMPE, "SELECT group_concat(quote(ID) || ',' || quote(ST_DIPE) || ',' || quote(ST_ENTRATA) || ',' || quote(ST_USCITA) || ',' || quote(ST_ORE) || ',' || quote(F1) || ',' || quote(F2) || ',' || quote(F3) || ',' || quote(F4) || ',' || quote(ST_F1COSTO) || ',' || quote(ST_LUOGO), ';') FROM ST_PLANORE")))
        testi = Dialoghi(Sub() p.btn_stampa.PerformClick())
        Console.WriteLine("stampa: " & String.Join("|", testi))
        Console.WriteLine("ST_PLANDIPE: " & Convert.ToString(Valore(STAMPE, "SELECT group_concat(ST_DIPE || ',' || ifnull(ST_01,'') || ifnull(ST_02,'') || ifnull(ST_03,'')|| ifnull(ST_04,'')|| ifnull(ST_05,'') || ',' || ifnull(ST_31,'-'), ';') FROM ST_PLANDIPE")))
        Console.WriteLine("STTEMP: " & Convert.ToString(Valore(STAMPE, "SELECT group_concat(RIGA01, ';') FROM STTEMP")))
        For Each e In Errori
            Console.WriteLine(e.ToString())
        Next
    End Sub
End Class
