<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKKKSK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'レポートは、Dispose を上書きしてコンポーネント一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReports デザイナで必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKKKSK_Sub1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
        Me.txtHeight = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.txtAlphaD = New DataDynamics.ActiveReports.TextBox
        Me.txtAlphaE = New DataDynamics.ActiveReports.TextBox
        Me.txtAlpha = New DataDynamics.ActiveReports.TextBox
        Me.txtBikou = New DataDynamics.ActiveReports.TextBox
        Me.txtShita = New DataDynamics.ActiveReports.TextBox
        Me.txtFai = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlphaD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlphaE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFai, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox30, Me.txtTNo, Me.TextBox32, Me.txtHeight, Me.TextBox34, Me.txtAlphaD, Me.txtAlphaE, Me.txtAlpha, Me.txtBikou, Me.txtShita, Me.txtFai})
        Me.Detail.Height = 0.7874016!
        Me.Detail.Name = "Detail"
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Height = 0.2362205!
        Me.TextBox30.Left = 0.3572431!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Style = "text-align: center; font-weight: normal; "
        Me.TextBox30.Text = Nothing
        Me.TextBox30.Top = 0.0!
        Me.TextBox30.Width = 0.6456693!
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
        Me.txtTNo.Left = 1.003076!
        Me.txtTNo.Name = "txtTNo"
        Me.txtTNo.Style = "text-align: center; font-weight: normal; "
        Me.txtTNo.Text = "TNo"
        Me.txtTNo.Top = 0.0!
        Me.txtTNo.Width = 1.133858!
        '
        'TextBox32
        '
        Me.TextBox32.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox32.Height = 0.2362205!
        Me.TextBox32.Left = 2.138493!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Style = "text-align: right; font-weight: normal; "
        Me.TextBox32.Text = Nothing
        Me.TextBox32.Top = 0.0!
        Me.TextBox32.Width = 0.7913386!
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
        Me.txtHeight.Left = 3.721828!
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Style = "text-align: center; font-weight: normal; "
        Me.txtHeight.Text = "h(m)"
        Me.txtHeight.Top = 0.0!
        Me.txtHeight.Width = 0.7913386!
        '
        'TextBox34
        '
        Me.TextBox34.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox34.Height = 0.2362205!
        Me.TextBox34.Left = 4.513494!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Style = "text-align: right; font-weight: normal; "
        Me.TextBox34.Text = Nothing
        Me.TextBox34.Top = 0.0005331337!
        Me.TextBox34.Width = 0.9645669!
        '
        'txtAlphaD
        '
        Me.txtAlphaD.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAlphaD.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaD.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAlphaD.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaD.Border.RightColor = System.Drawing.Color.Black
        Me.txtAlphaD.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaD.Border.TopColor = System.Drawing.Color.Black
        Me.txtAlphaD.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaD.Height = 0.2362205!
        Me.txtAlphaD.Left = 5.478061!
        Me.txtAlphaD.Name = "txtAlphaD"
        Me.txtAlphaD.Style = "text-align: center; font-weight: normal; "
        Me.txtAlphaD.Text = "αd(°)"
        Me.txtAlphaD.Top = 0.0005331337!
        Me.txtAlphaD.Width = 0.7874016!
        '
        'txtAlphaE
        '
        Me.txtAlphaE.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAlphaE.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaE.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAlphaE.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaE.Border.RightColor = System.Drawing.Color.Black
        Me.txtAlphaE.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaE.Border.TopColor = System.Drawing.Color.Black
        Me.txtAlphaE.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlphaE.Height = 0.2362205!
        Me.txtAlphaE.Left = 6.265461!
        Me.txtAlphaE.Name = "txtAlphaE"
        Me.txtAlphaE.Style = "text-align: center; font-weight: normal; "
        Me.txtAlphaE.Text = "αe(°)"
        Me.txtAlphaE.Top = 0.0005331337!
        Me.txtAlphaE.Width = 0.7874016!
        '
        'txtAlpha
        '
        Me.txtAlpha.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAlpha.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlpha.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAlpha.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlpha.Border.RightColor = System.Drawing.Color.Black
        Me.txtAlpha.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlpha.Border.TopColor = System.Drawing.Color.Black
        Me.txtAlpha.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtAlpha.Height = 0.2362205!
        Me.txtAlpha.Left = 7.052864!
        Me.txtAlpha.Name = "txtAlpha"
        Me.txtAlpha.Style = "text-align: center; font-weight: normal; "
        Me.txtAlpha.Text = "α(°)"
        Me.txtAlpha.Top = 0.0005331337!
        Me.txtAlpha.Width = 0.7874016!
        '
        'txtBikou
        '
        Me.txtBikou.Border.BottomColor = System.Drawing.Color.Black
        Me.txtBikou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Border.LeftColor = System.Drawing.Color.Black
        Me.txtBikou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Border.RightColor = System.Drawing.Color.Black
        Me.txtBikou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Border.TopColor = System.Drawing.Color.Black
        Me.txtBikou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtBikou.Height = 0.2362205!
        Me.txtBikou.Left = 8.627666!
        Me.txtBikou.Name = "txtBikou"
        Me.txtBikou.Style = "text-align: left; font-weight: normal; "
        Me.txtBikou.Text = Nothing
        Me.txtBikou.Top = 0.0!
        Me.txtBikou.Width = 1.917323!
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
        Me.txtShita.Left = 2.930159!
        Me.txtShita.Name = "txtShita"
        Me.txtShita.Style = "text-align: center; font-weight: normal; "
        Me.txtShita.Text = "θ（°'）"
        Me.txtShita.Top = 0.0!
        Me.txtShita.Width = 0.7913386!
        '
        'txtFai
        '
        Me.txtFai.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFai.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFai.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFai.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFai.Border.RightColor = System.Drawing.Color.Black
        Me.txtFai.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFai.Border.TopColor = System.Drawing.Color.Black
        Me.txtFai.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtFai.Height = 0.2362205!
        Me.txtFai.Left = 7.840265!
        Me.txtFai.Name = "txtFai"
        Me.txtFai.Style = "text-align: center; font-weight: normal; "
        Me.txtFai.Text = "φ(°)"
        Me.txtFai.Top = 0.0005331337!
        Me.txtFai.Width = 0.7874016!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKKKSK_Sub1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color" & _
                    ": Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middl" & _
                    "e; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlphaD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlphaE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAlphaD As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAlphaE As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAlpha As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtBikou As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShita As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFai As DataDynamics.ActiveReports.TextBox
End Class
