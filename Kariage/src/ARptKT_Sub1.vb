''' <summary>
''' Feeds a sub-report from a DataTable handed to the constructor. When the report starts, the table
''' is padded by duplicating the row at index 24 (and also the one at index 48 when the table is
''' large enough), then bound as the data source. For each fetched row, the tower-number, TdhHoseiH,
''' Ts1 and Ts2 columns are written into four text boxes.
''' </summary>
Public Class ARptKT_Sub1

    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)
        MyBase.New()
        InitializeComponent()

        ' The table is held by reference, so the padding done at report start also changes the
        ' caller's table.
        _dtSource = dtSource
    End Sub


    Private Sub ARptKT_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        txtTNo.Text = Fields("鉄塔番号").Value.ToString
        txtH.Text = String.Format("{0, 7:0.0}", Fields("TdhHoseiH").Value.ToString)
        ' When the value is numeric, it is right-aligned in eight characters with two decimals,
        ' e.g. 3.5 becomes "    3.50".
        txtTksDash.Text = String.Format("{0,8:0.00}", Fields("Ts1").Value)
        txtTks.Text = String.Format("{0,8:0.00}", Fields("Ts2").Value)

    End Sub

    Private Sub ARptKT_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Padding must run before binding so the report reads the duplicated rows.
        Call MakeDtSource()
        Me.DataSource = _dtSource
    End Sub


    ' ******************************************************************************
    '　機能： データソース作成
    '
    '  返り値： 
    '       なし
    '  機能説明：
    '   指定位置（24行目・48行目）の行を複製して同じ位置に挿入する
    '
    ' ******************************************************************************
    Private Sub MakeDtSource()
        ' This is the index of the last row: with 30 rows it is 29, which exceeds 24 but not 48,
        ' so only row 24 is duplicated.
        Dim iAdd As Integer = _dtSource.Rows.Count - 1

        Dim iAddTarget() As Integer = {24, 48}

        If iAdd > iAddTarget(1) Then
            Dim addRowFin As DataRow
            ' Inserting at 48 before 24 keeps index 24 on the original row, since an insert only
            ' shifts the rows after it.
            For i As Integer = 1 To 0 Step -1
                addRowFin = _dtSource.NewRow()
                addRowFin("鉄塔番号") = _dtSource.Rows(iAddTarget(i))("鉄塔番号")
                addRowFin("TdhHoseiH") = _dtSource.Rows(iAddTarget(i))("TdhHoseiH")
                addRowFin("Ts1") = _dtSource.Rows(iAddTarget(i))("Ts1")
                addRowFin("Ts2") = _dtSource.Rows(iAddTarget(i))("Ts2")
                _dtSource.Rows.InsertAt(addRowFin, iAddTarget(i))
            Next

        ElseIf iAdd > iAddTarget(0) Then
            Dim addRowFin As DataRow
            addRowFin = _dtSource.NewRow()
            addRowFin("鉄塔番号") = _dtSource.Rows(iAddTarget(0))("鉄塔番号")
            addRowFin("TdhHoseiH") = _dtSource.Rows(iAddTarget(0))("TdhHoseiH")
            addRowFin("Ts1") = _dtSource.Rows(iAddTarget(0))("Ts1")
            addRowFin("Ts2") = _dtSource.Rows(iAddTarget(0))("Ts2")
            _dtSource.Rows.InsertAt(addRowFin, iAddTarget(0))
        End If

    End Sub

End Class
