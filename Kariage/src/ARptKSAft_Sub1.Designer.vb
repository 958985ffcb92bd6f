<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARptKSAft_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'レポート オーバーライドは、コンポーネント一覧をクリーンアップするために dispose を破棄します。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'DataDynamics.ActiveReports.ActiveReport3 デザイナで必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    'メモ: 以下のプロシージャは DataDynamics.ActiveReports.ActiveReport3 デザイナで必要です。
    '変更するには、DataDynamics.ActiveReports.ActiveReport3 デザイナを使用してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKSAft_Sub1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtKNo = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo = New DataDynamics.ActiveReports.TextBox
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.txtHeight = New DataDynamics.ActiveReports.TextBox
        Me.txtTko2 = New DataDynamics.ActiveReports.TextBox
        Me.txtV = New DataDynamics.ActiveReports.TextBox
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        Me.txtG = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.txtShita = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTko2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKNo, Me.txtTNo, Me.txtS, Me.txtHeight, Me.txtTko2, Me.txtV, Me.txtH, Me.txtG, Me.TextBox11, Me.txtShita})
        Me.Detail.Height = 0.7874016!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'txtKNo
        '
        Me.txtKNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtKNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtKNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtKNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtKNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtKNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtKNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtKNo.Height = 0.2362205!
        Me.txtKNo.Left = 1.393498!
        Me.txtKNo.Name = "txtKNo"
        Me.txtKNo.Style = "text-align: center; font-weight: normal; "
        Me.txtKNo.Top = 0.0!
        Me.txtKNo.Width = 0.6456693!
        '
        'txtTNo
        '
        Me.txtTNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTNo.Height = 0.2362205!
        Me.txtTNo.Left = 2.039331!
        Me.txtTNo.Name = "txtTNo"
        Me.txtTNo.Style = "text-align: center; font-weight: normal; "
        Me.txtTNo.Text = "TNo"
        Me.txtTNo.Top = 0.0!
        Me.txtTNo.Width = 1.133858!
        '
        'txtS
        '
        Me.txtS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtS.Border.RightColor = System.Drawing.Color.Black
        Me.txtS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtS.Border.TopColor = System.Drawing.Color.Black
        Me.txtS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtS.Height = 0.2362205!
        Me.txtS.Left = 3.174748!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "text-align: center; font-weight: normal; "
        Me.txtS.Top = 0.0!
        Me.txtS.Width = 0.7913386!
        '
        'txtHeight
        '
        Me.txtHeight.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHeight.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHeight.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Border.RightColor = System.Drawing.Color.Black
        Me.txtHeight.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Border.TopColor = System.Drawing.Color.Black
        Me.txtHeight.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtHeight.Height = 0.2362205!
        Me.txtHeight.Left = 4.758081!
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Style = "text-align: center; font-weight: normal; "
        Me.txtHeight.Text = "h(m)"
        Me.txtHeight.Top = 0.0!
        Me.txtHeight.Width = 0.7913386!
        '
        'txtTko2
        '
        Me.txtTko2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTko2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTko2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTko2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko2.Border.RightColor = System.Drawing.Color.Black
        Me.txtTko2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko2.Border.TopColor = System.Drawing.Color.Black
        Me.txtTko2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko2.Height = 0.2362205!
        Me.txtTko2.Left = 5.549748!
        Me.txtTko2.Name = "txtTko2"
        Me.txtTko2.Style = "text-align: center; font-weight: normal; "
        Me.txtTko2.Top = 0.0!
        Me.txtTko2.Width = 0.7913386!
        '
        'txtV
        '
        Me.txtV.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Border.RightColor = System.Drawing.Color.Black
        Me.txtV.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Border.TopColor = System.Drawing.Color.Black
        Me.txtV.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtV.Height = 0.2362205!
        Me.txtV.Left = 7.133081!
        Me.txtV.Name = "txtV"
        Me.txtV.Style = "text-align: center; font-weight: normal; "
        Me.txtV.Text = "V(kgf)"
        Me.txtV.Top = 0.0!
        Me.txtV.Width = 0.7913386!
        '
        'txtH
        '
        Me.txtH.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Border.RightColor = System.Drawing.Color.Black
        Me.txtH.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Border.TopColor = System.Drawing.Color.Black
        Me.txtH.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtH.Height = 0.2362205!
        Me.txtH.Left = 7.924748!
        Me.txtH.Name = "txtH"
        Me.txtH.Style = "text-align: center; font-weight: normal; "
        Me.txtH.Text = "H(kgf)"
        Me.txtH.Top = 0.0!
        Me.txtH.Width = 0.7913386!
        '
        'txtG
        '
        Me.txtG.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Border.RightColor = System.Drawing.Color.Black
        Me.txtG.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Border.TopColor = System.Drawing.Color.Black
        Me.txtG.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtG.Height = 0.2362205!
        Me.txtG.Left = 8.716415!
        Me.txtG.Name = "txtG"
        Me.txtG.Style = "text-align: center; font-weight: normal; "
        Me.txtG.Text = "G(kgf)"
        Me.txtG.Top = 0.0!
        Me.txtG.Width = 0.7913386!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox11.Height = 0.2362205!
        Me.TextBox11.Left = 6.341414!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "text-align: center; font-weight: normal; "
        Me.TextBox11.Top = 0.0!
        Me.TextBox11.Width = 0.7913386!
        '
        'txtShita
        '
        Me.txtShita.Border.BottomColor = System.Drawing.Color.Black
        Me.txtShita.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Border.LeftColor = System.Drawing.Color.Black
        Me.txtShita.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Border.RightColor = System.Drawing.Color.Black
        Me.txtShita.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Border.TopColor = System.Drawing.Color.Black
        Me.txtShita.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtShita.Height = 0.2362205!
        Me.txtShita.Left = 3.966415!
        Me.txtShita.Name = "txtShita"
        Me.txtShita.Style = "text-align: center; font-weight: normal; "
        Me.txtShita.Text = "θ(°)"
        Me.txtShita.Top = 0.0!
        Me.txtShita.Width = 0.7913386!
        '
        'ARptKSAft_Sub1
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10" & _
                    "pt; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-" & _
                    "align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTko2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents txtKNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTko2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShita As DataDynamics.ActiveReports.TextBox
End Class
