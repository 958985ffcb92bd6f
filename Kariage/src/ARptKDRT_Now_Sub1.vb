' Feeds a report section from a DataTable handed to the constructor. At report start, the code
' repeats the row at index 24, and also index 48 in longer tables, by inserting a copy in front of
' it. It then binds the table as the data source. For each fetched record, FetchData copies six
' fields into text boxes.
Partial Public Class ARptKDRT_Now_Sub1

    ''' <summary>
    ''' The rows are inserted into this same table object, so the caller's table also gains them.
    ''' </summary>
    Private _dtSource As DataTable

#Region "データ設定"

    Public Sub New(ByVal dtSource As DataTable)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Call InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        _dtSource = dtSource

    End Sub

    Private Sub ARptKDRT_Now_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        '----------------------
        'テキストボックス　設定
        '----------------------
        txtTNo.Text = Me.Fields("鉄塔番号").Value.ToString
        txtShita.Text = Me.Fields("θ(°')").Value.ToString
        ' Right-aligns the value in 7 characters with one decimal, e.g. 12.345 becomes "   12.3".
        Me.txtHeight.Text = String.Format("{0,7:0.0}", Me.Fields("TdhHoseiH").Value)
        txtV.Text = Me.Fields("V").Value.ToString
        txtH.Text = Me.Fields("H").Value.ToString
        txtG.Text = Me.Fields("G").Value.ToString

    End Sub

#End Region

#Region "レポートスタート"

    Private Sub ARptKDRT_Now_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        ' Must run before the binding so the report reads the table with the inserted rows.
        Call MakeDtSource()

        'データソースに設定
        DataSource = _dtSource

    End Sub

    Private Sub MakeDtSource()

        ' This is the last row index: 30 rows give 29, which exceeds 24 only, so one copy is
        ' inserted.
        Dim cnt As Integer = _dtSource.Rows.Count - 1
        Dim drNewRow As DataRow

        '追加位置
        '48行を超えていたら、48行目と24行目にデーターを追加
        '24行を超えていたら、24行目にデーターを追加
        Dim KaniPosition() As Integer = New Integer(1) {24, 48}
        If cnt > KaniPosition(1) Then
            ' Inserts at 48 before 24, so the first insertion does not shift row 48.
            For i As Integer = 1 To 0 Step -1

                '空行の追加
                drNewRow = _dtSource.NewRow()

                '追加行にデーターを設定
                drNewRow("鉄塔番号") = _dtSource.Rows(KaniPosition(i))("鉄塔番号")
                drNewRow("TdhHoseiH") = _dtSource.Rows(KaniPosition(i))("TdhHoseiH")
                drNewRow("θ(°')") = _dtSource.Rows(KaniPosition(i))("θ(°')")
                drNewRow("V") = _dtSource.Rows(KaniPosition(i))("V")
                drNewRow("H") = _dtSource.Rows(KaniPosition(i))("H")
                drNewRow("G") = _dtSource.Rows(KaniPosition(i))("G")

                'データを空行に挿入
                _dtSource.Rows.InsertAt(drNewRow, KaniPosition(i))

            Next
        ElseIf cnt > KaniPosition(0) Then

            '空行の追加
            drNewRow = _dtSource.NewRow()

            '追加行にデーターを設定
            drNewRow("鉄塔番号") = _dtSource.Rows(KaniPosition(0))("鉄塔番号")
            ' Only these six columns are copied; any other column keeps the new row's default.
            drNewRow("TdhHoseiH") = _dtSource.Rows(KaniPosition(0))("TdhHoseiH")
            drNewRow("θ(°')") = _dtSource.Rows(KaniPosition(0))("θ(°')")
            drNewRow("V") = _dtSource.Rows(KaniPosition(0))("V")
            drNewRow("H") = _dtSource.Rows(KaniPosition(0))("H")
            drNewRow("G") = _dtSource.Rows(KaniPosition(0))("G")

            'データを空行に挿入
            _dtSource.Rows.InsertAt(drNewRow, KaniPosition(0))

        End If

    End Sub

#End Region

End Class
