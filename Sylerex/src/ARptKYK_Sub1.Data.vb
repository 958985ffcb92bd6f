' Fills a report of deviation angle, lateral swing angle and sag for each tower. The constructor
' loads the wire table and three calculated tables. At report start, MakeSourceDt transposes them
' into three display tables of the same shape: row 0 holds tower labels and each later row holds
' one state. Setting then sizes the position box and a wait dialog opens. FetchData steps through
' the rows with _fetchCount, one detail record per state, and closes the dialog at end of data.
Imports Cls

Partial Public Class ARptKYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private _dtVSource As New DataTable      'レポートデータソースのテーブル
    Private _dtYSource As New DataTable      'レポートデータソースのテーブル
    Private _dtESource As New DataTable      'レポートデータソースのテーブル
    ''' <summary>
    ''' Fetch n reads source row n+1, because row 0 holds the tower labels.
    ''' </summary>
    Private _fetchCount As Integer = 0      'FetchData回数をカウントする変数

    'コンストラクタ
    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        ' Read before the calculated tables below, because DtKykV and DtKykY take this value.
        _printTani = FrmK_EKYK.IstFrmK_EKYK.PrintTani

        _dtSylerex = _IstFrmMain.DtSylerex      'データテーブル（電線諸元）
        _dtV = ClsCalc.DtKykV(_printTani)         '偏差角のデータテーブル
        _dtY = ClsCalc.DtKykY(_printTani)         '横振れ角のデータテーブル
        _dtE = ClsCalc.DtKykE                       '弛度のデータテーブル

    End Sub

    '--------------------------------------------------
    'ActiveReportのFectchDataイベントを利用し、データソースへのデータ格納を行う
    'FetchDataのeArgs.EOFにTrueが入るまで１レコードづつ処理が行われる
    '--------------------------------------------------
    Private Sub ARptKYK_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' With 4 source rows, fetches 0, 1 and 2 write rows 1 to 3; at count 3 the test fails and
        ' no record is written.
        If _fetchCount < _dtVSource.Rows.Count - 1 Then

            'レポートのフィールドにセットするデータがある
            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))
            'ステータスを表示

            Dim key As String, i As Integer

            ' Every key from 01 up to the column count must name an existing text box in
            ' GroupHeader1 and Detail.
            For i = 1 To _dtVSource.Columns.Count    'テーブルの鉄塔番号の数だけループ
                key = String.Format("{0:00}", i)
                ' Tower labels are written to the group header only on the first fetch.
                If _fetchCount = 0 Then
                    Dim obj As Object = GroupHeader1.Controls("txtTNo" & key)
                    CType(obj, DataDynamics.ActiveReports.TextBox).Text = _dtVSource.Rows(0)(i - 1).ToString     '鉄塔番号をセット
                End If

                Dim obj2 As Object = Detail.Controls("txtV" & key)
                ' {0,5} right-aligns each value in a five-character field; box i shows source
                ' column i-1, so box 01 shows the unset first column of a data row.
                CType(obj2, DataDynamics.ActiveReports.TextBox).Text() = String.Format("{0,5}", _dtVSource.Rows(_fetchCount + 1)(i - 1))
                Dim obj3 As Object = Detail.Controls("txtH" & key)
                CType(obj3, DataDynamics.ActiveReports.TextBox).Text() = String.Format("{0,5}", _dtYSource.Rows(_fetchCount + 1)(i - 1))
                Dim obj4 As Object = Detail.Controls("txtE" & key)
                CType(obj4, DataDynamics.ActiveReports.TextBox).Text() = String.Format("{0,5}", _dtESource.Rows(_fetchCount + 1)(i - 1))
                txtJyoutaiNo.Text() = "(" & CStr(_fetchCount + 1) & ")"

            Next

            txtPosition.Text() = ClsCH.CwPos(_fetchCount)           'Ｙ座標

            _fetchCount += 1
        End If

        ' EOF is set to False only above; once it reads True, the wait dialog is closed.
        If eArgs.EOF = True Then
            'レポートのフィールドにセットするデータがもうない場合は、
            'ステータス表示ダイアログを閉じる
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    '--------------------------------------------------
    'レポートスタート時の処理
    '--------------------------------------------------
    Private Sub ARptKYK_Sub1_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        '------------------------------------
        'レポートに必要なDataTableの生成
        'レポートスタート時に行う
        '------------------------------------
        MakeSourceDt()

        ' Must follow MakeSourceDt, because Setting reads the column count of _dtVSource.
        Setting()           'レポート用の設定

        'ステータス表示ダイアログを表示
        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "金車横振れ角のレポートを生成中"
        dlg.Show()

    End Sub

    Private Sub Setting()

        Dim key As String, posX As Single, pf As PointF

        ' The column count is the tower count plus one, so 5 towers make txtV06 the box looked up.
        Dim i As Integer = _dtVSource.Columns.Count

        key = String.Format("{0:00}", i)

        pf = CType(Detail.Controls("txtV" & key), DataDynamics.ActiveReports.TextBox).Location

        posX = pf.X

        ' The width becomes that box's left X coordinate.
        txtPosition.Width = posX

    End Sub

    '----------------------------------------------------
    'レポートに必要なデータテーブルを生成する
    'レポートスタート時に行う
    '----------------------------------------------------
    Private Sub MakeSourceDt()
        ' Each source row is one column (a state) of the calculated tables, and each source column
        ' is one of their rows.
        Dim n As Integer            'ループ用
        Dim i, j As Integer

        '-------------------------------
        '列定義の追加　テーブル1と合わせる
        '-------------------------------
        For n = 0 To _IstFrmMain.DtSylerex.Rows.Count
            'テーブル１と行数を合わせる
            'コレクションはDetailセクションで指定された順に格納
            _dtVSource.Columns.Add(n.ToString)
            ' The loop bound is inclusive, so 5 towers give columns 0 to 5.
            _dtYSource.Columns.Add(n.ToString)
            _dtESource.Columns.Add(n.ToString)
        Next

        '-------------------------------
        'データテーブルのセット
        '-------------------------------
        For i = 0 To _dtV.Columns.Count     '行

            ' The label row plus one row per calculated column gives _dtV.Columns.Count + 1 rows.
            _dtVSource.Rows.Add()
            _dtYSource.Rows.Add()
            _dtESource.Rows.Add()

            ' Column j reaches _dtV.Rows.Count + 1, so the source tables need at least
            ' _dtV.Rows.Count + 2 columns. MakeSourceDt creates DtSylerex.Rows.Count + 1 columns, so
            ' with 5 towers _dtV may hold at most 4 rows.
            For j = 0 To _dtV.Rows.Count + 1    '列
                ' Row 0 gets (D) first, (E) after the last data column, and between them the tower
                ' number from wire-table row j-1.
                If i = 0 AndAlso j = 0 Then
                    _dtVSource.Rows(i)(j) = "(D)"
                ElseIf i = 0 AndAlso j = _dtV.Rows.Count + 1 Then
                    _dtVSource.Rows(i)(j) = "(E)"
                ElseIf i = 0 Then
                    _dtVSource.Rows(i)(j) = _dtSylerex.Rows(j - 1)("鉄塔番号")
                End If

                Select Case j
                    ' Only columns 1 to _dtV.Rows.Count of data rows get values; the first and
                    ' last columns stay unset.
                    Case 1 To _dtV.Rows.Count   '横振れ角表データの行数
                        If i <> 0 Then
                            ' ClsMy.MyIIF picks either the two-decimal or the whole-number pattern
                            ' from _printTani.
                            _dtVSource.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                                                   Convert.ToDecimal(_dtV.Rows(j - 1)(i - 1)))
                            _dtYSource.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                                                   Convert.ToDecimal(_dtY.Rows(j - 1)(i - 1)))
                            ' Sag always uses one decimal, so 2.345 shows as 2.3.
                            _dtESource.Rows(i)(j) = String.Format("{0:0.0}", _
                                                                   Convert.ToDecimal(_dtE.Rows(j - 1)(i - 1)))
                        End If
                End Select
            Next
        Next

    End Sub

End Class
