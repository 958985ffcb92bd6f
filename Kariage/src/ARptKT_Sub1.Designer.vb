<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class ARptKT_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'Form は Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReports デザイナで必要です
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKT_Sub1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        Me.txtTksDash = New DataDynamics.ActiveReports.TextBox
        Me.txtTks = New DataDynamics.ActiveReports.TextBox
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTksDash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox10, Me.txtTNo, Me.TextBox12, Me.txtH, Me.txtTksDash, Me.txtTks, Me.TextBox16, Me.TextBox17, Me.TextBox18})
        Me.Detail.Height = 0.7874016!
        Me.Detail.Name = "Detail"
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox10.Height = 0.2362205!
        Me.TextBox10.Left = 0.3466239!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "text-align: center; font-weight: normal; "
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 0!
        Me.TextBox10.Width = 0.6456693!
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
        Me.txtTNo.Left = 0.9924573!
        Me.txtTNo.Name = "txtTNo"
        Me.txtTNo.Style = "text-align: center; font-weight: normal; "
        Me.txtTNo.Text = "TNo"
        Me.txtTNo.Top = 0!
        Me.txtTNo.Width = 1.133858!
        '
        'TextBox12
        '
        Me.TextBox12.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox12.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox12.Height = 0.2362205!
        Me.TextBox12.Left = 2.127874!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "text-align: right; font-weight: normal; "
        Me.TextBox12.Text = Nothing
        Me.TextBox12.Top = 0!
        Me.TextBox12.Width = 0.7913386!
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
        Me.txtH.Left = 2.91954!
        Me.txtH.Name = "txtH"
        Me.txtH.Style = "text-align: center; font-weight: normal; "
        Me.txtH.Text = "h(m)"
        Me.txtH.Top = 0!
        Me.txtH.Width = 0.7913386!
        '
        'txtTksDash
        '
        Me.txtTksDash.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTksDash.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTksDash.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTksDash.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTksDash.Border.RightColor = System.Drawing.Color.Black
        Me.txtTksDash.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTksDash.Border.TopColor = System.Drawing.Color.Black
        Me.txtTksDash.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTksDash.Height = 0.2362205!
        Me.txtTksDash.Left = 3.711207!
        Me.txtTksDash.Name = "txtTksDash"
        Me.txtTksDash.Style = "text-align: center; font-weight: normal; "
        Me.txtTksDash.Text = "Tks'(kgf)"
        Me.txtTksDash.Top = 0!
        Me.txtTksDash.Width = 1.011811!
        '
        'txtTks
        '
        Me.txtTks.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTks.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTks.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTks.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTks.Border.RightColor = System.Drawing.Color.Black
        Me.txtTks.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTks.Border.TopColor = System.Drawing.Color.Black
        Me.txtTks.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.txtTks.Height = 0.2362205!
        Me.txtTks.Left = 4.721624!
        Me.txtTks.Name = "txtTks"
        Me.txtTks.Style = "text-align: center; font-weight: normal; "
        Me.txtTks.Text = "Tks(kgf)"
        Me.txtTks.Top = 0!
        Me.txtTks.Width = 1.011811!
        '
        'TextBox16
        '
        Me.TextBox16.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox16.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox16.Height = 0.2362205!
        Me.TextBox16.Left = 5.73204!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: right; font-weight: normal; "
        Me.TextBox16.Text = Nothing
        Me.TextBox16.Top = 0!
        Me.TextBox16.Width = 1.011811!
        '
        'TextBox17
        '
        Me.TextBox17.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox17.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox17.Height = 0.2362205!
        Me.TextBox17.Left = 6.742457!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: right; font-weight: normal; "
        Me.TextBox17.Text = Nothing
        Me.TextBox17.Top = 0!
        Me.TextBox17.Width = 1.011811!
        '
        'TextBox18
        '
        Me.TextBox18.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.TextBox18.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox18.Height = 0.2362205!
        Me.TextBox18.Left = 7.752873!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "text-align: left; font-weight: normal; "
        Me.TextBox18.Text = Nothing
        Me.TextBox18.Top = 0!
        Me.TextBox18.Width = 2.80315!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptKT_Sub1
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; " & _
                    "color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle;" & _
                    " ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTksDash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTksDash As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTks As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
End Class
