' Fills a three-panel ActiveReports subreport in unbound mode with swing-angle and gap values per
' tower. At report start, MakeSourceDt transposes the calculated V, Y and E tables into three
' string tables. Their first row holds tower labels and each later row holds one state. Setting
' then sizes a text box from the built column count, and a wait dialog opens. Each FetchData call
' writes one state row into the detail text boxes and advances _fetchCount, and the dialog closes
' when no row remains.
Imports System.Data.OleDb
Imports Cls
Imports Cls.ClsKou
Imports Cls.ClsMain.Operation
Partial Public Class ARptKYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '-------------------------------------------------------------------------------
    '   クラス変数
    '-------------------------------------------------------------------------------

    Private ReadOnly _dtVSource As New DataTable               '金車横振れ角用ソースデータテーブル
    Private ReadOnly _dtYSource As New DataTable               '金車縦振れ角用ソースデータテーブル
    Private ReadOnly _dtESource As New DataTable               '遊間用ソースデータテーブル

    ''' <summary>
    ''' Zero-based index of the next state to print; source row _fetchCount + 1 is read because row
    ''' 0 holds the tower labels.
    ''' </summary>
    Private _fetchCount As Integer = 0                         'フェッチカウント

    '-------------------------------------------------------------------------------
    '   コンストラクタ
    '-------------------------------------------------------------------------------
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '-------------------------------------------------------------------------------
        '   クラス変数初期化
        '-------------------------------------------------------------------------------
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _printTani = FrmK_EKYK.IstFrmK_EKYK.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex

        ' The V and Y tables are requested with the print-unit setting; E is not.
        _dtV = ClsCalc.DtKykV(_printTani)
        _dtY = ClsCalc.DtKykY(_printTani)
        _dtE = ClsCalc.DtKykE
    End Sub

    '-------------------------------------------------------------------------------
    '   イベント
    '-------------------------------------------------------------------------------
    Private Sub ARptKYK_Sub3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' Rows.Count - 1 records are printed, one per state, skipping the label row; e.g. 64
        ' source rows give 63 detail records. When this test fails EOF is not cleared, so the
        ' detail loop stops and the dialog below closes.
        If _fetchCount < _dtVSource.Rows.Count - 1 Then
            eArgs.EOF = False

            'ダイアログカウントセット
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))               'ダイアログカウントセット

            For i As Integer = 1 To _dtVSource.Columns.Count
                Dim iStr As String = String.Format("{0:00}", i)

                ' Tower labels come only from row 0 and are written once, on the first fetch;
                ' later records keep that text.
                If _fetchCount = 0 Then
                    CType(Me.Detail.Controls("txtTNo" & iStr), DataDynamics.ActiveReports.TextBox).Text = _dtVSource.Rows(0)(i - 1).ToString
                End If
                ' {0,5} right-aligns to five characters, e.g. "1.23" becomes " 1.23"; box suffixes
                ' are two-digit and one-based, so source column i - 1 feeds box number i.
                CType(Me.Detail.Controls("txtV" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtVSource.Rows(_fetchCount + 1)(i - 1))
                CType(Me.Detail.Controls("txtH" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtYSource.Rows(_fetchCount + 1)(i - 1))
                CType(Me.Detail.Controls("txtE" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtESource.Rows(_fetchCount + 1)(i - 1))

                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"
            Next
            ' Every 21 states fill one panel: a state shows its own position on its panel, earlier
            ' panels show CwPosAllTsuke and later ones CwPosAllHiki. E.g. _fetchCount 30 puts
            ' CwPos(9) in txtPosition2.
            If _fetchCount < 21 Then '1面目
                txtPosition.Text = ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = ClsCH.CwPosAllHiki
                txtPosition3.Text = ClsCH.CwPosAllHiki

            ElseIf _fetchCount < 42 Then '2面目
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPos(_fetchCount - 21)
                txtPosition3.Text = ClsCH.CwPosAllHiki

            Else '3面目
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPosAllTsuke
                txtPosition3.Text = ClsCH.CwPos(_fetchCount - 42)

            End If
            _fetchCount += 1
        End If

        If eArgs.EOF Then
            'ダイアログ終了
            dlgWait.IstDialogWait.CloseDlg()                                                        'ダイアログ終了
        End If

    End Sub

    Private Sub ARptKYK_Sub3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '-------------------------------------------------------------------------------
        '   レポートソースデータテーブルにデータを設定する
        '-------------------------------------------------------------------------------
        MakeSourceDt()                                                          'ソースデータ作成

        ' Must follow MakeSourceDt, since Setting reads the column count of the built table.
        Call Setting()

        '-------------------------------------------------------------------------------
        '   ダイアログを表示する
        '-------------------------------------------------------------------------------
        Dim dialogWait As New dlgWait(_dtSylerex.Rows.Count + 1)
        ' FreeText is set through the shared IstDialogWait instance, not through the local
        ' dialogWait.
        dlgWait.IstDialogWait.FreeText = "金車横振れ角のレポートを生成中"                           'フリーテキストセット
        dialogWait.Show()
        '-------------------------------------------------------------------------------
    End Sub

    Private Sub Setting()
        Dim iStr As String = String.Format("{0:00}", _dtVSource.Columns.Count)
        ' The left edge of the last txtV box becomes txtPosition3's width; e.g. 12 source columns
        ' read txtV12.
        Dim width As Single = CType(Me.Detail.Controls("txtV" & iStr), DataDynamics.ActiveReports.TextBox).Location.X
        txtPosition3.Width = width
    End Sub
    Private Sub MakeSourceDt()

        '-------------------------------------------------------------------------------
        '   ソースデータテーブルを作成する
        '-------------------------------------------------------------------------------
        For col As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
            ' One column per DtSylerex row plus one, indexed 0 to Rows.Count.
            _dtVSource.Columns.Add(col.ToString)
            _dtYSource.Columns.Add(col.ToString)
            _dtESource.Columns.Add(col.ToString)
        Next
        '-------------------------------------------------------------------------------
        '   行数分ループ
        '-------------------------------------------------------------------------------
        For col As Integer = 0 To _dtV.Columns.Count
            ' One source row per _dtV column plus row 0 for labels, so the data is transposed: a
            ' _dtV column becomes a source row and a _dtV row becomes a source column.
            _dtVSource.Rows.Add()
            _dtYSource.Rows.Add()
            _dtESource.Rows.Add()
            ' Despite the names, col indexes source rows and row indexes source columns. Positions
            ' 0 and _dtV.Rows.Count + 1 are the (D) and (E) ends; between them, label entries come
            ' from 鉄塔番号 of DtSylerex row row - 1.
            For row As Integer = 0 To _dtV.Rows.Count + 1
                If col = 0 And row = 0 Then
                    _dtVSource.Rows(col)(row) = "(D)"
                ElseIf col = 0 And row = _dtV.Rows.Count + 1 Then
                    _dtVSource.Rows(col)(row) = "(E)"
                ElseIf col = 0 Then '鉄塔番号
                    _dtVSource.Rows(col)(row) = _dtSylerex.Rows(row - 1)("鉄塔番号")
                End If

                Select Case row
                    Case 1 To _dtV.Rows.Count
                        If col <> 0 Then
                            ' V and Y use two decimals or none depending on _printTani, chosen
                            ' through ClsMy.MyIIF, while E always has one; e.g. 3.456 gives "3.46"
                            ' or "3", and an E value of 2.36 gives "2.4". The end columns of data
                            ' rows stay empty.
                            _dtVSource.Rows(col)(row) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(row - 1)(col - 1)))
                            _dtYSource.Rows(col)(row) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtY.Rows(row - 1)(col - 1)))
                            _dtESource.Rows(col)(row) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(row - 1)(col - 1)))
                        End If
                End Select

            Next
        Next
        '-------------------------------------------------------------------------------
    End Sub

End Class
