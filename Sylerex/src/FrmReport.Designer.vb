<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReport
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Viewer = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.SuspendLayout()
        '
        'Viewer
        '
        Me.Viewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Viewer.Name = "Viewer"
        Me.Viewer.TabIndex = 0
        '
        'FrmReport
        '
        Me.ClientSize = New System.Drawing.Size(654, 387)
        Me.Controls.Add(Me.Viewer)
        Me.Name = "FrmReport"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Viewer As DataDynamics.ActiveReports.Viewer.Viewer
End Class
