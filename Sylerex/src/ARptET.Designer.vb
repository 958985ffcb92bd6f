<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャはレポート デザイナで必要です。
    'レポート デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.ARptS_Jyuudan = New DataDynamics.ActiveReports.SubReport
        Me.ARptS_Sekou = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.ARptS_NHT = New DataDynamics.ActiveReports.SubReport
        Me.ARptS_EHT = New DataDynamics.ActiveReports.SubReport
        Me.PageBreak3 = New DataDynamics.ActiveReports.PageBreak
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.ARptS_HRope = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNoAll = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.PageBreak4 = New DataDynamics.ActiveReports.PageBreak
        Me.txtCoverTitle1 = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.CanGrow = False
        Me.PageHeader.CanShrink = True
        Me.PageHeader.Height = 0.2812497!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ARptS_Jyuudan, Me.ARptS_Sekou, Me.PageBreak2, Me.ARptS_NHT, Me.ARptS_EHT, Me.PageBreak3, Me.PageBreak1, Me.ARptS_HRope})
        Me.Detail.Height = 2.270833!
        Me.Detail.Name = "Detail"
        '
        'ARptS_Jyuudan
        '
        Me.ARptS_Jyuudan.Border.BottomColor = System.Drawing.Color.Black
        Me.ARptS_Jyuudan.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Jyuudan.Border.LeftColor = System.Drawing.Color.Black
        Me.ARptS_Jyuudan.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Jyuudan.Border.RightColor = System.Drawing.Color.Black
        Me.ARptS_Jyuudan.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Jyuudan.Border.TopColor = System.Drawing.Color.Black
        Me.ARptS_Jyuudan.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Jyuudan.CloseBorder = False
        Me.ARptS_Jyuudan.Height = 0.2519685!
        Me.ARptS_Jyuudan.Left = 0.0!
        Me.ARptS_Jyuudan.Name = "ARptS_Jyuudan"
        Me.ARptS_Jyuudan.Report = Nothing
        Me.ARptS_Jyuudan.ReportName = "ARptS_Jyuudan"
        Me.ARptS_Jyuudan.Top = 0.0!
        Me.ARptS_Jyuudan.Width = 10.90158!
        '
        'ARptS_Sekou
        '
        Me.ARptS_Sekou.Border.BottomColor = System.Drawing.Color.Black
        Me.ARptS_Sekou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Sekou.Border.LeftColor = System.Drawing.Color.Black
        Me.ARptS_Sekou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Sekou.Border.RightColor = System.Drawing.Color.Black
        Me.ARptS_Sekou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Sekou.Border.TopColor = System.Drawing.Color.Black
        Me.ARptS_Sekou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_Sekou.CloseBorder = False
        Me.ARptS_Sekou.Height = 0.2519685!
        Me.ARptS_Sekou.Left = 0.0!
        Me.ARptS_Sekou.Name = "ARptS_Sekou"
        Me.ARptS_Sekou.Report = Nothing
        Me.ARptS_Sekou.ReportName = "ARptS_Sekou"
        Me.ARptS_Sekou.Top = 0.2920767!
        Me.ARptS_Sekou.Width = 10.90158!
        '
        'PageBreak2
        '
        Me.PageBreak2.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Enabled = False
        Me.PageBreak2.Height = 0.04166667!
        Me.PageBreak2.Left = 0.0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(6.5!, 0.04166667!)
        Me.PageBreak2.Top = 0.5625!
        Me.PageBreak2.Width = 6.5!
        '
        'ARptS_NHT
        '
        Me.ARptS_NHT.Border.BottomColor = System.Drawing.Color.Black
        Me.ARptS_NHT.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_NHT.Border.LeftColor = System.Drawing.Color.Black
        Me.ARptS_NHT.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_NHT.Border.RightColor = System.Drawing.Color.Black
        Me.ARptS_NHT.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_NHT.Border.TopColor = System.Drawing.Color.Black
        Me.ARptS_NHT.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_NHT.CloseBorder = False
        Me.ARptS_NHT.Height = 0.2519685!
        Me.ARptS_NHT.Left = 0.0!
        Me.ARptS_NHT.Name = "ARptS_NHT"
        Me.ARptS_NHT.Report = Nothing
        Me.ARptS_NHT.ReportName = "ARptS_NHT"
        Me.ARptS_NHT.Top = 0.5877953!
        Me.ARptS_NHT.Width = 10.90158!
        '
        'ARptS_EHT
        '
        Me.ARptS_EHT.Border.BottomColor = System.Drawing.Color.Black
        Me.ARptS_EHT.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_EHT.Border.LeftColor = System.Drawing.Color.Black
        Me.ARptS_EHT.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_EHT.Border.RightColor = System.Drawing.Color.Black
        Me.ARptS_EHT.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_EHT.Border.TopColor = System.Drawing.Color.Black
        Me.ARptS_EHT.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_EHT.CloseBorder = False
        Me.ARptS_EHT.Height = 0.2519685!
        Me.ARptS_EHT.Left = 0.0!
        Me.ARptS_EHT.Name = "ARptS_EHT"
        Me.ARptS_EHT.Report = Nothing
        Me.ARptS_EHT.ReportName = "ARptS_EHT"
        Me.ARptS_EHT.Top = 0.8730971!
        Me.ARptS_EHT.Width = 10.90158!
        '
        'PageBreak3
        '
        Me.PageBreak3.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Enabled = False
        Me.PageBreak3.Height = 0.03125!
        Me.PageBreak3.Left = 0.0!
        Me.PageBreak3.Name = "PageBreak3"
        Me.PageBreak3.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak3.Top = 0.8541667!
        Me.PageBreak3.Width = 6.5!
        '
        'PageBreak1
        '
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Enabled = False
        Me.PageBreak1.Height = 0.05208333!
        Me.PageBreak1.Left = 0.0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.05208333!)
        Me.PageBreak1.Top = 0.2708334!
        Me.PageBreak1.Width = 6.5!
        '
        'ARptS_HRope
        '
        Me.ARptS_HRope.Border.BottomColor = System.Drawing.Color.Black
        Me.ARptS_HRope.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_HRope.Border.LeftColor = System.Drawing.Color.Black
        Me.ARptS_HRope.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_HRope.Border.RightColor = System.Drawing.Color.Black
        Me.ARptS_HRope.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_HRope.Border.TopColor = System.Drawing.Color.Black
        Me.ARptS_HRope.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.ARptS_HRope.CloseBorder = False
        Me.ARptS_HRope.Height = 0.2519685!
        Me.ARptS_HRope.Left = 0.0!
        Me.ARptS_HRope.Name = "ARptS_HRope"
        Me.ARptS_HRope.Report = Nothing
        Me.ARptS_HRope.ReportName = "ARptS_HRope"
        Me.ARptS_HRope.Top = 1.158399!
        Me.ARptS_HRope.Width = 10.90158!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNoAll, Me.txtPageNo, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNoAll
        '
        Me.txtPageNoAll.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNoAll.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNoAll.CanGrow = False
        Me.txtPageNoAll.Height = 0.1940104!
        Me.txtPageNoAll.Left = 5.551985!
        Me.txtPageNoAll.Name = "txtPageNoAll"
        Me.txtPageNoAll.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNoAll.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNoAll.Text = "PageNo"
        Me.txtPageNoAll.Top = 0.0279948!
        Me.txtPageNoAll.Width = 1.099702!
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 4.249892!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: right; vertical-align: middle; "
        Me.txtPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0279948!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 5.358523!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0279948!
        Me.TextBox136.Width = 0.1994043!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanShrink = True
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.PageBreak4, Me.txtCoverTitle1})
        Me.GroupHeader1.Height = 3.270833!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'PageBreak4
        '
        Me.PageBreak4.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak4.Height = 0.03125!
        Me.PageBreak4.Left = 0.0!
        Me.PageBreak4.Name = "PageBreak4"
        Me.PageBreak4.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak4.Top = 3.03125!
        Me.PageBreak4.Width = 6.5!
        '
        'txtCoverTitle1
        '
        Me.txtCoverTitle1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtCoverTitle1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtCoverTitle1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtCoverTitle1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtCoverTitle1.Border.RightColor = System.Drawing.Color.Black
        Me.txtCoverTitle1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtCoverTitle1.Border.TopColor = System.Drawing.Color.Black
        Me.txtCoverTitle1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtCoverTitle1.Height = 0.2604167!
        Me.txtCoverTitle1.Left = 0.1955813!
        Me.txtCoverTitle1.Name = "txtCoverTitle1"
        Me.txtCoverTitle1.Style = "text-align: center; font-weight: normal; font-size: 14pt; "
        Me.txtCoverTitle1.Text = "『工程 ― ＠＠＠＠＠＠＠』"
        Me.txtCoverTitle1.Top = 2.668751!
        Me.txtCoverTitle1.Width = 10.51042!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'ARptET
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.7874016!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 128; vertical-align: middle; " & _
                    "", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtPageNoAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtPageNoAll As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents ARptS_Jyuudan As DataDynamics.ActiveReports.SubReport
    Friend WithEvents ARptS_Sekou As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents ARptS_NHT As DataDynamics.ActiveReports.SubReport
    Friend WithEvents ARptS_EHT As DataDynamics.ActiveReports.SubReport
    Friend WithEvents PageBreak3 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents ARptS_HRope As DataDynamics.ActiveReports.SubReport
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents PageBreak4 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents txtCoverTitle1 As DataDynamics.ActiveReports.TextBox
End Class
