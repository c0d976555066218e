<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rinnovo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_chiudi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(330, 50)
        Me.Label1.Text = "Licenza scaduta o aggiornamento non coperto dalla licenza." & vbCrLf & "Rinnovare la licenza per continuare ad utilizzare il programma."
        '
        'btn_chiudi
        '
        Me.btn_chiudi.Location = New System.Drawing.Point(267, 70)
        Me.btn_chiudi.Size = New System.Drawing.Size(75, 25)
        Me.btn_chiudi.Text = "Chiudi"
        '
        'rinnovo
        '
        Me.ClientSize = New System.Drawing.Size(354, 105)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_chiudi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rinnovo licenza"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_chiudi As System.Windows.Forms.Button
End Class
