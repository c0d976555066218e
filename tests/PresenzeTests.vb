Imports System.IO
Imports System.Reflection
Imports Dip
Imports mnu_dipe

Public Class PresenzeTests

    <Fact>
    Public Sub PresenzeRegistraCercaImportaEdEsporta()
        Nuovo()
        Dim geadb = Azienda("0001", "Alfa srl")
        Sql(geadb, "INSERT INTO DIPENDENTI (DI_COD, DI_NOME) VALUES (1, 'Rossi Mario')")
        Dim dipe As New DIPE()
        dipe.Show()
        dipe.ListView1.Items.Cast(Of ListViewItem).First(Function(v) v.Text = "Presenze").Selected = True
        Chiama(dipe, "ListView1_DoubleClick", dipe.ListView1, EventArgs.Empty)
        Dim r = Assert.IsType(Of regpre)(dipe.MdiChildren.Single())

        ' F3 on the code: the employee chosen in Dia_dipe, as company + 4-digit number.
        Dialoghi(Sub() Chiama(r, "editCODE_KeyDown", r.editCODE, New KeyEventArgs(Keys.F3)),
                 Sub(f) CType(f, Dia_dipe).OK_Button.PerformClick())
        Assert.Equal({"00010001", "Rossi Mario", "0001"}, {r.editCODE.Text, r.lbl_nome.Text, r.lbl_azi.Text})
        ' F3 on the work site: the site chosen in Dia_cantieri (EVSAZA.mdb made by DIPE's mod_db).
        Dim evsaza = "c:\brinebex.net\arc\0001\EVSAZA.mdb"
        Sql(evsaza, "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (5, 'Rossi Costruzioni')")
        Sql(evsaza, "INSERT INTO CL_LOCALITA (LO_CODCLI, LO_INDI, LO_CITTA) VALUES (5, 'Via Roma 1', 'Milano')")
        Dialoghi(Sub() Chiama(r, "editCOMMESSA_KeyDown", r.editCOMMESSA, New KeyEventArgs(Keys.F3)),
                 Sub(f)
                     CType(f, Dia_cantieri).edit_cliente.Text = "R"
                     CType(f, Dia_cantieri).Button1.PerformClick()
                 End Sub)
        Assert.Equal({"1", "Via Roma 1"}, {r.editLOID.Text, r.editCOMMESSA.Text})

        ' Salva: the entry opens the day's row, the exit closes it with the minutes worked.
        r.dt1.Value = #3/16/2026#
        r.dt2.Value = #3/16/2026#
        r.edit_ORAIN.Text = "08:00"
        r.edit_ORAOUT.Text = "16:30"
        r.btn_salva.PerformClick()
        Assert.Equal("00012603160800|O|2603160800|E|510|2603161630|U|Via Roma 1", Valore(geadb, "SELECT PL_ID || '|' || PL_ID1 || '|' || PL_BOOK1 || '|' || PL_STATO1 || '|' || PL_ID2 || '|' || PL_BOOK2 || '|' || PL_STATO2 || '|' || PL_LUOGO FROM PLAN"))
        Assert.Equal("", r.editCODE.Text)
        ' The same entry saved again: the message, and the day's row as it was.
        r.editCODE.Text = "00010001"
        r.edit_ORAIN.Text = "08:00"
        r.btn_salva.PerformClick()
        Assert.Equal("Registrazione già effettuta", r.lbl_nome.Text)
        Assert.Equal("00012603160800|O|2603160800|E|510|2603161630|U|Via Roma 1", Valore(geadb, "SELECT group_concat(PL_ID || '|' || PL_ID1 || '|' || PL_BOOK1 || '|' || PL_STATO1 || '|' || PL_ID2 || '|' || PL_BOOK2 || '|' || PL_STATO2 || '|' || PL_LUOGO) FROM PLAN"))
        ' An empty code is refused, and a code with no employee writes nothing.
        Assert.Equal({"Codice errato"}, Dialoghi(Sub() r.btn_salva.PerformClick()))
        r.editCODE.Text = "00010009"
        r.btn_salva.PerformClick()
        Assert.Equal(1L, Valore(geadb, "SELECT COUNT(*) FROM PLAN"))

        ' Import of the employees list that dipendenti exports (<company>.txt: company, number, name).
        Dim cartella = Path.Combine(Prove, "pres-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        r.Apri.InitialDirectory = cartella
        File.WriteAllLines(Path.Combine(cartella, "0001.txt"), {"00010001" & "Rossi Mario Giuseppe".PadRight(40), "00010002" & "Bianchi Luca".PadRight(40)})
        Dialoghi(Sub() r.btn_importa.PerformClick(), Sub(f) ScegliFile(r.Apri, Path.Combine(cartella, "0001.txt")))
        Assert.Equal("1:Rossi Mario Giuseppe,2:Bianchi Luca", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME) FROM (SELECT * FROM DIPENDENTI ORDER BY DI_COD)"))
        ' A blank line is reported and skipped.
        File.WriteAllLines(Path.Combine(cartella, "0001.txt"), {"00010002" & "Bianchi Luca Maria", "", "00010003" & "Verdi Paolo"})
        Assert.Single(Dialoghi(Sub() r.btn_importa.PerformClick(), Sub(f) ScegliFile(r.Apri, Path.Combine(cartella, "0001.txt"))), Function(t) t.StartsWith(">>> "))
        Assert.Equal("1:Rossi Mario Giuseppe,2:Bianchi Luca Maria,3:Verdi Paolo", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME) FROM (SELECT * FROM DIPENDENTI ORDER BY DI_COD)"))
        ' A file named after a company that has no folder is refused with the database's message.
        File.WriteAllText(Path.Combine(cartella, "9999.txt"), "00019999Nessuno")
        Assert.Contains(">>> Could not find file 'c:\brinebex.net\arc\9999\GEADB.MDB'.",
                        Dialoghi(Sub() r.btn_importa.PerformClick(), Sub(f) ScegliFile(r.Apri, Path.Combine(cartella, "9999.txt"))))

        Assert.Empty(Errori)
    End Sub

    <Fact>
    Public Sub RilevaRegistraIlCodiceDigitatoCercaEImporta()
        Nuovo()
        Dim geadb = Azienda("0002", "Beta spa")
        File.Copy("c:\brinebex.net\arc\arc\evsaza.mdb", "c:\brinebex.net\arc\0002\EVSAZA.mdb")
        Sql(geadb, "INSERT INTO DIPENDENTI (DI_COD, DI_NOME) VALUES (7, 'Verdi Anna')")
        ' A calling program opens the library screen with the company and the user.
        Dim r As New rileva With {.AZI_Codice = "0002", .AZI_user = "mario"}
        r.Show()
        r.dt1.Value = #3/16/2026#

        ' Typed code and Enter: the entry; typed code and Registra: the exit with the minutes.
        r.editCODE.Text = "00020007"
        r.edit_ORA.Text = "07:30"
        Assert.Equal({"Registrazione effettuata"}, Dialoghi(Sub() Chiama(r, "editCODE_KeyDown", r.editCODE, New KeyEventArgs(Keys.Enter))))
        Assert.Equal("0", Valore(geadb, "SELECT PL_ID2 FROM PLAN WHERE PL_ID = '00072603160730'"))
        r.editCODE.Text = "00020007"
        r.edit_ORA.Text = "15:45"
        r.btn_registra.PerformClick()
        Assert.Equal("00072603160730|2603160730|E|495|2603161545|U", Valore(geadb, "SELECT PL_ID || '|' || PL_BOOK1 || '|' || PL_STATO1 || '|' || PL_ID2 || '|' || PL_BOOK2 || '|' || PL_STATO2 FROM PLAN"))
        ' Enter on a code with no employee: no success shown, the label says why.
        r.editCODE.Text = "00020009"
        Assert.Empty(Dialoghi(Sub() Chiama(r, "editCODE_KeyDown", r.editCODE, New KeyEventArgs(Keys.Enter))))
        Assert.Equal("Codice inesistente", r.lbl_nome.Text)

        ' The searches: employee (Dia_dipe) and work site (Dia_cantieri).
        Dialoghi(Sub() Chiama(r, "editCODE_KeyDown", r.editCODE, New KeyEventArgs(Keys.F3)),
                 Sub(f) CType(f, Dia_dipe).OK_Button.PerformClick())
        Assert.Equal({"00020007", "Verdi Anna"}, {r.editCODE.Text, r.lbl_nome.Text})
        Sql("c:\brinebex.net\arc\0002\EVSAZA.mdb", "INSERT INTO CLIENTI (CODCLI, RAGCLI) VALUES (3, 'Edil Sud')")
        Sql("c:\brinebex.net\arc\0002\EVSAZA.mdb", "INSERT INTO CL_LOCALITA (LO_CODCLI, LO_INDI, LO_CITTA) VALUES (3, 'Via Napoli 4', 'Bari')")
        Dialoghi(Sub() Chiama(r, "editCOMMESSA_KeyDown", r.editCOMMESSA, New KeyEventArgs(Keys.F3)),
                 Sub(f)
                     CType(f, Dia_cantieri).edit_cliente.Text = "E"
                     CType(f, Dia_cantieri).Button1.PerformClick()
                 End Sub)
        Assert.Equal({"1", "Via Napoli 4"}, {r.editLOID.Text, r.editCOMMESSA.Text})

        ' Import (its button is disabled in the designer, as the keypad is: run by its handler).
        Dim cartella = Path.Combine(Prove, "ril-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        r.Apri.InitialDirectory = cartella
        File.WriteAllLines(Path.Combine(cartella, "0002.txt"), {"00020007" & "Verdi Anna Maria".PadRight(40), "", "00020008" & "Neri Paolo".PadRight(40)})
        Dialoghi(Sub() Chiama(r, "btn_importa_Click", r.btn_importa, EventArgs.Empty), Sub(f) ScegliFile(r.Apri, Path.Combine(cartella, "0002.txt")))
        Assert.Equal("7:Verdi Anna Maria,8:Neri Paolo", Valore(geadb, "SELECT group_concat(DI_COD || ':' || DI_NOME) FROM (SELECT * FROM DIPENDENTI ORDER BY DI_COD)"))

        ' Import and export with their dialog cancelled: no file is read, none is written (the
        ' companies' folder is made as the export spells it: Windows names are case-blind).
        File.WriteAllLines(Path.Combine(cartella, "0002.txt"), {"00020009" & "Bianchi Ugo"})
        Assert.DoesNotContain(Dialoghi(Sub() Chiama(r, "btn_importa_Click", r.btn_importa, EventArgs.Empty)), Function(t) t.StartsWith(">>> "))
        Assert.Equal(2L, Valore(geadb, "SELECT COUNT(*) FROM DIPENDENTI"))
        Directory.CreateDirectory(Path.Combine("C:\BRINEBEX.NET\ARC\", "0002"))
        Dialoghi(Sub() Chiama(r, "btn_esporta_Click", r.btn_esporta, EventArgs.Empty))
        Assert.False(File.Exists("0002.txt"))
        Assert.Empty(Errori)
    End Sub
End Class

''' <summary>Answers Mono's own file and folder dialogs as a user would (name typed, Open / OK pressed).
''' The file dialogs open in the file's folder: Open pressed while Mono still draws the thumbnails of
''' pictures in the folder listed (/tmp, say) hangs the dialog.</summary>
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
