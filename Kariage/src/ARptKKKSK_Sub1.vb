' Subreport that prints one line per tower record from a DataTable passed to the constructor. At
' report start it first inserts duplicate rows into that table at the index-24 and index-48
' positions, depending on row count, and then binds it. FetchData then copies each record's fields
' into the text boxes.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class ARptKKKSK_Sub1

    '帳票に渡されたデータソース
    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Only the reference is kept, so rows inserted later by MakeDtSource also appear in the
        ' caller's table.
        _dtSource = dtSource
    End Sub

    Private Sub ARptKKKSK_Sub1_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        Me.txtTNo.Text = Me.Fields("鉄塔番号").Value.ToString
        Me.txtShita.Text = Me.Fields("θ(°')").Value.ToString
        ' Right-aligns in a 7-character field with one decimal, e.g. 12.345 prints as "   12.3".
        Me.txtHeight.Text = String.Format("{0,7:0.0}", Me.Fields("TdhHoseiH").Value)
        Me.txtAlphaD.Text = Me.Fields("αd").Value.ToString
        Me.txtAlphaE.Text = Me.Fields("αe").Value.ToString
        Me.txtAlpha.Text = Me.Fields("α").Value.ToString
        Me.txtFai.Text = Me.Fields("φ").Value.ToString
    End Sub

    Private Sub ARptKKKSK_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        MakeDtSource()
        ' Binding happens after MakeDtSource so the inserted duplicates are included.
        Me.DataSource = _dtSource
    End Sub

    Private Sub MakeDtSource()
        ' The index of the last row. With 25 rows it is 24, which is not above 24, so nothing is
        ' inserted. With 26 rows a copy of row 24 is inserted.
        Dim cnt As Integer = _dtSource.Rows.Count - 1

        '改頁LINEを1行目から48行目までは24行目に設定し
        '残りは48行目安に設定する
        Dim Line() As Integer = {24, 48}

        ' Going from index 48 down to 24 means the insert at 48 does not shift row 24.
        If cnt > Line(1) Then
            '49行以上の場合

            For i As Integer = 1 To 0 Step -1
                '新規行を作成
                Dim Row As DataRow = _dtSource.NewRow

                '項目を設定
                Row("鉄塔番号") = _dtSource.Rows(Line(i))("鉄塔番号")
                Row("TdhHoseiH") = _dtSource.Rows(Line(i))("TdhHoseiH")
                Row("θ(°')") = _dtSource.Rows(Line(i))("θ(°')")
                Row("αd") = _dtSource.Rows(Line(i))("αd")
                Row("αe") = _dtSource.Rows(Line(i))("αe")
                Row("α") = _dtSource.Rows(Line(i))("α")
                Row("φ") = _dtSource.Rows(Line(i))("φ")

                'データソースに追加
                _dtSource.Rows.InsertAt(Row, Line(i))
            Next

        ElseIf cnt > Line(0) Then
            '25行以上の場合

            '新規行を作成
            Dim Row As DataRow = _dtSource.NewRow

            '項目を設定
            Row("鉄塔番号") = _dtSource.Rows(Line(0))("鉄塔番号")
            Row("TdhHoseiH") = _dtSource.Rows(Line(0))("TdhHoseiH")
            Row("θ(°')") = _dtSource.Rows(Line(0))("θ(°')")
            Row("αd") = _dtSource.Rows(Line(0))("αd")
            Row("αe") = _dtSource.Rows(Line(0))("αe")
            Row("α") = _dtSource.Rows(Line(0))("α")
            Row("φ") = _dtSource.Rows(Line(0))("φ")

            'データソースに追加
            _dtSource.Rows.InsertAt(Row, Line(0))

        End If
    End Sub

End Class
