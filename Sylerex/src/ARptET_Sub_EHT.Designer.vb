<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_EHT
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents ARptS_EHT_S1 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents ARptS_EHT_S2 As DataDynamics.ActiveReports.SubReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.ARptS_EHT_S1 = New DataDynamics.ActiveReports.SubReport
        Me.ARptS_EHT_S2 = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ARptS_EHT_S1, Me.ARptS_EHT_S2})
        Me.Detail.Height = 0.2519685!
        Me.Detail.Name = "Detail"
        Me.ARptS_EHT_S1.Height = 0.2519685!
        Me.ARptS_EHT_S1.Left = 0!
        Me.ARptS_EHT_S1.Name = "ARptS_EHT_S1"
        Me.ARptS_EHT_S1.ReportName = "ARptS_EHT_S1"
        Me.ARptS_EHT_S1.Top = 0!
        Me.ARptS_EHT_S1.Width = 10.90158!
        Me.ARptS_EHT_S2.Height = 0.2519685!
        Me.ARptS_EHT_S2.Left = 0!
        Me.ARptS_EHT_S2.Name = "ARptS_EHT_S2"
        Me.ARptS_EHT_S2.ReportName = "ARptS_EHT_S2"
        Me.ARptS_EHT_S2.Top = 0!
        Me.ARptS_EHT_S2.Width = 10.90158!
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        Me.MasterReport = False
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PrintWidth = 10.90158!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
