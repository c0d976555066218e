<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rileva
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
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rileva))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.editCODE = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_azi = New System.Windows.Forms.TextBox()
        Me.lbl_nome = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dt1 = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.btn_importa = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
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
        Me.edit_ORA = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.editLOID = New System.Windows.Forms.TextBox()
        Me.editCOMMESSA = New System.Windows.Forms.TextBox()
        Me.btn_registra = New System.Windows.Forms.Button()
        Me.btn_help = New System.Windows.Forms.ToolStripButton()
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_help, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(715, 37)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Yellow
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(206, 34)
        Me.ToolStripLabel1.Text = "Rilevamento presenze"
        '
        'editCODE
        '
        Me.editCODE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODE.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODE.Location = New System.Drawing.Point(116, 200)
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
        Me.Label1.Location = New System.Drawing.Point(4, 250)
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
        Me.Label2.Location = New System.Drawing.Point(6, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dipendente"
        '
        'lbl_azi
        '
        Me.lbl_azi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_azi.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_azi.Location = New System.Drawing.Point(116, 250)
        Me.lbl_azi.Name = "lbl_azi"
        Me.lbl_azi.Size = New System.Drawing.Size(73, 29)
        Me.lbl_azi.TabIndex = 8
        '
        'lbl_nome
        '
        Me.lbl_nome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_nome.Location = New System.Drawing.Point(229, 200)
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
        Me.Label4.Size = New System.Drawing.Size(41, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Ora"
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
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(465, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 60)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "7"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(525, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 60)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "8"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(585, 50)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 60)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "9"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(465, 110)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 60)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(525, 110)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(60, 60)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(585, 110)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(60, 60)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(465, 170)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 60)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "1"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.Enabled = False
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(525, 170)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(60, 60)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "2"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(585, 170)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(60, 60)
        Me.Button9.TabIndex = 23
        Me.Button9.Text = "3"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(645, 50)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(60, 120)
        Me.Button10.TabIndex = 24
        Me.Button10.Text = "OK"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Enabled = False
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(645, 170)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(60, 60)
        Me.Button11.TabIndex = 25
        Me.Button11.Text = "C"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Enabled = False
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(585, 230)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(60, 60)
        Me.Button12.TabIndex = 28
        Me.Button12.Text = "*"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Enabled = False
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(525, 230)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(60, 60)
        Me.Button13.TabIndex = 27
        Me.Button13.Text = "0"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Enabled = False
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(465, 230)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(60, 60)
        Me.Button14.TabIndex = 26
        Me.Button14.Text = "#"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'btn_importa
        '
        Me.btn_importa.BackColor = System.Drawing.Color.White
        Me.btn_importa.Enabled = False
        Me.btn_importa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_importa.Location = New System.Drawing.Point(465, 290)
        Me.btn_importa.Name = "btn_importa"
        Me.btn_importa.Size = New System.Drawing.Size(120, 60)
        Me.btn_importa.TabIndex = 29
        Me.btn_importa.Text = "Carica dipendenti"
        Me.btn_importa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_importa.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Enabled = False
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(645, 229)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(60, 60)
        Me.Button16.TabIndex = 30
        Me.Button16.UseVisualStyleBackColor = False
        '
        'btn_esporta
        '
        Me.btn_esporta.BackColor = System.Drawing.Color.White
        Me.btn_esporta.Enabled = False
        Me.btn_esporta.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_esporta.Location = New System.Drawing.Point(585, 289)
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
        Me.stb00.Location = New System.Drawing.Point(0, 411)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(715, 24)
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
        'edit_ORA
        '
        Me.edit_ORA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_ORA.Location = New System.Drawing.Point(116, 150)
        Me.edit_ORA.Mask = "00:00"
        Me.edit_ORA.Name = "edit_ORA"
        Me.edit_ORA.Size = New System.Drawing.Size(73, 29)
        Me.edit_ORA.TabIndex = 63
        Me.edit_ORA.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Cantiere"
        '
        'editLOID
        '
        Me.editLOID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editLOID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editLOID.Location = New System.Drawing.Point(116, 300)
        Me.editLOID.Name = "editLOID"
        Me.editLOID.Size = New System.Drawing.Size(48, 29)
        Me.editLOID.TabIndex = 66
        '
        'editCOMMESSA
        '
        Me.editCOMMESSA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCOMMESSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCOMMESSA.Location = New System.Drawing.Point(170, 300)
        Me.editCOMMESSA.Name = "editCOMMESSA"
        Me.editCOMMESSA.Size = New System.Drawing.Size(280, 29)
        Me.editCOMMESSA.TabIndex = 67
        '
        'btn_registra
        '
        Me.btn_registra.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_registra.Location = New System.Drawing.Point(330, 335)
        Me.btn_registra.Name = "btn_registra"
        Me.btn_registra.Size = New System.Drawing.Size(120, 60)
        Me.btn_registra.TabIndex = 68
        Me.btn_registra.Text = "Registra"
        Me.btn_registra.UseVisualStyleBackColor = True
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
        'rileva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(715, 435)
        Me.Controls.Add(Me.btn_registra)
        Me.Controls.Add(Me.editCOMMESSA)
        Me.Controls.Add(Me.editLOID)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edit_ORA)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.btn_esporta)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.btn_importa)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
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
        Me.Name = "rileva"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rilevamento presenze"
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents btn_importa As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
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
    Friend WithEvents edit_ORA As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents editLOID As System.Windows.Forms.TextBox
    Friend WithEvents editCOMMESSA As System.Windows.Forms.TextBox
    Friend WithEvents btn_registra As System.Windows.Forms.Button
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
End Class
