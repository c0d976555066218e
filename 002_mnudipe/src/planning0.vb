' Shows a day-by-day grid of employees over a chosen date range and marks with "P" the days that
' have PLAN records. It also lets the user open a detail dialog for one employee, print the grid
' through a report, or import PLAN rows from a fixed-width text file. Load points both table
' adapters at the database under G_dir and fills the employee table. vis_plan then walks
' DipeBindingsource and, for each employee, refills PlanDS.PLAN to mark days. salva and controlla
' build PLAN keys from year and day-of-year, while vis_plan reads keys that start with a
' four-digit employee code followed by a yymmdd date.
Imports DAO
Imports System.Windows.Forms
Imports Utility
Public Class planning0
    ''' <summary>
    ''' Set by the caller before the form is shown; it is passed on to the detail dialog opened by a
    ''' double-click.
    ''' </summary>
    Public AZI_User As String
    ''' <summary>
    ''' Copied into the shared G_azi on Load, before the database folder is resolved.
    ''' </summary>
    Public AZI_Codice As String

    Private Sub planning_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the PLAN adapter's connection is closed here; the employee adapter is left as it
        ' is.
        PLANTableAdapter.Connection.Close()

    End Sub

    Private Sub planning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim anno As String


        G_azi = AZI_Codice
        ' The connection strings below are built from G_dir, so G_dir must point at the folder
        ' holding GEADB.mdb once this call returns.
        assegnadir()
        PLANTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        DIPENDENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + G_dir + "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        ' The employee table is filled once here; vis_plan later walks it through
        ' DipeBindingsource without refilling it.
        DIPENDENTITableAdapter.Fill(DipeDS1.DIPENDENTI)
        anno = ""
        anno = Date.Now.Year
        grd_plan.AllowUserToOrderColumns = False

    End Sub

    Private Sub vis_plan()
        Dim mese As String
        Dim mese1 As String
        Dim imese As Integer
        Dim giorno As Integer
        Dim giorno1 As String
        Dim data1 As Date
        Dim data_e As Date
        Dim rifdat As String
        Dim nome As String
        Dim ndat0, totcol As Integer
        Dim nc, nr, inizio, i, riga As Integer
        Dim col1, col2 As String
        Dim nz As String
        Dim stato As String
        Dim pos As Integer


        menu_bar.Focus()
        nome = ""
        mese1 = ""

        ' The pickers' text is parsed for the check, so an end before the start stops the rebuild
        ' before the grid is cleared.
        If CDate(dt_start.Text) > CDate(dt_end.Text) Then
            MsgBox("Intervallo date errato")
            Exit Sub
        Else

        End If
        Me.Cursor = Cursors.WaitCursor

        grd_plan.Columns.Clear()
        ' Counts both ends of the range, so 01/03 to 05/03 gives 5 day columns.
        ndat0 = DateDiff(DateInterval.Day, CDate(dt_start.Text), CDate(dt_end.Text)) + 1
        'calcolo il val. giorno di inizio
        data1 = CDate(dt_start.Text)

        ' Column 0 is hidden and holds the employee code that the double-click handler reads back;
        ' day columns start at index 1.
        grd_plan.Columns.Add(Str(0), "CodDipe")
        grd_plan.Columns.Item(Str(0)).Width = 27
        grd_plan.Columns.Item(Str(0)).SortMode = DataGridViewColumnSortMode.NotSortable

        grd_plan.ColumnHeadersHeight = 50
        grd_plan.Columns.Item(0).Visible = False

        ' Column i stands for dt_start plus i-1 days, a mapping that salva and the "P" placement
        ' both rely on.
        For i = 1 To ndat0

            giorno = data1.Day
            imese = data1.Month
            If imese = "1" Then
                nome = "GE"
            ElseIf imese = "2" Then
                nome = "FE"
            ElseIf imese = "3" Then
                nome = "MA"
            ElseIf imese = "4" Then
                nome = "AP"
            ElseIf imese = "5" Then
                nome = "MA"
            ElseIf imese = "6" Then
                nome = "GI"
            ElseIf imese = "7" Then
                nome = "LU"
            ElseIf imese = "8" Then
                nome = "AG"
            ElseIf imese = "9" Then
                nome = "SE"
            ElseIf imese = "10" Then
                nome = "OT"
            ElseIf imese = "11" Then
                nome = "NO"
            ElseIf imese = "12" Then
                nome = "DI"
            End If
            Select Case data1.DayOfWeek
                Case Is = DayOfWeek.Monday
                    mese1 = "L"
                Case Is = DayOfWeek.Tuesday
                    mese1 = "M"
                Case Is = DayOfWeek.Wednesday
                    mese1 = "M"
                Case Is = DayOfWeek.Thursday
                    mese1 = "G"
                Case Is = DayOfWeek.Friday
                    mese1 = "V"
                Case Is = DayOfWeek.Saturday
                    mese1 = "S"
                Case Is = DayOfWeek.Sunday
                    mese1 = "D"
            End Select
            ' Zero-pads to two digits by keeping the last two characters: day 5 gives "005" then
            ' "05", and day 23 gives "0023" then "23".
            giorno1 = "00" + Trim(Str(giorno))
            giorno1 = Mid(giorno1, Len(giorno1) - 1, 2)
            ' The header reads month abbreviation, weekday letter and day, e.g. "MA L 04"; March
            ' and May share "MA", and Tuesday and Wednesday share "M".
            grd_plan.Columns.Add(Str(i), nome + " " + mese1 + " " + giorno1)
            grd_plan.Columns.Item(Str(i)).Width = 27
            grd_plan.Columns.Item(Str(i)).SortMode = DataGridViewColumnSortMode.NotSortable

            grd_plan.ColumnHeadersHeight = 50

            data1 = data1.AddDays(1)

        Next i

        ' The count of employees sets how many rows are built; the first MoveFirst afterwards
        ' resets the position so the loop starts at the first employee.
        DipeBindingsource.MoveLast()
        totcol = DipeBindingsource.Count
        grd_plan.Rows.Add()
        DipeBindingsource.MoveFirst()
        nome = nomedip.Text
        pos = 1
        ' Reads name and code from nomedip and coddipe, which follow DipeBindingsource's current
        ' record, so the MoveNext at the end of each pass moves on to the next employee.
        For nr = 1 To totcol
            grd_plan.Rows.Add()
            nome = nomedip.Text


            ' Each pass writes row nr-1 after adding a row, so the grid ends up with one more row
            ' than employees and the last row stays blank.
            grd_plan.Rows(nr - 1).HeaderCell.Value = nomedip.Text

            grd_plan.Rows(nr - 1).HeaderCell.Style.ForeColor = Color.Aquamarine

            grd_plan.Rows(nr - 1).ReadOnly = True
            grd_plan.Item(0, nr - 1).Value = coddipe.Text

            'cerco eventuali periodi per il dipendente
            rifdat = "00000" + coddipe.Text
            ' Keeps the last four characters, so code "12" becomes "0000012" and then "0012".
            rifdat = Mid(rifdat, Len(rifdat) - 3, 4)
            ' Takes dd/mm/yyyy text and appends yy, mm and dd, so 05/03/2024 with code 0012 gives
            ' "00122403050000". The 0000 and 9999 suffixes make col1 sort before col2 for the same
            ' date.
            col1 = rifdat + Mid(dt_start.Text, 9, 2) + Mid(dt_start.Text, 4, 2) + Mid(dt_start.Text, 1, 2) + "0000"
            col2 = rifdat + Mid(dt_end.Text, 9, 2) + Mid(dt_end.Text, 4, 2) + Mid(dt_end.Text, 1, 2) + "9999"

            Me.PlanDS.Clear()
            PLANTableAdapter.FillPLID2(Me.PlanDS.PLAN, col1, col2)
            ' PLANBindingSource is stepped in parallel with this counter, and editPL_ID shows the
            ' current record's key.
            For i = 1 To PLANBindingSource.Count
                nz = Trim(editPL_ID.Text)
                ' Characters 5 to 10 of the key are yymmdd after the four-digit code, so
                ' "0012240305…" is rebuilt as "05/03/24".
                data1 = CDate(Mid(nz, 9, 2) + "/" + Mid(nz, 7, 2) + "/" + Mid(nz, 5, 2))
                giorno1 = data1.Date.DayOfYear
                ' Turns the date into a column index by day-of-year offset: with a start of
                ' 01/03/2024 (day 61), an entry on 05/03 (day 65) lands in column 5.
                giorno = CDbl(giorno1) - dt_start.Value.DayOfYear + 1
                grd_plan.Item(giorno, nr - 1).Style.BackColor = Color.Yellow

                grd_plan.Item(giorno, nr - 1).Value = "P"
                PLANBindingSource.MoveNext()
            Next

            DipeBindingsource.MoveNext()

        Next

        grd_plan.ReadOnly = True
        grd_plan.AllowUserToOrderColumns = False
        grd_plan.RowHeadersWidth = 250
        grd_plan.AllowUserToAddRows = False
        grd_plan.AllowUserToDeleteRows = False
        grd_plan.AllowUserToResizeColumns = False
        grd_plan.AllowUserToResizeRows = False


        PLANBindingSource.RemoveFilter()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Warns when any day strictly between d1 and d2 already has a PLAN record for prod. d2 must be
    ''' later than d1, because the loop only stops when t equals d2.
    ''' </summary>
    Private Sub controlla(ByVal d1 As Date, ByVal d2 As Date, ByVal prod As String)
        Dim db As Database
        Dim dat1, codprod As String
        Dim gior, giorn As String
        Dim t, t2 As Date
        Dim rs As Recordset
        Dim trovato As Boolean

        db = DAODBEngine_definst.OpenDatabase(G_dir + "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")

        t = d1
        t = t.AddDays(1)

        trovato = False
        While t <> d2
            gior = "000" + Trim(Str(t.Date.DayOfYear))
            ' The key is the four-digit year read from characters 7 to 10 of the date text
            ' (dd/mm/yyyy), then the three-digit day-of-year, then prod. For example, 05/03/2024
            ' gives "2024065" followed by prod.
            gior = Mid(t, 7, 4) + Mid(gior, Len(gior) - 2, 3)
            codprod = gior + Trim(prod)
            ' Quotes in the key are doubled so the value stays inside the SQL string literal.
            rs = db.OpenRecordset("SELECT ALL * FROM PLAN WHERE PL_ID='" + Replace(codprod, "'", "''") + "'")
            If Not (rs.NoMatch Or rs.EOF) Then
                trovato = True

            End If
            t = t.AddDays(1)
            rs.Close()
        End While

        db.Close()
        If trovato = True Then
            MsgBox("Perido occupato. Aggiornare planning")
        End If

    End Sub
    ''' <summary>
    ''' Writes each non-empty grid cell to PLAN. A cell at row nr and column nc maps to the employee
    ''' in that row's header and to dt_start plus nc-1 days.
    ''' </summary>
    Sub salva()
        'salvataggio planning

        Dim mese1 As String
        Dim giorno As Integer
        Dim d1, data1 As Date
        Dim rifdat As String
        Dim ndat0, totcol, totr As Integer
        Dim nc, nr As Integer
        Dim rifid As String
        Dim rifid1 As String
        Dim tot As Integer

        Dim stato, stato1, codprod As Integer
        Dim chiave As String
        Dim nz As String

        totr = grd_plan.RowCount
        totcol = grd_plan.ColumnCount
        data1 = CDate(dt_start.Text)

        For nr = 0 To totr - 1
            For nc = 1 To totcol - 1

                '....operazione di salvataggio
                If Trim(grd_plan.Item(nc, nr).Value) <> "" Then
                    ' mto offset 3
                    rifdat = "000" + Trim(Str(data1.Date.DayOfYear))
                    rifdat = Mid(rifdat, Len(rifdat) - 2, 3)
                    ' The PL_ID key is year, three-digit day-of-year and the row header text. With
                    ' a start of 01/03/2024, column 5 gives "2024065" followed by the header.
                    rifid = CStr(Mid(data1, 7, 4)) + rifdat + Trim(CStr(grd_plan.Rows(nr).HeaderCell.Value))

                    ' PL_ID2 holds the same parts with the header first.
                    rifid1 = Trim(CStr(grd_plan.Rows(nr).HeaderCell.Value)) + Mid(data1, 7, 4) + rifdat
                    'modulo di scrittura

                    PLANBindingSource.Filter = "(PL_ID='" + Replace(rifid, "'", "''") + "')"
                    ' No record with this key means a new row is added with PL_STATO1 set to the
                    ' cell text. Otherwise the existing record is changed in place.
                    If PLANBindingSource.Count = 0 Then
                        PLANBindingSource.AddNew()
                        editPL_ID.Text = rifid
                        editPL_ID2.Text = rifid1
                        ' The first seven characters are the year and day-of-year part of the key.
                        editPL_ID1.Text = Mid(rifid, 1, 7)
                        editPL_STATO1.Text = Trim(grd_plan.Item(nc, nr).Value)
                        PLANBindingSource.EndEdit()
                        PLANTableAdapter.Update(Me.PlanDS.PLAN)
                        PlanDS.AcceptChanges()
                    Else
                        ' An empty PL_BOOK1 counts as 0, and stato1 is never assigned so it stays
                        ' 0. The existing record is therefore only rewritten when PL_BOOK1 holds a
                        ' nonzero number.
                        If Trim(editPL_BOOK1.Text) = "" Then
                            stato = 0
                        Else
                            stato = CInt(editPL_BOOK1.Text)
                        End If

                        If stato <> stato1 Then
                            ' Marks the existing record with "D" in PL_STATO1 and stores the cell
                            ' text in PL_STATO2.
                            editPL_STATO1.Text = "D"
                            editPL_STATO2.Text = Trim(grd_plan.Item(nc, nr).Value)
                            PLANBindingSource.EndEdit()
                            PLANTableAdapter.Update(Me.PlanDS.PLAN)
                            PlanDS.AcceptChanges()

                        End If
                    End If

                    PLANBindingSource.RemoveFilter()

                End If
                ' The date advances for empty cells as well, so it stays in step with the column
                ' index.
                data1 = data1.AddDays(1)
            Next

            ' Each row starts again from the first day of the range.
            data1 = CDate(dt_start.Text)

        Next


    End Sub

    Private Sub grd_plan_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_plan.DoubleClick

        'Processo di update del planning della produzione

        Dim i, totcol, tot, c, r, rin As Integer

        Dim s As dispdetdipe

        ' With no current cell, reading its index throws; the handler turns that into -1 and
        ' exits.
        Try
            c = grd_plan.CurrentCell.ColumnIndex
        Catch ex As Exception
            c = -1
        End Try
        If c < 0 Then
            Exit Sub
        End If

        Try
            r = grd_plan.CurrentCell.RowIndex
        Catch ex As Exception
            r = -1
        End Try
        If r < 0 Then
            Exit Sub
        End If

        rin = r
        totcol = grd_plan.Columns.Count

        s = New dispdetdipe

        s.P_d1 = dt_start.Text
        s.P_d2 = dt_end.Text
        ' The employee code is taken from hidden column 0 of the clicked row, not from its header.
        s.P_dipe = grd_plan.Item(0, r).Value

        s.AZI_cod = G_azi
        s.AZI_user = AZI_User
        s.ShowDialog()
    End Sub


    Private Sub btn_agg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_agg.Click


        vis_plan()
        btn_agg.Enabled = False
        btn_agg.Enabled = True

    End Sub

    Private Sub btn_stampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_stampa.Click

        Dim t() As String
        Dim db As Database
        Dim rs As Recordset
        Dim tot, i, j, k As Integer
        Dim data1 As String
        Dim s As st_documento
        Dim nmese As String
        Dim imese As Integer
        'verifichiamo evantulai dati nella griglia

        Try
            ' RowCount includes the blank last row that vis_plan leaves, so that row is printed
            ' too.
            k = grd_plan.RowCount
        Catch ex As Exception
            k = -1
        End Try
        If k <= 0 Then
            MsgBox("Nulla da stampare")
            Exit Sub
        End If


        ReDim t(31)

        ' The report database is opened without a password, unlike GEADB.
        db = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.MDB")
        rs = db.OpenRecordset("ST_PLANDIPE")
        ' Empties ST_PLANDIPE by deleting the current record and moving on until EOF, so only this
        ' print's rows remain.
        If rs.NoMatch Or rs.EOF Then
        Else
            rs.MoveFirst()
            While rs.NoMatch = False And rs.EOF = False
                If rs.NoMatch = True Or rs.EOF = True Then
                    Exit While
                Else
                    rs.Delete()
                    rs.MoveNext()
                End If
            End While

        End If

        k = k - 1
        tot = grd_plan.ColumnCount - 1
        ' The report table has 31 day fields, so day columns beyond the 31st are not printed.
        If tot > 31 Then
            tot = 31
        End If
        For i = 0 To k
            ' Index 0 of t is unused; the slots are cleared for each row so that shorter ranges
            ' leave trailing fields empty.
            For j = 1 To 31

                t(j) = ""

            Next
            For j = 1 To tot
                If IsDBNull(grd_plan.Item(j, i).Value) Then
                    t(j) = ""
                Else
                    t(j) = grd_plan.Item(j, i).Value
                End If
            Next

            rs.AddNew()
            rs.Fields("ST_DIPE").Value = grd_plan.Rows(i).HeaderCell.Value
            rs.Fields("ST_01").Value = t(1)
            rs.Fields("ST_02").Value = t(2)
            rs.Fields("ST_03").Value = t(3)
            rs.Fields("ST_04").Value = t(4)
            rs.Fields("ST_05").Value = t(5)
            rs.Fields("ST_06").Value = t(6)
            rs.Fields("ST_07").Value = t(7)
            rs.Fields("ST_08").Value = t(8)
            rs.Fields("ST_09").Value = t(9)
            rs.Fields("ST_10").Value = t(10)
            rs.Fields("ST_11").Value = t(11)
            rs.Fields("ST_12").Value = t(12)
            rs.Fields("ST_13").Value = t(13)
            rs.Fields("ST_14").Value = t(14)
            rs.Fields("ST_15").Value = t(15)
            rs.Fields("ST_16").Value = t(16)
            rs.Fields("ST_17").Value = t(17)
            rs.Fields("ST_18").Value = t(18)
            rs.Fields("ST_19").Value = t(19)
            rs.Fields("ST_20").Value = t(20)
            rs.Fields("ST_21").Value = t(21)
            rs.Fields("ST_22").Value = t(22)
            rs.Fields("ST_23").Value = t(23)
            rs.Fields("ST_24").Value = t(24)
            rs.Fields("ST_25").Value = t(25)
            rs.Fields("ST_26").Value = t(26)
            rs.Fields("ST_27").Value = t(27)
            rs.Fields("ST_28").Value = t(28)
            rs.Fields("ST_29").Value = t(29)
            rs.Fields("ST_30").Value = t(30)
            rs.Fields("ST_31").Value = t(31)
            rs.Update()

        Next
        rs.Close()

        ' STTEMP is emptied the same way and then holds a single row with the month title.
        rs = db.OpenRecordset("STTEMP")
        If rs.NoMatch Or rs.EOF Then
        Else
            rs.MoveFirst()
            While rs.NoMatch = False And rs.EOF = False
                If rs.NoMatch = True Or rs.EOF = True Then
                    Exit While
                Else
                    rs.Delete()
                    rs.MoveNext()
                End If
            End While

        End If
        rs.AddNew()

        ' Characters 4 and 5 of dd/mm/yyyy text give the month, so the title follows the start
        ' date's month even when the range runs into the next month.
        imese = CInt(Mid(dt_start.Text, 4, 2))
        nmese = ""
        Select Case imese
            Case 1
                nmese = "Mese di Gennaio"
            Case 2
                nmese = "Mese di Febbraio"
            Case 3
                nmese = "Mese di Marzo"
            Case 4
                nmese = "Mese di Aprile"
            Case 5
                nmese = "Mese di Maggio"
            Case 6
                nmese = "Mese di Giugno"
            Case 7
                nmese = "Mese di Luglio"
            Case 8
                nmese = "Mese di Agosto"
            Case 9
                nmese = "Mese di Settembre"
            Case 10
                nmese = "Mese di Ottobre"
            Case 11
                nmese = "Mese di Novembre"
            Case 12
                nmese = "Mese di Dicembre"
        End Select

        rs.Fields("RIGA01").Value = nmese
        rs.Update()
        rs.Close()

        db.Close()

        s = New st_documento

        s = New st_documento
        ' The report dialog reads its title and report file from these properties before
        ' ShowDialog.
        s.P_titrep = "Stampa plan mensile"
        s.P_nomerep = "plandipe.rpt"

        s.ShowDialog()
    End Sub

    Private Sub grd_plan_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_plan.CellContentClick

    End Sub

    Private Sub btn_import_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_import.Click

        Dim db As DAO.Database
        Dim stra As String
        Dim nomefile As String
        Dim titdir As String
        Dim qrs As DAO.Recordset

        Try
            Apri.Filter = "(*.txt)|*.txt"
        Catch ex As Exception
            MsgBox(Err.[Description])
        End Try

        If Apri.ShowDialog() <> DialogResult.OK Then Exit Sub
        nomefile = Apri.FileName
        ' Drops the last four characters, so "ABC.txt" gives the folder name "ABC" whose GEADB.MDB
        ' receives the rows.
        titdir = Mid(Apri.SafeFileName, 1, Len(Apri.SafeFileName) - 4)

        'salvataggio planning
        Try
            db = DAODBEngine_definst.OpenDatabase("c:\brinebex.net\arc\" + titdir + "\GEADB.MDB", False, False, ";PWD=DB_PASSWORD")
        Catch ex As Exception
            MsgBox(">>> " + Err.[Description])
            Exit Sub
        End Try

        Try
            qrs = db.OpenRecordset("PLAN")
        Catch ex As Exception
            MsgBox(">>> " + Err.[Description])
            db.Close()
            Exit Sub
        End Try

        ' Uses file number 1, so no other file may be open under that number while the import
        ' runs.
        FileOpen(1, nomefile, OpenMode.Input)

        Do Until EOF(1)
            stra = LineInput(1)


            qrs.AddNew()
            ' Fixed-width layout: PL_ID in characters 1 to 25, PL_ID1 in 26 to 32, PL_BOOK1 in 33
            ' to 42 and PL_STATO1 in 43. PL_ID2 is in 44 to 50, PL_BOOK2 in 51 to 60 and PL_STATO2
            ' in 61.
            qrs.Fields("PL_ID").Value = Mid(stra, 1, 25)
            qrs.Fields("PL_ID1").Value = Mid(stra, 26, 7)
            qrs.Fields("PL_BOOK1").Value = Mid(stra, 33, 10)
            qrs.Fields("PL_STATO1").Value = Mid(stra, 43, 1)
            qrs.Fields("PL_ID2").Value = Mid(stra, 44, 7)
            qrs.Fields("PL_BOOK2").Value = Mid(stra, 51, 10)
            qrs.Fields("PL_STATO2").Value = Mid(stra, 61, 1)
            Try
                ' A failed insert, such as a key that already exists, shows a message and the loop
                ' goes on with the next line.
                qrs.Update()
            Catch ex As Exception
                MsgBox("Giornata già inserita")
            End Try

            If EOF(1) Then Exit Do

        Loop
        FileClose(1)

        qrs.Close()
        db.Close()


    End Sub

    Private Sub btn_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_help.Click
        ' Opens a fixed topic of the compiled help file, using the form's parent as the owner.
        System.Windows.Forms.Help.ShowHelp(Me.Parent, "c:\brinebex.net\Help\dipe.chm", "Dip_planning.html")


    End Sub
End Class
