' Turns the precomputed tables _dtTsx, _dtTsxh, _dtTsh, _dtToh, _dtTohE, _dtDip and _dtDipE into
' grids of formatted strings, one cell per display row and column. MakeSourceDt first shapes every
' target table and then walks a (j, i) grid, where j is the display row and i the source index.
' For each cell it chooses between a per-point value read at (i, j) and an intermediate total read
' from row i of _dtTsxh, _dtTohE or _dtDipE. Source indexes 20 and 40 are each written into two
' adjacent columns, so every later index moves right by one or two. The tower labels in
' _AryTettouNo are appended in the same pass so they stay in step with those shifted columns.
Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'レポートデータテーブル
    Private Sub MakeSourceDt()
        ' Fills the report's display tables from _dtTsx, _dtTsxh, _dtTsh, _dtToh, _dtTohE, _dtDip
        ' and _dtDipE, and builds _AryTettouNo. With N rows in _dtSylerex, each Tsd and Tse table
        ' ends up with N+3 columns and N+1 rows, and each To and Dip table with N columns and N+1
        ' rows. Columns are added by name, so running this twice on the same tables throws on the
        ' duplicate names.
        Dim n As Integer = 0
        ' The bound N + 2 gives one column per source index 0..N plus the two extra columns taken
        ' by the duplicated indexes 20 and 40. For N = 45 the columns are "0".."47", and source
        ' index 45 lands in column 47 (45 + 2). When N is below 40 the second duplicate never
        ' occurs and the last column or two receive no value; for N = 30 only columns 0..31 are
        ' written.
        For i As Integer = n To (_dtSylerex.Rows.Count + 2)   '主計算用(Header)作成
            _dtTsd1Source.Columns.Add(i.ToString)
            _dtTsd2Source.Columns.Add(i.ToString)
            _dtTsd3Source.Columns.Add(i.ToString)
            _dtTsd4Source.Columns.Add(i.ToString)
            '追加 2010/10/14 引用(H)括弧用 この部分のカラムを追加しないとｴﾗｰが発生
            _dtTse1Source.Columns.Add(i.ToString)
            ' The Tse tables take exactly the Tsd column layout because each bracketed Tse value
            ' is written to the same position as its Tsd counterpart.
            _dtTse2Source.Columns.Add(i.ToString)
            _dtTse3Source.Columns.Add(i.ToString)
            _dtTse4Source.Columns.Add(i.ToString) ' HRope2_S3.rpx進捗で赤色表示になる問題 2011.1.7
            ' To and Dip tables get only columns 0..N-1, one per _dtSylerex row, with no
            ' duplicates, and their writes further down are limited to i < N to match. With N = 0
            ' the range 0 To -1 is empty, so these tables get no columns.
            Select Case i
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTo1Source.Columns.Add(i.ToString)
                    _dtTo2Source.Columns.Add(i.ToString)
                    _dtTo3Source.Columns.Add(i.ToString)
                    _dtTo4Source.Columns.Add(i.ToString)
                    _dtDip1Source.Columns.Add(i.ToString)
                    _dtDip2Source.Columns.Add(i.ToString)
                    _dtDip3Source.Columns.Add(i.ToString)
                    _dtDip4Source.Columns.Add(i.ToString)
            End Select
        Next

        'データソース作成
        For j As Integer = 0 To _dtSylerex.Rows.Count '縦：合計+到着分+(D)(E)=引込線数+3
            ' Row j is appended before any cell of row j is written, so Rows(j) always exists
            ' below; row 0 is the total row, filled from column 0 of the per-point tables.
            _dtTsd1Source.Rows.Add()
            _dtTsd2Source.Rows.Add()
            _dtTsd3Source.Rows.Add()
            _dtTsd4Source.Rows.Add()
            '追加 2010/10/14 引用(H)括弧用 このdtが0行だと空データが表示されない。
            _dtTse1Source.Rows.Add()
            _dtTse2Source.Rows.Add()
            _dtTse3Source.Rows.Add()
            _dtTse4Source.Rows.Add() ' HRope2_S3.rpx進捗で赤色表示になる問題 2011.1.7
            ' To and Dip tables also get N + 1 rows although they have only N columns; their last
            ' row, j = N, is filled entirely from _dtTohE and _dtDipE.
            _dtTo1Source.Rows.Add()
            _dtTo2Source.Rows.Add()
            _dtTo3Source.Rows.Add()
            _dtTo4Source.Rows.Add()
            _dtDip1Source.Rows.Add()
            _dtDip2Source.Rows.Add()
            _dtDip3Source.Rows.Add()
            _dtDip4Source.Rows.Add()
            ' i walks source indexes 0..N, so the tables read by row i in the Tsd/Tse part need N
            ' + 1 rows, while the To/Dip part stops at i = N - 1.
            For i As Integer = 0 To _dtSylerex.Rows.Count '横：単位    鉄塔番号 追加(アドバイサー指摘事項)
                ' Labels are appended only on the j = 0 pass, one per source index plus the two
                ' duplicates. Nothing here clears _dtTettouNo first, so any entries already in the
                ' list would shift every label. With N = 0 only (D) is added, because the first
                ' branch wins at i = 0 and the (E) branch is never reached.
                If j = 0 AndAlso i = 0 Then
                    _AryTettouNo.Add("(D)")
                ElseIf j = 0 AndAlso i = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf j = 0 Then
                    ' Column i shows the tower of _dtSylerex row i-1, because column 0 is the (D)
                    ' start point. At i = 20 and 40 the number is added twice, so the list stays
                    ' aligned with the doubled table columns. For N = 45 the list has 1 + 19 + 2 +
                    ' 19 + 2 + 4 + 1 = 48 entries, equal to the N+3 columns.
                    If i = 20 OrElse i = 40 Then
                        ' With N = 45, list positions 20 and 21 both hold the tower number from
                        ' _dtSylerex row 19.
                        _AryTettouNo.Add(_dtSylerex.Rows(i - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(i - 1)("鉄塔番号"))
                    Else
                        ' For example, i = 5 takes the tower number from row 4 and sits at
                        ' position 5 in the list.
                        _AryTettouNo.Add(_dtSylerex.Rows(i - 1)("鉄塔番号"))
                    End If
                End If
                ' The range 0 To N covers every j the outer loop produces, so this body runs for
                ' each (j, i) pair.
                Select Case j
                    Case 0 To _dtSylerex.Rows.Count
                        ' Column mapping for each source index: 0..19 stay in place, 20 goes to
                        ' columns 20 and 21, 21..39 move right by one to 22..40, 40 goes to
                        ' columns 41 and 42, and 41 upward move right by two. For example, i = 30
                        ' lands in column 31 and i = 44 in column 46.
                        Select Case i
                            Case 0 To 19
                                ' Row 0 takes column 0 of _dtTsx. In later rows, indexes up to and
                                ' including j take the Tsx1 total from _dtTsxh, and indexes beyond
                                ' j take _dtTsx at column j. For j = 3, indexes 0..3 read _dtTsxh
                                ' rows 0..3 and index 4 reads _dtTsx.Rows(4)(3). In the last row,
                                ' j = N, every i satisfies i <= j, so that row holds only totals.
                                If j = 0 Then '合計
                                    ' The format is either "{0:0.00}" or "{0:0}", passed through
                                    ' MyIIF with _printTani; a value of 3.14159 would show as 3.14
                                    ' under the first and 3 under the second.
                                    _dtTsd1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                Else
                                    If i <= j Then  '中間合計
                                        _dtTsd1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx1"))
                                    Else            '1点
                                        _dtTsd1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                    End If
                                End If
                            ' Same three-way choice as the 0..19 case, but the result is written
                            ' twice, into column 20 and then column 21.
                            Case 20 '旧引上 → 引合計(復活)
                                If j = 0 Then '合計
                                    _dtTsd1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                Else
                                    If i <= j Then  '中間合計
                                        _dtTsd1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx1"))
                                    Else            '1点
                                        ' Beyond the diagonal the per-point value comes from
                                        ' _dtTsx at column j; for j = 10 that is
                                        ' _dtTsx.Rows(20)(10).
                                        _dtTsd1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                    End If
                                End If
                                ' This second copy occupies column 21, which is why indexes from
                                ' 21 onward are shifted right.
                                If j = 0 Then  '合計
                                    _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                Else
                                    If i <= j Then  '中間合計
                                        _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx1"))
                                    Else            '1点
                                        _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                    End If
                                End If
                            ' After the duplicate at 20, indexes 21..39 move one column right, so
                            ' i = 39 lands in column 40, just before the two copies of index 40.
                            Case 21 To 39 '旧架線 → 上下
                                If j = 0 Then  '合計
                                    _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                Else
                                    If i <= j Then  '中間合計
                                        _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx1"))
                                    Else            '1点
                                        _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                    End If
                                End If
                            ' Index 40 fills columns 41 and 42; from here on every index is
                            ' shifted by two.
                            Case 40 '引止
                                If j = 0 Then  '合計
                                    _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                Else
                                    If i <= j Then  '中間合計
                                        _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx1"))
                                    Else            '1点
                                        _dtTsd1Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                    End If
                                End If
                                If j = 0 Then  '合計
                                    _dtTsd1Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                Else
                                    If i <= j Then  '中間合計
                                        _dtTsd1Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx1"))
                                    Else            '1点
                                        _dtTsd1Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                    End If
                                End If
                            ' Indexes 41..N land at i + 2; with N = 45 the last index, 45, fills
                            ' column 47, the final column created above.
                            Case Else
                                If j = 0 Then  'その他
                                    _dtTsd1Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                Else
                                    If i <= j Then  '中間合計
                                        _dtTsd1Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx1"))
                                    Else            '1点
                                        _dtTsd1Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(i)(j))
                                    End If
                                End If
                        End Select
                        '- 丸括弧の内容
                        Select Case i
                            ' Bracketed companions of the Tsd1 values, read from _dtTsh and from
                            ' the Tsh1 total, placed in the same columns with the same mapping.
                            Case 0 To 19
                                ' Row 0 wraps column 0 of _dtTsh in parentheses; a value of 12
                                ' shows as "(12)" under the whole-number format.
                                If j = 0 Then
                                    _dtTse1Source.Rows(j)(i) = "(" & _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                Else
                                    ' The test here is i < j, stricter than Tsd1's i <= j, so the
                                    ' diagonal cell keeps the per-point value _dtTsh.Rows(i)(j).
                                    ' Only the last row, j = N, is forced to the total in every
                                    ' column. For j = 3, indexes 0..2 read Tsh1 and index 3 reads
                                    ' _dtTsh.Rows(3)(3).
                                    If i < j OrElse j = _dtSylerex.Rows.Count Then  '中間合計
                                        _dtTse1Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh1")) & ")"
                                    Else            '1点
                                        _dtTse1Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                    End If
                                End If
                            ' Duplicated into columns 20 and 21, as in the Tsd1 block.
                            Case 20 '旧引上 → 引合計(復活)
                                If j = 0 Then
                                    _dtTse1Source.Rows(j)(i) = "(" & _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                Else
                                    If i < j OrElse j = _dtSylerex.Rows.Count Then  '中間合計
                                        _dtTse1Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh1")) & ")"
                                    Else            '1点
                                        _dtTse1Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                    End If
                                End If
                                If j = 0 Then  '合計
                                    _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                Else
                                    ' The same i < j test repeats for the second copy, so at j =
                                    ' 20 both columns 20 and 21 show _dtTsh.Rows(20)(20).
                                    If i < j OrElse j = _dtSylerex.Rows.Count Then  '中間合計
                                        _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh1")) & ")"
                                    Else            '1点
                                        _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                    End If
                                End If
                            ' Indexes 21..39 at column i + 1, matching Tsd1.
                            Case 21 To 39 '旧架線 → 上下
                                If j = 0 Then  '合計
                                    _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                Else
                                    If i < j OrElse j = _dtSylerex.Rows.Count Then  '中間合計
                                        _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh1")) & ")"
                                    Else            '1点
                                        _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                    End If
                                End If
                            ' Columns 41 and 42, matching the Tsd1 placement of index 40.
                            Case 40 '引止
                                If j = 0 Then  '合計
                                    _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                Else
                                    If i < j OrElse j = _dtSylerex.Rows.Count Then  '中間合計
                                        _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh1")) & ")"
                                    Else            '1点
                                        _dtTse1Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                    End If
                                End If
                                If j = 0 Then  '合計
                                    _dtTse1Source.Rows(j)(i + 2) = "(" & _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                Else
                                    If i < j OrElse j = _dtSylerex.Rows.Count Then  '中間合計
                                        _dtTse1Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh1")) & ")"
                                    Else            '1点
                                        _dtTse1Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                    End If
                                End If
                            ' Indexes 41..N at column i + 2, the same place the Tsd1 value went.
                            Case Else
                                If j = 0 Then  'その他
                                    _dtTse1Source.Rows(j)(i + 2) = "(" & _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                Else
                                    If i < j OrElse j = _dtSylerex.Rows.Count Then  '中間合計
                                        _dtTse1Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh1")) & ")"
                                    Else            '1点
                                        _dtTse1Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(i)(j)) & ")"
                                    End If
                                End If
                        End Select
                        ' Tsd2..4 and Tse2..4 are filled only for i from 0 through j, giving each
                        ' row a lower-left triangle of values; cells with i > j are left unset by
                        ' this method. Row 0 gets only column 0, and row j = 5 gets source indexes
                        ' 0..5.
                        Select Case i
                            Case 0 To j
                                Select Case i
                                    Case 0 To 19
                                        ' Unlike Tsd1 and Tse1, no per-point table is read here;
                                        ' every cell in the triangle comes from the _dtTsxh total
                                        ' columns Tsx2..4 and Tsh2..4.
                                        _dtTsd2Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx2"))
                                        _dtTse2Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh2")) & ")"
                                        _dtTsd3Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx3"))
                                        _dtTse3Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh3")) & ")"
                                        _dtTsd4Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx4"))
                                        _dtTse4Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh4")) & ")"
                                    ' Index 20 is copied to columns 20 and 21 in all six tables.
                                    Case 20   '旧引上 → 引合計(復活)
                                        _dtTsd2Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx2"))
                                        _dtTse2Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh2")) & ")"
                                        _dtTsd3Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx3"))
                                        _dtTse3Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh3")) & ")"
                                        _dtTsd4Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx4"))
                                        _dtTse4Source.Rows(j)(i) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh4")) & ")"
                                        ' Second copy of index 20, in column 21.
                                        _dtTsd2Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx2"))
                                        _dtTse2Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh2")) & ")"
                                        _dtTsd3Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx3"))
                                        _dtTse3Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh3")) & ")"
                                        _dtTsd4Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx4"))
                                        _dtTse4Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh4")) & ")"
                                    ' Indexes 21..39 move right by one, as in the other blocks.
                                    Case 21 To 39   '旧架線 → 上下
                                        _dtTsd2Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx2"))
                                        _dtTse2Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh2")) & ")"
                                        _dtTsd3Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx3"))
                                        _dtTse3Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh3")) & ")"
                                        _dtTsd4Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx4"))
                                        _dtTse4Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh4")) & ")"
                                    ' Index 40 goes to columns 41 and 42 in all six tables.
                                    Case 40 '引止
                                        _dtTsd2Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx2"))
                                        _dtTse2Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh2")) & ")"
                                        _dtTsd3Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx3"))
                                        _dtTse3Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh3")) & ")"
                                        _dtTsd4Source.Rows(j)(i + 1) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx4"))
                                        _dtTse4Source.Rows(j)(i + 1) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh4")) & ")"
                                        ' Second copy of index 40, in column 42.
                                        _dtTsd2Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx2"))
                                        _dtTse2Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh2")) & ")"
                                        _dtTsd3Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx3"))
                                        _dtTse3Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh3")) & ")"
                                        _dtTsd4Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx4"))
                                        _dtTse4Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh4")) & ")"
                                    ' Indexes 41 and above at i + 2; at N = 45, index 45 fills
                                    ' column 47.
                                    Case Else
                                        _dtTsd2Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx2"))
                                        _dtTse2Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh2")) & ")"
                                        _dtTsd3Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx3"))
                                        _dtTse3Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh3")) & ")"
                                        _dtTsd4Source.Rows(j)(i + 2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsx4"))
                                        _dtTse4Source.Rows(j)(i + 2) = "(" & _
                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(i)("Tsh4")) & ")"
                                End Select
                        End Select
                        '- 3番目タテ列目の「テッタール数」以外の、縦長さのデータをセットする
                        If i < _dtSylerex.Rows.Count Then  '縦：合計+到着分+(D)(E)=引込線数+3
                            ' Only i < N reaches here, so each To and Dip column is the source
                            ' index itself, with no duplicates, and i = N writes nothing. _dtToh
                            ' and _dtDip are read at (i, j), so they need N rows and N + 1
                            ' columns; _dtTohE and _dtDipE need N rows.
                            If j = 0 Then
                                _dtTo1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(i)(j))
                            Else
                                ' i <= j - 1 means i < j, the same strict test as Tse1, so the
                                ' diagonal keeps the per-point _dtToh value. No special case for
                                ' the last row is needed, because at j = N every i here is below
                                ' N. For j = 2, columns 0 and 1 read Toh1 and column 2 reads
                                ' _dtToh.Rows(2)(2).
                                If i <= j - 1 Then
                                    _dtTo1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(i)("Toh1"))
                                Else
                                    ' Columns past the diagonal read _dtToh at column j; for j = 2
                                    ' and i = 4 that is _dtToh.Rows(4)(2).
                                    _dtTo1Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(i)(j))
                                End If
                            End If
                            ' Dip values always use one decimal, whatever _printTani is, so 1.26
                            ' shows as 1.3; the choice of row and column follows the To1 pattern
                            ' exactly.
                            If j = 0 Then
                                _dtDip1Source.Rows(j)(i) = String.Format("{0:0.0}", _dtDip.Rows(i)(j))
                            Else
                                If i <= j - 1 Then
                                    _dtDip1Source.Rows(j)(i) = String.Format("{0:0.0}", _dtDipE.Rows(i)("Dip1"))
                                Else
                                    _dtDip1Source.Rows(j)(i) = String.Format("{0:0.0}", _dtDip.Rows(i)(j))
                                End If
                            End If
                            ' Tables 2..4 of To and Dip get values only strictly below the
                            ' diagonal, since j <> i together with 0 To j - 1 leaves i < j. Row 0
                            ' stays empty, and row j = 3 gets columns 0..2, all read from the E
                            ' tables.
                            If j <> i Then
                                Select Case i
                                    Case 0 To j - 1
                                        ' i is at most N - 1 inside this block, so the second
                                        ' condition always holds and the six assignments run for
                                        ' every i < j.
                                        If j <> _dtSylerex.Rows.Count OrElse i <> _dtSylerex.Rows.Count Then
                                            ' Each To/Dip pair reads the same row i of _dtTohE and
                                            ' _dtDipE, which must provide the columns Toh2..4 and
                                            ' Dip2..4.
                                            _dtTo2Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(i)("Toh2"))
                                            _dtDip2Source.Rows(j)(i) = String.Format("{0:0.0}", _dtDipE.Rows(i)("Dip2"))
                                            _dtTo3Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(i)("Toh3"))
                                            _dtDip3Source.Rows(j)(i) = String.Format("{0:0.0}", _dtDipE.Rows(i)("Dip3"))
                                            _dtTo4Source.Rows(j)(i) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(i)("Toh4"))
                                            _dtDip4Source.Rows(j)(i) = String.Format("{0:0.0}", _dtDipE.Rows(i)("Dip4"))
                                        End If
                                End Select
                            End If
                        End If
                End Select
            Next
        Next

    End Sub


End Class
