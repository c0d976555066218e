<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dispdetdipe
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dispdetdipe))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.grd_plan = New System.Windows.Forms.DataGridView()
        Me.PL_LUOGO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DIPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ENTRATA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USCITA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ORE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLID2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLBOOK1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLBOOK2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLSTATO1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLSTATO2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLID1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLANBindingSource = New System.Windows.Forms.BindingSource()
        Me.PlanDS = New mnu_dipe.PlanDS()
        Me.PLANTableAdapter = New mnu_dipe.PlanDSTableAdapters.PLANTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grd_plan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1, Me.btn_salva, Me.btn_stampa})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(848, 37)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(129, 34)
        Me.ToolStripLabel1.Text = "Dettaglio ore"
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.grd_plan)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(848, 225)
        Me.Panel1.TabIndex = 1
        '
        'grd_plan
        '
        Me.grd_plan.AllowUserToAddRows = False
        Me.grd_plan.AutoGenerateColumns = False
        Me.grd_plan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_plan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PL_LUOGO, Me.DIPE, Me.ENTRATA, Me.USCITA, Me.ORE, Me.F1, Me.F2, Me.F3, Me.F4, Me.PLID2, Me.PLBOOK1, Me.PLBOOK2, Me.PLID, Me.PLSTATO1, Me.PLSTATO2, Me.PLID1})
        Me.grd_plan.DataSource = Me.PLANBindingSource
        Me.grd_plan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_plan.Location = New System.Drawing.Point(0, 0)
        Me.grd_plan.Name = "grd_plan"
        Me.grd_plan.Size = New System.Drawing.Size(848, 225)
        Me.grd_plan.TabIndex = 0
        '
        'PL_LUOGO
        '
        Me.PL_LUOGO.DataPropertyName = "PL_LUOGO"
        Me.PL_LUOGO.HeaderText = "Cantiere"
        Me.PL_LUOGO.Name = "PL_LUOGO"
        Me.PL_LUOGO.Width = 150
        '
        'DIPE
        '
        Me.DIPE.HeaderText = "Dipendente"
        Me.DIPE.Name = "DIPE"
        Me.DIPE.ReadOnly = True
        Me.DIPE.Width = 180
        '
        'ENTRATA
        '
        Me.ENTRATA.HeaderText = "Entrata"
        Me.ENTRATA.Name = "ENTRATA"
        Me.ENTRATA.ReadOnly = True
        Me.ENTRATA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'USCITA
        '
        Me.USCITA.HeaderText = "Uscita"
        Me.USCITA.Name = "USCITA"
        Me.USCITA.ReadOnly = True
        Me.USCITA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'ORE
        '
        Me.ORE.HeaderText = "Ore lavorate"
        Me.ORE.Name = "ORE"
        Me.ORE.ReadOnly = True
        '
        'F1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.F1.DefaultCellStyle = DataGridViewCellStyle1
        Me.F1.HeaderText = "Ordin."
        Me.F1.Name = "F1"
        Me.F1.ReadOnly = True
        Me.F1.Width = 80
        '
        'F2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.F2.DefaultCellStyle = DataGridViewCellStyle2
        Me.F2.HeaderText = "Stra."
        Me.F2.Name = "F2"
        Me.F2.ReadOnly = True
        Me.F2.Width = 80
        '
        'F3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.F3.DefaultCellStyle = DataGridViewCellStyle3
        Me.F3.HeaderText = "Ord. Nott."
        Me.F3.Name = "F3"
        Me.F3.ReadOnly = True
        Me.F3.Width = 80
        '
        'F4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.F4.DefaultCellStyle = DataGridViewCellStyle4
        Me.F4.HeaderText = "Stra. Nott."
        Me.F4.Name = "F4"
        Me.F4.ReadOnly = True
        Me.F4.Width = 80
        '
        'PLID2
        '
        Me.PLID2.DataPropertyName = "PL_ID2"
        Me.PLID2.HeaderText = "PLID2"
        Me.PLID2.Name = "PLID2"
        Me.PLID2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PLID2.Visible = False
        '
        'PLBOOK1
        '
        Me.PLBOOK1.DataPropertyName = "PL_BOOK1"
        Me.PLBOOK1.HeaderText = "PL_BOOK1"
        Me.PLBOOK1.Name = "PLBOOK1"
        Me.PLBOOK1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PLBOOK1.Visible = False
        '
        'PLBOOK2
        '
        Me.PLBOOK2.DataPropertyName = "PL_BOOK2"
        Me.PLBOOK2.HeaderText = "PL_BOOK2"
        Me.PLBOOK2.Name = "PLBOOK2"
        Me.PLBOOK2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PLBOOK2.Visible = False
        '
        'PLID
        '
        Me.PLID.DataPropertyName = "PL_ID"
        Me.PLID.HeaderText = "PL_ID"
        Me.PLID.Name = "PLID"
        Me.PLID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PLID.Visible = False
        '
        'PLSTATO1
        '
        Me.PLSTATO1.DataPropertyName = "PL_STATO1"
        Me.PLSTATO1.HeaderText = "PL_STATO1"
        Me.PLSTATO1.Name = "PLSTATO1"
        Me.PLSTATO1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PLSTATO1.Visible = False
        '
        'PLSTATO2
        '
        Me.PLSTATO2.DataPropertyName = "PL_STATO2"
        Me.PLSTATO2.HeaderText = "PL_STATO2"
        Me.PLSTATO2.Name = "PLSTATO2"
        Me.PLSTATO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PLSTATO2.Visible = False
        '
        'PLID1
        '
        Me.PLID1.DataPropertyName = "PL_ID1"
        Me.PLID1.HeaderText = "PL_ID1"
        Me.PLID1.Name = "PLID1"
        Me.PLID1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PLID1.Visible = False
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
        'PLANTableAdapter
        '
        Me.PLANTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Dipendente"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 180
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Entrata"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Uscita"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ore lavorate"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ordin."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Stra."
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ord. Nott."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Stra. Nott."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PL_ID2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PLID2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PL_BOOK1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "PL_BOOK1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PL_BOOK2"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PL_BOOK2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PL_ID"
        Me.DataGridViewTextBoxColumn12.HeaderText = "PL_ID"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PL_STATO1"
        Me.DataGridViewTextBoxColumn13.HeaderText = "PL_STATO1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PL_STATO2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "PL_STATO2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "PL_ID1"
        Me.DataGridViewTextBoxColumn15.HeaderText = "PL_ID1"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.Visible = False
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
        'dispdetdipe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(848, 262)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "dispdetdipe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visualizza dettagli dipendente"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.grd_plan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PLANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlanDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grd_plan As System.Windows.Forms.DataGridView
    Friend WithEvents PLANBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlanDS As mnu_dipe.PlanDS
    Friend WithEvents PLANTableAdapter As mnu_dipe.PlanDSTableAdapters.PLANTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents PL_LUOGO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ENTRATA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USCITA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLID2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLBOOK1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLBOOK2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLSTATO1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLSTATO2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
