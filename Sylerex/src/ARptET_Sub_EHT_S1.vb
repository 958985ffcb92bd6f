''' <summary>
''' 電気史料_高速度鉄塔共通データ
''' </summary>
''' <remarks></remarks>
Public Class ARptET_Sub_EHT_S1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Counts FetchData calls so each row fetch can show its number, zero-padded to two digits, in
    ''' the wait dialog.
    ''' </summary>
    Private _FetchCount As Integer = 1   'データロード処理状態数表示用
    Private ReadOnly _printTani As Boolean
    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource1 As DataTable)
        MyBase.New()
        InitializeComponent()
        ' The unit setting is read once here, so changing it later does not affect a report that
        ' has already been built.
        _printTani = FrmESPT.IstFrmESPTension.PrintTani
        _dtSource = dtSource1
    End Sub
    'データロード時に呼ばれます。セクションレポートのフィールドの変更ができます。
    Private Sub ARptET_Sub_EHT_S1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _FetchCount)) '処理状況更新表示
        _FetchCount += 1

        Dim tdNo As String = Me.Fields("鉄塔番号").Value.ToString
        Me.txtTNo.Text = tdNo
        Me.txtH.Text = String.Format("{0,7:0.0}", Cls.ClsMy.StringSignPlus(Me.Fields("TdhHoseiH").Value.ToString))
        ' When PrintTani is set, both tension values get four decimals, otherwise two; both are
        ' right-aligned in a field eight characters wide.
        If _printTani Then '1.000倍の場合
            Me.txtTsd.Text = String.Format("{0,8:0.0000}", Me.Fields("Tsx0").Value)
            Me.txtTse.Text = String.Format("{0,8:0.0000}", Me.Fields("Tsh0").Value)
        Else
            Me.txtTsd.Text = String.Format("{0,8:0.00}", Me.Fields("Tsx0").Value)
            Me.txtTse.Text = String.Format("{0,8:0.00}", Me.Fields("Tsh0").Value)
        End If
    End Sub
    'レポート開始時に呼ばれます。レポートで使用する変数の初期化などができます。
    Private Sub ARptET_Sub_EHT_S1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Rows must be inserted before binding and before counting, so the progress maximum
        ' includes the inserted rows.
        Call MakeDtSource()     '元データ作成
        Me.DataSource = _dtSource                                               'データソースを追加
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSource.Rows.Count + 1        '状況表示数設定
        dlgWait.IstDialogWait.FreeText = "発生水平張力等の生成中"
    End Sub

    ''' <summary>
    ''' 元データ作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeDtSource()
        Dim maxNo As Integer = _dtSource.Rows.Count - 1 '-1はタイトル行
        Dim ary() As Integer = {20, 45}
        ' Rows are copied only where the source index exists: 47 rows (maxNo 46) copy rows 45 and
        ' 20, while 22 to 46 rows copy row 20 only.
        If maxNo > ary(1) Then
            Dim row As DataRow
            ' Index 45 is handled before index 20, because an insert at 20 would shift the old row
            ' 45 down to 46.
            For i As Integer = 1 To 0 Step -1
                Dim idx As Integer = ary(i)
                row = _dtSource.NewRow
                row("鉄塔番号") = _dtSource.Rows(idx)("鉄塔番号")
                row("TdhHoseiH") = _dtSource.Rows(idx)("TdhHoseiH")
                row("Tsx0") = _dtSource.Rows(idx)("Tsx0")
                row("Tsh0") = _dtSource.Rows(idx)("Tsh0")
                ' The copy goes in at idx, so the original row moves down one place and appears
                ' twice in a row.
                _dtSource.Rows.InsertAt(row, idx)
            Next
        ElseIf maxNo > ary(0) Then
            Dim row As DataRow = _dtSource.NewRow
            Dim idx As Integer = ary(0)
            row("鉄塔番号") = _dtSource.Rows(idx)("鉄塔番号")
            row("TdhHoseiH") = _dtSource.Rows(idx)("TdhHoseiH")
            row("Tsx0") = _dtSource.Rows(idx)("Tsx0")
            row("Tsh0") = _dtSource.Rows(idx)("Tsh0")
            _dtSource.Rows.InsertAt(row, idx)
        End If
    End Sub

End Class
