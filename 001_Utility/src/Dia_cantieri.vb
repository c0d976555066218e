''' <summary>
''' A lookup dialog that lets the user pick a row from the CLIENTI table and hands it back through
''' the public P_ fields. The caller either sets AZI_Codice and shows the form, or calls SearchCli
''' to resolve an entry directly. Load and SearchCli both point the table adapter at EVSAZA.mdb
''' under G_dir after setting G_azi. Typing in edit_cliente, ediPIVA or editCF refills
''' CantieriDS.CLIENTI and narrows the grid through the CLIENTIBindingSource1 filter. A pick fills
''' P_codcli, P_ragsoc and P_ragsoc2 from LO_ID, LO_INDI and LO_CITTA, while P_codcli 0 with
''' P_ragsoc "0" means nothing was chosen.
''' </summary>
Public Class Dia_cantieri
    Public P_codcli As Integer = 0
    Public P_ragsoc As String = ""
    Public P_ragsoc2 As String = ""
    Public P_citta As String = ""
    Public AZI_User As String
    ''' <summary>
    ''' Copied into G_azi on Load, and overwritten by SearchCli with its azi argument.
    ''' </summary>
    Public AZI_Codice As String

    Private Sub Dia_cantieri_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close that leaves P_codcli at zero, Cancel included, ends with the 0 / "0" pair, so
        ' callers can test either field.
        If IsNumeric(P_codcli) = False Or P_codcli = 0 Then
            P_codcli = 0
            P_ragsoc = "0"

        End If
    End Sub

    Private Sub Dia_cantieri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' G_azi is set before assegnadir runs, and only then is G_dir read into the connection
        ' string, so this order must be kept.
        G_azi = AZI_Codice
        assegnadir()
        CLIENTITableAdapter1.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\EVSAZA.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        edit_cliente.Focus()

    End Sub
    ''' <summary>
    ''' Input that Val reads as non-zero is treated as a code: "123" fills by CODCLI and hides the
    ''' form, and "12AB" also takes this path as 12. Other non-blank text, such as "ROSSI", loads a
    ''' name range and leaves the form open for the user.
    ''' </summary>
    Public Sub SearchCli(ByVal CustomerID As String, ByVal azi As String)
        Dim testo As String
        Dim I As Integer

        AZI_Codice = azi
        G_azi = AZI_Codice
        assegnadir()

        CLIENTITableAdapter1.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & G_dir & "\EVSAZA.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

        ' Clearing first keeps earlier results out of the row count checked below.
        Me.CantieriDS.Clear()
        ' A client with more than one site comes back once per site, as in the name searches.
        Me.CantieriDS.EnforceConstraints = False

        edit_cliente.Focus()
        If Val(CustomerID) <> 0 Then
            D_codcli = CustomerID
            CLIENTITableAdapter1.FillCODCLI(CantieriDS.CLIENTI, D_codcli)
            ' The filter limits the grid to the requested code, so RowCount shows whether it
            ' exists.
            CLIENTIBindingSource1.Filter = "CODCLI = " & D_codcli
            grd_clienti.Refresh()
            I = grd_clienti.RowCount
            ' With no match the caller gets the no-selection pair and the form is hidden.
            If I = 0 Then
                MsgBox("Codice cliente inesistente", vbOKOnly)
                P_codcli = 0
                P_ragsoc = "0"
                Me.Hide()
                Exit Sub
            End If

            ' Takes the first matching row. If reading a cell fails, for example a null address
            ' that can't become a String, the result falls back to no-selection.
            Try
                P_codcli = grd_clienti.Item("LO_ID", 0).Value
                P_ragsoc = grd_clienti.Item("LO_INDI", 0).Value
                P_ragsoc2 = grd_clienti.Item("LO_CITTA", 0).Value


            Catch ex As Exception
                P_codcli = 0
                P_ragsoc = "0"
            End Try
            ' Hide rather than Close keeps the form instance and its P_ fields for the caller.
            Me.Hide()
            Exit Sub
        End If

        If Trim(CustomerID) <> "" Then
            D_ragsoc = CustomerID
            testo = Replace(CustomerID, "'", "''")
            ' Range fill from the text up to the text plus "z", so "ROSSI" loads names from
            ' "ROSSI" to "ROSSIz".
            CLIENTITableAdapter1.FillRAGCLI(CantieriDS.CLIENTI, D_ragsoc, D_ragsoc & "z")
            grd_clienti.Refresh()
            edit_cliente.Focus()
        End If

        edit_cliente.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Riga As Integer
        Try

            ' CurrentRow is Nothing when the grid is empty, so the exception path shows a message
            ' and the form stays open.
            Riga = grd_clienti.CurrentRow.Index
        Catch ex As Exception
            MsgBox("Riga non valida")
            Exit Sub

        End Try
        Try
            P_codcli = grd_clienti.Item("LO_ID", Riga).Value
            P_ragsoc = grd_clienti.Item("LO_INDI", Riga).Value
            P_ragsoc2 = grd_clienti.Item("LO_CITTA", Riga).Value
        Catch ex As Exception
            P_codcli = 0
            P_ragsoc = "0"
        End Try
        ' Close fires FormClosing, which resets the result only if P_codcli is still 0.
        Close()
    End Sub

    Private Sub cliente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles edit_cliente.Enter
        edit_cliente.BackColor = Color.Yellow
    End Sub
    Private Sub cliente_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles edit_cliente.Leave
        edit_cliente.BackColor = Color.White
    End Sub
    Private Sub cliente_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edit_cliente.TextChanged
        ' Quotes are doubled so the text can sit inside a filter literal.
        Dim testo As String = Replace(edit_cliente.Text, "'", "''")
        If Trim(edit_cliente.Text) = "" Then
            CLIENTIBindingSource1.RemoveFilter()
        End If
        If Me.fl_ALFA.Checked Then
            Me.CantieriDS.EnforceConstraints = False
            If Trim(edit_cliente.Text) <> "" Then
                ' Only the first typed character goes to the database (for "R" that is "R%").
                ' Later characters narrow the loaded rows in memory, so "RO" becomes RAGCLI
                ' between 'RO' and 'ROzzz'.
                If Len(Trim(edit_cliente.Text)) = 1 Then
                    'qui ci va la routine pr caricare la griglia in base alle iniziali del cliente
                    CLIENTITableAdapter1.ClearBeforeFill = True
                    CLIENTITableAdapter1.FillTAGCLINEW(CantieriDS.CLIENTI, Trim(edit_cliente.Text & "%"))
                End If
                testo = Replace(edit_cliente.Text, "'", "''")
                CLIENTIBindingSource1.Filter = "RAGCLI >='" & testo & "' AND RAGCLI <='" & testo & "zzz'"
                grd_clienti.Refresh()
            End If
        End If
        ' Contains-mode searches the database again on every keystroke with %text%. If both checks
        ' are on, both blocks run in turn.
        If Me.fl_WEB.Checked = True Then
            Me.CantieriDS.EnforceConstraints = False
            If Trim(edit_cliente.Text) <> "" Then
                testo = Replace(edit_cliente.Text, "'", "''")
                CLIENTITableAdapter1.ClearBeforeFill = True
                CLIENTITableAdapter1.FillTAGCLINEW(CantieriDS.CLIENTI, "%" & Trim(testo) & "%")
                grd_clienti.Refresh()
            End If
        End If
        edit_cliente.Focus()
    End Sub

    ''' <summary>
    ''' Cancel: sets the no-selection pair explicitly before closing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        P_codcli = 0
        P_ragsoc = "0"

        Close()
    End Sub

    Private Sub grd_clienti_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_clienti.CellContentClick

    End Sub

    ''' <summary>
    ''' Same selection logic as Button1, for a double-click on the grid.
    ''' </summary>
    Private Sub grd_clienti_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_clienti.DoubleClick
        Dim Riga As Integer
        Try

            Riga = grd_clienti.CurrentRow.Index
        Catch ex As Exception
            MsgBox("Riga non valida")
            Exit Sub

        End Try


        Try
            P_codcli = grd_clienti.Item("LO_ID", Riga).Value
            P_ragsoc = grd_clienti.Item("LO_INDI", Riga).Value
            P_ragsoc2 = grd_clienti.Item("LO_CITTA", Riga).Value


        Catch ex As Exception
            P_codcli = 0
            P_ragsoc = "0"

        End Try
        Close()
    End Sub

    Private Sub ediPIVA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ediPIVA.Enter
        ediPIVA.BackColor = Color.Yellow
    End Sub
    Private Sub ediPIVA_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ediPIVA.Leave
        ediPIVA.BackColor = Color.Gainsboro
    End Sub
    Private Sub ediPIVA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ediPIVA.TextChanged
        Dim testo As String = Replace(ediPIVA.Text, "'", "''")
        Me.CantieriDS.EnforceConstraints = False
        If Trim(ediPIVA.Text) = "" Then
            CLIENTIBindingSource1.RemoveFilter()
        End If
        If Trim(ediPIVA.Text) <> "" Then
            ' The first character loads the whole table once; later characters only change the
            ' PIVA LIKE filter in memory.
            If Len(Trim(ediPIVA.Text)) = 1 Then
                CLIENTITableAdapter1.ClearBeforeFill = True
                CLIENTITableAdapter1.Fill(CantieriDS.CLIENTI)
            End If
            ' The filter uses the untrimmed text, so a trailing space is part of the match.
            CLIENTIBindingSource1.Filter = "PIVA LIKE '%" & testo & "%'"
            grd_clienti.Refresh()
        End If
        ediPIVA.Focus()
    End Sub

    Private Sub editCF_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCF.Enter
        editCF.BackColor = Color.Yellow
    End Sub
    Private Sub editCF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCF.Leave
        editCF.BackColor = Color.Gainsboro
    End Sub
    Private Sub editCF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles editCF.TextChanged
        Dim testo As String = Replace(editCF.Text, "'", "''")
        Me.CantieriDS.EnforceConstraints = False
        If Trim(editCF.Text) = "" Then
            CLIENTIBindingSource1.RemoveFilter()
        End If
        If Trim(editCF.Text) <> "" Then
            ' Same as the PIVA search, applied to CODFIS.
            If Len(Trim(editCF.Text)) = 1 Then
                CLIENTITableAdapter1.ClearBeforeFill = True
                CLIENTITableAdapter1.Fill(CantieriDS.CLIENTI)
            End If
            CLIENTIBindingSource1.Filter = "CODFIS LIKE '%" & testo & "%'"
            grd_clienti.Refresh()
        End If
        editCF.Focus()

    End Sub

    Private Sub fl_WEB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_WEB.CheckedChanged
        ' Switching mode drops the old filter so it can't hide rows the new mode loads.
        CLIENTIBindingSource1.RemoveFilter()
    End Sub

    Private Sub fl_ALFA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fl_ALFA.CheckedChanged
        ' The same reset is needed for prefix mode.
        CLIENTIBindingSource1.RemoveFilter()
    End Sub

End Class
