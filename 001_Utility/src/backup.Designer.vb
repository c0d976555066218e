<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class backup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(backup))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btn_backup = New System.Windows.Forms.Button
        Me.lbl_data = New System.Windows.Forms.Label
        Me.lbl_codazi = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btn_ripristina = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btn_compatta = New System.Windows.Forms.Button
        Me.win_save = New System.Windows.Forms.SaveFileDialog
        Me.win_dir = New System.Windows.Forms.FolderBrowserDialog
        Me.win_open = New System.Windows.Forms.OpenFileDialog
        Me.btn_help = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(29, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data backup"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(29, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Cod. azienda"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btn_help)
        Me.GroupBox1.Controls.Add(Me.btn_backup)
        Me.GroupBox1.Controls.Add(Me.lbl_data)
        Me.GroupBox1.Controls.Add(Me.lbl_codazi)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 132)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Backup"
        '
        'btn_backup
        '
        Me.btn_backup.BackColor = System.Drawing.SystemColors.Control
        Me.btn_backup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_backup.ForeColor = System.Drawing.Color.Black
        Me.btn_backup.Location = New System.Drawing.Point(325, 71)
        Me.btn_backup.Name = "btn_backup"
        Me.btn_backup.Size = New System.Drawing.Size(112, 38)
        Me.btn_backup.TabIndex = 4
        Me.btn_backup.Text = "Backup"
        Me.btn_backup.UseVisualStyleBackColor = False
        '
        'lbl_data
        '
        Me.lbl_data.BackColor = System.Drawing.Color.White
        Me.lbl_data.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_data.ForeColor = System.Drawing.Color.Black
        Me.lbl_data.Location = New System.Drawing.Point(154, 71)
        Me.lbl_data.Name = "lbl_data"
        Me.lbl_data.Size = New System.Drawing.Size(100, 23)
        Me.lbl_data.TabIndex = 3
        Me.lbl_data.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_codazi
        '
        Me.lbl_codazi.BackColor = System.Drawing.Color.White
        Me.lbl_codazi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_codazi.ForeColor = System.Drawing.Color.Black
        Me.lbl_codazi.Location = New System.Drawing.Point(154, 35)
        Me.lbl_codazi.Name = "lbl_codazi"
        Me.lbl_codazi.Size = New System.Drawing.Size(100, 23)
        Me.lbl_codazi.TabIndex = 2
        Me.lbl_codazi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.btn_ripristina)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(0, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(456, 70)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ripristino"
        '
        'btn_ripristina
        '
        Me.btn_ripristina.BackColor = System.Drawing.SystemColors.Control
        Me.btn_ripristina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ripristina.ForeColor = System.Drawing.Color.Black
        Me.btn_ripristina.Location = New System.Drawing.Point(325, 20)
        Me.btn_ripristina.Name = "btn_ripristina"
        Me.btn_ripristina.Size = New System.Drawing.Size(112, 38)
        Me.btn_ripristina.TabIndex = 3
        Me.btn_ripristina.Text = "Ripristina"
        Me.btn_ripristina.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.btn_compatta)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(0, 202)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(456, 103)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Compatta"
        '
        'btn_compatta
        '
        Me.btn_compatta.BackColor = System.Drawing.SystemColors.Control
        Me.btn_compatta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_compatta.ForeColor = System.Drawing.Color.Black
        Me.btn_compatta.Location = New System.Drawing.Point(325, 20)
        Me.btn_compatta.Name = "btn_compatta"
        Me.btn_compatta.Size = New System.Drawing.Size(112, 60)
        Me.btn_compatta.TabIndex = 0
        Me.btn_compatta.Text = "Compatta database"
        Me.btn_compatta.UseVisualStyleBackColor = False
        '
        'win_open
        '
        Me.win_open.FileName = "OpenFileDialog1"
        '
        'btn_help
        '
        Me.btn_help.BackgroundImage = CType(resources.GetObject("btn_help.BackgroundImage"), System.Drawing.Image)
        Me.btn_help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_help.Location = New System.Drawing.Point(387, 12)
        Me.btn_help.Name = "btn_help"
        Me.btn_help.Size = New System.Drawing.Size(50, 50)
        Me.btn_help.TabIndex = 5
        Me.btn_help.UseVisualStyleBackColor = True
        '
        'backup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(456, 305)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "backup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_codazi As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_ripristina As System.Windows.Forms.Button
    Friend WithEvents btn_backup As System.Windows.Forms.Button
    Friend WithEvents lbl_data As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_compatta As System.Windows.Forms.Button
    Friend WithEvents win_save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents win_dir As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents win_open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btn_help As System.Windows.Forms.Button
End Class
