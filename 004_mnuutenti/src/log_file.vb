' Lets the user browse, filter, print and delete rows of the LOG table in GEADB for the company
' given in AZI_Codice. On load, both table adapters are pointed at that database and filled, and
' the grid shows LOG through LOGBindingSource. A search only rewrites the binding-source filter,
' so printing and deleting act on the rows the last filter left visible. Printing stages those
' rows and one header record in a separate Access file, then passes a report name to st_documento.
Imports Utility

Public Class log_file
    Public AZI_User As String
    ''' <summary>
    ''' Load reads this field, so it must be set before the form is shown.
    ''' </summary>
    Public AZI_Codice As String
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' G_azi is assigned before assegnadir is called, and G_dir is read only after that, so
        ' this order must hold for both connection strings.
        G_azi = AZI_Codice
        assegnadir()
        Me.UTENTITableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Me.UTENTITableAdapter.Fill(Me.UtentiDS.UTENTI)
        Me.LOGTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\GEADB.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        ' LOG is loaded in full here and is narrowed later only in memory, by the filter that
        ' btn_cerca builds.
        Me.LOGTableAdapter.Fill(Me.LogDS.LOG)

        ' With the user box cleared, the first search falls into the date-only case.
        Me.edit_UTENTE.Text = ""


    End Sub

  
    Private Sub edit_UTENTE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit_UTENTE.SelectedIndexChanged


    End Sub

    Private Sub btn_stampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stampa.Click
        Dim sdb As DAO.Database
        Dim l_file As DAO.Recordset
        Dim rownum As Integer
        Dim F As st_documento
        sdb = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.MDB")
        l_file = sdb.OpenRecordset("ST_CAMP1")
        ' ST_CAMP1 is emptied record by record, with a MoveNext after each Delete. The empty-grid
        ' check below runs after this, so the table ends up empty even when nothing is printed.
        If Not (l_file.NoMatch Or l_file.EOF) Then
            l_file.MoveFirst()
            Do Until l_file.NoMatch Or l_file.EOF
                If l_file.NoMatch Or l_file.EOF Then
                    Exit Do
                End If
                l_file.Delete()
                l_file.MoveNext()
            Loop
        End If
        ' RowCount - 1 is the last grid index. For an empty grid it is -1, and the method closes
        ' the recordset and the database and returns.
        rownum = grd_log.RowCount - 1


        If rownum < 0 Then
            MsgBox("Nulla da stampare", MsgBoxStyle.Information, "Liste")
            l_file.Close()
            sdb.Close()
            Exit Sub
        End If
        ' Each grid row becomes one ST_CAMP1 record whose ST_ID is its grid position. For example,
        ' three rows get IDs 0, 1 and 2.
        For i As Integer = 0 To rownum
            l_file.AddNew()
            l_file.Fields("ST_ID").Value = i
            l_file.Fields("ST_COGNOME").Value = grd_log.Item("LOGUTENTE", i).Value
            l_file.Fields("ST_DESC").Value = grd_log.Item("LOGDES", i).Value
            l_file.Fields("ST_DAT1").Value = grd_log.Item("LOGDATA", i).Value
            l_file.Fields("ST_DAT2").Value = grd_log.Item("LOGORA", i).Value

            l_file.Update()
        Next i

        l_file.Close()
        sdb.Close()
        ' STTEMP is reopened and cleared the same way, so it ends up with a single header record:
        ' company line, date range as typed, and report title.
        sdb = DAODBEngine_definst.OpenDatabase("C:\BRINEBEX.NET\arc\STFATTURE.MDB")
        l_file = sdb.OpenRecordset("STTEMP")
        If Not (l_file.NoMatch Or l_file.EOF) Then
            l_file.MoveFirst()
            Do Until l_file.NoMatch Or l_file.EOF
                l_file.Delete()
                l_file.MoveNext()
            Loop
        End If

        l_file.AddNew()
        l_file.Fields("RIGA01").Value = G_rag
        l_file.Fields("RIGA02").Value = "Dal " & dt1.Text & " al " & dt2.Text
        l_file.Fields("RIGA03").Value = "LOG OPERAZIONI"

        l_file.Update()

        l_file.Close()
        sdb.Close()

        ' The report name and title are set before the modal ShowDialog, which blocks until that
        ' form closes.
        F = New st_documento
        F.P_titrep = "Stampa file log"
        F.P_nomerep = "st_log.rpt"
        F.ShowDialog()
    End Sub

    Private Sub btn_cerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cerca.Click
        Dim data1 As String = ""
        Dim data2 As String = ""
        Dim stringa As String = ""
        ' The four cases exclude each other and are chosen by whether the trimmed user and
        ' description boxes are blank. Each case clears and rebuilds the whole filter, so criteria
        ' never pile up. Dates are compared as text, exactly as dt1 and dt2 display them.
        If Trim(Me.edit_UTENTE.Text) = "" And Trim(Me.editDESC.Text) = "" Then
            data1 = Me.dt1.Text
            data2 = Me.dt2.Text
            Me.LOGBindingSource.RemoveFilter()
            Me.LOGBindingSource.Filter = "(LOG_DATA>='" & data1 & "' AND LOG_DATA <='" & data2 & "')"
            Me.grd_log.Refresh()
        End If
        If Trim(Me.edit_UTENTE.Text) <> "" And Trim(Me.editDESC.Text) = "" Then
            data1 = Me.dt1.Text
            data2 = Me.dt2.Text
            Me.LOGBindingSource.RemoveFilter()
            ' Single quotes in the user name are doubled so the value stays inside the quoted
            ' literal of the filter expression.
            Me.LOGBindingSource.Filter = "(LOG_UTENTE ='" & Replace(Trim(Me.edit_UTENTE.Text), "'", "''") & "' AND  " & "(LOG_DATA>='" & data1 & "' AND LOG_DATA <='" & data2 & "'))"
            Me.grd_log.Refresh()
        End If
        If Trim(Me.edit_UTENTE.Text) <> "" And Trim(Me.editDESC.Text) <> "" Then
            data1 = Me.dt1.Text
            data2 = Me.dt2.Text
            Me.LOGBindingSource.RemoveFilter()
            stringa = "("
            stringa = stringa & "(LOG_UTENTE ='" & Replace(Trim(Me.edit_UTENTE.Text), "'", "''") & "') AND  "
            stringa = stringa & "(LOG_DATA>='" & data1 & "' AND LOG_DATA <='" & data2 & "') AND "
            ' The description is matched as a text range. For "abc" the bounds are 'abc' and
            ' 'abcz)', so descriptions that sort between them pass.
            stringa = stringa & "(LOG_DES >='" & Replace(Trim(Me.editDESC.Text), "'", "''") & "' AND LOG_DES<='" & Replace(Trim(Trim(editDESC.Text) & "z)"), "'", "''") & "')"
            stringa = stringa & ")"
            Me.LOGBindingSource.Filter = stringa
            Me.grd_log.Refresh()
        End If
        If Trim(Me.edit_UTENTE.Text) = "" And Trim(Me.editDESC.Text) <> "" Then
            data1 = Me.dt1.Text
            data2 = Me.dt2.Text
            Me.LOGBindingSource.RemoveFilter()
            stringa = "((LOG_DATA>='" & data1 & "' AND LOG_DATA <='" & data2 & "') AND"
            stringa = stringa & " (LOG_DES >='" & Replace(Trim(Me.editDESC.Text), "'", "''") & "' AND LOG_DES<='" & Replace(Trim(Trim(editDESC.Text) & "z)"), "'", "''") & "'))"
            Me.LOGBindingSource.Filter = stringa
            Me.grd_log.Refresh()
        End If


    End Sub

    Private Sub dt1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dt1.ValueChanged

    End Sub

    Private Sub btn_elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_elimina.Click
        ' The rows shown by the current selection are deleted from LOG.
        Do While LOGBindingSource.Count > 0
            ' Index 0 is removed each time because every removal shifts the remaining rows up. The
            ' deletions reach the database only through the Update call below.
            LOGBindingSource.RemoveAt(0)
        Loop
        LOGTableAdapter.Update(LogDS.LOG)
    End Sub

    Private Sub editDESC_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editDESC.Enter
        ' The box is yellow while it has focus, and Leave sets it back to Gainsboro.
        editDESC.BackColor = Color.Yellow
    End Sub

    Private Sub editDESC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editDESC.Leave
        editDESC.BackColor = Color.Gainsboro
    End Sub

    Private Sub editDESC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editDESC.TextChanged

    End Sub
End Class
