<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class log_file
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(log_file))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_cerca = New System.Windows.Forms.ToolStripButton()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.editDESC = New System.Windows.Forms.TextBox()
        Me.dt2 = New System.Windows.Forms.DateTimePicker()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.edit_UTENTE = New System.Windows.Forms.ComboBox()
        Me.UTENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UtentiDS = New mnu_utenti.UtentiDS()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grd_log = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGUTENTE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGDATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGORA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGDES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogDS = New mnu_utenti.LogDS()
        Me.LOGTableAdapter = New mnu_utenti.LogDSTableAdapters.LOGTableAdapter()
        Me.UTENTITableAdapter = New mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UTENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.grd_log, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LOGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_cerca, Me.btn_salva, Me.btn_stampa, Me.btn_elimina, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(758, 37)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_cerca
        '
        Me.btn_cerca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_cerca.Image = CType(resources.GetObject("btn_cerca.Image"), System.Drawing.Image)
        Me.btn_cerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_cerca.Name = "btn_cerca"
        Me.btn_cerca.Size = New System.Drawing.Size(34, 34)
        Me.btn_cerca.Text = "Seleziona"
        '
        'btn_salva
        '
        Me.btn_salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_salva.Image = CType(resources.GetObject("btn_salva.Image"), System.Drawing.Image)
        Me.btn_salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_salva.Name = "btn_salva"
        Me.btn_salva.Size = New System.Drawing.Size(34, 34)
        Me.btn_salva.Text = "Salva"
        '
        'btn_stampa
        '
        Me.btn_stampa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_stampa.Image = CType(resources.GetObject("btn_stampa.Image"), System.Drawing.Image)
        Me.btn_stampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_stampa.Name = "btn_stampa"
        Me.btn_stampa.Size = New System.Drawing.Size(34, 34)
        Me.btn_stampa.Text = "Stampa"
        '
        'btn_elimina
        '
        Me.btn_elimina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_elimina.Image = CType(resources.GetObject("btn_elimina.Image"), System.Drawing.Image)
        Me.btn_elimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_elimina.Name = "btn_elimina"
        Me.btn_elimina.Size = New System.Drawing.Size(34, 34)
        Me.btn_elimina.Text = "Elimina record correnti"
        Me.btn_elimina.Visible = False
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(98, 34)
        Me.ToolStripLabel1.Text = "File di log"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.editDESC)
        Me.Panel1.Controls.Add(Me.dt2)
        Me.Panel1.Controls.Add(Me.dt1)
        Me.Panel1.Controls.Add(Me.edit_UTENTE)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(758, 94)
        Me.Panel1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(429, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Descrizione"
        '
        'editDESC
        '
        Me.editDESC.BackColor = System.Drawing.Color.Gainsboro
        Me.editDESC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editDESC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editDESC.Location = New System.Drawing.Point(515, 20)
        Me.editDESC.MaxLength = 50
        Me.editDESC.Name = "editDESC"
        Me.editDESC.Size = New System.Drawing.Size(231, 22)
        Me.editDESC.TabIndex = 6
        '
        'dt2
        '
        Me.dt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt2.Location = New System.Drawing.Point(299, 55)
        Me.dt2.Name = "dt2"
        Me.dt2.Size = New System.Drawing.Size(90, 22)
        Me.dt2.TabIndex = 5
        '
        'dt1
        '
        Me.dt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(299, 17)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(90, 22)
        Me.dt1.TabIndex = 4
        '
        'edit_UTENTE
        '
        Me.edit_UTENTE.DataSource = Me.UTENTIBindingSource
        Me.edit_UTENTE.DisplayMember = "UT_NOME"
        Me.edit_UTENTE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_UTENTE.FormattingEnabled = True
        Me.edit_UTENTE.Location = New System.Drawing.Point(86, 17)
        Me.edit_UTENTE.Name = "edit_UTENTE"
        Me.edit_UTENTE.Size = New System.Drawing.Size(121, 24)
        Me.edit_UTENTE.TabIndex = 3
        '
        'UTENTIBindingSource
        '
        Me.UTENTIBindingSource.DataMember = "UTENTI"
        Me.UTENTIBindingSource.DataSource = Me.UtentiDS
        '
        'UtentiDS
        '
        Me.UtentiDS.DataSetName = "UtentiDS"
        Me.UtentiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(225, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Da data"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(225, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "A data"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Utente"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grd_log)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 131)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(758, 288)
        Me.Panel2.TabIndex = 2
        '
        'grd_log
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        Me.grd_log.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_log.AllowUserToAddRows = False
        Me.grd_log.AutoGenerateColumns = False
        Me.grd_log.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_log.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_log.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.LOGUTENTE, Me.LOGDATA, Me.LOGORA, Me.LOGDES})
        Me.grd_log.DataSource = Me.LOGBindingSource
        Me.grd_log.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_log.Location = New System.Drawing.Point(0, 0)
        Me.grd_log.Name = "grd_log"
        Me.grd_log.ReadOnly = True
        Me.grd_log.Size = New System.Drawing.Size(758, 288)
        Me.grd_log.TabIndex = 0
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'LOGUTENTE
        '
        Me.LOGUTENTE.DataPropertyName = "LOG_UTENTE"
        Me.LOGUTENTE.HeaderText = "Utente"
        Me.LOGUTENTE.Name = "LOGUTENTE"
        Me.LOGUTENTE.ReadOnly = True
        '
        'LOGDATA
        '
        Me.LOGDATA.DataPropertyName = "LOG_DATA"
        Me.LOGDATA.HeaderText = "Data Oper."
        Me.LOGDATA.Name = "LOGDATA"
        Me.LOGDATA.ReadOnly = True
        '
        'LOGORA
        '
        Me.LOGORA.DataPropertyName = "LOG_ORA"
        DataGridViewCellStyle2.Format = "t"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.LOGORA.DefaultCellStyle = DataGridViewCellStyle2
        Me.LOGORA.HeaderText = "Ora Oper."
        Me.LOGORA.Name = "LOGORA"
        Me.LOGORA.ReadOnly = True
        '
        'LOGDES
        '
        Me.LOGDES.DataPropertyName = "LOG_DES"
        Me.LOGDES.HeaderText = "Descrizione"
        Me.LOGDES.Name = "LOGDES"
        Me.LOGDES.ReadOnly = True
        Me.LOGDES.Width = 350
        '
        'LOGBindingSource
        '
        Me.LOGBindingSource.DataMember = "LOG"
        Me.LOGBindingSource.DataSource = Me.LogDS
        '
        'LogDS
        '
        Me.LogDS.DataSetName = "LogDS"
        Me.LogDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LOGTableAdapter
        '
        Me.LOGTableAdapter.ClearBeforeFill = True
        '
        'UTENTITableAdapter
        '
        Me.UTENTITableAdapter.ClearBeforeFill = True
        '
        'btn_help
        '
        Me.btn_help.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btn_help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_help.Image = CType(resources.GetObject("btn_help.Image"), System.Drawing.Image)
        Me.btn_help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(34, 34)
        Me.btn_help.Text = "Help"
        '
        'log_file
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(758, 419)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "log_file"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File di log"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UTENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.grd_log, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LOGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dt2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents edit_UTENTE As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LogDS As mnu_utenti.LogDS
    Friend WithEvents LOGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LOGTableAdapter As mnu_utenti.LogDSTableAdapters.LOGTableAdapter
    Friend WithEvents UtentiDS As mnu_utenti.UtentiDS
    Friend WithEvents UTENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UTENTITableAdapter As mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter
    Friend WithEvents grd_log As System.Windows.Forms.DataGridView
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGUTENTE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGDATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGORA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGDES As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents editDESC As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_cerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
