Imports Dip
Imports mnu_dipe
Imports mnu_tabl

Public Class TabelleTests

    <Fact>
    Public Sub TabellaOrariEProgressiviSalvanoERileggono()
        Nuovo()
        Dim db = Azienda("0001", "Alfa srl")
        Dim dipe As New DIPE()
        dipe.Show()
        ' The first opening writes the zeroed row with ID 1.
        Dim ore As New tb_ore With {.AZI_codice = "0001", .AZI_user = "mario", .MdiParent = dipe}
        ore.Show()
        Assert.Equal("00:00", ore.ordini.Text)
        Assert.Equal(1L, Valore(db, "SELECT COUNT(*) FROM TB_ORARI WHERE ID = 1 AND TB_STRANOTEND = '00:00'"))
        ore.ordini.Text = "0800"
        ore.ordend.Text = "1700"
        ore.stranotend.Text = "0600"
        ore.btn_salva.PerformClick()
        ore.Close()
        Assert.Equal(1L, Valore(db, "SELECT COUNT(*) FROM TB_ORARI"))
        Assert.Equal("17:00", Valore(db, "SELECT TB_ORDEND FROM TB_ORARI WHERE ID = 1"))
        ' Opened again, it shows what was saved.
        Dim ore2 As New tb_ore With {.AZI_codice = "0001", .AZI_user = "mario", .MdiParent = dipe}
        ore2.Show()
        Assert.Equal("08:00", ore2.ordini.Text)
        Assert.Equal("06:00", ore2.stranotend.Text)
        ore2.Close()

        ' Progressivi: with no DIP row the window makes one with NUMDIP 1.
        Dim pre As New numpre With {.AZI_codice = "0001", .AZI_user = "mario", .MdiParent = dipe}
        pre.Show()
        Application.DoEvents()
        Assert.Equal("1", pre.numdip.Text)
        Assert.Equal(1L, Valore(db, "SELECT NUMDIP FROM CODDIPE WHERE KEY01 = 'DIP'"))
        pre.numdip.Text = "25"
        pre.btn_salva.PerformClick()
        Assert.Equal(25L, Valore(db, "SELECT NUMDIP FROM CODDIPE WHERE KEY01 = 'DIP'"))
        ' Closing saves the number shown too.
        pre.numdip.Text = "26"
        pre.Close()
        Assert.Equal(1L, Valore(db, "SELECT COUNT(*) FROM CODDIPE"))
        Dim pre2 As New numpre With {.AZI_codice = "0001", .AZI_user = "mario", .MdiParent = dipe}
        pre2.Show()
        Application.DoEvents()
        Assert.Equal("26", pre2.numdip.Text)
        ' A counter that sorts before DIP is left as it is; an emptied box is not saved on closing.
        Sql(db, "INSERT INTO CODDIPE (KEY01, NUMDIP) VALUES ('ART', 7)")
        pre2.numdip.Text = "30"
        pre2.btn_salva.PerformClick()
        pre2.numdip.Text = ""
        pre2.Close()
        Assert.Equal("ART:7,DIP:30", Valore(db, "SELECT group_concat(KEY01 || ':' || NUMDIP) FROM (SELECT * FROM CODDIPE ORDER BY KEY01)"))
        Assert.Empty(Errori)
    End Sub
End Class
