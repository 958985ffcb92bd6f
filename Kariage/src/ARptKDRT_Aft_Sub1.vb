' Feeds a table of tower rows (number, angle, height, V, H, G) into a report. The constructor only
' stores the DataTable. When the report starts, MakeDtSource inserts copied rows into that same
' table and binds it as the data source. FetchData then copies each row's fields into the text
' boxes.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class ARptKDRT_Aft_Sub1
    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)
        MyBase.New()

        InitializeComponent()

        _dtSource = dtSource
    End Sub

    Private Sub ARptKDRT_Aft_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        txtTNo.Text = Fields("鉄塔番号").Value.ToString
        txtShita.Text = Fields("θ(°')").Value.ToString
        ' A numeric height is right-aligned in seven characters with one decimal, so 12.345
        ' becomes "   12.3".
        txtHeight.Text = String.Format("{0,7:0.0}", Fields("TdhHoseiH").Value)
        txtV.Text = Fields("V").Value.ToString
        txtH.Text = Fields("H").Value.ToString
        txtG.Text = Fields("G").Value.ToString
    End Sub

    Private Sub ARptKDRT_Aft_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        MakeDtSource()
        ' Binding happens after the inserts so the report reads the adjusted rows.
        Me.DataSource = _dtSource
    End Sub

    ''' <summary>
    ''' データソース作成
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub MakeDtSource()
        ' This is the last row index: a table of 26 to 49 rows gets one copy at index 24, and one
        ' of 50 or more also gets one at 48.
        Dim intRowCnt As Integer = _dtSource.Rows.Count - 1
        Dim intFlmCnt() As Integer = New Integer() {24, 48}

        If intRowCnt > intFlmCnt(1) Then
            Dim npRow As Data.DataRow

            'ダミーを2行セットして本配線の調整
            For ii As Integer = 1 To 0 Step -1
                npRow = _dtSource.NewRow
                npRow.Item("鉄塔番号") = _dtSource.Rows(intFlmCnt(ii)).Item("鉄塔番号")
                npRow.Item("TdhHoseiH") = _dtSource.Rows(intFlmCnt(ii)).Item("TdhHoseiH")
                npRow.Item("θ(°')") = _dtSource.Rows(intFlmCnt(ii)).Item("θ(°')")
                npRow.Item("V") = _dtSource.Rows(intFlmCnt(ii)).Item("V")
                npRow.Item("H") = _dtSource.Rows(intFlmCnt(ii)).Item("H")
                npRow.Item("G") = _dtSource.Rows(intFlmCnt(ii)).Item("G")
                ' InsertAt places the copy just ahead of its source row, so those values appear
                ' twice in succession.
                _dtSource.Rows.InsertAt(npRow, intFlmCnt(ii))
            Next ii
        ElseIf intRowCnt > intFlmCnt(0) Then
            'ダミーを1行セットして本配線の調整
            Dim ii As Integer = 0
            Dim npRow As Data.DataRow = _dtSource.NewRow
            npRow.Item("鉄塔番号") = _dtSource.Rows(intFlmCnt(ii)).Item("鉄塔番号")
            npRow.Item("TdhHoseiH") = _dtSource.Rows(intFlmCnt(ii)).Item("TdhHoseiH")
            npRow.Item("θ(°')") = _dtSource.Rows(intFlmCnt(ii)).Item("θ(°')")
            npRow.Item("V") = _dtSource.Rows(intFlmCnt(ii)).Item("V")
            npRow.Item("H") = _dtSource.Rows(intFlmCnt(ii)).Item("H")
            npRow.Item("G") = _dtSource.Rows(intFlmCnt(ii)).Item("G")
            _dtSource.Rows.InsertAt(npRow, intFlmCnt(ii))
        End If

    End Sub

End Class
