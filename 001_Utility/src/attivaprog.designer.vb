<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class attivaprog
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
        Me.lbl_codice = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ch_att = New System.Windows.Forms.TextBox
        Me.lbl_codice2 = New System.Windows.Forms.Label
        Me.btn_ativa = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl_codice
        '
        Me.lbl_codice.BackColor = System.Drawing.Color.White
        Me.lbl_codice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_codice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_codice.Location = New System.Drawing.Point(21, 56)
        Me.lbl_codice.Name = "lbl_codice"
        Me.lbl_codice.Size = New System.Drawing.Size(130, 23)
        Me.lbl_codice.TabIndex = 0
        Me.lbl_codice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Id programma"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(20, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Chiave di attivazione"
        '
        'ch_att
        '
        Me.ch_att.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ch_att.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch_att.Location = New System.Drawing.Point(21, 151)
        Me.ch_att.Name = "ch_att"
        Me.ch_att.Size = New System.Drawing.Size(200, 22)
        Me.ch_att.TabIndex = 3
        '
        'lbl_codice2
        '
        Me.lbl_codice2.BackColor = System.Drawing.Color.White
        Me.lbl_codice2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_codice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_codice2.Location = New System.Drawing.Point(168, 56)
        Me.lbl_codice2.Name = "lbl_codice2"
        Me.lbl_codice2.Size = New System.Drawing.Size(88, 23)
        Me.lbl_codice2.TabIndex = 4
        Me.lbl_codice2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_ativa
        '
        Me.btn_ativa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ativa.Location = New System.Drawing.Point(266, 151)
        Me.btn_ativa.Name = "btn_ativa"
        Me.btn_ativa.Size = New System.Drawing.Size(75, 23)
        Me.btn_ativa.TabIndex = 5
        Me.btn_ativa.Text = "Attiva"
        Me.btn_ativa.UseVisualStyleBackColor = True
        '
        'attivaprog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Brown
        Me.ClientSize = New System.Drawing.Size(386, 211)
        Me.Controls.Add(Me.btn_ativa)
        Me.Controls.Add(Me.lbl_codice2)
        Me.Controls.Add(Me.ch_att)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_codice)
        Me.Name = "attivaprog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Attivazione programma"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_codice As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ch_att As System.Windows.Forms.TextBox
    Friend WithEvents lbl_codice2 As System.Windows.Forms.Label
    Friend WithEvents btn_ativa As System.Windows.Forms.Button
End Class
