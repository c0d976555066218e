' Stand-in for the Crystal Reports viewer (CrystalDecisions.Windows.Forms), a report renderer
' that is not rebuilt here: it only shows which report file was asked for.
Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
        GroupTree
        ParameterPanel
    End Enum

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly testo As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Private _reportSource As Object

        Public Sub New()
            Controls.Add(testo)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowParameterPanelButton As Boolean
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                testo.Text = "Report: " & CStr(value)
            End Set
        End Property

        Public Sub RefreshReport()
            testo.Text = "Report: " & CStr(_reportSource)
        End Sub
    End Class

End Namespace
