<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_cantieri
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dia_cantieri))
        Me.MNU_grd = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VisSch = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.editCF = New System.Windows.Forms.TextBox()
        Me.ediPIVA = New System.Windows.Forms.TextBox()
        Me.fl_WEB = New System.Windows.Forms.RadioButton()
        Me.fl_ALFA = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.edit_cliente = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.grd_clienti = New System.Windows.Forms.DataGridView()
        Me.CODCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RAGCLI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PIVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODFIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LO_INDI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LO_CITTA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LO_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLIENTIBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CantieriDS = New Utility.CantieriDS()
        Me.CLIENTITableAdapter1 = New Utility.CantieriDSTableAdapters.CLIENTITableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.MNU_grd.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTIBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CantieriDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MNU_grd
        '
        Me.MNU_grd.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisSch})
        Me.MNU_grd.Name = "MNU_grd"
        Me.MNU_grd.Size = New System.Drawing.Size(165, 26)
        '
        'VisSch
        '
        Me.VisSch.Name = "VisSch"
        Me.VisSch.Size = New System.Drawing.Size(164, 22)
        Me.VisSch.Text = "Visualizza scheda"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 522)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(759, 37)
        Me.Panel3.TabIndex = 11
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.Button1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button2)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(577, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(182, 37)
        Me.FlowLayoutPanel1.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(99, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Location = New System.Drawing.Point(13, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "&Annulla"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(22, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 16)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "Cod. Fis."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(22, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 16)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "P. IVA"
        '
        'editCF
        '
        Me.editCF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCF.Location = New System.Drawing.Point(88, 140)
        Me.editCF.Name = "editCF"
        Me.editCF.Size = New System.Drawing.Size(207, 22)
        Me.editCF.TabIndex = 103
        '
        'ediPIVA
        '
        Me.ediPIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ediPIVA.Location = New System.Drawing.Point(88, 105)
        Me.ediPIVA.Name = "ediPIVA"
        Me.ediPIVA.Size = New System.Drawing.Size(207, 22)
        Me.ediPIVA.TabIndex = 102
        '
        'fl_WEB
        '
        Me.fl_WEB.AutoSize = True
        Me.fl_WEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_WEB.ForeColor = System.Drawing.Color.Yellow
        Me.fl_WEB.Location = New System.Drawing.Point(417, 77)
        Me.fl_WEB.Name = "fl_WEB"
        Me.fl_WEB.Size = New System.Drawing.Size(55, 20)
        Me.fl_WEB.TabIndex = 101
        Me.fl_WEB.Text = "Web"
        Me.fl_WEB.UseVisualStyleBackColor = True
        '
        'fl_ALFA
        '
        Me.fl_ALFA.AutoSize = True
        Me.fl_ALFA.Checked = True
        Me.fl_ALFA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_ALFA.ForeColor = System.Drawing.Color.Yellow
        Me.fl_ALFA.Location = New System.Drawing.Point(321, 77)
        Me.fl_ALFA.Name = "fl_ALFA"
        Me.fl_ALFA.Size = New System.Drawing.Size(86, 20)
        Me.fl_ALFA.TabIndex = 100
        Me.fl_ALFA.TabStop = True
        Me.fl_ALFA.Text = "Alfabetico"
        Me.fl_ALFA.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(22, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Cliente"
        '
        'edit_cliente
        '
        Me.edit_cliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_cliente.Location = New System.Drawing.Point(88, 76)
        Me.edit_cliente.MaxLength = 40
        Me.edit_cliente.Name = "edit_cliente"
        Me.edit_cliente.Size = New System.Drawing.Size(207, 22)
        Me.edit_cliente.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.edit_cliente)
        Me.Panel1.Controls.Add(Me.editCF)
        Me.Panel1.Controls.Add(Me.fl_ALFA)
        Me.Panel1.Controls.Add(Me.ediPIVA)
        Me.Panel1.Controls.Add(Me.fl_WEB)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(759, 201)
        Me.Panel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.grd_clienti)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 201)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(759, 321)
        Me.Panel4.TabIndex = 14
        '
        'grd_clienti
        '
        Me.grd_clienti.AllowUserToAddRows = False
        Me.grd_clienti.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.PowderBlue
        Me.grd_clienti.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.grd_clienti.AutoGenerateColumns = False
        Me.grd_clienti.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_clienti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_clienti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CODCLI, Me.RAGCLI, Me.PIVA, Me.CODFIS, Me.LO_INDI, Me.LO_CITTA, Me.LO_ID})
        Me.grd_clienti.ContextMenuStrip = Me.MNU_grd
        Me.grd_clienti.DataSource = Me.CLIENTIBindingSource1
        Me.grd_clienti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_clienti.Location = New System.Drawing.Point(0, 0)
        Me.grd_clienti.Name = "grd_clienti"
        Me.grd_clienti.ReadOnly = True
        Me.grd_clienti.Size = New System.Drawing.Size(759, 321)
        Me.grd_clienti.TabIndex = 1
        '
        'CODCLI
        '
        Me.CODCLI.DataPropertyName = "CODCLI"
        Me.CODCLI.HeaderText = "Cod.Cli."
        Me.CODCLI.Name = "CODCLI"
        Me.CODCLI.ReadOnly = True
        Me.CODCLI.Visible = False
        Me.CODCLI.Width = 80
        '
        'RAGCLI
        '
        Me.RAGCLI.DataPropertyName = "RAGCLI"
        Me.RAGCLI.HeaderText = "Rag. Sociale"
        Me.RAGCLI.Name = "RAGCLI"
        Me.RAGCLI.ReadOnly = True
        Me.RAGCLI.Width = 200
        '
        'PIVA
        '
        Me.PIVA.DataPropertyName = "PIVA"
        Me.PIVA.HeaderText = "P. IVA"
        Me.PIVA.Name = "PIVA"
        Me.PIVA.ReadOnly = True
        Me.PIVA.Visible = False
        Me.PIVA.Width = 150
        '
        'CODFIS
        '
        Me.CODFIS.DataPropertyName = "CODFIS"
        Me.CODFIS.HeaderText = "Cod. Fisc."
        Me.CODFIS.Name = "CODFIS"
        Me.CODFIS.ReadOnly = True
        Me.CODFIS.Visible = False
        Me.CODFIS.Width = 150
        '
        'LO_INDI
        '
        Me.LO_INDI.DataPropertyName = "LO_INDI"
        Me.LO_INDI.HeaderText = "Indirizzo"
        Me.LO_INDI.Name = "LO_INDI"
        Me.LO_INDI.ReadOnly = True
        Me.LO_INDI.Width = 200
        '
        'LO_CITTA
        '
        Me.LO_CITTA.DataPropertyName = "LO_CITTA"
        Me.LO_CITTA.HeaderText = "Città"
        Me.LO_CITTA.Name = "LO_CITTA"
        Me.LO_CITTA.ReadOnly = True
        Me.LO_CITTA.Width = 200
        '
        'LO_ID
        '
        Me.LO_ID.DataPropertyName = "LO_ID"
        Me.LO_ID.HeaderText = "LO_ID"
        Me.LO_ID.Name = "LO_ID"
        Me.LO_ID.ReadOnly = True
        Me.LO_ID.Visible = False
        '
        'CLIENTIBindingSource1
        '
        Me.CLIENTIBindingSource1.DataMember = "CLIENTI"
        Me.CLIENTIBindingSource1.DataSource = Me.CantieriDS
        '
        'CantieriDS
        '
        Me.CantieriDS.DataSetName = "CantieriDS"
        Me.CantieriDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CLIENTITableAdapter1
        '
        Me.CLIENTITableAdapter1.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(759, 37)
        Me.ToolStrip1.TabIndex = 106
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(169, 34)
        Me.ToolStripLabel1.Text = "Visualizza cantieri"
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
        'Dia_cantieri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(759, 559)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "Dia_cantieri"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visualizza cantieri"
        Me.MNU_grd.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.grd_clienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTIBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CantieriDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MNU_grd As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VisSch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents editCF As System.Windows.Forms.TextBox
    Friend WithEvents ediPIVA As System.Windows.Forms.TextBox
    Friend WithEvents fl_WEB As System.Windows.Forms.RadioButton
    Friend WithEvents fl_ALFA As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edit_cliente As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents grd_clienti As System.Windows.Forms.DataGridView
    Friend WithEvents CantieriDS As Utility.CantieriDS
    Friend WithEvents CLIENTIBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTITableAdapter1 As Utility.CantieriDSTableAdapters.CLIENTITableAdapter
    Friend WithEvents CODCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RAGCLI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODFIS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LO_INDI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LO_CITTA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LO_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
End Class
