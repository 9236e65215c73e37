Imports System.Windows.Forms
Imports CrystalDecisions.Windows.Forms
Imports Xunit

''' <summary>
''' Checks the ShowCrystal form after Show: from the ReportFileName text box the Enter key is
''' consumed during message preprocessing, but not from the report viewer. After loading, the viewer
''' holds an OEPrntSRT report with its toolbar, buttons, status bar, drill-down and tool tips on and
''' no tool panel.
''' </summary>
Public Class ShowCrystalTests
    Private Shared Function Control(ByVal form As Form, ByVal name As String) As Control
        ' The True argument also searches nested containers, and indexing (0) throws when no
        ' control has that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub EnterMovesOnOnlyFromATextBox()
        Using form As New MODRMARETUPDT.ShowCrystal()
            form.Show()
            Dim box = Control(form, "ReportFileName")
            box.Visible = True
            form.ActiveControl = box
            ' &H100 is the Win32 WM_KEYDOWN message, with Enter as its key; True from
            ' PreProcessMessage means it was handled before reaching the control.
            Dim enter = Message.Create(box.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
            Assert.True(box.PreProcessMessage(enter))

            Dim viewer = Control(form, "CrystalReportViewer1")
            form.ActiveControl = viewer
            ' The same key message is retargeted to the viewer's handle.
            enter.HWnd = viewer.Handle
            Assert.False(viewer.PreProcessMessage(enter))
        End Using
    End Sub

    <Fact>
    Public Sub LoadHandsTheReportToTheViewer()
        Using form As New MODRMARETUPDT.ShowCrystal()
            form.Show()
            Dim viewer = CType(Control(form, "CrystalReportViewer1"), CrystalReportViewer)
            Assert.IsType(Of MODRMARETUPDT.OEPrntSRT)(viewer.ReportSource)
            Assert.True(viewer.DisplayToolbar AndAlso viewer.ShowGotoPageButton AndAlso viewer.ShowZoomButton _
                AndAlso viewer.DisplayStatusBar AndAlso viewer.ShowCloseButton AndAlso viewer.EnableDrillDown _
                AndAlso viewer.EnableToolTips)
            Assert.Equal(ToolPanelViewType.None, viewer.ToolPanelView)
        End Using
    End Sub
End Class
