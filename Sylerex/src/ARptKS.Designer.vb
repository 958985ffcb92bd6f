<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents txtMainTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents ARptS_Kentou As DataDynamics.ActiveReports.SubReport
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNoAll As DataDynamics.ActiveReports.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.ARptS_Kentou = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNoAll = New DataDynamics.ActiveReports.TextBox
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtMainTitle})
        Me.PageHeader.Height = 0.3541667!
        Me.PageHeader.Name = "PageHeader"
        Me.txtMainTitle.Height = 0.2604167!
        Me.txtMainTitle.Left = 0.0!
        Me.txtMainTitle.Name = "txtMainTitle"
        Me.txtMainTitle.Style = "text-align: center; font-size: 14pt; "
        Me.txtMainTitle.Text = "検討結果一覧"
        Me.txtMainTitle.Top = 0.0!
        Me.txtMainTitle.Width = 10.90158!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ARptS_Kentou})
        Me.Detail.Height = 0.2519685!
        Me.Detail.Name = "Detail"
        Me.ARptS_Kentou.Height = 0.2519685!
        Me.ARptS_Kentou.Left = 0.0!
        Me.ARptS_Kentou.Name = "ARptS_Kentou"
        Me.ARptS_Kentou.Top = 0.0!
        Me.ARptS_Kentou.Width = 10.90158!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox1, Me.txtPageNoAll})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 4.249892!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Top = 0.0279948!
        Me.txtPageNo.Width = 1.099702!
        Me.TextBox1.Height = 0.1940104!
        Me.TextBox1.Left = 5.358523!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = "/"
        Me.TextBox1.Top = 0.0279948!
        Me.TextBox1.Width = 0.1994043!
        Me.txtPageNoAll.Height = 0.1940104!
        Me.txtPageNoAll.Left = 5.551985!
        Me.txtPageNoAll.Name = "txtPageNoAll"
        Me.txtPageNoAll.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNoAll.Top = 0.0279948!
        Me.txtPageNoAll.Width = 1.099702!
        '
        'ARptKS
        '
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PrintWidth = 10.90158!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
    End Sub

End Class
