<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class regpre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(regpre))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btn_salva = New System.Windows.Forms.ToolStripButton()
        Me.editCODE = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_azi = New System.Windows.Forms.TextBox()
        Me.lbl_nome = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.btn_importa = New System.Windows.Forms.Button()
        Me.btn_esporta = New System.Windows.Forms.Button()
        Me.Apri = New System.Windows.Forms.OpenFileDialog()
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel()
        Me.fl_ORD = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.fl_SCI = New System.Windows.Forms.RadioButton()
        Me.fl_CAS = New System.Windows.Forms.RadioButton()
        Me.fl_MAL = New System.Windows.Forms.RadioButton()
        Me.fl_PER = New System.Windows.Forms.RadioButton()
        Me.fl_FER = New System.Windows.Forms.RadioButton()
        Me.edit_ORAIN = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.editLOID = New System.Windows.Forms.TextBox()
        Me.editCOMMESSA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.edit_ORAOUT = New System.Windows.Forms.MaskedTextBox()
        Me.dt2 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1, Me.btn_salva})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(604, 37)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(91, 34)
        Me.ToolStripLabel1.Text = "Presenze"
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
        'editCODE
        '
        Me.editCODE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODE.Location = New System.Drawing.Point(116, 239)
        Me.editCODE.Name = "editCODE"
        Me.editCODE.Size = New System.Drawing.Size(107, 29)
        Me.editCODE.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 321)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Azienda"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 239)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dipendente"
        '
        'lbl_azi
        '
        Me.lbl_azi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_azi.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_azi.Location = New System.Drawing.Point(116, 321)
        Me.lbl_azi.Name = "lbl_azi"
        Me.lbl_azi.Size = New System.Drawing.Size(73, 29)
        Me.lbl_azi.TabIndex = 8
        '
        'lbl_nome
        '
        Me.lbl_nome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome.Location = New System.Drawing.Point(229, 239)
        Me.lbl_nome.Name = "lbl_nome"
        Me.lbl_nome.Size = New System.Drawing.Size(221, 29)
        Me.lbl_nome.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Ora In"
        '
        'dt1
        '
        Me.dt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt1.Location = New System.Drawing.Point(322, 150)
        Me.dt1.Name = "dt1"
        Me.dt1.Size = New System.Drawing.Size(128, 29)
        Me.dt1.TabIndex = 12
        '
        'btn_importa
        '
        Me.btn_importa.BackColor = System.Drawing.Color.White
        Me.btn_importa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_importa.Location = New System.Drawing.Point(469, 45)
        Me.btn_importa.Name = "btn_importa"
        Me.btn_importa.Size = New System.Drawing.Size(120, 60)
        Me.btn_importa.TabIndex = 29
        Me.btn_importa.Text = "Carica dipendenti"
        Me.btn_importa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_importa.UseVisualStyleBackColor = False
        '
        'btn_esporta
        '
        Me.btn_esporta.BackColor = System.Drawing.Color.White
        Me.btn_esporta.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_esporta.Location = New System.Drawing.Point(469, 114)
        Me.btn_esporta.Name = "btn_esporta"
        Me.btn_esporta.Size = New System.Drawing.Size(120, 60)
        Me.btn_esporta.TabIndex = 31
        Me.btn_esporta.Text = "Esporta dati"
        Me.btn_esporta.UseVisualStyleBackColor = False
        '
        'Apri
        '
        Me.Apri.FileName = "OpenFileDialog1"
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 388)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(604, 24)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 60
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel1.MinWidth = 5
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 5
        '
        'stb01
        '
        Me.stb01.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Text = "F3 - Ricerca"
        Me.stb01.Width = 150
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.StatusBarPanel2.MinWidth = 1
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 5
        '
        'fl_ORD
        '
        Me.fl_ORD.AutoSize = True
        Me.fl_ORD.Checked = True
        Me.fl_ORD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_ORD.Location = New System.Drawing.Point(10, 20)
        Me.fl_ORD.Name = "fl_ORD"
        Me.fl_ORD.Size = New System.Drawing.Size(106, 28)
        Me.fl_ORD.TabIndex = 61
        Me.fl_ORD.TabStop = True
        Me.fl_ORD.Text = "Ordinarie"
        Me.fl_ORD.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.fl_SCI)
        Me.GroupBox1.Controls.Add(Me.fl_CAS)
        Me.GroupBox1.Controls.Add(Me.fl_MAL)
        Me.GroupBox1.Controls.Add(Me.fl_PER)
        Me.GroupBox1.Controls.Add(Me.fl_FER)
        Me.GroupBox1.Controls.Add(Me.fl_ORD)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(6, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(444, 93)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipologia ore"
        '
        'fl_SCI
        '
        Me.fl_SCI.AutoSize = True
        Me.fl_SCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_SCI.Location = New System.Drawing.Point(190, 50)
        Me.fl_SCI.Name = "fl_SCI"
        Me.fl_SCI.Size = New System.Drawing.Size(104, 28)
        Me.fl_SCI.TabIndex = 66
        Me.fl_SCI.Text = "Sciopero"
        Me.fl_SCI.UseVisualStyleBackColor = True
        '
        'fl_CAS
        '
        Me.fl_CAS.AutoSize = True
        Me.fl_CAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_CAS.Location = New System.Drawing.Point(10, 50)
        Me.fl_CAS.Name = "fl_CAS"
        Me.fl_CAS.Size = New System.Drawing.Size(130, 28)
        Me.fl_CAS.TabIndex = 65
        Me.fl_CAS.Text = "Cassa Integ."
        Me.fl_CAS.UseVisualStyleBackColor = True
        '
        'fl_MAL
        '
        Me.fl_MAL.AutoSize = True
        Me.fl_MAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_MAL.Location = New System.Drawing.Point(330, 50)
        Me.fl_MAL.Name = "fl_MAL"
        Me.fl_MAL.Size = New System.Drawing.Size(91, 28)
        Me.fl_MAL.TabIndex = 64
        Me.fl_MAL.Text = "Malattie"
        Me.fl_MAL.UseVisualStyleBackColor = True
        '
        'fl_PER
        '
        Me.fl_PER.AutoSize = True
        Me.fl_PER.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_PER.Location = New System.Drawing.Point(330, 20)
        Me.fl_PER.Name = "fl_PER"
        Me.fl_PER.Size = New System.Drawing.Size(106, 28)
        Me.fl_PER.TabIndex = 63
        Me.fl_PER.Text = "Permessi"
        Me.fl_PER.UseVisualStyleBackColor = True
        '
        'fl_FER
        '
        Me.fl_FER.AutoSize = True
        Me.fl_FER.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_FER.Location = New System.Drawing.Point(190, 20)
        Me.fl_FER.Name = "fl_FER"
        Me.fl_FER.Size = New System.Drawing.Size(72, 28)
        Me.fl_FER.TabIndex = 62
        Me.fl_FER.Text = "Ferie"
        Me.fl_FER.UseVisualStyleBackColor = True
        '
        'edit_ORAIN
        '
        Me.edit_ORAIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_ORAIN.Location = New System.Drawing.Point(116, 150)
        Me.edit_ORAIN.Mask = "00:00"
        Me.edit_ORAIN.Name = "edit_ORAIN"
        Me.edit_ORAIN.Size = New System.Drawing.Size(73, 29)
        Me.edit_ORAIN.TabIndex = 63
        Me.edit_ORAIN.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 281)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Cantiere"
        '
        'editLOID
        '
        Me.editLOID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editLOID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLOID.Location = New System.Drawing.Point(116, 281)
        Me.editLOID.Name = "editLOID"
        Me.editLOID.Size = New System.Drawing.Size(48, 29)
        Me.editLOID.TabIndex = 66
        '
        'editCOMMESSA
        '
        Me.editCOMMESSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCOMMESSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCOMMESSA.Location = New System.Drawing.Point(170, 281)
        Me.editCOMMESSA.Name = "editCOMMESSA"
        Me.editCOMMESSA.Size = New System.Drawing.Size(280, 29)
        Me.editCOMMESSA.TabIndex = 67
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(239, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 24)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Data In"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(239, 201)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 24)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Data Out"
        '
        'edit_ORAOUT
        '
        Me.edit_ORAOUT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_ORAOUT.Location = New System.Drawing.Point(116, 196)
        Me.edit_ORAOUT.Mask = "00:00"
        Me.edit_ORAOUT.Name = "edit_ORAOUT"
        Me.edit_ORAOUT.Size = New System.Drawing.Size(73, 29)
        Me.edit_ORAOUT.TabIndex = 71
        Me.edit_ORAOUT.ValidatingType = GetType(Date)
        '
        'dt2
        '
        Me.dt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dt2.Location = New System.Drawing.Point(322, 196)
        Me.dt2.Name = "dt2"
        Me.dt2.Size = New System.Drawing.Size(128, 29)
        Me.dt2.TabIndex = 70
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(6, 196)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 24)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Ora Out"
        '
        'regpre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(604, 412)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edit_ORAOUT)
        Me.Controls.Add(Me.dt2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.editCOMMESSA)
        Me.Controls.Add(Me.editLOID)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edit_ORAIN)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.btn_esporta)
        Me.Controls.Add(Me.btn_importa)
        Me.Controls.Add(Me.dt1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_nome)
        Me.Controls.Add(Me.lbl_azi)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.editCODE)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "regpre"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Presenze"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents editCODE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_azi As System.Windows.Forms.TextBox
    Friend WithEvents lbl_nome As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dt1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_importa As System.Windows.Forms.Button
    Friend WithEvents btn_esporta As System.Windows.Forms.Button
    Friend WithEvents Apri As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents fl_ORD As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents fl_SCI As System.Windows.Forms.RadioButton
    Friend WithEvents fl_CAS As System.Windows.Forms.RadioButton
    Friend WithEvents fl_MAL As System.Windows.Forms.RadioButton
    Friend WithEvents fl_PER As System.Windows.Forms.RadioButton
    Friend WithEvents fl_FER As System.Windows.Forms.RadioButton
    Friend WithEvents edit_ORAIN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents editLOID As System.Windows.Forms.TextBox
    Friend WithEvents editCOMMESSA As System.Windows.Forms.TextBox
    Friend WithEvents btn_salva As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents edit_ORAOUT As System.Windows.Forms.MaskedTextBox
    Friend WithEvents dt2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
