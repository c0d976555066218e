<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class amministratore
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(amministratore))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_SALVA = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.editUTPASSWORD = New System.Windows.Forms.TextBox()
        Me.UTENTIBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.UtentiDS = New mnu_utenti.UtentiDS()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.grd_utenti = New System.Windows.Forms.DataGridView()
        Me.UT_NOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UT_PASSWORD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UT_ATTIVO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UT_AMMINISTRATORE = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lbl_image = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.confpass = New System.Windows.Forms.TextBox()
        Me.UTENTITableAdapter = New mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.UTENTIBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grd_utenti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_SALVA, Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(661, 37)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_SALVA
        '
        Me.btn_SALVA.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_SALVA.Image = CType(resources.GetObject("btn_SALVA.Image"), System.Drawing.Image)
        Me.btn_SALVA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_SALVA.Name = "btn_SALVA"
        Me.btn_SALVA.Size = New System.Drawing.Size(34, 34)
        Me.btn_SALVA.Text = "Salva"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(67, 34)
        Me.ToolStripLabel1.Text = "Utenti"
        '
        'editUTPASSWORD
        '
        Me.editUTPASSWORD.BackColor = System.Drawing.Color.Gainsboro
        Me.editUTPASSWORD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editUTPASSWORD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UTENTIBindingSource1, "UT_PASSWORD", True))
        Me.editUTPASSWORD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editUTPASSWORD.Location = New System.Drawing.Point(15, 38)
        Me.editUTPASSWORD.MaxLength = 20
        Me.editUTPASSWORD.Name = "editUTPASSWORD"
        Me.editUTPASSWORD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.editUTPASSWORD.Size = New System.Drawing.Size(100, 22)
        Me.editUTPASSWORD.TabIndex = 1
        '
        'UTENTIBindingSource1
        '
        Me.UTENTIBindingSource1.DataMember = "UTENTI"
        Me.UTENTIBindingSource1.DataSource = Me.UtentiDS
        '
        'UtentiDS
        '
        Me.UtentiDS.DataSetName = "UtentiDS"
        Me.UtentiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Password"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 37)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grd_utenti)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl_image)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.confpass)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.editUTPASSWORD)
        Me.SplitContainer1.Size = New System.Drawing.Size(661, 379)
        Me.SplitContainer1.SplitterDistance = 461
        Me.SplitContainer1.TabIndex = 3
        '
        'grd_utenti
        '
        Me.grd_utenti.AutoGenerateColumns = False
        Me.grd_utenti.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_utenti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_utenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UT_NOME, Me.UT_PASSWORD, Me.UT_ATTIVO, Me.UT_AMMINISTRATORE})
        Me.grd_utenti.DataSource = Me.UTENTIBindingSource1
        Me.grd_utenti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_utenti.Location = New System.Drawing.Point(0, 0)
        Me.grd_utenti.Name = "grd_utenti"
        Me.grd_utenti.Size = New System.Drawing.Size(461, 379)
        Me.grd_utenti.TabIndex = 0
        '
        'UT_NOME
        '
        Me.UT_NOME.DataPropertyName = "UT_NOME"
        Me.UT_NOME.HeaderText = "Utente"
        Me.UT_NOME.MaxInputLength = 15
        Me.UT_NOME.Name = "UT_NOME"
        Me.UT_NOME.Width = 200
        '
        'UT_PASSWORD
        '
        Me.UT_PASSWORD.DataPropertyName = "UT_PASSWORD"
        Me.UT_PASSWORD.HeaderText = "Password"
        Me.UT_PASSWORD.MaxInputLength = 20
        Me.UT_PASSWORD.Name = "UT_PASSWORD"
        Me.UT_PASSWORD.Visible = False
        '
        'UT_ATTIVO
        '
        Me.UT_ATTIVO.DataPropertyName = "UT_ATTIVO"
        Me.UT_ATTIVO.HeaderText = "Attivo"
        Me.UT_ATTIVO.Name = "UT_ATTIVO"
        '
        'UT_AMMINISTRATORE
        '
        Me.UT_AMMINISTRATORE.DataPropertyName = "UT_AMMINISTRATORE"
        Me.UT_AMMINISTRATORE.HeaderText = "Amministratore"
        Me.UT_AMMINISTRATORE.Name = "UT_AMMINISTRATORE"
        '
        'lbl_image
        '
        Me.lbl_image.AutoSize = True
        Me.lbl_image.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_image.ForeColor = System.Drawing.Color.White
        Me.lbl_image.Location = New System.Drawing.Point(15, 150)
        Me.lbl_image.Name = "lbl_image"
        Me.lbl_image.Size = New System.Drawing.Size(16, 24)
        Me.lbl_image.TabIndex = 5
        Me.lbl_image.Text = "."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Conferma Password"
        '
        'confpass
        '
        Me.confpass.BackColor = System.Drawing.Color.Gainsboro
        Me.confpass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.confpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confpass.Location = New System.Drawing.Point(15, 95)
        Me.confpass.MaxLength = 20
        Me.confpass.Name = "confpass"
        Me.confpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.confpass.Size = New System.Drawing.Size(100, 22)
        Me.confpass.TabIndex = 3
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
        'amministratore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(661, 416)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(677, 454)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(677, 454)
        Me.Name = "amministratore"
        Me.Text = "Utenti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.UTENTIBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UtentiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grd_utenti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents UTENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btn_SALVA As System.Windows.Forms.ToolStripButton
    Friend WithEvents editUTPASSWORD As System.Windows.Forms.TextBox
    Friend WithEvents UTNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTPASSWORD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UTATTIVO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents UtentiDS As mnu_utenti.UtentiDS
    Friend WithEvents UTENTIBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents UTENTITableAdapter As mnu_utenti.UtentiDSTableAdapters.UTENTITableAdapter
    Friend WithEvents grd_utenti As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_image As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents confpass As System.Windows.Forms.TextBox
    Friend WithEvents UT_NOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UT_PASSWORD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UT_ATTIVO As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UT_AMMINISTRATORE As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
