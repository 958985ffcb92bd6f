' Fills an ActiveReports detail section with one row of figures per fetch, using tables loaded
' from Cls.ClsCalc and the main form's data. The constructor loads only the result sets whose
' KentouEnd flag is set. ReportStart then builds the source tables, sizes the header, and opens a
' wait dialog. FetchData walks those source tables by _fetchCount until every row has been
' emitted, then closes the dialog.
Partial Public Class ARptKS_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " メンバー変数 "
	''' <summary>
	''' Column labels written into the txtTNo boxes on the first fetch; its count also decides the
	''' header width in Setting.
	''' </summary>
	Private _AryTettouNo As New ArrayList
	Private _dtVSource As New DataTable
	Private _dtGSource As New DataTable
	Private _dtESource As New DataTable
	Private _dtAdSource As New DataTable
	Private _dtAeSource As New DataTable
	Private _dtASource As New DataTable
	Private _dtFiSource As New DataTable
	Private _dtTSource As New DataTable
	Private _dtDipSource As New DataTable
	Private _dtLSource As New DataTable
	''' <summary>
	''' Zero-based index of the next source row to print; each successful fetch advances it by one.
	''' </summary>
	Private _fetchCount As Integer = 0
#End Region

#Region " プロパティー "
#End Region

	Public Sub New()
		MyBase.New()

		InitializeComponent()
		_printTani = FrmKS.IstFrmKS.PrintTani
		_dtSylerex = FrmSylerexMain.IstFrmSylerexMain.DtSylerex
		' Each KentouEnd flag gates one group of result tables, so a group that is not flagged
		' leaves its fields unassigned here.
		If FrmKS.IstFrmKS.KentouEnd(0) Then _dtV = Cls.ClsCalc.DtTuskV(_printTani)
		If FrmKS.IstFrmKS.KentouEnd(1) Then _dtG = Cls.ClsCalc.DtKdrtG(_printTani)
		If FrmKS.IstFrmKS.KentouEnd(2) Then _dtE = Cls.ClsCalc.DtKykE
		If FrmKS.IstFrmKS.KentouEnd(3) Then
			_dtAd = Cls.ClsCalc.DtKkkskAr1
			_dtAe = Cls.ClsCalc.DtKkkskAr2
			_dtA = Cls.ClsCalc.DtKkkskAr
			_dtFi = Cls.ClsCalc.DtKkkskFi
		End If
		If FrmKS.IstFrmKS.KentouEnd(4) Then
			_dtT = Cls.ClsCalc.DtCykT(_printTani)
			_dtDip = Cls.ClsCalc.DtCykDip
			_dtL = Cls.ClsCalc.DtCykL
		End If
	End Sub

	''' <summary>
	''' Runs once per detail record: it prints rows while _fetchCount &lt; row count + 1, so three
	''' data rows give four records.
	''' </summary>
	Private Sub ARptKS_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

		'データソースの終端でなければ
		If _fetchCount < _dtSylerex.Rows.Count + 1 Then
			'EOF＝False（データ有）
			eArgs.EOF = False
			'待機中画面の経過状態を更新
			dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

			'数量の設定
			For j As Integer = 0 To _dtSylerex.Rows.Count + 1
				' Builds the two-digit suffix of the control names, so j = 0 addresses txtV01 and
				' j = 9 addresses txtV10.
				Dim lCount As String = String.Format("{0:00}", j + 1)
				'項目名
				If _fetchCount = 0 Then DirectCast(Me.Detail.Controls("txtTNo" & lCount), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(j).ToString
				'数量
				DirectCast(Me.Detail.Controls("txtV" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtVSource.Rows(_fetchCount).Item(j).ToString)
				DirectCast(Me.Detail.Controls("txtG" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtGSource.Rows(_fetchCount).Item(j).ToString)
				DirectCast(Me.Detail.Controls("txtE" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtESource.Rows(_fetchCount).Item(j).ToString)
				' These four groups pass through StringSignPlus before being padded to five
				' characters.
				DirectCast(Me.Detail.Controls("txtAd" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtAdSource.Rows(_fetchCount).Item(j).ToString))
				DirectCast(Me.Detail.Controls("txtAe" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtAeSource.Rows(_fetchCount).Item(j).ToString))
				DirectCast(Me.Detail.Controls("txtA" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtASource.Rows(_fetchCount).Item(j).ToString))
				DirectCast(Me.Detail.Controls("txtF" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtFiSource.Rows(_fetchCount).Item(j).ToString))
				' T, Dip and L fill only the first row-count columns, so the last two columns are
				' left unset for them.
				Select Case j
					Case 0 To _dtSylerex.Rows.Count - 1
						DirectCast(Me.Detail.Controls("txtT" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTSource.Rows(_fetchCount).Item(j).ToString)
						DirectCast(Me.Detail.Controls("txtDip" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDipSource.Rows(_fetchCount).Item(j).ToString)
						DirectCast(Me.Detail.Controls("txtL" & lCount), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtLSource.Rows(_fetchCount).Item(j).ToString)
				End Select
				' Shows the one-based record number, so _fetchCount = 2 prints "(3)".
				txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
				txtJyoutaiNo2.Text = "(" & CStr(_fetchCount + 1) & ")"
			Next

			' The first 21 records take a per-index position paired with CwPosAllHiki; later ones
			' pair CwPosAllTsuke with CwPos offset by 20, so record 21 uses CwPos(1).
			If _fetchCount < 21 Then
				txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
				txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
			Else
				txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
				txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 20)
			End If
			_fetchCount += 1
		End If

		' When the print branch was skipped, EOF keeps its incoming value, and a True value closes
		' the wait dialog.
		If eArgs.EOF Then
			dlgWait.IstDialogWait.CloseDlg()
		End If

	End Sub

	Private Sub ARptKS_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
		'ソースデータテーブルの作成
		MakeSourceDt()
		'書式設定
		Call Setting()
		'帳票作成待ち画面表示
		Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
		' The dialog's total is row count + 1, which matches the number of records FetchData
		' emits.
		dlgWait.IstDialogWait.FreeText = "検討結果一覧を生成中"
		dlg.Show()
	End Sub

	''' <summary>
	''' Sets txtPosition2's width to the left edge of the last label box, e.g. five labels give the
	''' X of txtTNo05.
	''' </summary>
	Private Sub Setting()
		'項目名
		Dim vLeft As Single
		Dim col As Integer = _AryTettouNo.Count
		Dim Num As String = String.Format("{0:00}", col)
		vLeft = CType(Me.Detail.Controls("txtTNo" & Num), DataDynamics.ActiveReports.TextBox).Location.X
		txtPosition2.Width = vLeft
	End Sub
End Class
