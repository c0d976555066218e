Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class planning0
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(planning0))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.menu_bar = New System.Windows.Forms.ToolStrip()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_agg = New System.Windows.Forms.ToolStripButton()
        Me.btn_import = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.dt_end = New System.Windows.Forms.DateTimePicker()
        Me.coddipe = New System.Windows.Forms.TextBox()
        Me.DipeBindingsource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DipeDS1 = New mnu_dipe.ds_dipe()
        Me.grume1 = New System.Windows.Forms.TextBox()
        Me.nomedip = New System.Windows.Forms.TextBox()
        Me.t1 = New System.Windows.Forms.TextBox()
        Me.editPL_ID = New System.Windows.Forms.TextBox()
        Me.PLANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlanDS = New mnu_dipe.PlanDS()
        Me.editPL_BOOK1 = New System.Windows.Forms.TextBox()
        Me.editPL_STATO1 = New System.Windows.Forms.TextBox()
        Me.editPL_BOOK2 = New System.Windows.Forms.TextBox()
        Me.editPL_STATO2 = New System.Windows.Forms.TextBox()
        Me.editPL_ID1 = New System.Windows.Forms.TextBox()
        Me.grd_plan = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.editPL_ID2 = New System.Windows.Forms.TextBox()
        Me.dt_start = New System.Windows.Forms.DateTimePicker()
        Me.DIPENDENTITableAdapter = New mnu_dipe.DipeDSTableAdapters.DIPENDENTITableAdapter()
        Me.PLANTableAdapter = New mnu_dipe.PlanDSTableAdapters.PLANTableAdapter()
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog()
        Me.Apri = New System.Windows.Forms.OpenFileDialog()
        Me.menu_bar.SuspendLayout()
        CType(Me.DipeBindingsource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DipeDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_plan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'menu_bar
        '
        Me.menu_bar.BackColor = System.Drawing.Color.Transparent
        Me.menu_bar.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.menu_bar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1, Me.btn_agg, Me.btn_import, Me.btn_stampa, Me.ToolStripSeparator1, Me.ToolStripLabel2})
        Me.menu_bar.Location = New System.Drawing.Point(0, 0)
        Me.menu_bar.Name = "menu_bar"
        Me.menu_bar.Size = New System.Drawing.Size(849, 37)
        Me.menu_bar.TabIndex = 5
        Me.menu_bar.Text = "ToolStrip1"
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
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(92, 34)
        Me.ToolStripLabel1.Text = "Planning"
        '
        'btn_agg
        '
        Me.btn_agg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_agg.Image = CType(resources.GetObject("btn_agg.Image"), System.Drawing.Image)
        Me.btn_agg.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_agg.Name = "btn_agg"
        Me.btn_agg.Size = New System.Drawing.Size(34, 34)
        Me.btn_agg.Text = "Aggiorna"
        '
        'btn_import
        '
        Me.btn_import.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_import.Image = CType(resources.GetObject("btn_import.Image"), System.Drawing.Image)
        Me.btn_import.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_import.Name = "btn_import"
        Me.btn_import.Size = New System.Drawing.Size(34, 34)
        Me.btn_import.Text = "Importa dati"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 37)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(70, 34)
        Me.ToolStripLabel2.Text = "Periodo"
        '
        'dt_end
        '
        Me.dt_end.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt_end.Location = New System.Drawing.Point(298, 8)
        Me.dt_end.Name = "dt_end"
        Me.dt_end.Size = New System.Drawing.Size(88, 20)
        Me.dt_end.TabIndex = 8
        '
        'coddipe
        '
        Me.coddipe.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DipeBindingsource, "DI_COD", True))
        Me.coddipe.Location = New System.Drawing.Point(65, 122)
        Me.coddipe.Name = "coddipe"
        Me.coddipe.Size = New System.Drawing.Size(100, 20)
        Me.coddipe.TabIndex = 9
        '
        'DipeBindingsource
        '
        Me.DipeBindingsource.DataMember = "DIPENDENTI"
        Me.DipeBindingsource.DataSource = Me.DipeDS1
        '
        'DipeDS1
        '
        Me.DipeDS1.DataSetName = "DipeDS"
        Me.DipeDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grume1
        '
        Me.grume1.Location = New System.Drawing.Point(581, 158)
        Me.grume1.Name = "grume1"
        Me.grume1.Size = New System.Drawing.Size(100, 20)
        Me.grume1.TabIndex = 10
        '
        'nomedip
        '
        Me.nomedip.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DipeBindingsource, "DI_NOME", True))
        Me.nomedip.Location = New System.Drawing.Point(180, 122)
        Me.nomedip.Name = "nomedip"
        Me.nomedip.Size = New System.Drawing.Size(100, 20)
        Me.nomedip.TabIndex = 11
        '
        't1
        '
        Me.t1.Location = New System.Drawing.Point(581, 72)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(100, 20)
        Me.t1.TabIndex = 12
        '
        'editPL_ID
        '
        Me.editPL_ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID", True))
        Me.editPL_ID.Location = New System.Drawing.Point(21, 31)
        Me.editPL_ID.Name = "editPL_ID"
        Me.editPL_ID.Size = New System.Drawing.Size(100, 20)
        Me.editPL_ID.TabIndex = 14
        '
        'PLANBindingSource
        '
        Me.PLANBindingSource.DataMember = "PLAN"
        Me.PLANBindingSource.DataSource = Me.PlanDS
        '
        'PlanDS
        '
        Me.PlanDS.DataSetName = "PlanDS"
        Me.PlanDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'editPL_BOOK1
        '
        Me.editPL_BOOK1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK1", True))
        Me.editPL_BOOK1.Location = New System.Drawing.Point(122, 57)
        Me.editPL_BOOK1.Name = "editPL_BOOK1"
        Me.editPL_BOOK1.Size = New System.Drawing.Size(39, 20)
        Me.editPL_BOOK1.TabIndex = 15
        '
        'editPL_STATO1
        '
        Me.editPL_STATO1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_STATO1", True))
        Me.editPL_STATO1.Location = New System.Drawing.Point(167, 57)
        Me.editPL_STATO1.Name = "editPL_STATO1"
        Me.editPL_STATO1.Size = New System.Drawing.Size(42, 20)
        Me.editPL_STATO1.TabIndex = 16
        '
        'editPL_BOOK2
        '
        Me.editPL_BOOK2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_BOOK2", True))
        Me.editPL_BOOK2.Location = New System.Drawing.Point(122, 83)
        Me.editPL_BOOK2.Name = "editPL_BOOK2"
        Me.editPL_BOOK2.Size = New System.Drawing.Size(34, 20)
        Me.editPL_BOOK2.TabIndex = 17
        '
        'editPL_STATO2
        '
        Me.editPL_STATO2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_STATO2", True))
        Me.editPL_STATO2.Location = New System.Drawing.Point(162, 83)
        Me.editPL_STATO2.Name = "editPL_STATO2"
        Me.editPL_STATO2.Size = New System.Drawing.Size(50, 20)
        Me.editPL_STATO2.TabIndex = 18
        '
        'editPL_ID1
        '
        Me.editPL_ID1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID1", True))
        Me.editPL_ID1.Location = New System.Drawing.Point(65, 57)
        Me.editPL_ID1.Name = "editPL_ID1"
        Me.editPL_ID1.Size = New System.Drawing.Size(45, 20)
        Me.editPL_ID1.TabIndex = 19
        '
        'grd_plan
        '
        Me.grd_plan.AllowUserToAddRows = False
        Me.grd_plan.AllowUserToDeleteRows = False
        Me.grd_plan.AllowUserToResizeColumns = False
        Me.grd_plan.AllowUserToResizeRows = False
        Me.grd_plan.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_plan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grd_plan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_plan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_plan.GridColor = System.Drawing.Color.White
        Me.grd_plan.Location = New System.Drawing.Point(0, 0)
        Me.grd_plan.MultiSelect = False
        Me.grd_plan.Name = "grd_plan"
        Me.grd_plan.RowHeadersWidth = 200
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grd_plan.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_plan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_plan.Size = New System.Drawing.Size(849, 442)
        Me.grd_plan.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.grd_plan)
        Me.Panel1.Controls.Add(Me.editPL_BOOK2)
        Me.Panel1.Controls.Add(Me.editPL_STATO2)
        Me.Panel1.Controls.Add(Me.editPL_ID1)
        Me.Panel1.Controls.Add(Me.editPL_ID2)
        Me.Panel1.Controls.Add(Me.editPL_STATO1)
        Me.Panel1.Controls.Add(Me.editPL_BOOK1)
        Me.Panel1.Controls.Add(Me.grume1)
        Me.Panel1.Controls.Add(Me.nomedip)
        Me.Panel1.Controls.Add(Me.t1)
        Me.Panel1.Controls.Add(Me.coddipe)
        Me.Panel1.Controls.Add(Me.editPL_ID)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(849, 442)
        Me.Panel1.TabIndex = 10
        '
        'editPL_ID2
        '
        Me.editPL_ID2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PLANBindingSource, "PL_ID2", True))
        Me.editPL_ID2.Location = New System.Drawing.Point(65, 83)
        Me.editPL_ID2.Name = "editPL_ID2"
        Me.editPL_ID2.Size = New System.Drawing.Size(37, 20)
        Me.editPL_ID2.TabIndex = 26
        '
        'dt_start
        '
        Me.dt_start.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt_start.Location = New System.Drawing.Point(197, 8)
        Me.dt_start.Name = "dt_start"
        Me.dt_start.Size = New System.Drawing.Size(88, 20)
        Me.dt_start.TabIndex = 7
        '
        'DIPENDENTITableAdapter
        '
        Me.DIPENDENTITableAdapter.ClearBeforeFill = True
        '
        'PLANTableAdapter
        '
        Me.PLANTableAdapter.ClearBeforeFill = True
        '
        'Apri
        '
        Me.Apri.FileName = "OpenFileDialog1"
        '
        'planning0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(849, 479)
        Me.Controls.Add(Me.dt_end)
        Me.Controls.Add(Me.dt_start)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.menu_bar)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "planning0"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Planning"
        Me.menu_bar.ResumeLayout(false)
        Me.menu_bar.PerformLayout
        CType(Me.DipeBindingsource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DipeDS1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PLANBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PlanDS,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.grd_plan,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents menu_bar As System.Windows.Forms.ToolStrip
    Friend WithEvents PlanDS As mnu_dipe.PlanDS
    Friend WithEvents PLANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PLANTableAdapter As mnu_dipe.PlanDSTableAdapters.PLANTableAdapter
    Friend WithEvents dt_end As System.Windows.Forms.DateTimePicker
    Friend WithEvents grd_plan As System.Windows.Forms.DataGridView
    Friend WithEvents coddipe As System.Windows.Forms.TextBox
    Friend WithEvents grume1 As System.Windows.Forms.TextBox
    Friend WithEvents nomedip As System.Windows.Forms.TextBox
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents editPL_ID As System.Windows.Forms.TextBox
    Friend WithEvents editPL_BOOK1 As System.Windows.Forms.TextBox
    Friend WithEvents editPL_STATO1 As System.Windows.Forms.TextBox
    Friend WithEvents editPL_BOOK2 As System.Windows.Forms.TextBox
    Friend WithEvents editPL_STATO2 As System.Windows.Forms.TextBox
    Friend WithEvents editPL_ID1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_agg As System.Windows.Forms.ToolStripButton
    Friend WithEvents editPL_ID2 As System.Windows.Forms.TextBox
    Friend WithEvents dt_start As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DipeDS1 As mnu_dipe.ds_dipe
    Friend WithEvents DipeBindingsource As System.Windows.Forms.BindingSource
    Friend WithEvents DIPENDENTITableAdapter As mnu_dipe.DipeDSTableAdapters.DIPENDENTITableAdapter
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_import As System.Windows.Forms.ToolStripButton
    Friend WithEvents Folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Apri As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
