' Fills the eight string tables behind this report and the header list _AryTettouNo from
' _dtSylerex and the numeric tables _dtTsx, _dtTsxh, _dtTsh, _dtToh, _dtTohE, _dtDip and _dtDipE,
' which must already hold data when MakeSourceDt runs. The output row Jcntr1 and the index Jcntr2
' form a square grid. On one side of the diagonal a cell reads a per-index value from _dtTsxh,
' _dtTohE or _dtDipE. On the other side it reads _dtTsx, _dtTsh, _dtToh or _dtDip with the index
' as row and the output row as column. Tables ending in 1 fill every cell, and those ending in 2
' fill only the lower part.
Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Builds the eight source tables from _dtSylerex. With n rows in _dtSylerex, the Tsd and Tse
    ''' tables get n+3 columns and the To and Dip tables get n columns. Each table gets n+1 rows,
    ''' and columns are named by their index. Columns are added by name, so every table must start
    ''' with no columns, and a second call throws DuplicateNameException. _AryTettouNo is only
    ''' appended to here and never cleared.
    ''' </summary>
    Private Sub MakeSourceDt()
        ' The bound n+2 gives the Tsd and Tse tables two columns beyond the n+1 indexes they
        ' receive, so one of them can hold the column shift that starts at index 20.
        For Jcntr1 As Integer = 0 To _dtSylerex.Rows.Count + 2
            ' Later writes address columns by integer position, so the names only repeat that
            ' position.
            _dtTsd1Source.Columns.Add(Jcntr1.ToString())
            _dtTsd2Source.Columns.Add(Jcntr1.ToString())
            _dtTse1Source.Columns.Add(Jcntr1.ToString())
            _dtTse2Source.Columns.Add(Jcntr1.ToString())
            ' The To and Dip tables get only indexes 0 to n-1, which is the same range their fill
            ' step below writes, so they have no column for the last index and no doubled index.
            Select Case Jcntr1
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTo1Source.Columns.Add(Jcntr1.ToString())
                    _dtTo2Source.Columns.Add(Jcntr1.ToString())
                    _dtDip1Source.Columns.Add(Jcntr1.ToString())
                    _dtDip2Source.Columns.Add(Jcntr1.ToString())
            End Select
        Next

        ' The row loop runs once more than there are towers. With zero rows in _dtSylerex it still
        ' runs once: only "(D)" goes into the header, and _dtTsx and _dtTsxh still need row 0.
        For Jcntr1 As Integer = 0 To _dtSylerex.Rows.Count
            ' Each pass appends one row to every table, so row Jcntr1 exists before the inner loop
            ' writes into it by position.
            _dtTsd1Source.Rows.Add()
            _dtTsd2Source.Rows.Add()
            _dtTse1Source.Rows.Add()
            _dtTse2Source.Rows.Add()
            _dtTo1Source.Rows.Add()
            _dtTo2Source.Rows.Add()
            _dtDip1Source.Rows.Add()
            _dtDip2Source.Rows.Add()

            'header出力
            For Jcntr2 As Integer = 0 To _dtSylerex.Rows.Count
                'データないタイトル設定
                If Jcntr1 = 0 AndAlso Jcntr2 = 0 Then
                    ' Only the first outer pass builds the header. Index 0 gives "(D)", index n
                    ' gives "(E)", and each index between gives the tower number of the row before
                    ' it, so the number of the last _dtSylerex row never enters the list. With n =
                    ' 3 the list is (D), number of row 0, number of row 1, (E).
                    _AryTettouNo.Add("(D)")
                ElseIf Jcntr1 = 0 AndAlso Jcntr2 = _dtSylerex.Rows.Count Then
                    ' This test comes before the index-20 test, so with exactly 20 rows index 20
                    ' adds "(E)" once and no tower number is doubled.
                    _AryTettouNo.Add("(E)")
                ElseIf Jcntr1 = 0 Then
                    ' With 21 or more rows, index 20 adds the number of row 19 twice.
                    If Jcntr2 = 20 Then
                        '1行20件以上ある場合2列にする
                        _AryTettouNo.Add(_dtSylerex.Rows(Jcntr2 - 1).Item("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(Jcntr2 - 1).Item("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(Jcntr2 - 1).Item("鉄塔番号"))
                    End If
                End If

                '・傷S中間点測K斐
                Select Case Jcntr1
                    Case 0 To _dtSylerex.Rows.Count
                        Select Case Jcntr2
                            ' Below index 20 the index and the column are the same number.
                            Case 0 To 19
                                ' Row 0 takes every cell, diagonal included, from _dtTsx. Later
                                ' rows take the diagonal and the cells left of it from Tsx1 of
                                ' _dtTsxh, and the cells right of it from _dtTsx. With n = 3, row
                                ' 2 gets columns 0 to 2 from Tsx1 and column 3 from _dtTsx row 3,
                                ' column 2.
                                If Jcntr1 = 0 Then
                                    ' Row 0 reads column 0 of _dtTsx for every index, so _dtTsx
                                    ' needs one more row than _dtSylerex. Cells right of the
                                    ' diagonal read column Jcntr1, which never exceeds n-1 there.
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                ElseIf Jcntr2 <= Jcntr1 Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx1"))
                                Else
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                End If

                            ' Index 20 is written twice, into columns 20 and 21. Every later index
                            ' lands one column to the right, which keeps the cells aligned with
                            ' _AryTettouNo, where the twentieth tower number repeats. With 25 rows
                            ' in _dtSylerex, indexes 0 to 25 fill columns 0 to 26.
                            Case 20
                                If Jcntr1 = 0 Then
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                ElseIf Jcntr2 <= Jcntr1 Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx1"))
                                Else
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                End If
                                If Jcntr1 = 0 Then
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                ElseIf Jcntr2 <= Jcntr1 Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx1"))
                                Else
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                End If
                            Case Else
                                ' From index 21 on, every write moves one column right, so index n
                                ' lands in column n+1, which still fits inside the n+3 columns.
                                If Jcntr1 = 0 Then
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                ElseIf Jcntr2 <= Jcntr1 Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx1"))
                                Else
                                    _dtTsd1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Jcntr2).Item(Jcntr1))
                                End If
                        End Select

                        '上面legreの・傷変更(E)行と他行同じ、但(E)行のJcntr1はf
                        Select Case Jcntr2
                            Case 0 To 19
                                ' Tse1 follows the Tsd1 layout with three differences. The bound
                                ' is strict, so the diagonal cell reads _dtTsh rather than Tsh1.
                                ' The whole last row reads Tsh1, and each value is wrapped in
                                ' parentheses. With n = 3, row 2 gets columns 0 and 1 from Tsh1
                                ' and columns 2 and 3 from _dtTsh column 2, while row 3 takes all
                                ' four cells from Tsh1.
                                If Jcntr1 = 0 Then
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                ElseIf Jcntr2 < Jcntr1 OrElse Jcntr1 = _dtSylerex.Rows.Count Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh1")) & ")"
                                Else
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                End If

                            Case 20
                                ' The index-20 doubling mirrors the Tsd1 block, so Tsd1 and Tse1
                                ' keep the same column positions.
                                If Jcntr1 = 0 Then
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                ElseIf Jcntr2 < Jcntr1 OrElse Jcntr1 = _dtSylerex.Rows.Count Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh1")) & ")"
                                Else
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                End If
                                If Jcntr1 = 0 Then
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                ElseIf Jcntr2 < Jcntr1 OrElse Jcntr1 = _dtSylerex.Rows.Count Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh1")) & ")"
                                Else
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                End If
                            ' Indexes above 20 again move one column right, matching Tsd1.
                            Case Else
                                If Jcntr1 = 0 Then
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                ElseIf Jcntr2 < Jcntr1 OrElse Jcntr1 = _dtSylerex.Rows.Count Then
                                    '斜範理だけは真ん中をまたがない
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh1")) & ")"
                                Else
                                    _dtTse1Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                    "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Jcntr2).Item(Jcntr1)) & ")"
                                End If

                        End Select

                        ' Tsd2 and Tse2 only get cells at or left of the diagonal, all from Tsx2
                        ' and Tsh2 of _dtTsxh. Cells to the right stay unset, so row 0 gets only
                        ' column 0 and the last row gets every index.
                        Select Case Jcntr2
                            Case 0 To Jcntr1
                                Select Case Jcntr2
                                    Case 0 To 19
                                        _dtTsd2Source.Rows(Jcntr1).Item(Jcntr2) =
                                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx2"))

                                        _dtTse2Source.Rows(Jcntr1).Item(Jcntr2) =
                                                        "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh2")) & ")"
                                    ' The same doubling and shift as the tables ending in 1 apply
                                    ' here, so all four Tsd and Tse tables share column positions.
                                    Case 20
                                        _dtTsd2Source.Rows(Jcntr1).Item(Jcntr2) =
                                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx2"))

                                        _dtTse2Source.Rows(Jcntr1).Item(Jcntr2) =
                                                        "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh2")) & ")"

                                        _dtTsd2Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx2"))

                                        _dtTse2Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                        "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh2")) & ")"

                                    Case Else
                                        _dtTsd2Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                        String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsx2"))

                                        _dtTse2Source.Rows(Jcntr1).Item(Jcntr2 + 1) =
                                                        "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Jcntr2).Item("Tsh2")) & ")"
                                End Select
                        End Select

                    Case Else
                End Select

                '建S錐等出力
                Select Case Jcntr1
                    Case 0 To _dtSylerex.Rows.Count
                        Select Case Jcntr2
                            ' Only indexes 0 to n-1 are written here, and no index is doubled, so
                            ' the column always equals the index in the To and Dip tables.
                            Case 0 To _dtSylerex.Rows.Count - 1
                                ' To1 and Dip1 use a strict bound, as Tse1 does. Row 0 and the
                                ' cells on or right of the diagonal read _dtToh or _dtDip at
                                ' column Jcntr1. Cells left of the diagonal read Toh1 of _dtTohE
                                ' or Dip1 of _dtDipE. With n = 3, row 1 gets column 0 from Toh1
                                ' and columns 1 and 2 from _dtToh column 1.
                                If Jcntr1 = 0 Then
                                    ' _dtToh and _dtTohE need one row per _dtSylerex row. In the
                                    ' last row every index is below the diagonal, so that row
                                    ' takes all its cells from Toh1 of _dtTohE.
                                    _dtTo1Source.Rows(Jcntr1).Item(Jcntr2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(Jcntr2).Item(Jcntr1))
                                ElseIf Jcntr2 <= Jcntr1 - 1 Then
                                    _dtTo1Source.Rows(Jcntr1).Item(Jcntr2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(Jcntr2).Item("Toh1"))
                                Else
                                    _dtTo1Source.Rows(Jcntr1).Item(Jcntr2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(Jcntr2).Item(Jcntr1))
                                End If

                                If Jcntr1 = 0 Then
                                    ' Dip cells always use one decimal place, and _printTani does
                                    ' not change that pattern.
                                    _dtDip1Source.Rows(Jcntr1).Item(Jcntr2) = String.Format("{0:0.0}", _dtDip.Rows(Jcntr2).Item(Jcntr1))
                                ElseIf Jcntr2 <= Jcntr1 - 1 Then
                                    _dtDip1Source.Rows(Jcntr1).Item(Jcntr2) = String.Format("{0:0.0}", _dtDipE.Rows(Jcntr2).Item("Dip1"))
                                Else
                                    _dtDip1Source.Rows(Jcntr1).Item(Jcntr2) = String.Format("{0:0.0}", _dtDip.Rows(Jcntr2).Item(Jcntr1))
                                End If

                                ' To2 and Dip2 get only the cells left of the diagonal. Row 0, the
                                ' diagonal and everything right of it stay unset.
                                If Jcntr1 <> Jcntr2 Then
                                    'conductorメ行のみの建S錐等の出力
                                    Select Case Jcntr2
                                        Case 0 To Jcntr1 - 1
                                            If Jcntr1 = _dtSylerex.Rows.Count AndAlso Jcntr2 = _dtSylerex.Rows.Count Then
                                                '右下はNothing
                                            Else
                                                ' The _dtTohE and _dtDipE row is the index, not the
                                                ' output row, so each column repeats one Toh2 value
                                                ' and one Dip2 value in every row below its
                                                ' diagonal.
                                                _dtTo2Source.Rows(Jcntr1).Item(Jcntr2) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(Jcntr2).Item("Toh2"))
                                                _dtDip2Source.Rows(Jcntr1).Item(Jcntr2) = String.Format("{0:0.0}", _dtDipE.Rows(Jcntr2).Item("Dip2"))
                                            End If
                                    End Select
                                End If
                        End Select
                End Select

            Next

        Next

    End Sub


End Class
