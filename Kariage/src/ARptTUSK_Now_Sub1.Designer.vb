Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class ARptTUSK_Now_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'ActiveReport はコンポーネント クラスをオーバーライドします。dispose を適切にクリーンアップするため、
    'コンポーネント一覧をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'DataDynamics.ActiveReports.ActiveReport3 デザイナで必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    'メモ: 以下のプロシージャは DataDynamics.ActiveReports.ActiveReport3 デザイナで必要です。
    'DataDynamics.ActiveReports.ActiveReport3 を使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager((GetType(ARptTUSK_Now_Sub1)))
		Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
		Me.Detail = New DataDynamics.ActiveReports.Detail
		Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
		Me.txtTNo = New DataDynamics.ActiveReports.TextBox
		Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
		Me.txtH = New DataDynamics.ActiveReports.TextBox
		Me.txtTksDash = New DataDynamics.ActiveReports.TextBox
		Me.txtVw = New DataDynamics.ActiveReports.TextBox
		Me.txtVt = New DataDynamics.ActiveReports.TextBox
		Me.txtV = New DataDynamics.ActiveReports.TextBox
		Me.txtBikou = New DataDynamics.ActiveReports.TextBox
		Me.txtShita = New DataDynamics.ActiveReports.TextBox
		Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtH, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTksDash, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVw, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVt, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox10, Me.txtTNo, Me.TextBox12, Me.txtH, Me.txtTksDash, Me.txtVw, Me.txtVt, Me.txtV, Me.txtBikou, Me.txtShita})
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
		Me.TextBox10.Left = 0.3425202!
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Style = "text-align: center; font-weight: normal; "
		Me.TextBox10.Text = Nothing
		Me.TextBox10.Top = 0.0!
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
		Me.txtTNo.Left = 0.9881895!
		Me.txtTNo.Name = "txtTNo"
		Me.txtTNo.Style = "text-align: center; font-weight: normal; "
		Me.txtTNo.Text = "TNo"
		Me.txtTNo.Top = 0.0!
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
		Me.TextBox12.Left = 2.122047!
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.Style = "text-align: right; font-weight: normal; "
		Me.TextBox12.Text = Nothing
		Me.TextBox12.Top = 0.0!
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
		Me.txtH.Left = 3.704725!
		Me.txtH.Name = "txtH"
		Me.txtH.Style = "text-align: center; font-weight: normal; "
		Me.txtH.Text = "h(m)"
		Me.txtH.Top = 0.0!
		Me.txtH.Width = 0.7913386!
		'
		'txtTksDash
		'
		Me.txtTksDash.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTksDash.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtTksDash.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTksDash.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTksDash.Border.RightColor = System.Drawing.Color.Black
		Me.txtTksDash.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTksDash.Border.TopColor = System.Drawing.Color.Black
		Me.txtTksDash.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTksDash.Height = 0.2362205!
		Me.txtTksDash.Left = 4.496063!
		Me.txtTksDash.Name = "txtTksDash"
		Me.txtTksDash.Style = "text-align: right; font-weight: normal; "
		Me.txtTksDash.Text = Nothing
		Me.txtTksDash.Top = 0.0!
		Me.txtTksDash.Width = 1.011811!
		'
		'txtVw
		'
		Me.txtVw.Border.BottomColor = System.Drawing.Color.Black
		Me.txtVw.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVw.Border.LeftColor = System.Drawing.Color.Black
		Me.txtVw.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVw.Border.RightColor = System.Drawing.Color.Black
		Me.txtVw.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVw.Border.TopColor = System.Drawing.Color.Black
		Me.txtVw.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVw.Height = 0.2362205!
		Me.txtVw.Left = 5.507874!
		Me.txtVw.Name = "txtVw"
		Me.txtVw.Style = "text-align: center; font-weight: normal; "
		Me.txtVw.Text = "Vw(kgf)"
		Me.txtVw.Top = 0.0!
		Me.txtVw.Width = 1.011811!
		'
		'txtVt
		'
		Me.txtVt.Border.BottomColor = System.Drawing.Color.Black
		Me.txtVt.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVt.Border.LeftColor = System.Drawing.Color.Black
		Me.txtVt.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVt.Border.RightColor = System.Drawing.Color.Black
		Me.txtVt.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVt.Border.TopColor = System.Drawing.Color.Black
		Me.txtVt.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtVt.Height = 0.2362205!
		Me.txtVt.Left = 6.519686!
		Me.txtVt.Name = "txtVt"
		Me.txtVt.Style = "text-align: center; font-weight: normal; "
		Me.txtVt.Text = "Vt(kgf)"
		Me.txtVt.Top = 0.0!
		Me.txtVt.Width = 1.011811!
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
		Me.txtV.Left = 7.531497!
		Me.txtV.Name = "txtV"
		Me.txtV.Style = "text-align: center; font-weight: normal; "
		Me.txtV.Text = "V(kgf)"
		Me.txtV.Top = 0.0!
		Me.txtV.Width = 1.011811!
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
		Me.txtBikou.Left = 8.543308!
		Me.txtBikou.Name = "txtBikou"
		Me.txtBikou.Style = "text-align: left; font-weight: normal; "
		Me.txtBikou.Text = Nothing
		Me.txtBikou.Top = 0.0!
		Me.txtBikou.Width = 2.019685!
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
		Me.txtShita.Left = 2.913386!
		Me.txtShita.Name = "txtShita"
		Me.txtShita.Style = "text-align: center; font-weight: normal; "
		Me.txtShita.Text = "θ(°')"
		Me.txtShita.Top = 0.0!
		Me.txtShita.Width = 0.7913386!
		'
		'PageFooter
		'
		Me.PageFooter.Height = 0.0!
		Me.PageFooter.Name = "PageFooter"
		Me.PageFooter.Visible = False
		'
		'ARptTUSK_Now_Sub1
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
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; " & _
					"color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align:" & _
					" middle; ", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
		CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtH, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTksDash, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtVw, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtVt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtV, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShita, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTksDash As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVw As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtVt As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtBikou As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShita As DataDynamics.ActiveReports.TextBox
End Class
