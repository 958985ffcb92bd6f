''' <summary>
''' Fills a report from a DataTable passed to the constructor. At report start, MakeDtSource first
''' inserts copies of certain rows, and then the table is bound as the data source. FetchData then
''' copies six columns of each row into text boxes. The table is changed in place, so the caller's
''' table also gains the inserted rows.
''' </summary>
Public Class ARptKYK_Sub1

    Dim _dtSource As DataTable
    Public Sub New(ByVal dtSource As DataTable)
        MyBase.New()

        InitializeComponent()
        _dtSource = dtSource
    End Sub
    Private Sub ARptKYK_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        txtTNo.Text = Fields("鉄塔番号").Value.ToString
        txtShita.Text = Fields("θ(°')").Value.ToString()
        ' Right-aligns the height in seven characters with one decimal, so 12.34 becomes "
        ' 12.3".
        txtHeight.Text = String.Format("{0,7:0.0}", Fields("TdhHoseiH").Value)
        txtV.Text = Fields("V").Value.ToString()
        txtH.Text = Fields("H").Value.ToString()
        txtE.Text = Fields("η").Value.ToString()
    End Sub

    Private Sub ARptKYK_Sub1_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'DtSource作成
        Me.MakeDtSource()
        DataSource = _dtSource
    End Sub
    Private Sub MakeDtSource()


        ' This is the index of the last row, so an empty table gives -1 and nothing is inserted.
        Dim iCnt As Integer = _dtSource.Rows.Count - 1

        Dim arrTNoRows() As Integer
        ReDim arrTNoRows(1)

        arrTNoRows(0) = 24
        arrTNoRows(1) = 48

        ' With 50 or more rows, the rows at 48 and 24 are each duplicated. Index 1 is handled
        ' first so that inserting at 24 cannot shift the row at 48 beforehand.
        If iCnt > arrTNoRows(1) Then
            Dim newRow As DataRow = Nothing
            For iRowCnt As Integer = 1 To 0 Step -1
                newRow = _dtSource.NewRow()
                newRow.Item("鉄塔番号") = _dtSource.Rows(arrTNoRows(iRowCnt)).Item("鉄塔番号")
                newRow.Item("TdhHoseiH") = _dtSource.Rows(arrTNoRows(iRowCnt)).Item("TdhHoseiH")
                newRow.Item("θ(°')") = _dtSource.Rows(arrTNoRows(iRowCnt)).Item("θ(°')")
                newRow.Item("V") = _dtSource.Rows(arrTNoRows(iRowCnt)).Item("V")
                newRow.Item("H") = _dtSource.Rows(arrTNoRows(iRowCnt)).Item("H")
                newRow.Item("η") = _dtSource.Rows(arrTNoRows(iRowCnt)).Item("η")

                ' The copy goes in front of its source, which moves down one position.
                _dtSource.Rows.InsertAt(newRow, arrTNoRows(iRowCnt))
            Next

        ElseIf iCnt > arrTNoRows(0) Then
            ' This branch is reached with 26 to 49 rows, and only the row at 24 is duplicated.
            Dim newRow As DataRow = Nothing
            newRow = _dtSource.NewRow()
            newRow.Item("鉄塔番号") = _dtSource.Rows(arrTNoRows(0)).Item("鉄塔番号")
            newRow.Item("TdhHoseiH") = _dtSource.Rows(arrTNoRows(0)).Item("TdhHoseiH")
            newRow.Item("θ(°')") = _dtSource.Rows(arrTNoRows(0)).Item("θ(°')")
            newRow.Item("V") = _dtSource.Rows(arrTNoRows(0)).Item("V")
            newRow.Item("H") = _dtSource.Rows(arrTNoRows(0)).Item("H")
            newRow.Item("η") = _dtSource.Rows(arrTNoRows(0)).Item("η")
            _dtSource.Rows.InsertAt(newRow, arrTNoRows(0))
        End If

    End Sub

End Class
