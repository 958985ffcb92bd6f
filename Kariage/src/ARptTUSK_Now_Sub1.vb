' Fills a report from the DataTable given to the constructor. At report start, MakeDtSource
' inserts duplicate rows at fixed positions in that table, and the table is then bound as the data
' source. FetchData copies six columns of each fetched row into the text boxes.
Option Strict Off
Option Explicit On

Public Class ARptTUSK_Now_Sub1
    '
    Private _dtSource As DataTable
    '
    '鉄塔使用率
    '
    '   Source  DataTable
    '
    Public Sub New(ByVal dtSource As DataTable)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '
        _dtSource = dtSource

    End Sub

    Private Sub ARptTUSK_Now_Sub1_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        '
        txtTNo.Text = Fields("鉄塔番号").Value.ToString
        txtShita.Text = Fields("θ(°')").Value.ToString
        ' Right-aligned in seven characters with one decimal, e.g. 12.34 gives "   12.3".
        txtH.Text = String.Format("{0,7:0.0}", Fields("TdhHoseiH").Value)
        txtVw.Text = Fields("Vw").Value.ToString
        txtVt.Text = Fields("Vt").Value.ToString
        txtV.Text = Fields("V").Value.ToString

    End Sub

    Private Sub ARptTUSK_Now_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The rows must be inserted before binding; the caller's own DataTable is changed in
        ' place.
        MakeDtSource()
        DataSource = _dtSource
        '
    End Sub
    '
    Private Sub MakeDtSource()
        '
        Dim maxCnt As Integer = _dtSource.Rows.Count - 1
        ' Each listed index is copied and the copy inserted at that same index, so that row
        ' appears twice in a row.
        Dim ijyousen() As Integer = New Integer() {24, 48}
        Dim ij As Integer
        Dim s As Integer = 1
        Dim dr As DataRow
        ' Needs at least 50 rows; going 48 then 24 keeps index 24 unshifted by the first insert,
        ' so 50 rows become 52.
        If maxCnt > ijyousen(1) Then
            For ij = s To 0 Step -1
                dr = _dtSource.NewRow
                dr.Item("鉄塔番号") = _dtSource.Rows(ijyousen(ij)).Item("鉄塔番号")
                dr.Item("θ(°')") = _dtSource.Rows(ijyousen(ij)).Item("θ(°')")
                dr.Item("TdhHoseiH") = _dtSource.Rows(ijyousen(ij)).Item("TdhHoseiH")
                dr.Item("Vw") = _dtSource.Rows(ijyousen(ij)).Item("Vw")
                dr.Item("Vt") = _dtSource.Rows(ijyousen(ij)).Item("Vt")
                dr.Item("V") = _dtSource.Rows(ijyousen(ij)).Item("V")
                _dtSource.Rows.InsertAt(dr, ijyousen(ij))
            Next
        ElseIf maxCnt > ijyousen(0) Then
            dr = _dtSource.NewRow
            dr.Item("鉄塔番号") = _dtSource.Rows(ijyousen(0)).Item("鉄塔番号")
            dr.Item("θ(°')") = _dtSource.Rows(ijyousen(0)).Item("θ(°')")
            dr.Item("TdhHoseiH") = _dtSource.Rows(ijyousen(0)).Item("TdhHoseiH")
            dr.Item("Vw") = _dtSource.Rows(ijyousen(0)).Item("Vw")
            dr.Item("Vt") = _dtSource.Rows(ijyousen(0)).Item("Vt")
            dr.Item("V") = _dtSource.Rows(ijyousen(0)).Item("V")
            _dtSource.Rows.InsertAt(dr, ijyousen(0))
        End If

    End Sub
End Class
