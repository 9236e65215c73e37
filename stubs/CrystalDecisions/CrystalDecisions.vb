' Stand-in for the Crystal Reports runtime, a report renderer that is not to be had here.
' Only what MODRMARETUPDT calls: the viewer renders no report pages and paints the type name
' of its ReportSource, so that a person can see which report it holds.
Namespace CrystalReports.Engine
    Public Class ReportClass
    End Class
End Namespace

Namespace Windows.Forms
    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private mReportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
        Public Property ToolPanelView As ToolPanelViewType
        Public Property ShowGotoPageButton As Boolean
        Public Property DisplayToolbar As Boolean
        Public Property EnableToolTips As Boolean
        Public Property DisplayStatusBar As Boolean
        Public Property ShowZoomButton As Boolean
        Public Property EnableDrillDown As Boolean
        Public Property ShowCloseButton As Boolean

        Public Property ReportSource As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            If mReportSource IsNot Nothing Then
                e.Graphics.DrawString(mReportSource.GetType().Name, Me.Font, System.Drawing.Brushes.Black, 10, 10)
            End If
        End Sub
    End Class
End Namespace
