Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ARptTUSK_Aft_Sub1
	Inherits DataDynamics.ActiveReports.ActiveReport3

	''' <summary>
	''' Both PageHeader and PageFooter are set to zero height and made invisible in
	''' InitializeComponent, so only the Detail rows take up space on the page.
	''' </summary>
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'ActiveReport A 設計ツールで必要です。
	'修正するには、A 設計ツールを使用します。  
	'コード エディタを使用して修正しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptTUSK_Aft_Sub1))
		Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
		Me.Detail = New DataDynamics.ActiveReports.Detail
		Me.txtKNo = New DataDynamics.ActiveReports.TextBox
		Me.txtTNo = New DataDynamics.ActiveReports.TextBox
		Me.txtS = New DataDynamics.ActiveReports.TextBox
		Me.txtHeight = New DataDynamics.ActiveReports.TextBox
		Me.txtTks = New DataDynamics.ActiveReports.TextBox
		Me.txtVw = New DataDynamics.ActiveReports.TextBox
		Me.txtVt = New DataDynamics.ActiveReports.TextBox
		Me.txtV = New DataDynamics.ActiveReports.TextBox
		Me.txtBikou = New DataDynamics.ActiveReports.TextBox
		Me.txtShita = New DataDynamics.ActiveReports.TextBox
		Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
		CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTks, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtKNo, Me.txtTNo, Me.txtS, Me.txtHeight, Me.txtTks, Me.txtVw, Me.txtVt, Me.txtV, Me.txtBikou, Me.txtShita})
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
		Me.txtKNo.Left = 0.3414121!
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
		Me.txtTNo.Left = 0.9872453!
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
		Me.txtS.Left = 2.122663!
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
		Me.txtHeight.Left = 3.705996!
		Me.txtHeight.Name = "txtHeight"
		Me.txtHeight.Style = "text-align: center; font-weight: normal; "
		Me.txtHeight.Text = "h(m)"
		Me.txtHeight.Top = 0.0!
		Me.txtHeight.Width = 0.7913386!
		'
		'txtTks
		'
		Me.txtTks.Border.BottomColor = System.Drawing.Color.Black
		Me.txtTks.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
		Me.txtTks.Border.LeftColor = System.Drawing.Color.Black
		Me.txtTks.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTks.Border.RightColor = System.Drawing.Color.Black
		Me.txtTks.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTks.Border.TopColor = System.Drawing.Color.Black
		Me.txtTks.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtTks.Height = 0.2362205!
		Me.txtTks.Left = 4.497662!
		Me.txtTks.Name = "txtTks"
		Me.txtTks.Style = "text-align: right; font-weight: normal; "
		Me.txtTks.Text = Nothing
		Me.txtTks.Top = 0.0!
		Me.txtTks.Width = 1.011811!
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
		Me.txtVw.Left = 5.508079!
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
		Me.txtVt.Left = 6.518496!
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
		Me.txtV.Left = 7.528913!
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
		Me.txtBikou.Left = 8.53933!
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
		Me.txtShita.Left = 2.914329!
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
		'ARptTUSK_Aft_Sub1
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
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; col" & _
					"or: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; ", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
		CType(Me.txtKNo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTNo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHeight, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTks, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtVw, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtVt, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtV, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtBikou, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShita, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	''' <summary>
	''' txtTNo, txtShita, txtHeight, txtVw, txtVt and txtV have design-time label text that
	''' FetchData replaces for every row. txtKNo, txtS, txtTks and txtBikou are never set in code
	''' and keep Text Nothing.
	''' </summary>
	Friend WithEvents txtKNo As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtTNo As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtS As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtHeight As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtTks As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtVw As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtVt As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtV As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtBikou As DataDynamics.ActiveReports.TextBox
	Friend WithEvents txtShita As DataDynamics.ActiveReports.TextBox

	''' <summary>
	''' This holds a reference to the caller's table, so the rows MakeSourceDt inserts also appear
	''' in the caller's DataTable.
	''' </summary>
	Dim _dtSource As DataTable

	''' <summary>
	''' The table is only stored here. It is altered and bound later, in ReportStart.
	''' </summary>
	Public Sub New(ByVal dtSource As DataTable)
		MyBase.New()

		Me.InitializeComponent()

		_dtSource = dtSource

	End Sub

	''' <summary>
	''' This runs once for each bound row and reads every column by name. A DBNull value gives an
	''' empty string through ToString.
	''' </summary>
	Private Sub ARptTUSK_Aft_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

		Me.txtTNo.Text = Me.Fields("鉄塔番号").Value.ToString
		Me.txtShita.Text = Me.Fields("θ(°')").Value.ToString
		' The value is right-aligned in 7 characters with one decimal, e.g. 12.34 gives "   12.3".
		Me.txtHeight.Text = String.Format("{0,7:0.0}", Me.Fields("TdhHoseiH").Value)
		Me.txtVw.Text = Me.Fields("Vw").Value.ToString
		Me.txtVt.Text = Me.Fields("Vt").Value.ToString
		Me.txtV.Text = Me.Fields("V").Value.ToString

	End Sub

#Region "レポート開始処理"
	''' <summary>
	''' レポート開始処理
	''' </summary>
	''' <remarks>SET UP</remarks>
	Private Sub ARptTUSK_Aft_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		'ソースデータテーブル作成
		MakeSourceDt()

		' DataSource is set after MakeSourceDt so that the inserted rows are printed.
		Me.DataSource = _dtSource

	End Sub
#End Region

	''' <summary>
	''' ソースデータテーブル作成
	''' </summary>
	Private Sub MakeSourceDt()

		Dim dr As DataRow

		'総合頁数
		Dim iMaxLine As Integer = _dtSource.Rows.Count - 1
		' These are the zero-based row indices where a copy is inserted.
		Dim iFM(1) As Integer
		iFM(0) = 24
		iFM(1) = 48

		' iMaxLine is the last index, so this branch needs at least 50 rows. An empty table gives
		' -1 and nothing is inserted.
		If iMaxLine > iFM(1) Then

			' Index 48 is handled before 24 on purpose. Inserting at 24 first would push the
			' original row 48 to index 49, so the second copy would duplicate the wrong row.
			For i As Integer = 1 To 0 Step -1
				' NewRow uses the table's schema, but the row is not attached until InsertAt. Any
				' column not copied keeps its default value.
				dr = _dtSource.NewRow
				dr("鉄塔番号") = _dtSource.Rows(iFM(i))("鉄塔番号")
				dr("θ(°')") = _dtSource.Rows(iFM(i))("θ(°')")
				dr("TdhHoseiH") = _dtSource.Rows(iFM(i))("TdhHoseiH")
				dr("Vw") = _dtSource.Rows(iFM(i))("Vw")
				dr("Vt") = _dtSource.Rows(iFM(i))("Vt")
				dr("V") = _dtSource.Rows(iFM(i))("V")
				' InsertAt puts the copy just before the source row, so that row prints twice.
				' Only these six columns are copied.
				_dtSource.Rows.InsertAt(dr, iFM(i))
			Next

		ElseIf iMaxLine > iFM(0) Then
			' This case covers 26 to 49 rows. For example, with 30 rows iMaxLine is 29, which is
			' greater than 24, so one copy goes in at 24 and the table grows to 31 rows.
			dr = _dtSource.NewRow
			dr("鉄塔番号") = _dtSource.Rows(iFM(0))("鉄塔番号")
			dr("θ(°')") = _dtSource.Rows(iFM(0))("θ(°')")
			dr("TdhHoseiH") = _dtSource.Rows(iFM(0))("TdhHoseiH")
			dr("Vw") = _dtSource.Rows(iFM(0))("Vw")
			dr("Vt") = _dtSource.Rows(iFM(0))("Vt")
			dr("V") = _dtSource.Rows(iFM(0))("V")
			_dtSource.Rows.InsertAt(dr, iFM(0))

		End If


	End Sub

End Class
