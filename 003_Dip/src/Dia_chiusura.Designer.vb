<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_chiusura
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_esci = New System.Windows.Forms.Button()
        Me.btn_backup = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(300, 30)
        Me.Label1.Text = "Uscire dal programma?"
        '
        'btn_esci
        '
        Me.btn_esci.Name = "btn_esci"
        Me.btn_esci.Location = New System.Drawing.Point(12, 50)
        Me.btn_esci.Size = New System.Drawing.Size(95, 28)
        Me.btn_esci.Text = "Esci"
        '
        'btn_backup
        '
        Me.btn_backup.Name = "btn_backup"
        Me.btn_backup.Location = New System.Drawing.Point(115, 50)
        Me.btn_backup.Size = New System.Drawing.Size(95, 28)
        Me.btn_backup.Text = "Backup"
        '
        'btn_annulla
        '
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Location = New System.Drawing.Point(218, 50)
        Me.btn_annulla.Size = New System.Drawing.Size(95, 28)
        Me.btn_annulla.Text = "Annulla"
        '
        'Dia_chiusura
        '
        Me.CancelButton = Me.btn_annulla
        Me.ClientSize = New System.Drawing.Size(326, 92)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_esci)
        Me.Controls.Add(Me.btn_backup)
        Me.Controls.Add(Me.btn_annulla)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chiusura"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_esci As System.Windows.Forms.Button
    Friend WithEvents btn_backup As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
End Class
