' Prints one sub-report line per row of a DataTable given to the constructor, showing six columns
' of that row. At ReportStart, MakeDtSource first inserts copies of the rows at index 24 and, for
' larger tables, at index 48. Only then is the table bound as the DataSource. FetchData then fills
' the text boxes from each row in turn.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class ARptKSAft_Sub1

    ''' <summary>
    ''' Held by reference, so the rows that MakeDtSource inserts also appear in the table the caller
    ''' passed in.
    ''' </summary>
    Private _dtSource As DataTable            '対象データ（データセット）

    Public Sub New(ByVal dtSource As DataTable)
        MyBase.New()

        'この呼び出しは、ActiveReports によるデザイナで必要です。
        InitializeComponent()

        _dtSource = dtSource

    End Sub

    '---------------------------------------------------------------------
    'レポートフェッチ処理
    '---------------------------------------------------------------------
    Private Sub ARptKSAft_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' Runs once per row of the bound table, inserted copies included, and reads the row's
        ' fields by column name.
        txtTNo.Text = Fields("鉄塔番号").Value.ToString
        txtShita.Text = Fields("θ(°')").Value.ToString
        ' Right-aligns to width 7 with one decimal, so 12.345 prints as "   12.3".
        txtHeight.Text = String.Format("{0,7:0.0}", Fields("TdhHoseiH").Value)
        txtV.Text = Fields("V").Value.ToString
        txtH.Text = Fields("H").Value.ToString
        txtG.Text = Fields("G").Value.ToString

    End Sub

    '---------------------------------------------------------------------
    'レポートスタート時
    '---------------------------------------------------------------------
    Private Sub ARptKSAft_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '-----------------------
        'データソースの修正
        '-----------------------
        MakeDtSource()
        ' Binding comes after MakeDtSource, so the report sees the expanded table. Each
        ' ReportStart inserts the copies again.
        Me.DataSource = _dtSource

    End Sub

    '---------------------------------------------------------------------
    '引数に渡されたデータソースを修正する
    '---------------------------------------------------------------------
    Private Sub MakeDtSource()

        Dim i As Integer
        ' This is the index of the last row, so a table of 50 rows gives 49. Tables of 25 rows or
        ' fewer (index 24 or less) are left unchanged.
        Dim nCnt As Integer = Me._dtSource.Rows.Count - 1

        ' These are the row indexes at which a copy of the row already there is inserted.
        Dim aryInsert() As Integer = {24, 48}
        '                              |   |   
        '                              |   | 
        '                              |  ------空白行挿入位置 
        '                              | 
        '                             -------空白行挿入位置
        If nCnt > aryInsert(1) Then
            '-----------------------------------------------
            '分割位置が２つとも超える場合
            '-----------------------------------------------
            '当初は、同じレコードを3つに分割する案であったが、納品方法にも変更があり、
            '２ケ所に空白行を挿入することとした。記述はその際の名残
            Dim drNew As DataRow
            ' The loop descends so that the insert at 48 happens before the insert at 24, which
            ' would otherwise shift the target row down by one. With 60 rows, the copy of row 48
            ' goes in first and that original moves to 49. Then the copy of row 24 goes in and
            ' pushes that pair to 49 and 50, leaving 62 rows.
            For i = 1 To 0 Step -1
                drNew = Me._dtSource.NewRow()
                ' Only these six columns are copied. Any other column of the new row keeps its
                ' default value.
                drNew.Item("鉄塔番号") = Me._dtSource.Rows(aryInsert(i)).Item("鉄塔番号")
                drNew.Item("θ(°')") = Me._dtSource.Rows(aryInsert(i)).Item("θ(°')")
                drNew.Item("TdhHoseiH") = Me._dtSource.Rows(aryInsert(i)).Item("TdhHoseiH")
                drNew.Item("V") = Me._dtSource.Rows(aryInsert(i)).Item("V")
                drNew.Item("H") = Me._dtSource.Rows(aryInsert(i)).Item("H")
                drNew.Item("G") = Me._dtSource.Rows(aryInsert(i)).Item("G")

                '元のレコードをコピーして、任意の場所に挿入
                Me._dtSource.Rows.InsertAt(drNew, aryInsert(i))
            Next i

            '-----------------------------------------------
        ElseIf nCnt > aryInsert(0) Then
            '-----------------------------------------------
            '分割位置を超える場合
            '-----------------------------------------------
            Dim drNew As DataRow
            ' This branch is reached for tables of 26 to 49 rows. For example, 30 rows become 31,
            ' with a duplicate of row 24 placed before it.
            drNew = Me._dtSource.NewRow()
            drNew.Item("鉄塔番号") = Me._dtSource.Rows(aryInsert(0)).Item("鉄塔番号")
            drNew.Item("θ(°')") = Me._dtSource.Rows(aryInsert(0)).Item("θ(°')")
            drNew.Item("TdhHoseiH") = Me._dtSource.Rows(aryInsert(0)).Item("TdhHoseiH")
            drNew.Item("V") = Me._dtSource.Rows(aryInsert(0)).Item("V")
            drNew.Item("H") = Me._dtSource.Rows(aryInsert(0)).Item("H")
            drNew.Item("G") = Me._dtSource.Rows(aryInsert(0)).Item("G")

            '元のレコードをコピーして、任意の場所に挿入
            Me._dtSource.Rows.InsertAt(drNew, aryInsert(0))
            '-----------------------------------------------
        End If

    End Sub


End Class
