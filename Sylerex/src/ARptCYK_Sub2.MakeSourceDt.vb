' Turns the span tables _dtT, _dtDip, _dtSit and _dtL into formatted string tables, transposed so
' each input column becomes a row and each input row becomes a column named by its index. The
' first outer pass also builds the tower label list _AryTettouNo, and a final pass stores two
' ScopeMaxValue results for each column of _dtLSource.
Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '------------------------------------------------------------
    'バインドデータ作成（張力、水平角度、鉛直角度のかかわるデータソース）
    '------------------------------------------------------------
    Private Sub MakeSourceDt()

        'データテーブルに列を追加
        For cnt As Integer = 0 To _dtT.Rows.Count - 1
            ' Column count comes from _dtT alone, so _dtDip, _dtSit and _dtL need at least as many
            ' rows for the later reads.
            _dtTSource.Columns.Add(cnt.ToString)
            _dtDipSource.Columns.Add(cnt.ToString)
            _dtSitSource.Columns.Add(cnt.ToString)
            _dtLSource.Columns.Add(cnt.ToString)
        Next

        '列　電線回数【最大4回】
        For jj As Integer = 0 To _dtT.Columns.Count - 1

            '行　鉄塔間距離＋１【最大５０】
            _dtTSource.Rows.Add()
            _dtDipSource.Rows.Add()
            _dtSitSource.Rows.Add()
            _dtLSource.Rows.Add()

            ' Runs one past the last _dtSylerex row so the labels can close with "(E)". The ii - 1
            ' index never reaches -1 because ii = 0 takes "(D)".
            For ii As Integer = 0 To _dtSylerex.Rows.Count

                '名称ヘッダーの上等を挿入
                If jj = 0 AndAlso ii = 0 Then
                    ' Labels are added only while jj is 0, so they are built once; if _dtT has no
                    ' columns the list stays empty.
                    _AryTettouNo.Add("(D)")
                ElseIf jj = 0 AndAlso ii = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf jj = 0 Then
                    '２重かっこ表記対応
                    If ii = 20 Then
                        ' Row 19's tower number is added twice, shifting every later label by one;
                        ' with 25 rows the list holds 28 entries instead of 27.
                        _AryTettouNo.Add(_dtSylerex.Rows(ii - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(ii - 1)("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(ii - 1)("鉄塔番号"))
                    End If
                End If

                'バインド対象データソースに参照先データを挿入
                If ii >= 0 AndAlso ii <= _dtT.Rows.Count - 1 Then
                    ' Cells are written only for ii below _dtT's row count, so further label-loop
                    ' steps write nothing.
                    _dtTSource.Rows(jj)(ii) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtT.Rows(ii)(jj)))
                    _dtDipSource.Rows(jj)(ii) = String.Format("{0:0.0}", Convert.ToDecimal(_dtDip.Rows(ii)(jj)))
                    _dtSitSource.Rows(jj)(ii) = String.Format("{0:0.0}", Convert.ToDecimal(_dtSit.Rows(ii)(jj)))
                    _dtLSource.Rows(jj)(ii) = String.Format("{0:0.0}", Convert.ToDecimal(_dtL.Rows(ii)(jj)))

                End If

            Next

        Next

        'Ｌの最大値の取得
        For ii As Integer = 0 To _dtLSource.Columns.Count - 1

            ' Row ranges depend on the column index: rows 0 to ii, then ii + 1 to the last row.
            _AryLmaxH.Add(Cls.ClsMy.ScopeMaxValue(_dtLSource.Columns(ii), 0, ii, True))
            _AryLmaxT.Add(Cls.ClsMy.ScopeMaxValue(_dtLSource.Columns(ii), ii + 1, _dtLSource.Rows.Count - 1, True))

        Next

    End Sub

End Class
