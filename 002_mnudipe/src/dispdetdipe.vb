' Shows one employee's PLAN clock rows for a date range, with derived columns, and lets the user
' edit, save and print them. Load and the save button build a key range from P_dipe, P_d1 and
' P_d2, fill the dataset through FillPLID2, then call grd_refresh. grd_refresh adds the name, the
' formatted entry and exit, and the duration, and calls calc_ore for each row. calc_ore splits the
' worked minutes into the F1–F4 counters using the TB_ORARI schedule. Printing copies the grid as
' currently shown into ST_PLANORE and opens the report viewer.
Imports Utility

Public Class dispdetdipe
    ''' <summary>
    ''' Employee code as given by the caller; it is left-padded or cut to four digits before use in
    ''' keys.
    ''' </summary>
    Public P_dipe As String
    ''' <summary>
    ''' Period start and end, read by character position as dd/mm/yyyy: characters 9–10 give the
    ''' two-digit year, 4–5 the month, 1–2 the day.
    ''' </summary>
    Public P_d1 As String
    Public P_d2 As String
    Private G_costo As Double
    ''' <summary>
    ''' Copied into G_azi on load and passed on to the F3 lookup dialog.
    ''' </summary>
    Public AZI_cod As String
    Public AZI_user As String
    Private Sub dispdetdipe_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Releases the adapter connection opened by the fills when the form goes away.
        PLANTableAdapter.Connection.Close()
    End Sub

    Private Sub dispdetdipe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' G_azi is set before assegnadir runs, and G_dir is read only after that call to locate
        ' the database.
        G_azi = AZI_cod
        assegnadir()


        PLANTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        ' This full-table load is discarded by the Clear below; only the FillPLID2 result stays in
        ' the dataset.
        PLANTableAdapter.Fill(Me.PlanDS.PLAN)

        Dim DIPE As String
        ' Pads then keeps the last four characters, e.g. "7" becomes "000007" and then "0007";
        ' "12345" becomes "2345".
        DIPE = "00000" & Trim(P_dipe)
        DIPE = Mid(DIPE, Len(DIPE) - 3, 4)

        ' With P_dipe "7", P_d1 "05/03/2024" and P_d2 "31/03/2024" the bounds are "00072403050000"
        ' and "00072403319999", bracketing every time suffix of that employee's first and last
        ' day.
        Dim G_dat1 As String = DIPE & Mid(P_d1, 9, 2) & Mid(P_d1, 4, 2) & Mid(P_d1, 1, 2) & "0000"
        Dim G_dat2 As String = DIPE & Mid(P_d2, 9, 2) & Mid(P_d2, 4, 2) & Mid(P_d2, 1, 2) & "9999"
        Me.PlanDS.Clear()
        PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, G_dat1, G_dat2)

        grd_refresh()
    End Sub
    Private Sub grd_plan_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_plan.CellContentClick

    End Sub
    Private Sub grd_refresh()
        ' Nothing is loaded, so there are no rows to decorate.
        If PLANBindingSource.Count <= 0 Then
            Exit Sub
        End If
        Dim anno, dip As Integer
        Dim dat1 As DateTime
        Dim dat2 As DateTime
        Dim d26 As DAO.Database
        Dim giorno, mese, ore, minuti As Integer
        Dim n_indy As Integer
        Dim prev_row As Integer
        Dim prev_der As Integer

        Try
            prev_row = grd_plan.RowCount
        Catch ex As Exception
            prev_row = -1
        End Try
        If prev_row <= 0 Then
            Exit Sub
        End If
        prev_der = prev_row - 1
        Dim d27 As DAO.Recordset

        ' A separate DAO connection is used for lookups; the Finally block below closes both the
        ' recordset and the database even if a row fails.
        d26 = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")
        d27 = d26.OpenRecordset("DIPENDENTI")

        ' Seek works only on an indexed table-type recordset, so the index must be set before the
        ' loop. The first four PLID characters become an Integer, so "0007" seeks key 7.
        d27.Index = "PrimaryKey"
        Try
        For n_indy = 0 To prev_der
            Try
                ' An unreadable PLID yields 0, which normally finds no employee, and the row shows
                ' dashes.
                dip = Mid(grd_plan.Item("PLID", n_indy).Value, 1, 4)
            Catch ex As Exception
                dip = 0
            End Try
            d27.Seek("=", dip)
            If d27.NoMatch Then
                grd_plan.Item("DIPE", n_indy).Value = "---------"
            Else
                grd_plan.Item("DIPE", n_indy).Value = d27!DI_NOME
            End If


            Dim ing As String
            Dim usc As String
            Dim datpart As String
            Dim oraPart As String

            Try
                ' Clock strings are yymmddhhmm, e.g. "2403051730" is shown as "05/03/24   17:30".
                ing = grd_plan.Item("PLBOOK1", n_indy).Value
            Catch ex As Exception
                ing = ""
            End Try
            If ing <> "" Then
                datpart = Mid(ing, 5, 2) & "/" & Mid(ing, 3, 2) & "/" & Mid(ing, 1, 2)
                oraPart = Mid(ing, 7, 2) & ":" & Mid(ing, 9, 2)
                grd_plan.Item("ENTRATA", n_indy).Value = datpart & "   " & oraPart
            End If
            ing = ""
            Try
                ing = grd_plan.Item("PLBOOK2", n_indy).Value
            Catch ex As Exception
                ing = ""
            End Try
            If ing <> "" Then
                datpart = Mid(ing, 5, 2) & "/" & Mid(ing, 3, 2) & "/" & Mid(ing, 1, 2)
                oraPart = Mid(ing, 7, 2) & ":" & Mid(ing, 9, 2)
                grd_plan.Item("USCITA", n_indy).Value = datpart & "   " & oraPart
                ing = Trim(grd_plan.Item("PLBOOK1", n_indy).Value)
                ' Both stamps are rebuilt as dates in year 2000 plus the two-digit year, so the
                ' duration can be taken across midnight or across days.
                anno = "20" & Mid(ing, 1, 2)
                mese = Mid(ing, 3, 2)
                giorno = Mid(ing, 5, 2)
                ore = Mid(ing, 7, 2)
                minuti = Mid(ing, 9, 2)
                dat1 = New Date(anno, mese, giorno, ore, minuti, 0)

                ing = Trim(grd_plan.Item("PLBOOK2", n_indy).Value)
                anno = "20" & Mid(ing, 1, 2)
                mese = Mid(ing, 3, 2)
                giorno = Mid(ing, 5, 2)
                ore = Mid(ing, 7, 2)
                minuti = Mid(ing, 9, 2)
                dat2 = New Date(anno, mese, giorno, ore, minuti, 0)

                ' E.g. 08:00 to 17:30 gives 570 minutes, so Ore 9 and Min. 30.
                minuti = DateDiff(DateInterval.Minute, dat1, dat2)
                ore = Int(minuti / 60)
                minuti = minuti - (ore * 60)
                grd_plan.Item("ORE", n_indy).Value = "Ore " & CStr(ore) & " Min. " & CStr(minuti)
                ' calc_ore rewrites ORE with its own midnight handling and adds to F1–F4, so it
                ' runs only for rows that have an exit stamp.
                calc_ore(n_indy)

            End If

        Next
        Finally
        d27.Close()
        d26.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Splits one row's entry-to-exit span into four schedule bands, one minute at a time. Each
    ''' band is a half-open [start, end) interval anchored on the entry date. Each minute falling in
    ''' a band adds 1 to that band's F column, so F1–F4 end up as minute counts.
    ''' </summary>
    Private Sub calc_ore(ByVal riga As Integer)
        Dim anno As Integer
        Dim dat1 As DateTime
        Dim datr1 As DateTime
        Dim dat2 As DateTime
        Dim d26 As DAO.Database
        Dim G_stra1, G_stra2, G_stra3, G_stra4, G_stra6, G_stra7 As DateTime
        Dim d28 As DAO.Recordset
        Dim mese, giorno, ore, minuti As Integer
        Dim oredip, ricing, ricusc As String
        Dim ENT_ORDINI, USC_ORDINI As String
        Dim ENT_ORDFESTI, USC_ORDFESTI As String
        Dim ENT_STRAORD, USC_STRAORD As String
        Dim ENT_STRAFEST, USC_STRAFEST As String

        d26 = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")
        ' Only the first TB_ORARI record is read; its eight "hh:mm" fields give the start and end
        ' of the four bands.
        d28 = d26.OpenRecordset("TB_ORARI")
        If d28.NoMatch Or d28.EOF Then
            d28.Close()
            d26.Close()
            Exit Sub
        Else
            d28.MoveFirst()
            ENT_ORDINI = d28!TB_ORDINI
            USC_ORDINI = d28!TB_ORDEND
            ENT_STRAORD = d28!TB_STRAINI
            USC_STRAORD = d28!TB_STRAEND
            ENT_ORDFESTI = d28!TB_ORDNOTINI
            USC_ORDFESTI = d28!TB_ORDNOTEND
            ENT_STRAFEST = d28!TB_STRANOTINI
            USC_STRAFEST = d28!TB_STRANOTEND

            d28.Close()
            d26.Close()

        End If
        Dim integ As DateTime
        Dim inver As Boolean
        oredip = Trim(grd_plan.Item("PLBOOK1", riga).Value)
        ricing = Trim(grd_plan.Item("PLBOOK1", riga).Value)
        anno = "20" & Mid(oredip, 1, 2)
        mese = Mid(oredip, 3, 2)
        giorno = Mid(oredip, 5, 2)
        ore = Mid(oredip, 7, 2)
        minuti = Mid(oredip, 9, 2)
        ' An entry stamp at 00:00 is treated as 23:59:59 of that date, not as the start of the
        ' day.
        If ore = 0 And minuti = 0 Then
            dat1 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            dat1 = New Date(anno, mese, giorno, ore, minuti, 0)
        End If

        datr1 = New Date(anno, mese, giorno, Mid(ENT_STRAORD, 1, 2), Mid(ENT_STRAORD, 4, 2), 0)
        G_stra3 = New Date(anno, mese, giorno, Mid(ENT_ORDFESTI, 1, 2), Mid(ENT_ORDFESTI, 4, 2), 0)

        ' A schedule time of "00:00" means 23:59:59 on the entry day, so a band starting at
        ' midnight opens at the end of the day.
        If ENT_ORDINI = "00:00" Then
            integ = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            integ = New Date(anno, mese, giorno, Mid(ENT_ORDINI, 1, 2), Mid(ENT_ORDINI, 4, 2), 0)
        End If

        'ADESSO CALCOLO ALCUNE LIMITATAZIONE
        If ENT_STRAORD = "00:00" Then
            datr1 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            datr1 = New Date(anno, mese, giorno, Mid(ENT_STRAORD, 1, 2), Mid(ENT_STRAORD, 4, 2), 0)
        End If

        If ENT_ORDFESTI = "00:00" Then
            G_stra3 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            G_stra3 = New Date(anno, mese, giorno, Mid(ENT_ORDFESTI, 1, 2), Mid(ENT_ORDFESTI, 4, 2), 0)
        End If

        If ENT_STRAFEST = "00:00" Then
            G_stra6 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            G_stra6 = New Date(anno, mese, giorno, Mid(ENT_STRAFEST, 1, 2), Mid(ENT_STRAFEST, 4, 2), 0)
        End If
        ' The exit keeps its own date, while every band end below is built on the entry date and
        ' only moved by the day-roll checks.
        ricusc = Trim(grd_plan.Item("PLBOOK2", riga).Value)
        anno = "20" & Mid(ricusc, 1, 2)
        mese = Mid(ricusc, 3, 2)
        giorno = Mid(ricusc, 5, 2)
        ore = Mid(ricusc, 7, 2)
        minuti = Mid(ricusc, 9, 2)
        If ore = 0 And minuti = 0 Then
            dat2 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            dat2 = New Date(anno, mese, giorno, ore, minuti, 0)
        End If
        ' anno, mese and giorno were overwritten by the exit stamp and are reset to the entry date
        ' here.
        anno = "20" & Mid(ricing, 1, 2)
        mese = Mid(ricing, 3, 2)
        giorno = Mid(ricing, 5, 2)

        If USC_ORDINI = "00:00" Then
            G_stra2 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            G_stra2 = New Date(anno, mese, giorno, Mid(USC_ORDINI, 1, 2), Mid(USC_ORDINI, 4, 2), 0)
        End If

        If USC_STRAORD = "00:00" Then
            G_stra1 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            G_stra1 = New Date(anno, mese, giorno, Mid(USC_STRAORD, 1, 2), Mid(USC_STRAORD, 4, 2), 0)
        End If

        If USC_ORDFESTI = "00:00" Then
            G_stra4 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            G_stra4 = New Date(anno, mese, giorno, Mid(USC_ORDFESTI, 1, 2), Mid(USC_ORDFESTI, 4, 2), 0)
        End If

        If USC_STRAFEST = "00:00" Then
            G_stra7 = New Date(anno, mese, giorno, 23, 59, 59)
        Else
            G_stra7 = New Date(anno, mese, giorno, Mid(USC_STRAFEST, 1, 2), Mid(USC_STRAFEST, 4, 2), 0)
        End If

        inver = False
        ' Uses the adjusted times, so an exit at 00:00 on 06/03 counts up to 23:59:59 of 06/03
        ' instead of midnight.
        minuti = DateDiff(DateInterval.Minute, dat1, dat2)
        ore = Int(minuti / 60)
        minuti = minuti - (ore * 60)
        grd_plan.Item("ORE", riga).Value = "Ore " & CStr(ore) & " Min. " & CStr(minuti)

        ' A band whose end falls before its start crosses midnight. That end and the bands after
        ' it move one day later, so later bands stay after earlier ones.
        If DateDiff(DateInterval.Minute, integ, G_stra2) < 0 Then

            G_stra2 = G_stra2.AddDays(1)
            datr1 = datr1.AddDays(1)
            G_stra1 = G_stra1.AddDays(1)
            G_stra3 = G_stra3.AddDays(1)
            G_stra4 = G_stra4.AddDays(1)
            G_stra6 = G_stra6.AddDays(1)
            G_stra7 = G_stra7.AddDays(1)
        End If

        If DateDiff(DateInterval.Minute, datr1, G_stra1) < 0 Then
            G_stra1 = G_stra1.AddDays(1)
            G_stra3 = G_stra3.AddDays(1)
            G_stra4 = G_stra4.AddDays(1)
            G_stra6 = G_stra6.AddDays(1)
            G_stra7 = G_stra7.AddDays(1)

        End If
        If DateDiff(DateInterval.Minute, G_stra3, G_stra4) < 0 Then
            G_stra4 = G_stra4.AddDays(1)
            G_stra6 = G_stra6.AddDays(1)
            G_stra7 = G_stra7.AddDays(1)
        End If

        ' E.g. TB_STRANOTINI "22:00" and TB_STRANOTEND "06:00" yield 22:00 on the entry day up to
        ' 06:00 the next day.
        If DateDiff(DateInterval.Minute, G_stra6, G_stra7) < 0 Then
            G_stra7 = G_stra7.AddDays(1)
        End If
        ' The counters step one minute at a time, so a 9.5-hour shift takes 570 passes. Bands that
        ' overlap count the same minute in each of them.
        Do While dat1 < dat2
            If dat1 >= integ And dat1 < G_stra2 Then
                ' Adds onto whatever the cell already holds, so the totals build on the value
                ' loaded from the table.
                grd_plan.Item("F1", riga).Value = grd_plan.Item("F1", riga).Value + 1
            End If
            If dat1 >= datr1 And dat1 < G_stra1 Then
                grd_plan.Item("F2", riga).Value = grd_plan.Item("F2", riga).Value + 1


            End If

            If dat1 >= G_stra3 And dat1 < G_stra4 Then
                grd_plan.Item("F3", riga).Value = grd_plan.Item("F3", riga).Value + 1

            End If

            If dat1 >= G_stra6 And dat1 < G_stra7 Then
                grd_plan.Item("F4", riga).Value = grd_plan.Item("F4", riga).Value + 1

            End If


            dat1 = dat1.AddMinutes(1)

        Loop

    End Sub
    ''' <summary>
    ''' Fills the report work table from the grid and opens the report, so the printout reflects the
    ''' grid exactly, including unsaved edits.
    ''' </summary>
    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click

        Dim myrec As DAO.Recordset
        Dim cr As st_documento
        Dim i As Integer
        Dim dip As Integer
        Dim lcosto As Double
        Dim prev_row As Integer
        Try
            prev_row = grd_plan.RowCount
        Catch ex As Exception
            prev_row = -1
        End Try

        If prev_row <= 0 Then
            MsgBox("Nesssun dato da stampare")
            Exit Sub
        End If
        Try
            ' All rows come from one employee's key range, so the first row's code selects the
            ' rate.
            dip = Mid(grd_plan.Item("PLID", 0).Value, 1, 4)
        Catch ex As Exception
            dip = 0
        End Try

        Dim d26 As DAO.Database
        d26 = UpgradeSupport.DAODBEngine_definst.OpenDatabase(G_dir & "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")
        myrec = d26.OpenRecordset("SELECT ALL * FROM TARIFFE WHERE TA_DIP=" & dip)
        ' A missing TARIFFE row or an unreadable TA_COSTO gives a rate of 0 rather than stopping
        ' the print.
        If myrec.NoMatch Or myrec.EOF Then
            lcosto = 0
        Else
            Try
                lcosto = myrec!TA_COSTO
            Catch ex As Exception
                lcosto = 0
            End Try
        End If
        myrec.Close()
        d26.Close()

        Dim d27 As DAO.Database
        ' The report data lives in a separate database opened without a password.
        d27 = UpgradeSupport.DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.mdb")

        ' Every existing ST_PLANORE row is deleted first, so the report shows only this grid.
        myrec = d27.OpenRecordset("ST_PLANORE")
        If myrec.NoMatch Or myrec.EOF Then
        Else
            myrec.MoveFirst()
            Do While Not myrec.EOF
                myrec.Delete()
                myrec.MoveNext()
            Loop
        End If
        For i = 0 To prev_row - 1
            myrec.AddNew()
            ' The grid row index becomes the ID, keeping report rows in grid order.
            myrec.Fields("ID").Value = i
            myrec.Fields("ST_DIPE").Value = grd_plan.Item("DIPE", i).Value
            myrec.Fields("ST_ENTRATA").Value = grd_plan.Item("ENTRATA", i).Value
            myrec.Fields("ST_USCITA").Value = grd_plan.Item("USCITA", i).Value
            myrec.Fields("ST_ORE").Value = grd_plan.Item("ORE", i).Value
            myrec.Fields("F1").Value = grd_plan.Item("F1", i).Value
            myrec.Fields("F2").Value = grd_plan.Item("F2", i).Value
            myrec.Fields("F3").Value = grd_plan.Item("F3", i).Value
            myrec.Fields("F4").Value = grd_plan.Item("F4", i).Value
            ' The same rate is stored on every row, for the report to combine with the counters.
            myrec.Fields("ST_F1COSTO").Value = lcosto
            myrec.Fields("ST_LUOGO").Value = grd_plan.Item("PL_LUOGO", i).Value

            myrec.Update(DAO.UpdateTypeEnum.dbUpdateRegular, False)
        Next
        myrec.Close()
        d27.Close()
        cr = New st_documento
        cr.P_titrep = "Stampa Prospetto orario dipendenti"
        cr.P_nomerep = "st_dipore.rpt"
        cr.ShowDialog()
    End Sub

    Private Sub btn_salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salva.Click
        ' EndEdit commits a cell still being edited, so Update includes it.
        PLANBindingSource.EndEdit()
        PLANTableAdapter.Update(Me.PlanDS.PLAN)
        Me.PlanDS.AcceptChanges()
        ' The reload discards the derived columns, and grd_refresh below recomputes them from the
        ' saved data.
        Me.PlanDS.Clear()
        PLANTableAdapter.Fill(Me.PlanDS.PLAN)
        Dim DIPE As String
        DIPE = "00000" & Trim(P_dipe)
        DIPE = Mid(DIPE, Len(DIPE) - 3, 4)

        Dim G_dat1 As String = DIPE & Mid(P_d1, 9, 2) & Mid(P_d1, 4, 2) & Mid(P_d1, 1, 2) & "0000"
        Dim G_dat2 As String = DIPE & Mid(P_d2, 9, 2) & Mid(P_d2, 4, 2) & Mid(P_d2, 1, 2) & "9999"
        PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, G_dat1, G_dat2)

        grd_refresh()
    End Sub

    Private Sub grd_plan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grd_plan.KeyDown
        Dim Rowind As Integer
        Try
            ' With no current cell there is no row to receive a lookup result.
            Rowind = grd_plan.CurrentCell.RowIndex
        Catch ex As Exception
            Exit Sub
        End Try

        If e.KeyCode = Keys.F3 Then
            Dim ricerca As New Dia_cantieri
            ricerca.P_codcli = 0
            ricerca.AZI_Codice = G_azi
            ricerca.AZI_User = AZI_user
            ricerca.ShowDialog()
            ' Whatever P_ragsoc holds once the dialog closes is written into the current row's
            ' location.
            grd_plan.Item("PL_LUOGO", Rowind).Value = ricerca.P_ragsoc
        End If
    End Sub
End Class
