' Builds a report by transposing the tension, dip angle, virtual support height and minimum ground
' clearance tables from ClsCalc into string tables, then writing one row into numbered text boxes
' on each FetchData call. The constructor captures the source tables and the print unit flag.
' ReportStart then builds the transposed tables and the tower label list, sizes the position box
' and opens a wait dialog. Each fetch reads and then advances _fetchCount, and fills the header
' and footer labels only on the first pass. Once EOF is reached, the dialog is closed.
Option Strict On
Option Explicit On
Imports Cls
Partial Public Class ARptCYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "クラス内変数"
    ''' <summary>
    ''' MakeSourceDt fills this once with "(D)", then tower numbers, then "(E)", so its count is
    ''' _dtSylerex.Rows.Count + 1. That count bounds how many rows FetchData emits.
    ''' </summary>
    Private _AryTettouNo As New ArrayList '張力ゼロの鉄塔（スパン）を配列へ（鉄塔№）
    '基準鉄塔数分のデータテーブル
    '各鉄塔の径間（パターン）分のデータテーブル
    Private _dtTSource As New DataTable                  '張力データテーブル
    Private _dtDipSource As New DataTable              '伏角データテーブル
    Private _dtSitSource As New DataTable             '仮想支持点高さデータテーブル
    Private _dtLSource As New DataTable                  '最小地上高データテーブル
    ''' <summary>
    ''' Holds one entry per clearance column, from ClsMy.ScopeMaxValue over rows 0 through that
    ''' column's index. _AryLmaxT uses the rows after that index instead.
    ''' </summary>
    Private _AryLmaxH As New ArrayList           '最小地上高値が最大の径間長（実際値）を配列へ
    Private _AryLmaxT As New ArrayList          '最小地上高値が最大の径間長（実際値）を配列へ
    Private _fetchCount As Integer = 0        '現在の行インデックス
#End Region

    '変数初期化
    Public Sub New()
        Me.InitializeComponent()
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _printTani = FrmK_ECYK.IstFrmK_ECYK.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtT = ClsCalc.DtCykT(_printTani)
        '延線用DtCykT,DtCykDip,DtCykSit,DtCykL
        _dtDip = ClsCalc.DtCykDip
        _dtSit = ClsCalc.DtCykSit
        _dtL = ClsCalc.DtCykL
    End Sub

    '簡易フェッチイベント
    Private Sub ARptCYK_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' Once _fetchCount reaches the label count, EOF is not set to False here, so the report
        ' ends and the dialog-close check below runs.
        If _fetchCount >= _AryTettouNo.Count Then
        Else
            eArgs.EOF = False
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))
            Dim tNo As String
            Dim i As Integer
            ' The loop runs one step past the last column, so the header and footer get one more
            ' tower label than there are data columns. The Select Case ranges keep table access
            ' inside the columns. For example, i = 0 gives the suffix "01" and targets txtT01.
            For i = 0 To _dtTSource.Columns.Count
                tNo = String.Format("{0:00}", i + 1)
                ' The header and footer labels do not change between rows, so they are filled only
                ' on the first fetch.
                If _fetchCount = 0 Then
                    '1行目のフェッチ時設定
                    CType(Me.GroupHeader1.Controls("txtTNo" & tNo), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo.Item(i).ToString
                    CType(Me.GroupFooter1.Controls("txtTNoGF" & tNo), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo.Item(i).ToString
                    Select Case i
                        ' The clearance table has as many columns as the tension table, because
                        ' both were built from _dtT.Rows.Count. This range matches the entries
                        ' added to _AryLmaxH and _AryLmaxT.
                        Case 0 To _dtLSource.Columns.Count - 1
                            CType(Me.GroupFooter1.Controls("txtLmaxH" & tNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _AryLmaxH.Item(i))
                            CType(Me.GroupFooter1.Controls("txtLmaxT" & tNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _AryLmaxT.Item(i))
                        Case Else
                    End Select
                End If
                Select Case i
                    Case 0 To _dtTSource.Columns.Count - 1
                        CType(Me.Detail.Controls("txtT" & tNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTSource.Rows(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtDip" & tNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDipSource.Rows(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtSit" & tNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSitSource.Rows(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtL" & tNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtLSource.Rows(_fetchCount).Item(i))
                        Me.txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
                    Case Else
                End Select
            Next
            ' Reads the position text for the current row index before the index is advanced.
            Me.txtPosition.Text = ClsCH.CwPos(_fetchCount)
            _fetchCount += 1
        End If
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If
    End Sub

    Private Sub ARptCYK_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'ソースデータテーブルの生成
        MakeSourceDt()
        ' Setting reads _AryTettouNo, so it must run after MakeSourceDt.
        Setting()
        ' The dialog total equals _AryTettouNo.Count, which matches the number of fetched rows
        ' reported through NowCount.
        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "延線時弛度、横振れ角、横振れ巾のレポートを生成中"
        dlg.Show()
    End Sub

    Private Sub Setting()
        Dim maxTettouNo As Integer = _AryTettouNo.Count
        Dim tNo As String = String.Format("{0:00}", maxTettouNo)
        ' With 12 labels, this reads txtTNo12, and the position box width becomes that label's
        ' left X.
        Dim iLeft As Single = CType(Me.GroupHeader1.Controls("txtTNo" & tNo), DataDynamics.ActiveReports.TextBox).Location.X
        Me.txtPosition.Width = iLeft
    End Sub

    'ソースデータテーブルの生成
    Private Sub MakeSourceDt()
        Dim j, i As Integer
        ' Source columns come from the rows of _dtT and source rows come from its columns, which
        ' transposes the data.
        For j = 0 To _dtT.Rows.Count - 1
            _dtTSource.Columns.Add(j.ToString)
            _dtDipSource.Columns.Add(j.ToString)
            _dtSitSource.Columns.Add(j.ToString)
            _dtLSource.Columns.Add(j.ToString)
        Next
        For j = 0 To _dtT.Columns.Count - 1
            _dtTSource.Rows.Add()
            _dtDipSource.Rows.Add()
            _dtSitSource.Rows.Add()
            _dtLSource.Rows.Add()
            ' i runs up to _dtSylerex.Rows.Count inclusive so that "(E)" can be appended. The
            ' label list is built only when j = 0, and the tower rows are read at i - 1 because
            ' index 0 holds "(D)".
            For i = 0 To _dtSylerex.Rows.Count
                If j = 0 AndAlso i = 0 Then
                    _AryTettouNo.Add("(D)")
                ElseIf j = 0 AndAlso i = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf j = 0 Then
                    _AryTettouNo.Add(_dtSylerex.Rows(i - 1)("鉄塔番号"))
                End If
                Select Case i
                    Case 0 To _dtT.Rows.Count - 1
                        ' ClsMy.MyIIF on _printTani picks the tension format, with either two
                        ' decimals or none, so 12.345 becomes "12.35" or "12". The other three
                        ' tables always use one decimal.
                        _dtTSource.Rows(j).Item(i) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtT.Rows(i).Item(j)))                 '張力
                        _dtDipSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtDip.Rows(i).Item(j)))             '伏角
                        _dtSitSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtSit.Rows(i).Item(j)))            '仮想支持
                        _dtLSource.Rows(j).Item(i) = String.Format("{0:0.0}", Convert.ToDecimal(_dtL.Rows(i).Item(j)))           '地上高
                    Case Else

                End Select
            Next
        Next
        '地上高値が最大となる径間長を配列へ
        For i = 0 To _dtLSource.Columns.Count - 1
            ' The same column is scanned over rows 0 to i for H and over rows i + 1 to the last
            ' row for T.
            _AryLmaxH.Add(ClsMy.ScopeMaxValue(_dtLSource.Columns(i), 0, i, True))
            _AryLmaxT.Add(ClsMy.ScopeMaxValue(_dtLSource.Columns(i), i + 1, _dtLSource.Rows.Count - 1, True))
        Next
    End Sub
End Class
