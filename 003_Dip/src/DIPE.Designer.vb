Partial Class DIPE
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not m_IsFormDisposing Then
                MDIForm_Terminate_Renamed()
                m_IsFormDisposing = True
            End If
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Protected WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents stat As System.Windows.Forms.ToolStripButton
    Friend WithEvents marmo As System.Windows.Forms.ToolStripButton
    Friend WithEvents rif As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabe As System.Windows.Forms.ToolStripButton
    Friend WithEvents ord As System.Windows.Forms.ToolStripButton
    Friend WithEvents vend As System.Windows.Forms.ToolStripButton
    Friend WithEvents mag As System.Windows.Forms.ToolStripButton
    Friend WithEvents conta As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents barramenu As System.Windows.Forms.SplitContainer
    Friend WithEvents azi As System.Windows.Forms.ToolStripButton
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DIPE))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.azi = New System.Windows.Forms.ToolStripButton()
        Me.stat = New System.Windows.Forms.ToolStripButton()
        Me.marmo = New System.Windows.Forms.ToolStripButton()
        Me.rif = New System.Windows.Forms.ToolStripButton()
        Me.tabe = New System.Windows.Forms.ToolStripButton()
        Me.ord = New System.Windows.Forms.ToolStripButton()
        Me.vend = New System.Windows.Forms.ToolStripButton()
        Me.mag = New System.Windows.Forms.ToolStripButton()
        Me.conta = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.barramenu = New System.Windows.Forms.SplitContainer()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.barramenu.Panel1.SuspendLayout()
        Me.barramenu.Panel2.SuspendLayout()
        Me.barramenu.SuspendLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        Me.ImageList1.Images.SetKeyName(4, "100x100.gif")
        Me.ImageList1.Images.SetKeyName(5, "logo4.gif")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Public.png")
        Me.ImageList2.Images.SetKeyName(1, "BUSI0199.gif")
        Me.ImageList2.Images.SetKeyName(2, "BUSI0110.gif")
        Me.ImageList2.Images.SetKeyName(3, "BUSI0571.gif")
        Me.ImageList2.Images.SetKeyName(4, "BUSI0661.gif")
        Me.ImageList2.Images.SetKeyName(5, "ENVI0011.gif")
        Me.ImageList2.Images.SetKeyName(6, "INDU0116.gif")
        Me.ImageList2.Images.SetKeyName(7, "INDU0520.gif")
        Me.ImageList2.Images.SetKeyName(8, "INDU0596.jpg")
        Me.ImageList2.Images.SetKeyName(9, "PEOP0020.gif")
        Me.ImageList2.Images.SetKeyName(10, "BUSI0080.gif")
        Me.ImageList2.Images.SetKeyName(11, "BUSI0146.gif")
        Me.ImageList2.Images.SetKeyName(12, "BUSI0167.gif")
        Me.ImageList2.Images.SetKeyName(13, "BUSI0169.gif")
        Me.ImageList2.Images.SetKeyName(14, "BUSI0173.gif")
        Me.ImageList2.Images.SetKeyName(15, "BUSI0179.gif")
        Me.ImageList2.Images.SetKeyName(16, "BUSI0162.gif")
        Me.ImageList2.Images.SetKeyName(17, "ARTS0141.gif")
        Me.ImageList2.Images.SetKeyName(18, "RegIVA.gif")
        Me.ImageList2.Images.SetKeyName(19, "BUSI0442.gif")
        Me.ImageList2.Images.SetKeyName(20, "IVA.jpg")
        Me.ImageList2.Images.SetKeyName(21, "azienda.bmp")
        Me.ImageList2.Images.SetKeyName(22, "DDT.gif")
        Me.ImageList2.Images.SetKeyName(23, "aliquota.gif")
        Me.ImageList2.Images.SetKeyName(24, "prog_iva.jpg")
        Me.ImageList2.Images.SetKeyName(25, "pn.gif")
        Me.ImageList2.Images.SetKeyName(26, "tiporif.gif")
        Me.ImageList2.Images.SetKeyName(27, "Vettori.gif")
        Me.ImageList2.Images.SetKeyName(28, "rifmov.gif")
        Me.ImageList2.Images.SetKeyName(29, "85.png")
        Me.ImageList2.Images.SetKeyName(30, "Hard Drive.png")
        Me.ImageList2.Images.SetKeyName(31, "37.png")
        Me.ImageList2.Images.SetKeyName(32, "email19.png")
        Me.ImageList2.Images.SetKeyName(33, "User.png")
        Me.ImageList2.Images.SetKeyName(34, "file di log.png")
        Me.ImageList2.Images.SetKeyName(35, "box1.png")
        Me.ImageList2.Images.SetKeyName(36, "gruppi.png")
        Me.ImageList2.Images.SetKeyName(37, "45.png")
        Me.ImageList2.Images.SetKeyName(38, "tipocli.png")
        Me.ImageList2.Images.SetKeyName(39, "Camion.png")
        Me.ImageList2.Images.SetKeyName(40, "banknote.png")
        Me.ImageList2.Images.SetKeyName(41, "Vendor.png")
        Me.ImageList2.Images.SetKeyName(42, "dipe.png")
        Me.ImageList2.Images.SetKeyName(43, "rilpre.png")
        Me.ImageList2.Images.SetKeyName(44, "tabore.png")
        Me.ImageList2.Images.SetKeyName(45, "planning.PNG")
        Me.ImageList2.Images.SetKeyName(46, "progressivi.png")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "logo4.gif")
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.LargeImageList = Me.ImageList2
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(150, 529)
        Me.ListView1.TabIndex = 44
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'azi
        '
        Me.azi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.azi.Image = CType(resources.GetObject("azi.Image"), System.Drawing.Image)
        Me.azi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.azi.Name = "azi"
        Me.azi.Size = New System.Drawing.Size(23, 22)
        Me.azi.Text = "Azienda"
        Me.azi.ToolTipText = "Azienda"
        '
        'stat
        '
        Me.stat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.stat.Image = CType(resources.GetObject("stat.Image"), System.Drawing.Image)
        Me.stat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.stat.Name = "stat"
        Me.stat.Size = New System.Drawing.Size(23, 22)
        Me.stat.Text = "Statistica"
        Me.stat.Visible = False
        '
        'marmo
        '
        Me.marmo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.marmo.Image = CType(resources.GetObject("marmo.Image"), System.Drawing.Image)
        Me.marmo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.marmo.Name = "marmo"
        Me.marmo.Size = New System.Drawing.Size(23, 22)
        Me.marmo.Text = "Marmo"
        Me.marmo.Visible = False
        '
        'rif
        '
        Me.rif.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.rif.Image = CType(resources.GetObject("rif.Image"), System.Drawing.Image)
        Me.rif.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.rif.Name = "rif"
        Me.rif.Size = New System.Drawing.Size(23, 22)
        Me.rif.Text = "Rifiuti"
        Me.rif.Visible = False
        '
        'tabe
        '
        Me.tabe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tabe.Image = CType(resources.GetObject("tabe.Image"), System.Drawing.Image)
        Me.tabe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tabe.Name = "tabe"
        Me.tabe.Size = New System.Drawing.Size(23, 22)
        Me.tabe.Text = "Tabelle"
        Me.tabe.Visible = False
        '
        'ord
        '
        Me.ord.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ord.Image = CType(resources.GetObject("ord.Image"), System.Drawing.Image)
        Me.ord.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ord.Name = "ord"
        Me.ord.Size = New System.Drawing.Size(23, 22)
        Me.ord.Text = "Ordini"
        Me.ord.Visible = False
        '
        'vend
        '
        Me.vend.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.vend.Image = My.Resources.Resources.vendite
        Me.vend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.vend.Name = "vend"
        Me.vend.Size = New System.Drawing.Size(23, 22)
        Me.vend.Text = "Vendite"
        '
        'mag
        '
        Me.mag.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mag.Image = CType(resources.GetObject("mag.Image"), System.Drawing.Image)
        Me.mag.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mag.Name = "mag"
        Me.mag.Size = New System.Drawing.Size(23, 22)
        Me.mag.Text = "Magazzino"
        '
        'conta
        '
        Me.conta.BackgroundImage = My.Resources.Resources.contab
        Me.conta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.conta.Image = My.Resources.Resources.contab
        Me.conta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.conta.Name = "conta"
        Me.conta.Size = New System.Drawing.Size(23, 22)
        Me.conta.Text = "Contabilità"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.ErrorImage = CType(resources.GetObject("PictureBox2.ErrorImage"), System.Drawing.Image)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SplitContainer1.Panel1Collapsed = True
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ListView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(150, 529)
        Me.SplitContainer1.SplitterDistance = 93
        Me.SplitContainer1.TabIndex = 0
        '
        'barramenu
        '
        Me.barramenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.barramenu.IsSplitterFixed = True
        Me.barramenu.Location = New System.Drawing.Point(0, 0)
        Me.barramenu.Name = "barramenu"
        Me.barramenu.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'barramenu.Panel1
        '
        Me.barramenu.Panel1.Controls.Add(Me.PictureBox2)
        '
        'barramenu.Panel2
        '
        Me.barramenu.Panel2.Controls.Add(Me.SplitContainer1)
        Me.barramenu.Panel2MinSize = 40
        Me.barramenu.Size = New System.Drawing.Size(150, 649)
        Me.barramenu.SplitterDistance = 115
        Me.barramenu.SplitterWidth = 5
        Me.barramenu.TabIndex = 42
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(150, 622)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.stb02})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(702, 27)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 117
        '
        'spazio01
        '
        Me.spazio01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.[Raised]
        Me.spazio01.MinWidth = 5
        Me.spazio01.Name = "spazio01"
        Me.spazio01.Width = 5
        '
        'stb01
        '
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Width = 150
        '
        'stb02
        '
        Me.stb02.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.stb02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb02.MinWidth = 100
        Me.stb02.Name = "stb02"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(94, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(95, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'DIPE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(852, 649)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.barramenu)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(76, 101)
        Me.Name = "DIPE"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge.A. - Gestione Azienda Integrata"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.barramenu.Panel1.ResumeLayout(False)
        Me.barramenu.Panel2.ResumeLayout(False)
        Me.barramenu.ResumeLayout(False)
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
