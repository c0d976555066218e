' Main MDI window of a staff and attendance program: on load it shows the user and date in the
' status bar, looks up the current company's name in AZIENDE.MDB, fills ListView1 with the
' program's sections and runs the database check in mod_db. Double-clicking a section either
' focuses an already open child with the same caption or, after ver_key confirms the key, opens
' that section's child form with the company code G_azi and user AZI_User. Closing always goes
' through the Dia_chiusura dialog, whose P_chiusura answer decides whether the process ends. The
' file also holds licence and demo-period routines that read their data through versione and the
' QCOD table.
Imports Utility
Imports mnu_tabl
Imports mnu_dipe
Imports mnu_utenti
Friend Class DIPE
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Receives versione.leggiver at the start of controllacopia.
    ''' </summary>
    Dim P_productID As String
    Private m_IsFormDisposing As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As DIPE
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Lazily builds a single shared DIPE: a new instance is created when none exists or the
	''' previous one was disposed, with m_InitializingDefInstance raised only while the constructor
	''' runs.
	''' </summary>
	Public Shared Property DefInstance() As DIPE
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New DIPE()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal value As DIPE)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 'Upgrade Support

    ''' <summary>
    ''' Only an "END" answer lets the program stop; every other answer, including "BACKUP", cancels
    ''' the close, so the main window stays open as the MDI parent of the backup form.
    ''' </summary>
    Private Sub GEAII_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '?????????????????????????????????????????????????????????????'
        '                         gestione chiusura                   '
        '?????????????????????????????????????????????????????????????'

        Dim da As Dia_chiusura
        da = New Dia_chiusura

        ' Cleared before showing so that a dialog closed without a choice counts as "keep
        ' running".
        da.P_chiusura = ""
        da.ShowDialog()
        If da.P_chiusura = "BACKUP" Then
            Dim oform As backup
            oform = New backup
            oform.AZI_Codice = G_azi
            oform.AZI_User = AZI_User
            oform.MdiParent = Me
            oform.Show()
        End If

        If da.P_chiusura = "END" Then
            End
        Else
            ' Cancelling here leaves the form and every MDI child open.
            e.Cancel = True
        End If

    End Sub

	Private Sub GEAII_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Only panels 1 and 2 are written; panel 2 is the one GEAII_Resize widens.
        stb00.Panels(1).Text = "Utente : " & AZI_User

        stb00.Panels(2).Text = Date.Now.Date
        Dim var_conta As New Var_conta
        init_brinebex.Visible = False


        Dim db1 As DAO.Database
        Dim rs1 As DAO.Recordset
        Dim datflag As Date
        Dim datcont As Date
        Dim var As String
        Dim Data As Date

        datcont = #5/5/2013#
        ' If reading today's date throws, the user is asked to fix the system date format and the
        ' program stops.
        Try
            datflag = DateTime.Today
        Catch ex As Exception
            MsgBox("Impostare la data nel pannello di controllo nel formato dd/mm/yyyy")
            End
        End Try
        datflag = DateTime.Today
        If datflag > datcont Then
        End If

        ' Runs before Percorso is used to open AZIENDE.MDB below.
        assegnadir()

        db1 = DAODBEngine_definst.OpenDatabase(Percorso + "\AZIENDE.MDB")
        rs1 = db1.OpenRecordset("AZIENDE")
        rs1.MoveFirst()
        ' Linear scan that stops at the first row whose AZCOD equals G_azi; if no row matches, the
        ' caption keeps its designer text.
        While Not (rs1.NoMatch Or rs1.EOF)

            If rs1.Fields("AZCOD").Value = G_azi Then


                Me.Text = "Ge.A.Net - Azienda: " & rs1.Fields("AZRAG").Value

                Exit While
            End If

            rs1.MoveNext()
        End While

        rs1.Close()
        db1.Close()
        ' The section list is filled only after the caption is set and both DAO objects are
        ' closed.
        alb_azienda()


        ' mod_db needs code, directory and path set before verifica_db is called.
        Dim ogg_db As New mod_db
        ogg_db.Azi_cod = G_azi
        ogg_db.Azi_dir = G_dir
        ogg_db.Azi_percorso = Percorso
        ogg_db.verifica_db()

    End Sub
    ''' <summary>
    ''' Demo-period check. Row ID=11 of QCOD stores a date as three characters, each Chr(part + 65);
    ''' for example 7 March 2024 becomes day 7 → "H", month 3 → "D", year 24 → "Y". The stored date
    ''' is moved forward while today lies inside a one-month window; otherwise the program ends.
    ''' </summary>
    Private Sub controllad()
        Dim Data As Date
        Dim dircop As String
        Dim mgg As String
        Dim mmm As String
        Dim aaa As String
        Dim versione As New versione
        Dim db3 As DAO.Database
        Dim rs3 As DAO.Recordset



        Dim dd As String
        Dim ddfine As String
        Dim dat2 As String
        Dim dati As Date
        Dim newdata As Date


        db3 = DAODBEngine_definst.OpenDatabase(G_dir + "\GEADB.MDB", False, False, ";PWD=YOUR_DB_PASSWORD")


        rs3 = db3.OpenRecordset("SELECT ALL * FROM QCOD" + " WHERE ID=" + CStr(11))

        ' First run: there is no row yet, so today's encoded date is inserted and the check
        ' passes.
        If rs3.NoMatch Or rs3.EOF Then
            mgg = CStr(DateAndTime.Today.Day)
            mmm = CStr(DateAndTime.Today.Month)
            aaa = CStr(DateAndTime.Today.Year - 2000)

            ' mgg, mmm and aaa are strings, so the + 65 converts them to numbers first; the year
            ' is counted from 2000.
            dircop = Chr(mgg + 65) + Chr(mmm + 65) + Chr(aaa + 65)
            rs3.AddNew()
            rs3.Fields("ID").Value = 11
            rs3.Fields("QDES").Value = dircop
            rs3.Update()
            rs3.Close()
            db3.Close()

        Else
            ' Edit is called before reading so that the later Update can overwrite QDES in place.
            rs3.Edit()
            dircop = rs3.Fields("QDES").Value
            mgg = Asc(Mid(dircop, 1, 1)) - 65
            mmm = Asc(Mid(dircop, 2, 1)) - 65
            aaa = Asc(Mid(dircop, 3, 1)) - 65
            'data di primo utilizzo
            ' programma
            dircop = "" + mgg.ToString + "/" + mmm.ToString + "/" + aaa.ToString
            ' The "d/m/yy" text is converted to a Date under the current culture, so day-first
            ' settings are assumed.
            Data = dircop  'archivio attivazione data'

            dati = versione.leggi_activd  'file archivio'
            ' The allowed window ends one month after the date from versione.leggi_activd.
            newdata = dati.AddMonths(+1)
            ' Rearranges a "dd/mm/yyyy" ToString into yyyymmdd so that plain string comparison
            ' follows date order; for example "07/03/2024" gives "20240307".
            dd = Mid(dati.ToString, 7, 4) + Mid(dati.ToString, 5 - 1, 2) + Mid(dati.ToString, 1, 2)
            ddfine = Mid(newdata.ToString, 7, 4) + Mid(newdata.ToString, 5 - 1, 2) + Mid(newdata.ToString, 1, 2)
            dat2 = Mid(Data.ToString, 7, 4) + Mid(Data.ToString, 5 - 1, 2) + Mid(Data.ToString, 1, 2)
            ' When the stored date is available it replaces the leggi_activd date as the window
            ' start.
            If Trim(dat2) <> "" Then
                dd = dat2
            End If
            mgg = DateAndTime.Today.ToString
            mgg = Mid(mgg, 7, 4) + Mid(mgg, 5 - 1, 2) + Mid(mgg, 1, 2)

            ' Today must fall between the start and ddfine inclusive; outside that range the
            ' renewal form is shown and the program ends.
            If mgg >= dd And mgg <= ddfine Then

                ' Only a day strictly after the stored date and before the end rewrites QDES, so
                ' the stored date tracks the latest day of use.
                If mgg > dat2 And mgg < ddfine Then

                    mgg = CStr(DateAndTime.Today.Day)
                    mmm = CStr(DateAndTime.Today.Month)
                    aaa = CStr(DateAndTime.Today.Year - 2000)

                    dircop = Chr(mgg + 65) + Chr(mmm + 65) + Chr(aaa + 65)

                    rs3.Fields("QDES").Value = dircop
                    rs3.Update()
                    rs3.Close()
                    db3.Close()

                End If

            Else
                MsgBox("Periodo di dimostrazione terminato.", 16, "A T T E N Z I O N E! ")
                Dim rinnovoform As rinnovo
                rinnovoform = New rinnovo
                rinnovoform.ShowDialog()
                rs3.Close()
                db3.Close()
                End
            End If

        End If
    End Sub
    ''' <summary>
    ''' Chain of start-up licence checks; any failed check shows a message and terminates with End,
    ''' so later checks run only when the earlier ones pass.
    ''' </summary>
    Private Sub controllacopia()
        Dim var5 As String

        Dim ver, datat, cod1, cod2, demo, vv5, dir1, chiave As String
        Dim num_cod As Integer
        Dim num_ver As Integer
        Dim versione As New versione


        chiave = versione.leggiver
        P_productID = chiave
        chiave = versione.leggi_id
        ' An empty identifier, or one different from the fixed value on the next check, stops the
        ' program.
        If chiave = "" Then
            MsgBox("Copia non autorizzata o installazione errata")
            End
        End If
        If chiave <> "1212AB" Then
            MsgBox("Utilizzo non consentito. Reinstallare setup iniziale")
            End
        End If

        ' With no activation data, attivaprog is shown, and the program ends unless it reports
        ' P_attiva = True.
        ver = versione.leggi_activ  'file archivio'
        If Trim(ver) = "" Then
            MsgBox("Attivare programma")
            Dim attivaform As New attivaprog
            attivaform = New attivaprog
            attivaform.ShowDialog()
            If attivaform.P_attiva = False Then
                End
                Exit Sub
            End If
        End If

        cod2 = versione.leggi_curver
        If cod2 = "" Then
            MsgBox("Versione non identificabile o errata. Reinstallare setup iniziale")
            End
        End If
        dir1 = versione.leggiver   'versione attuale 
        var5 = versione.QCOD2
        vv5 = versione.QCOD
        demo = versione.demo
        ' Only "D" (which runs the demo-period check) and "A" are accepted; any other value shows
        ' attivaprog and then ends whatever the dialog returns.
        If demo <> "D" And demo <> "A" Then
            MsgBox("Codice chiave errato. Richeidere nuovo codice attivazione", 16, "A T T E N Z I O N E!")
            Dim attivaform As New attivaprog
            attivaform = New attivaprog
            attivaform.ShowDialog()
            End
        End If

        If demo = "D" Then
            controllad()
        End If

        ' QCOD and QCOD2 from versione must be equal to continue.
        If vv5 <> var5 Then
            MsgBox("Programma non attivato per questo computer. Copia non autorizzata", 48, "A T T E N Z I O N E")
            End
        End If
        datat = versione.leggi_activd
        cod1 = versione.leggi_cod3  'codice file ver attuale'
        ' Val yields 0 for non-numeric text. If the first two characters of leggiver give 12 and
        ' leggi_cod3 gives 11, then 12 > 11 and the renewal form is shown before ending.
        num_cod = Val(cod1)
        num_ver = Val(Mid(dir1, 1, 2))

        If num_ver > num_cod Then
            MsgBox("È stata installato un aggiornamento non dovuto. Reinstallare versione precedente alla versione:" + dir1 + Chr(13) + "Attivare programma")
            Dim rinnovoform As rinnovo
            rinnovoform = New rinnovo
            rinnovoform.ShowDialog()
            End
        End If

    End Sub
    ''' <summary>
    ''' Ends the process at once, without raising FormClosing.
    ''' </summary>
    Private Sub MDIForm_Terminate_Renamed()
        '?????????????????????????????????????????????????????????????'
        '                         controllo chiusura                  '
        '?????????????????????????????????????????????????????????????'
        End
    End Sub

    Private Sub TreeView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Rebuilds the section list from scratch. Each item's text is the exact string
    ''' ListView1_DoubleClick compares, so renaming an entry needs the same change there. The number
    ''' is an image index in the list view's image list.
    ''' </summary>
    Private Sub alb_azienda()
        ListView1.Clear()
        ListView1.Items.Add("1", "Anagrafica Azienda", 21)
        ListView1.Items.Add("1", "Anagrafica Dipendenti", 42)
        ListView1.Items.Add("1", "Presenze", 43)
        ListView1.Items.Add("1", "Planning", 45)
        ListView1.Items.Add("1", "Tabella orari", 44)
        ListView1.Items.Add("1", "Backup", 30)
        ListView1.Items.Add("1", "Utenti", 33)
        ListView1.Items.Add("1", "Progressivi", 46)
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        alb_azienda()
    End Sub

    ''' <summary>
    ''' Double-clicking requires an item, so SelectedItems(0) is read. An open child is reused only
    ''' if its caption equals the item text exactly; otherwise each matching branch runs the key
    ''' check before creating a new child.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Me.Text = "Ge.A.Net - Azienda: " & G_rag

        Dim nome As String
        Dim figlio As Form



        nome = ListView1.SelectedItems(0).Text

        For Each figlio In Me.MdiChildren
            If nome = figlio.Text Then
                figlio.Focus()
                Exit Sub
            End If
        Next

        ''''''''''''''' verifica chiave''''''''''''''''''


        If nome = "Progressivi" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ' verifica_chiave sets Protezione; False blocks the section with a message and opens
            ' nothing.
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim num_pre As New numpre
                num_pre.AZI_codice = G_azi
                num_pre.AZI_user = AZI_User
                num_pre.MdiParent = Me
                num_pre.Show()

            End If

        End If

        If nome = "Planning" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim planning As New planning0
                planning.AZI_Codice = G_azi
                planning.AZI_User = AZI_User
                planning.MdiParent = Me
                planning.Show()

            End If

        End If

        If nome = "Rilevamento presenze" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim rileva As New rileva
                rileva.AZI_Codice = G_azi
                rileva.AZI_user = AZI_User
                rileva.MdiParent = Me
                rileva.Show()

            End If

        End If
        If nome = "Presenze" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim regpre As New regpre
                regpre.AZI_Codice = G_azi
                regpre.AZI_user = AZI_User
                regpre.MdiParent = Me
                regpre.Show()

            End If

        End If

        If nome = "Tabella orari" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim tabore As New tb_ore
                tabore.AZI_codice = G_azi
                tabore.AZI_user = AZI_User
                tabore.MdiParent = Me
                tabore.Show()

            End If
        End If
        If nome = "Elenco Automezzi" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        End If


        If nome = "Anagrafica Azienda" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                ' Unlike the other sections, aziende2 is opened without a company code or user
                ' being passed.
                Dim azi As New aziende2
                azi.MdiParent = Me
                azi.Show()


            End If
        End If

        If nome = "Anagrafica Dipendenti" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim dipendenti As New dipendenti
                dipendenti.AZI_Codice = G_azi
                dipendenti.AZI_user = AZI_User
                dipendenti.MdiParent = Me
                dipendenti.Show()


            End If
        End If

        If nome = "Backup" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim backup As New backup
                backup.AZI_Codice = G_azi
                backup.AZI_User = AZI_User
                backup.MdiParent = Me
                backup.Show()


            End If
        End If
        If nome = "Utenti" Then
            Dim ver_key As New ver_key
            ver_key = New ver_key
            ver_key.verifica_chiave()
            If ver_key.Protezione = False Then
                MsgBox("Chiave non presente", MsgBoxStyle.OkOnly)
                Exit Sub

            Else
                Dim utenti As New utenti
                utenti.AZI_Codice = G_azi
                utenti.AZI_User = AZI_User
                utenti.MdiParent = Me
                utenti.Show()


            End If
        End If
    End Sub

    ''' <summary>
    ''' Panel 2 is resized to the bar width minus 200 only when that exceeds 201; for example, at
    ''' width 350 the result of 150 leaves the previous width unchanged.
    ''' </summary>
    Private Sub GEAII_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim test As Integer
        test = stb00.Width - 200
        If test > 201 Then
            stb00.Panels.Item(2).Width = stb00.Width - 200

        End If


    End Sub


    ''' <summary>
    ''' Menu entry that rebuilds the section list, for example after it has been cleared.
    ''' </summary>
    Private Sub azi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles azi.Click
        alb_azienda()
    End Sub

	''' <summary>
	''' Same dialog as FormClosing, but only "END" has an effect; "BACKUP" and any other answer
	''' leave everything as it was. End stops the process directly, so the FormClosing dialog does
	''' not appear a second time.
	''' </summary>
	Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        '?????????????????????????????????????????????????????????????'
        '                         gestione chiusura                   '
        '?????????????????????????????????????????????????????????????'

        Dim da As Dia_chiusura
        da = New Dia_chiusura

        da.P_chiusura = ""
        da.ShowDialog()


        If da.P_chiusura = "END" Then
            End
        End If

    End Sub

    ''' <summary>
    ''' A new info window is opened as an MDI child on every click; no check is made for one already
    ''' open.
    ''' </summary>
    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        Dim finestra As New info
        finestra.MdiParent = Me
        finestra.Show()

    End Sub
End Class
