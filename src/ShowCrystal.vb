' Hosts a report viewer on a form. On load it turns on the viewer's toolbar, status bar, zoom and
' page-jump buttons, close button, tooltips and drill-down, hides the tool panel, then sets
' rptListAcct1 as the report source. It also turns Enter into Tab in text, masked and combo boxes
' so data entry moves from field to field, and it resets the cursor to the default when the form
' is disposed.
Imports CrystalDecisions

Public Class ShowCrystal
    Dim misErrors As VariantType
    Dim mQuery As String
    Dim mErrMessage As String


    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case CType(msg.WParam.ToInt32(), System.Windows.Forms.Keys)
            Case Keys.Enter
                ' This matches the exact type name, so a control derived from TextBox under
                ' another name falls through to the default handling.
                Select Case ActiveControl.GetType().Name.Trim.ToUpper
                    Case "MaskedTextBox".ToUpper
                        SendKeys.Send("{tab}")
                        Return True
                    Case "TextBox".ToUpper
                        SendKeys.Send("{tab}")
                        Return True
                    Case "ComboBox".ToUpper
                        SendKeys.Send("{tab}")
                        Return True
                End Select
        End Select
        ' Any other key, or Enter in any other control, gets the base class's handling.
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function    'ProcessCmdKey

    Private Sub ShowCrystal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CrystalReportViewer1.ShowGotoPageButton = True
        CrystalReportViewer1.DisplayToolbar = True
        CrystalReportViewer1.EnableToolTips = True
        CrystalReportViewer1.DisplayStatusBar = True
        CrystalReportViewer1.ShowZoomButton = True
        CrystalReportViewer1.EnableDrillDown = True
        CrystalReportViewer1.ShowCloseButton = True
        CrystalReportViewer1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None

        CallReport()

    End Sub

    Private Sub CallReport()
        CrystalReportViewer1.ReportSource = rptListAcct1
    End Sub

    Private Sub ShowCrystal_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Cursor = Cursors.Default
    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ShowCrystal_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub
End Class
