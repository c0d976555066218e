<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_versione = New System.Windows.Forms.Label()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(260, 20)
        Me.Label1.Text = "Ge.A.Net - Gestione dipendenti"
        '
        'lbl_versione
        '
        Me.lbl_versione.Location = New System.Drawing.Point(12, 38)
        Me.lbl_versione.Size = New System.Drawing.Size(260, 20)
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(197, 66)
        Me.btn_ok.Size = New System.Drawing.Size(75, 25)
        Me.btn_ok.Text = "OK"
        '
        'info
        '
        Me.ClientSize = New System.Drawing.Size(284, 101)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_versione)
        Me.Controls.Add(Me.btn_ok)
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_versione As System.Windows.Forms.Label
    Friend WithEvents btn_ok As System.Windows.Forms.Button
End Class
