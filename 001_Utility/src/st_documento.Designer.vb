<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class st_documento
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
    Me.Report = New CrystalDecisions.Windows.Forms.CrystalReportViewer
    Me.SuspendLayout()
    '
    'Report
    '
    Me.Report.ActiveViewIndex = 0
    Me.Report.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Report.Cursor = System.Windows.Forms.Cursors.Default
    Me.Report.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Report.Location = New System.Drawing.Point(0, 0)
    Me.Report.Name = "Report"
    Me.Report.ReportSource = "C:\brinebex.net\REPORT\empty.rpt"
    Me.Report.ShowGroupTreeButton = False
    Me.Report.ShowParameterPanelButton = False
    Me.Report.Size = New System.Drawing.Size(724, 465)
    Me.Report.TabIndex = 0
    Me.Report.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
    '
    'st_docuemto
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(724, 465)
    Me.Controls.Add(Me.Report)
    Me.Name = "st_documento"
    Me.Text = "st_docuemto"
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Report As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
