Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKSNow_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'この手順は DataDynamics.ActiveReports のデザイナーで必要です。
    'DataDynamics.ActiveReports.Designer を使用して
    'この手順を変更できます。 
    'コード エディタを使って変更しないでください。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKSNow_Sub1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtKNo = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo = New DataDynamics.ActiveReports.TextBox
        Me.txtS = New DataDynamics.ActiveReports.TextBox
        Me.txtHeight = New DataDynamics.ActiveReports.TextBox
        Me.txtTko = New DataDynamics.ActiveReports.TextBox
        Me.txtV = New DataDynamics.ActiveReports.TextBox
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        Me.txtG = New DataDynamics.ActiveReports.TextBox
        Me.txtE = New DataDynamics.ActiveReports.TextBox
        Me.txtAlphaD = New DataDynamics.ActiveReports.TextBox
        Me.txtAlphaE = New DataDynamics.ActiveReports.TextBox
        Me.txtAlpha = New DataDynamics.ActiveReports.TextBox
        Me.txtFai = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlphaD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlphaE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKNo, Me.txtTNo, Me.txtS, Me.txtHeight, Me.txtTko, Me.txtV, Me.txtH, Me.txtG, Me.txtE, Me.txtAlphaD, Me.txtAlphaE, Me.txtAlpha, Me.txtFai})
        Me.Detail.Height = 0.7874016!
        Me.Detail.Name = "Detail"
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
        Me.txtKNo.Left = 0.2061615!
        Me.txtKNo.Name = "txtKNo"
        Me.txtKNo.Style = "text-align: center; font-weight: normal; "
        Me.txtKNo.Text = Nothing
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
        Me.txtTNo.Left = 0.8519948!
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
        Me.txtS.Left = 1.987412!
        Me.txtS.Name = "txtS"
        Me.txtS.Style = "text-align: right; font-weight: normal; "
        Me.txtS.Text = Nothing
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
        Me.txtHeight.Left = 2.779078!
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Style = "text-align: center; font-weight: normal; "
        Me.txtHeight.Text = "h(m)"
        Me.txtHeight.Top = 0.0!
        Me.txtHeight.Width = 0.7913386!
        '
        'txtTko
        '
        Me.txtTko.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTko.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTko.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTko.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko.Border.RightColor = System.Drawing.Color.Black
        Me.txtTko.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko.Border.TopColor = System.Drawing.Color.Black
        Me.txtTko.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTko.Height = 0.2362205!
        Me.txtTko.Left = 3.570745!
        Me.txtTko.Name = "txtTko"
        Me.txtTko.Style = "text-align: right; font-weight: normal; "
        Me.txtTko.Text = Nothing
        Me.txtTko.Top = 0.0!
        Me.txtTko.Width = 0.7913386!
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
        Me.txtV.Left = 4.362412!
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
        Me.txtH.Left = 5.154079!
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
        Me.txtG.Left = 5.945745!
        Me.txtG.Name = "txtG"
        Me.txtG.Style = "text-align: center; font-weight: normal; "
        Me.txtG.Text = "G(kgf)"
        Me.txtG.Top = 0.0!
        Me.txtG.Width = 0.7913386!
        '
        'txtE
        '
        Me.txtE.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtE.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtE.Border.RightColor = System.Drawing.Color.Black
        Me.txtE.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtE.Border.TopColor = System.Drawing.Color.Black
        Me.txtE.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtE.Height = 0.2362205!
        Me.txtE.Left = 6.737412!
        Me.txtE.Name = "txtE"
        Me.txtE.Style = "text-align: center; font-weight: normal; "
        Me.txtE.Text = "η(°)"
        Me.txtE.Top = 0.0!
        Me.txtE.Width = 0.7913386!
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
        Me.txtAlphaD.Left = 7.529078!
        Me.txtAlphaD.Name = "txtAlphaD"
        Me.txtAlphaD.Style = "text-align: center; font-weight: normal; "
        Me.txtAlphaD.Text = "αd(°)"
        Me.txtAlphaD.Top = 0.0!
        Me.txtAlphaD.Width = 0.7913386!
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
        Me.txtAlphaE.Left = 8.320745!
        Me.txtAlphaE.Name = "txtAlphaE"
        Me.txtAlphaE.Style = "text-align: center; font-weight: normal; "
        Me.txtAlphaE.Text = "αe(°)"
        Me.txtAlphaE.Top = 0.0!
        Me.txtAlphaE.Width = 0.7913386!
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
        Me.txtAlpha.Left = 9.112412!
        Me.txtAlpha.Name = "txtAlpha"
        Me.txtAlpha.Style = "text-align: center; font-weight: normal; "
        Me.txtAlpha.Text = "α(°)"
        Me.txtAlpha.Top = 0.0!
        Me.txtAlpha.Width = 0.7913386!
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
        Me.txtFai.Left = 9.904079!
        Me.txtFai.Name = "txtFai"
        Me.txtFai.Style = "text-align: center; font-weight: normal; "
        Me.txtFai.Text = "φ(°)"
        Me.txtFai.Top = 0.0!
        Me.txtFai.Width = 0.7913386!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKSNow_Sub1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; c" & _
                    "olor: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlphaD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlphaE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtKNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHeight As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTko As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAlphaD As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAlphaE As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAlpha As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFai As DataDynamics.ActiveReports.TextBox
End Class
