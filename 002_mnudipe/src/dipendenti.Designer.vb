Partial Class dipendenti
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCancelAll As System.Windows.Forms.Button
    Friend WithEvents btnNavFirst As System.Windows.Forms.Button
    Friend WithEvents btnNavPrev As System.Windows.Forms.Button
    Friend WithEvents lblNavLocation As System.Windows.Forms.Label
    Friend WithEvents btnNavNext As System.Windows.Forms.Button
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents FANUMDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FADATADataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FASTAMDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FASC1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAIMP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents li_desart As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents li_codart As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents editCAP As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblPIVA As System.Windows.Forms.Label
    Friend WithEvents editQUALIFICA As System.Windows.Forms.TextBox
    Friend WithEvents lblTELEFONO As System.Windows.Forms.Label
    Friend WithEvents editTELEFONO As System.Windows.Forms.TextBox
    Friend WithEvents lblINDIRIZZO As System.Windows.Forms.Label
    Friend WithEvents editINDIRIZZO As System.Windows.Forms.TextBox
    Friend WithEvents lblCITTA As System.Windows.Forms.Label
    Friend WithEvents editCITTA As System.Windows.Forms.TextBox
    Friend WithEvents lblPR As System.Windows.Forms.Label
    Friend WithEvents editPR As System.Windows.Forms.TextBox
    Friend WithEvents lblNOME As System.Windows.Forms.Label
    Friend WithEvents editNOME As System.Windows.Forms.TextBox
    Friend WithEvents lblCODICE As System.Windows.Forms.Label
    Friend WithEvents editCODICE As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents grd_tar As System.Windows.Forms.DataGridView
    Friend WithEvents TariffeDS As mnu_dipe.ds_dipe
    Friend WithEvents TARIFFETableAdapter As mnu_dipe.dipendentiDataSetTableAdapters.TARIFFETableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalendarColumn1 As mnu_dipe.CalendarColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TARIFFEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_nuovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_elimina As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_stpass As System.Windows.Forms.Button
    Friend WithEvents lbl_code As System.Windows.Forms.Label
    Friend WithEvents lbl_codepass As System.Windows.Forms.Label
    Friend WithEvents btn_lisdipe As System.Windows.Forms.ToolStripButton
    Friend WithEvents Folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DIPENDENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DipeDS As mnu_dipe.ds_dipe
    Friend WithEvents DIPENDENTITableAdapter As mnu_dipe.DipeDSTableAdapters.DIPENDENTITableAdapter
    Friend WithEvents btn_load As System.Windows.Forms.Button
    Friend WithEvents TAIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TADIP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TADATAIN As mnu_dipe.CalendarColumn
    Friend WithEvents TADATAFI As mnu_dipe.CalendarColumn
    Friend WithEvents TACOSTO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents PRDES As System.Windows.Forms.DataGridViewTextBoxColumn

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dipendenti))
        Dim TAIDDataGridViewTextBoxColumn_DefaultCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TADATAIN_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TADATAFI_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim TACOSTO_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnCancelAll = New System.Windows.Forms.Button
        Me.btnNavFirst = New System.Windows.Forms.Button
        Me.btnNavPrev = New System.Windows.Forms.Button
        Me.lblNavLocation = New System.Windows.Forms.Label
        Me.btnNavNext = New System.Windows.Forms.Button
        Me.btnLast = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.stb01 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.stb00 = New System.Windows.Forms.StatusBar
        Me.li_desart = New System.Windows.Forms.DataGridTextBoxColumn
        Me.li_codart = New System.Windows.Forms.DataGridTextBoxColumn
        Me.btn_stpass = New System.Windows.Forms.Button
        Me.grd_tar = New System.Windows.Forms.DataGridView
        Me.TAIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TADIP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TADATAIN = New mnu_dipe.CalendarColumn
        Me.TADATAFI = New mnu_dipe.CalendarColumn
        Me.TACOSTO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TARIFFEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TariffeDS = New mnu_dipe.ds_dipe
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbl_codepass = New System.Windows.Forms.Label
        Me.lbl_code = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.editCAP = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblPIVA = New System.Windows.Forms.Label
        Me.editQUALIFICA = New System.Windows.Forms.TextBox
        Me.lblTELEFONO = New System.Windows.Forms.Label
        Me.editTELEFONO = New System.Windows.Forms.TextBox
        Me.lblINDIRIZZO = New System.Windows.Forms.Label
        Me.editINDIRIZZO = New System.Windows.Forms.TextBox
        Me.lblCITTA = New System.Windows.Forms.Label
        Me.editCITTA = New System.Windows.Forms.TextBox
        Me.lblPR = New System.Windows.Forms.Label
        Me.editPR = New System.Windows.Forms.TextBox
        Me.lblNOME = New System.Windows.Forms.Label
        Me.editNOME = New System.Windows.Forms.TextBox
        Me.lblCODICE = New System.Windows.Forms.Label
        Me.editCODICE = New System.Windows.Forms.TextBox
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TARIFFETableAdapter = New mnu_dipe.dipendentiDataSetTableAdapters.TARIFFETableAdapter
        Me.CalendarColumn1 = New mnu_dipe.CalendarColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btn_nuovo = New System.Windows.Forms.ToolStripButton
        Me.btn_salva = New System.Windows.Forms.ToolStripButton
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton
        Me.btn_elimina = New System.Windows.Forms.ToolStripButton
        Me.btn_help = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.btn_lisdipe = New System.Windows.Forms.ToolStripButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btn_load = New System.Windows.Forms.Button
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog
        Me.DIPENDENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DipeDS = New mnu_dipe.ds_dipe
        Me.DIPENDENTITableAdapter = New mnu_dipe.DipeDSTableAdapters.DIPENDENTITableAdapter
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_tar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TARIFFEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TariffeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DIPENDENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DipeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelAll
        '
        Me.btnCancelAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancelAll.Location = New System.Drawing.Point(547, 3)
        Me.btnCancelAll.Name = "btnCancelAll"
        Me.btnCancelAll.Size = New System.Drawing.Size(96, 23)
        Me.btnCancelAll.TabIndex = 2
        Me.btnCancelAll.Text = "A&nnulla tutto"
        Me.btnCancelAll.UseVisualStyleBackColor = False
        Me.btnCancelAll.Visible = False
        '
        'btnNavFirst
        '
        Me.btnNavFirst.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavFirst.Enabled = False
        Me.btnNavFirst.Location = New System.Drawing.Point(91, 3)
        Me.btnNavFirst.Name = "btnNavFirst"
        Me.btnNavFirst.Size = New System.Drawing.Size(40, 23)
        Me.btnNavFirst.TabIndex = 41
        Me.btnNavFirst.Text = "<<"
        Me.btnNavFirst.UseVisualStyleBackColor = False
        '
        'btnNavPrev
        '
        Me.btnNavPrev.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavPrev.Enabled = False
        Me.btnNavPrev.Location = New System.Drawing.Point(131, 3)
        Me.btnNavPrev.Name = "btnNavPrev"
        Me.btnNavPrev.Size = New System.Drawing.Size(35, 23)
        Me.btnNavPrev.TabIndex = 42
        Me.btnNavPrev.Text = "<"
        Me.btnNavPrev.UseVisualStyleBackColor = False
        '
        'lblNavLocation
        '
        Me.lblNavLocation.BackColor = System.Drawing.Color.White
        Me.lblNavLocation.Location = New System.Drawing.Point(169, 3)
        Me.lblNavLocation.Name = "lblNavLocation"
        Me.lblNavLocation.Size = New System.Drawing.Size(95, 23)
        Me.lblNavLocation.TabIndex = 43
        Me.lblNavLocation.Text = "Nessun record"
        Me.lblNavLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNavNext
        '
        Me.btnNavNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNavNext.Enabled = False
        Me.btnNavNext.Location = New System.Drawing.Point(267, 3)
        Me.btnNavNext.Name = "btnNavNext"
        Me.btnNavNext.Size = New System.Drawing.Size(35, 23)
        Me.btnNavNext.TabIndex = 44
        Me.btnNavNext.Text = ">"
        Me.btnNavNext.UseVisualStyleBackColor = False
        '
        'btnLast
        '
        Me.btnLast.BackColor = System.Drawing.SystemColors.Control
        Me.btnLast.Enabled = False
        Me.btnLast.Location = New System.Drawing.Point(299, 3)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(40, 23)
        Me.btnLast.TabIndex = 45
        Me.btnLast.Text = ">>"
        Me.btnLast.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(443, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 23)
        Me.btnCancel.TabIndex = 48
        Me.btnCancel.Text = "Ann&ulla"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "DELETE.BMP")
        Me.ImageList1.Images.SetKeyName(1, "New.bmp")
        Me.ImageList1.Images.SetKeyName(2, "OPEN.BMP")
        Me.ImageList1.Images.SetKeyName(3, "PRINT.BMP")
        Me.ImageList1.Images.SetKeyName(4, "SAVE.BMP")
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.StatusBarPanel2.MinWidth = 1
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 5
        '
        'stb01
        '
        Me.stb01.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Text = "F3 - Ricerca"
        Me.stb01.Width = 150
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel1.MinWidth = 5
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 5
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 565)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(793, 24)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 59
        '
        'li_desart
        '
        Me.li_desart.Format = ""
        Me.li_desart.FormatInfo = Nothing
        Me.li_desart.HeaderText = "Descrizione"
        Me.li_desart.MappingName = "LI_DESART"
        Me.li_desart.Width = 200
        '
        'li_codart
        '
        Me.li_codart.Format = ""
        Me.li_codart.FormatInfo = Nothing
        Me.li_codart.HeaderText = "Cod. Articolo"
        Me.li_codart.MappingName = "LI_CODART"
        Me.li_codart.Width = 110
        '
        'btn_stpass
        '
        Me.btn_stpass.BackColor = System.Drawing.SystemColors.Control
        Me.btn_stpass.ForeColor = System.Drawing.Color.Black
        Me.btn_stpass.Location = New System.Drawing.Point(689, 205)
        Me.btn_stpass.Name = "btn_stpass"
        Me.btn_stpass.Size = New System.Drawing.Size(90, 39)
        Me.btn_stpass.TabIndex = 54
        Me.btn_stpass.Text = "Stampa Pass"
        Me.btn_stpass.UseVisualStyleBackColor = False
        Me.btn_stpass.Visible = False
        '
        'grd_tar
        '
        Me.grd_tar.AutoGenerateColumns = False
        Me.grd_tar.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_tar.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TAIDDataGridViewTextBoxColumn, Me.TADIP, Me.TADATAIN, Me.TADATAFI, Me.TACOSTO})
        Me.grd_tar.DataSource = Me.TARIFFEBindingSource
        Me.grd_tar.Location = New System.Drawing.Point(12, 220)
        Me.grd_tar.Name = "grd_tar"
        Me.grd_tar.Size = New System.Drawing.Size(401, 265)
        Me.grd_tar.TabIndex = 53
        '
        'TAIDDataGridViewTextBoxColumn
        '
        Me.TAIDDataGridViewTextBoxColumn.DataPropertyName = "TA_ID"
        TAIDDataGridViewTextBoxColumn_DefaultCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.TAIDDataGridViewTextBoxColumn.DefaultCellStyle = TAIDDataGridViewTextBoxColumn_DefaultCellStyle1
        Me.TAIDDataGridViewTextBoxColumn.HeaderText = "TA_ID"
        Me.TAIDDataGridViewTextBoxColumn.Name = "TAIDDataGridViewTextBoxColumn"
        Me.TAIDDataGridViewTextBoxColumn.Visible = False
        '
        'TADIP
        '
        Me.TADIP.DataPropertyName = "TA_DIP"
        Me.TADIP.HeaderText = "TA_DIP"
        Me.TADIP.Name = "TADIP"
        Me.TADIP.Visible = False
        '
        'TADATAIN
        '
        Me.TADATAIN.DataPropertyName = "TA_DATAIN"
        TADATAIN_DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.TADATAIN.DefaultCellStyle = TADATAIN_DefaultCellStyle
        Me.TADATAIN.HeaderText = "Data Inizio"
        Me.TADATAIN.Name = "TADATAIN"
        Me.TADATAIN.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TADATAIN.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'TADATAFI
        '
        Me.TADATAFI.DataPropertyName = "TA_DATAFI"
        TADATAFI_DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.TADATAFI.DefaultCellStyle = TADATAFI_DefaultCellStyle
        Me.TADATAFI.HeaderText = "Data Fine"
        Me.TADATAFI.Name = "TADATAFI"
        Me.TADATAFI.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TADATAFI.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'TACOSTO
        '
        Me.TACOSTO.DataPropertyName = "TA_COSTO"
        TACOSTO_DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        TACOSTO_DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.TACOSTO.DefaultCellStyle = TACOSTO_DefaultCellStyle
        Me.TACOSTO.HeaderText = "Costo Orario"
        Me.TACOSTO.Name = "TACOSTO"
        '
        'TARIFFEBindingSource
        '
        Me.TARIFFEBindingSource.DataMember = "TARIFFE"
        Me.TARIFFEBindingSource.DataSource = Me.TariffeDS
        '
        'TariffeDS
        '
        Me.TariffeDS.DataSetName = "TariffeDS"
        Me.TariffeDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lbl_codepass)
        Me.GroupBox1.Controls.Add(Me.lbl_code)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.editCAP)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.lblPIVA)
        Me.GroupBox1.Controls.Add(Me.editQUALIFICA)
        Me.GroupBox1.Controls.Add(Me.lblTELEFONO)
        Me.GroupBox1.Controls.Add(Me.editTELEFONO)
        Me.GroupBox1.Controls.Add(Me.lblINDIRIZZO)
        Me.GroupBox1.Controls.Add(Me.editINDIRIZZO)
        Me.GroupBox1.Controls.Add(Me.lblCITTA)
        Me.GroupBox1.Controls.Add(Me.editCITTA)
        Me.GroupBox1.Controls.Add(Me.lblPR)
        Me.GroupBox1.Controls.Add(Me.editPR)
        Me.GroupBox1.Controls.Add(Me.lblNOME)
        Me.GroupBox1.Controls.Add(Me.editNOME)
        Me.GroupBox1.Controls.Add(Me.lblCODICE)
        Me.GroupBox1.Controls.Add(Me.editCODICE)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(5, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(774, 159)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Anagrafica"
        '
        'lbl_codepass
        '
        Me.lbl_codepass.BackColor = System.Drawing.Color.White
        Me.lbl_codepass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_codepass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_codepass.ForeColor = System.Drawing.Color.Black
        Me.lbl_codepass.Location = New System.Drawing.Point(419, 22)
        Me.lbl_codepass.Name = "lbl_codepass"
        Me.lbl_codepass.Size = New System.Drawing.Size(143, 23)
        Me.lbl_codepass.TabIndex = 122
        Me.lbl_codepass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_code
        '
        Me.lbl_code.BackColor = System.Drawing.Color.White
        Me.lbl_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_code.ForeColor = System.Drawing.Color.Black
        Me.lbl_code.Location = New System.Drawing.Point(606, 25)
        Me.lbl_code.Name = "lbl_code"
        Me.lbl_code.Size = New System.Drawing.Size(100, 23)
        Me.lbl_code.TabIndex = 121
        Me.lbl_code.Text = "Label1"
        Me.lbl_code.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(347, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Cod. Pass"
        '
        'editCAP
        '
        Me.editCAP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCAP.Location = New System.Drawing.Point(646, 85)
        Me.editCAP.MaxLength = 5
        Me.editCAP.Name = "editCAP"
        Me.editCAP.Size = New System.Drawing.Size(40, 22)
        Me.editCAP.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(606, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 16)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Cap"
        '
        'lblPIVA
        '
        Me.lblPIVA.AutoSize = True
        Me.lblPIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPIVA.ForeColor = System.Drawing.Color.White
        Me.lblPIVA.Location = New System.Drawing.Point(270, 115)
        Me.lblPIVA.Name = "lblPIVA"
        Me.lblPIVA.Size = New System.Drawing.Size(60, 16)
        Me.lblPIVA.TabIndex = 52
        Me.lblPIVA.Text = "Qualifica"
        '
        'editQUALIFICA
        '
        Me.editQUALIFICA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editQUALIFICA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editQUALIFICA.Location = New System.Drawing.Point(350, 115)
        Me.editQUALIFICA.Name = "editQUALIFICA"
        Me.editQUALIFICA.Size = New System.Drawing.Size(150, 22)
        Me.editQUALIFICA.TabIndex = 7
        '
        'lblTELEFONO
        '
        Me.lblTELEFONO.AutoSize = True
        Me.lblTELEFONO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTELEFONO.ForeColor = System.Drawing.Color.White
        Me.lblTELEFONO.Location = New System.Drawing.Point(10, 115)
        Me.lblTELEFONO.Name = "lblTELEFONO"
        Me.lblTELEFONO.Size = New System.Drawing.Size(62, 16)
        Me.lblTELEFONO.TabIndex = 50
        Me.lblTELEFONO.Text = "Telefono"
        '
        'editTELEFONO
        '
        Me.editTELEFONO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editTELEFONO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTELEFONO.Location = New System.Drawing.Point(140, 115)
        Me.editTELEFONO.Name = "editTELEFONO"
        Me.editTELEFONO.Size = New System.Drawing.Size(100, 22)
        Me.editTELEFONO.TabIndex = 6
        '
        'lblINDIRIZZO
        '
        Me.lblINDIRIZZO.AutoSize = True
        Me.lblINDIRIZZO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINDIRIZZO.ForeColor = System.Drawing.Color.White
        Me.lblINDIRIZZO.Location = New System.Drawing.Point(10, 85)
        Me.lblINDIRIZZO.Name = "lblINDIRIZZO"
        Me.lblINDIRIZZO.Size = New System.Drawing.Size(56, 16)
        Me.lblINDIRIZZO.TabIndex = 48
        Me.lblINDIRIZZO.Text = "Indirizzo"
        '
        'editINDIRIZZO
        '
        Me.editINDIRIZZO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editINDIRIZZO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editINDIRIZZO.Location = New System.Drawing.Point(140, 85)
        Me.editINDIRIZZO.Name = "editINDIRIZZO"
        Me.editINDIRIZZO.Size = New System.Drawing.Size(200, 22)
        Me.editINDIRIZZO.TabIndex = 2
        '
        'lblCITTA
        '
        Me.lblCITTA.AutoSize = True
        Me.lblCITTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCITTA.ForeColor = System.Drawing.Color.White
        Me.lblCITTA.Location = New System.Drawing.Point(350, 85)
        Me.lblCITTA.Name = "lblCITTA"
        Me.lblCITTA.Size = New System.Drawing.Size(34, 16)
        Me.lblCITTA.TabIndex = 46
        Me.lblCITTA.Text = "Città"
        '
        'editCITTA
        '
        Me.editCITTA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCITTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCITTA.Location = New System.Drawing.Point(398, 85)
        Me.editCITTA.MaxLength = 25
        Me.editCITTA.Name = "editCITTA"
        Me.editCITTA.Size = New System.Drawing.Size(200, 22)
        Me.editCITTA.TabIndex = 3
        '
        'lblPR
        '
        Me.lblPR.AutoSize = True
        Me.lblPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPR.ForeColor = System.Drawing.Color.White
        Me.lblPR.Location = New System.Drawing.Point(694, 85)
        Me.lblPR.Name = "lblPR"
        Me.lblPR.Size = New System.Drawing.Size(24, 16)
        Me.lblPR.TabIndex = 44
        Me.lblPR.Text = "Pr."
        '
        'editPR
        '
        Me.editPR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPR.Location = New System.Drawing.Point(726, 85)
        Me.editPR.MaxLength = 2
        Me.editPR.Name = "editPR"
        Me.editPR.Size = New System.Drawing.Size(40, 22)
        Me.editPR.TabIndex = 5
        '
        'lblNOME
        '
        Me.lblNOME.AutoSize = True
        Me.lblNOME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNOME.ForeColor = System.Drawing.Color.White
        Me.lblNOME.Location = New System.Drawing.Point(10, 55)
        Me.lblNOME.Name = "lblNOME"
        Me.lblNOME.Size = New System.Drawing.Size(118, 16)
        Me.lblNOME.TabIndex = 42
        Me.lblNOME.Text = "Cognome e Nome"
        '
        'editNOME
        '
        Me.editNOME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editNOME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editNOME.Location = New System.Drawing.Point(140, 55)
        Me.editNOME.Name = "editNOME"
        Me.editNOME.Size = New System.Drawing.Size(298, 22)
        Me.editNOME.TabIndex = 1
        '
        'lblCODICE
        '
        Me.lblCODICE.AutoSize = True
        Me.lblCODICE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCODICE.ForeColor = System.Drawing.Color.White
        Me.lblCODICE.Location = New System.Drawing.Point(10, 25)
        Me.lblCODICE.Name = "lblCODICE"
        Me.lblCODICE.Size = New System.Drawing.Size(109, 16)
        Me.lblCODICE.TabIndex = 40
        Me.lblCODICE.Text = "Cod. Dipendente"
        '
        'editCODICE
        '
        Me.editCODICE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODICE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODICE.Location = New System.Drawing.Point(140, 25)
        Me.editCODICE.Name = "editCODICE"
        Me.editCODICE.Size = New System.Drawing.Size(100, 22)
        Me.editCODICE.TabIndex = 0
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Costo...."
        Me.DataGridTextBoxColumn3.MappingName = "TA_COSTO"
        Me.DataGridTextBoxColumn3.Width = 75
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Data Fine"
        Me.DataGridTextBoxColumn2.MappingName = "TA_DATAFI"
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Data Inizio"
        Me.DataGridTextBoxColumn1.MappingName = "TA_DATAIN"
        Me.DataGridTextBoxColumn1.Width = 75
        '
        'TARIFFETableAdapter
        '
        Me.TARIFFETableAdapter.ClearBeforeFill = True
        '
        'CalendarColumn1
        '
        Me.CalendarColumn1.DataPropertyName = "TA_DATAIN"
        Me.CalendarColumn1.HeaderText = "TA_DATAIN"
        Me.CalendarColumn1.Name = "CalendarColumn1"
        Me.CalendarColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CalendarColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TA_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "TA_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TA_DIP"
        Me.DataGridViewTextBoxColumn2.HeaderText = "TA_DIP"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "TA_DATAFI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TA_DATAFI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TA_COSTO"
        Me.DataGridViewTextBoxColumn4.HeaderText = "TA_COSTO"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TA_COSTO"
        Me.DataGridViewTextBoxColumn5.HeaderText = "TA_COSTO"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_nuovo, Me.btn_salva, Me.btn_stampa, Me.btn_elimina, Me.btn_help, Me.ToolStripLabel1, Me.btn_lisdipe})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(793, 37)
        Me.ToolStrip1.TabIndex = 60
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_nuovo
        '
        Me.btn_nuovo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_nuovo.Image = CType(resources.GetObject("btn_nuovo.Image"), System.Drawing.Image)
        Me.btn_nuovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_nuovo.Name = "btn_nuovo"
        Me.btn_nuovo.Size = New System.Drawing.Size(34, 34)
        Me.btn_nuovo.Text = "Nuovo"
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
        Me.btn_stampa.Visible = False
        '
        'btn_elimina
        '
        Me.btn_elimina.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_elimina.Image = CType(resources.GetObject("btn_elimina.Image"), System.Drawing.Image)
        Me.btn_elimina.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_elimina.Name = "btn_elimina"
        Me.btn_elimina.Size = New System.Drawing.Size(34, 34)
        Me.btn_elimina.Text = "Elimina"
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(210, 34)
        Me.ToolStripLabel1.Text = "Anagrafica dipendenti"
        '
        'btn_lisdipe
        '
        Me.btn_lisdipe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_lisdipe.Image = CType(resources.GetObject("btn_lisdipe.Image"), System.Drawing.Image)
        Me.btn_lisdipe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_lisdipe.Name = "btn_lisdipe"
        Me.btn_lisdipe.Size = New System.Drawing.Size(34, 34)
        Me.btn_lisdipe.Text = "Crea file Dipe.txt"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btn_load)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnLast)
        Me.Panel2.Controls.Add(Me.btnNavNext)
        Me.Panel2.Controls.Add(Me.lblNavLocation)
        Me.Panel2.Controls.Add(Me.btnNavPrev)
        Me.Panel2.Controls.Add(Me.btnCancelAll)
        Me.Panel2.Controls.Add(Me.btnNavFirst)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 534)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(793, 31)
        Me.Panel2.TabIndex = 62
        '
        'btn_load
        '
        Me.btn_load.Location = New System.Drawing.Point(5, 3)
        Me.btn_load.Name = "btn_load"
        Me.btn_load.Size = New System.Drawing.Size(96, 23)
        Me.btn_load.TabIndex = 55
        Me.btn_load.Text = "Visualizza"
        Me.btn_load.UseVisualStyleBackColor = True
        '
        'DIPENDENTIBindingSource
        '
        Me.DIPENDENTIBindingSource.DataMember = "DIPENDENTI"
        Me.DIPENDENTIBindingSource.DataSource = Me.DipeDS
        '
        'DipeDS
        '
        Me.DipeDS.DataSetName = "DipeDS"
        Me.DipeDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DIPENDENTITableAdapter
        '
        Me.DIPENDENTITableAdapter.ClearBeforeFill = True
        '
        'dipendenti
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(793, 589)
        Me.Controls.Add(Me.grd_tar)
        Me.Controls.Add(Me.btn_stpass)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.stb00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dipendenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anagrafica Dipendenti"
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_tar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TARIFFEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TariffeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DIPENDENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DipeDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
