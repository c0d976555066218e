' Shows and saves a single row of time settings from table TB_ORARI in GEADB.MDB, found under the
' folder in G_dir. Loading sets G_azi from AZI_codice and calls assegnadir before the database
' path is built. Load then either inserts a default row when the table is empty or copies the
' row's eight time fields into the matching text boxes. Saving writes those eight boxes back,
' adding a row if none exists and otherwise editing the first one. Each handler opens and closes
' its own database connection, so no recordset is kept between calls.
Imports DAO
Public Class tb_ore
    Public AZI_codice As String
    Public AZI_user As String

    Private Sub tb_ore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        G_azi = AZI_codice

        assegnadir()
        Dim db_brinebex As Database

        db_brinebex = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=<password>")

        Dim rs_tb_ore As Recordset
        rs_tb_ore = db_brinebex.OpenRecordset("TB_ORARI")

        ' NoMatch only reflects a Find or Seek, so on a freshly opened recordset this test in
        ' practice depends on EOF, which is True when the table has no rows.
        If rs_tb_ore.NoMatch Or rs_tb_ore.EOF Then
            rs_tb_ore.AddNew()
            rs_tb_ore.Fields("ID").Value = 1
            rs_tb_ore.Fields("TB_ORDINI").Value = "00:00"
            rs_tb_ore.Fields("TB_ORDEND").Value = "00:00"
            rs_tb_ore.Fields("TB_STRAINI").Value = "00:00"
            rs_tb_ore.Fields("TB_STRAEND").Value = "00:00"
            rs_tb_ore.Fields("TB_ORDNOTINI").Value = "00:00"
            rs_tb_ore.Fields("TB_ORDNOTEND").Value = "00:00"
            rs_tb_ore.Fields("TB_STRANOTINI").Value = "00:00"
            rs_tb_ore.Fields("TB_STRANOTEND").Value = "00:00"
            ' Commits the default row so later loads take the Else branch and read it back.
            rs_tb_ore.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)

            ' The boxes mirror the stored defaults, so an immediate save writes the same "00:00"
            ' values.
            ordini.Text = "00:00"
            ordend.Text = "00:00"
            straini.Text = "00:00"
            straend.Text = "00:00"
            ordnotini.Text = "00:00"
            ordnotend.Text = "00:00"
            stranotini.Text = "00:00"
            stranotend.Text = "00:00"

        Else

            ' After opening, the current record is the first one, so only that row is ever shown.
            ordini.Text = rs_tb_ore.Fields("TB_ORDINI").Value
            ordend.Text = rs_tb_ore.Fields("TB_ORDEND").Value

            straini.Text = rs_tb_ore.Fields("TB_STRAINI").Value
            straend.Text = rs_tb_ore.Fields("TB_STRAEND").Value
            ordnotini.Text = rs_tb_ore.Fields("TB_ORDNOTINI").Value
            ordnotend.Text = rs_tb_ore.Fields("TB_ORDNOTEND").Value
            stranotini.Text = rs_tb_ore.Fields("TB_STRANOTINI").Value
            stranotend.Text = rs_tb_ore.Fields("TB_STRANOTEND").Value

        End If

        rs_tb_ore.Close()


        db_brinebex.Close()
    End Sub


    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        Dim db_brinebex As Database = DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=<password>")

        Dim rs_tb_ore As Recordset

        rs_tb_ore = db_brinebex.OpenRecordset("TB_ORARI")
        ' Finally closes the recordset and database even when a field assignment or Update throws.
        Try
        If rs_tb_ore.NoMatch Or rs_tb_ore.EOF Then
            rs_tb_ore.AddNew()
            rs_tb_ore.Fields("TB_ORDINI").Value = ordini.Text
            rs_tb_ore.Fields("TB_ORDEND").Value = ordend.Text

            rs_tb_ore.Fields("TB_STRAINI").Value = straini.Text
            rs_tb_ore.Fields("TB_STRAEND").Value = straend.Text
            rs_tb_ore.Fields("TB_ORDNOTINI").Value = ordnotini.Text
            rs_tb_ore.Fields("TB_ORDNOTEND").Value = ordnotend.Text
            rs_tb_ore.Fields("TB_STRANOTINI").Value = stranotini.Text
            rs_tb_ore.Fields("TB_STRANOTEND").Value = stranotend.Text
            rs_tb_ore.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)


        Else

            ' Only the first row is edited, matching the row Load displays.
            rs_tb_ore.MoveFirst()
            rs_tb_ore.Edit()
            rs_tb_ore.Fields("TB_ORDINI").Value = ordini.Text
            rs_tb_ore.Fields("TB_ORDEND").Value = ordend.Text

            rs_tb_ore.Fields("TB_STRAINI").Value = straini.Text
            rs_tb_ore.Fields("TB_STRAEND").Value = straend.Text
            rs_tb_ore.Fields("TB_ORDNOTINI").Value = ordnotini.Text
            rs_tb_ore.Fields("TB_ORDNOTEND").Value = ordnotend.Text
            rs_tb_ore.Fields("TB_STRANOTINI").Value = stranotini.Text
            rs_tb_ore.Fields("TB_STRANOTEND").Value = stranotend.Text
            rs_tb_ore.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)


        End If


        Finally
        rs_tb_ore.Close()

        db_brinebex.Close()
        End Try


    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens the help file at the page for this form.
        Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\dipe.chm", "dip_orari.html")
    End Sub
End Class
