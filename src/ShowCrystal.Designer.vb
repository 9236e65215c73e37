<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowCrystal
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
        Me.rptListAcct1 = New MODRMARETUPDT.OEPrntSRT
        Me.ReportFileName = New System.Windows.Forms.TextBox
        Me.Cntr = New System.Windows.Forms.Panel
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.Cntr.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportFileName
        '
        Me.ReportFileName.Location = New System.Drawing.Point(2, 3)
        Me.ReportFileName.Name = "ReportFileName"
        Me.ReportFileName.Size = New System.Drawing.Size(539, 20)
        Me.ReportFileName.TabIndex = 1
        Me.ReportFileName.Visible = False
        '
        'Cntr
        '
        Me.Cntr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Cntr.BackColor = System.Drawing.Color.Silver
        Me.Cntr.Controls.Add(Me.CrystalReportViewer1)
        Me.Cntr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cntr.Location = New System.Drawing.Point(0, 0)
        Me.Cntr.Name = "Cntr"
        Me.Cntr.Size = New System.Drawing.Size(978, 529)
        Me.Cntr.TabIndex = 7
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.AutoSize = True
        Me.CrystalReportViewer1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(978, 529)
        Me.CrystalReportViewer1.TabIndex = 1
        Me.CrystalReportViewer1.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'ShowCrystal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 529)
        Me.Controls.Add(Me.Cntr)
        Me.Controls.Add(Me.ReportFileName)
        Me.Name = "ShowCrystal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Preview"
        Me.Cntr.ResumeLayout(False)
        Me.Cntr.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rptListAcct1 As MODRMARETUPDT.OEPrntSRT
    Friend WithEvents ReportFileName As System.Windows.Forms.TextBox
    Friend WithEvents Cntr As System.Windows.Forms.Panel
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
