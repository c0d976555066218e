Imports System.IO
Imports Dip

Public Class BackupTests

    ''' <summary>The user's answer to the folder dialog (OK on the folder shown) or the file dialog (the name typed, Open).</summary>
    Private Shared Function Scegli(ByVal file As String) As Action(Of Form)
        Return Sub(f)
                   If file IsNot Nothing Then f.Controls.OfType(Of ComboBox)().ElementAt(1).Text = file
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub BackupRipristinoECompattazioneScrivonoIlLog()
        Nuovo()
        Dim db = Azienda("0001", "Alfa srl")
        Sql(db, "INSERT INTO UTENTI (UT_NOME) VALUES ('prima')")
        Dim dipe As New DIPE()
        dipe.Show()
        Dim bk As New backup With {.AZI_Codice = "0001", .AZI_User = "mario", .MdiParent = dipe}
        bk.Show()
        Assert.Equal("0001", bk.lbl_codazi.Text)
        Dim cartella = Path.Combine(Prove, "bk" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(cartella)
        Try
            ' Backup: the file 0001_yyyymmdd_hhmm.mdb is written inside the folder chosen.
            bk.win_dir.SelectedPath = cartella
            Assert.Contains("Backup terminato", Dialoghi(Sub() bk.btn_backup.PerformClick(), Scegli(Nothing)))
            Dim copia = Assert.Single(Directory.GetFiles(cartella))
            Dim nome = Path.GetFileName(copia)
            Assert.Matches("^0001_\d{8}_\d{4}\.mdb$", nome)
            Assert.Equal(1L, Valore(copia, "SELECT COUNT(*) FROM UTENTI"))
            Assert.Equal("mario", Valore(db, "SELECT LOG_UTENTE FROM LOG WHERE LOG_DES = ?", "Backup: " & nome.Replace(".mdb", "")))
            Sql(db, "INSERT INTO UTENTI (UT_NOME) VALUES ('dopo')")

            ' Restore of that very file: restored after Yes.
            Dim testi = Dialoghi(Sub() bk.btn_ripristina.PerformClick(), Scegli(copia), si:=True)
            Assert.Contains("File da rispristinare:" & nome, testi)
            Assert.Contains("Ripristino terminato", testi)
            Assert.Equal("prima", Valore(db, "SELECT GROUP_CONCAT(UT_NOME) FROM UTENTI"))
            Assert.Equal(1L, Valore(db, "SELECT COUNT(*) FROM LOG WHERE LOG_DES = ?", "Ripristinato db: " & nome))
            ' A damaged file: the error, and the live database kept.
            Dim guasto = Path.Combine(cartella, "0001_guasto.mdb")
            File.WriteAllText(guasto, "non un database")
            Assert.Contains(Dialoghi(Sub() bk.btn_ripristina.PerformClick(), Scegli(guasto), si:=True), Function(t) t.StartsWith("Errore: "))
            Assert.Equal("prima", Valore(db, "SELECT GROUP_CONCAT(UT_NOME) FROM UTENTI"))

            ' Compact: the file is rewritten in place and the temporary copy removed, also one left
            ' by an earlier run.
            File.WriteAllText("c:\brinebex.net\arc\backup\compatta.mdb", "")
            Assert.Contains("Database compattato", Dialoghi(Sub() bk.btn_compatta.PerformClick()))
            Assert.False(File.Exists("c:\brinebex.net\arc\backup\compatta.mdb"))
            Assert.Equal("prima", Valore(db, "SELECT GROUP_CONCAT(UT_NOME) FROM UTENTI"))
            Assert.Equal(2L, Valore(db, "SELECT COUNT(*) FROM LOG WHERE LOG_UTENTE = 'mario' AND LOG_DES IN ('Compattato database', ?)", "Ripristinato db: " & nome))
            Assert.Empty(Errori)
        Finally
            Directory.Delete(cartella, True)
        End Try
    End Sub
End Class
