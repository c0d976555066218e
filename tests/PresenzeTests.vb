Imports System.IO
Imports System.Reflection
Imports Dip
Imports mnu_dipe

Public Class PresenzeTests

    Private Shared Function Apri(ByVal nome As String) As Form
        Dim dipe As New DIPE()
        dipe.Show()
        Dim voce = dipe.ListView1.Items.Cast(Of ListViewItem).First(Function(v) v.Text = nome)
        voce.Selected = True
        Chiama(dipe, "ListView1_DoubleClick", dipe.ListView1, EventArgs.Empty)
        Return dipe.MdiChildren.Single()
    End Function

    <Fact>
    Public Sub PresenzeRegistraEntrataEUscita()
        Nuovo()
        Dim geadb = Azienda("0001", "Alfa srl")
        Sql(geadb, "INSERT INTO DIPENDENTI (DI_COD, DI_NOME) VALUES (1, 'Rossi Mario')")
        Dim r = Assert.IsType(Of regpre)(Apri("Presenze"))
        Dim testi = Dialoghi(Sub() Chiama(r, "editCODE_KeyDown", r.editCODE, New KeyEventArgs(Keys.F3)),
                             Sub(f) CType(f, Dia_dipe).OK_Button.PerformClick())
        Console.WriteLine("F3: " & String.Join("|", testi) & " code=" & r.editCODE.Text & " nome=" & r.lbl_nome.Text)
        Sql("c:\brinebex.net\arc\0001\EVSAZA.mdb", "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (5, 'Rossi Costruzioni')")
        Sql("c:\brinebex.net\arc\0001\EVSAZA.mdb", "INSERT INTO CL_LOCALITA (LO_CODCLI, LO_INDI, LO_CITTA) VALUES (5, 'Via Roma 1', 'Milano')")
        testi = Dialoghi(Sub() Chiama(r, "editCOMMESSA_KeyDown", r.editCOMMESSA, New KeyEventArgs(Keys.F3)),
                             Sub(f)
                                 Dim c = CType(f, Dia_cantieri)
                                 c.edit_cliente.Text = "R"
                                 c.Button1.PerformClick()
                             End Sub)
        Console.WriteLine("F3c: " & String.Join("|", testi) & " loid=" & r.editLOID.Text & " comm=" & r.editCOMMESSA.Text)
        r.edit_ORAIN.Text = "08:00"
        r.edit_ORAOUT.Text = "16:30"
        Console.WriteLine("dt1=" & r.dt1.Text)
        testi = Dialoghi(Sub() r.btn_salva.PerformClick())
        Console.WriteLine("salva: " & String.Join("|", testi))
        Console.WriteLine("PLAN: " & CStr(Valore(geadb, "SELECT group_concat(PL_ID || ',' || PL_ID1 || ',' || PL_BOOK1 || ',' || PL_STATO1 || ',' || PL_ID2 || ',' || PL_BOOK2 || ',' || PL_STATO2 || ',' || ifnull(PL_LUOGO,'-'), ';') FROM PLAN")))
        Dim file = Path.Combine(Path.GetTempPath(), "imp" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(file)
        file = Path.Combine(file, "0001.txt")
        IO.File.WriteAllLines(file, {"00010001Rossi Mario Giuseppe", "00010002Bianchi Luca"})
        testi = Dialoghi(Sub() r.btn_importa.PerformClick(), Sub(f) ScegliFile(r.Apri, file))
        Console.WriteLine("imp: " & String.Join("|", testi) & " DIP: " & CStr(Valore(geadb, "SELECT group_concat(DI_COD || ',' || DI_NOME, ';') FROM DIPENDENTI")))
        Dim cartella = Path.GetDirectoryName(file)
        Try
            testi = Dialoghi(Sub() r.btn_esporta.PerformClick(), Sub(f)
                                                                    r.Folder.SelectedPath = cartella
                                                                    Scelte.Campo(Of Button)(r.Folder, "okButton").PerformClick()
                                                                End Sub)
            Console.WriteLine("exp: " & String.Join("|", testi))
        Catch ex As Exception
            Console.WriteLine("exp EX: " & ex.ToString())
        End Try
        For Each e In Errori
            Console.WriteLine(e.ToString())
        Next
    End Sub

    <Fact>
    Public Sub RilevaRegistraIlCodiceDigitato()
        Nuovo()
        Dim geadb = Azienda("0002", "Beta spa")
        Sql(geadb, "INSERT INTO DIPENDENTI (DI_COD, DI_NOME) VALUES (7, 'Verdi Anna')")
        Dim r As New rileva With {.AZI_Codice = "0002", .AZI_user = "mario"}
        r.Show()
        r.editCODE.Text = "00020007"
        r.edit_ORA.Text = "07:30"
        Dim testi = Dialoghi(Sub() Chiama(r, "editCODE_KeyDown", r.editCODE, New KeyEventArgs(Keys.Enter)))
        Console.WriteLine("R1: " & String.Join("|", testi) & " nome=" & r.lbl_nome.Text & " ora=" & r.edit_ORA.Text & " code=" & r.editCODE.Text)
        r.editCODE.Text = "00020007"
        r.edit_ORA.Text = "15:45"
        testi = Dialoghi(Sub() r.btn_registra.PerformClick())
        Console.WriteLine("R2: " & String.Join("|", testi) & " nome=" & r.lbl_nome.Text & " ora=" & r.edit_ORA.Text & " code=" & r.editCODE.Text)
        Console.WriteLine("PLAN: " & CStr(Valore(geadb, "SELECT group_concat(PL_ID || ',' || PL_ID1 || ',' || PL_BOOK1 || ',' || PL_STATO1 || ',' || PL_ID2 || ',' || PL_BOOK2 || ',' || PL_STATO2 || ',' || ifnull(PL_LUOGO,'-'), ';') FROM PLAN")))
        testi = Dialoghi(Sub() Chiama(r, "editCODE_KeyDown", r.editCODE, New KeyEventArgs(Keys.F3)),
                             Sub(f) CType(f, Dia_dipe).OK_Button.PerformClick())
        Console.WriteLine("F3: " & String.Join("|", testi) & " code=" & r.editCODE.Text & " nome=" & r.lbl_nome.Text)
        testi = Dialoghi(Sub() Chiama(r, "editCOMMESSA_KeyDown", r.editCOMMESSA, New KeyEventArgs(Keys.F3)),
                             Sub(f) CType(f, Dia_cantieri).Button2.PerformClick())
        Console.WriteLine("F3c: " & String.Join("|", testi) & " loid=" & r.editLOID.Text & " comm=" & r.editCOMMESSA.Text)
        Dim file = Path.Combine(Path.GetTempPath(), "imp" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(file)
        file = Path.Combine(file, "0002.txt")
        IO.File.WriteAllLines(file, {"00020007Verdi Anna Maria", "00020008Neri Paolo"})
        testi = Dialoghi(Sub() Chiama(r, "btn_importa_Click", r.btn_importa, EventArgs.Empty), Sub(f) ScegliFile(r.Apri, file))
        Console.WriteLine("imp: " & String.Join("|", testi) & " DIP: " & CStr(Valore(geadb, "SELECT group_concat(DI_COD || ',' || DI_NOME, ';') FROM DIPENDENTI")))
        IO.File.WriteAllText(Path.Combine(Path.GetDirectoryName(file), "9999.txt"), "00019999Nessuno")
        testi = Dialoghi(Sub() Chiama(r, "btn_importa_Click", r.btn_importa, EventArgs.Empty), Sub(f) ScegliFile(r.Apri, Path.Combine(Path.GetDirectoryName(file), "9999.txt")))
        Console.WriteLine("imp2: " & String.Join("|", testi))
        Try
            testi = Dialoghi(Sub() Chiama(r, "btn_esporta_Click", r.btn_esporta, EventArgs.Empty), Sub(f) Scelte.Campo(Of Button)(r.Folder, "okButton").PerformClick())
            Console.WriteLine("exp: " & String.Join("|", testi))
        Catch ex As Exception
            Console.WriteLine("exp EX: " & ex.ToString())
        End Try
        For Each e In Errori
            Console.WriteLine(e.ToString())
        Next
    End Sub
End Class

Friend Module Scelte
    Function Campo(Of TC)(ByVal o As Object, ByVal nome As String) As TC
        Dim t = o.GetType()
        While t.GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance) Is Nothing
            t = t.BaseType
        End While
        Return CType(t.GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o), TC)
    End Function
    Sub ScegliFile(ByVal d As FileDialog, ByVal percorso As String)
        Campo(Of ComboBox)(d, "fileNameComboBox").Text = percorso
        Campo(Of Button)(d, "openSaveButton").PerformClick()
    End Sub
End Module
