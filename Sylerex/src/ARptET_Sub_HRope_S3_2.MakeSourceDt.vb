' Reshapes the source tables _dtTsx, _dtTsh, _dtTsxh, _dtToh, _dtTohE, _dtDip and _dtDipE into
' eight grids of formatted strings, plus the support-number list _AryTettouNo. Everything is sized
' from N, the row count of _dtSylerex. Grid rows follow the loop variable row and cells follow l.
' In Tsd1, Tse1, To1 and Dip1, row 0 and cells with l > row are read transposed as Rows(l)(row),
' while most cells with l < row come from named columns of the per-index tables. The Tsd/Tse grids
' and _AryTettouNo give indices 20 and 40 two slots each. Targets are only appended to, so they
' must start empty and the sources must already hold their rows.
Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '元データをPivot配置して保持
    Private Sub MakeSourceDt()

        ' Loop indices: i walks grid columns when they are created, row walks grid rows, and l
        ' walks support indices within a row.
        Dim i As Integer
        Dim l As Integer
        Dim row As Integer

        ' The Tsd/Tse grids get N+3 columns (N is the _dtSylerex row count), named "0" to "N+2":
        ' one per index l from 0 to N, plus the repeated slots for l = 20 and l = 40. When N is 19
        ' or less, columns N+1 and N+2 are never written; when N is 20 to 39, column N+2 is never
        ' written.
        For i = 0 To _dtSylerex.Rows.Count + 2
            _dtTsd1Source.Columns.Add(i.ToString)
            _dtTsd2Source.Columns.Add(i.ToString)
            _dtTse1Source.Columns.Add(i.ToString)
            _dtTse2Source.Columns.Add(i.ToString)
            ' The To/Dip grids get only columns 0 to N-1 and no repeated slots, so their cell
            ' index is l itself and index N is never stored in them.
            If i >= 0 AndAlso i <= _dtSylerex.Rows.Count - 1 Then
                _dtTo1Source.Columns.Add(i.ToString)
                _dtTo2Source.Columns.Add(i.ToString)
                _dtDip1Source.Columns.Add(i.ToString)
                _dtDip2Source.Columns.Add(i.ToString)
            End If
        Next

        ' Creates N+1 grid rows, 0 to N. Each row is appended to every grid before the inner loop,
        ' so Rows(row) exists when its cells are written.
        For row = 0 To _dtSylerex.Rows.Count

            '径間を示す行を追加
            _dtTsd1Source.Rows.Add()
            _dtTsd2Source.Rows.Add()
            _dtTse1Source.Rows.Add()
            _dtTse2Source.Rows.Add()

            _dtTo1Source.Rows.Add()
            _dtTo2Source.Rows.Add()
            _dtDip1Source.Rows.Add()
            _dtDip2Source.Rows.Add()

            ' l is the support index. 0 is "(D)", N is "(E)", and each index in between takes its
            ' support number from _dtSylerex row l-1.
            For l = 0 To _dtSylerex.Rows.Count
                '支持物番号セット
                If row = 0 AndAlso l = 0 Then
                    ' The list is filled only during row 0, with one entry per l plus a second
                    ' entry for l = 20 and l = 40 when those are not the last index.
                    _AryTettouNo.Add("(D)")
                ElseIf row = 0 AndAlso l = _dtSylerex.Rows.Count Then
                    ' This is tested after the l = 0 case, so when N is 0 the list gets only
                    ' "(D)". When N is 20 or 40, the last index takes this branch and gets a
                    ' single "(E)" rather than a doubled entry.
                    _AryTettouNo.Add("(E)")
                ElseIf row = 0 Then
                    ' Indices 20 and 40 get their support number twice, in step with the two
                    ' columns each takes in the Tsd/Tse grids. For example, with N = 45 the list
                    ' ends with 48 entries: "(D)", 44 numbers, 2 repeats and "(E)", which equals
                    ' the grid column count N+3.
                    If l = 20 OrElse l = 40 Then
                        ' l is at least 1 here, so Rows(l - 1) reads _dtSylerex rows 0 to N-1, and
                        ' entry l takes the number stored one row earlier.
                        _AryTettouNo.Add(_dtSylerex.Rows(l - 1).Item("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(l - 1).Item("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(l - 1).Item("鉄塔番号"))
                    End If

                End If

                If row >= 0 AndAlso row <= _dtSylerex.Rows.Count AndAlso _
                   l >= 0 AndAlso l <= _dtSylerex.Rows.Count Then
                    ' Cell positions map as follows. l from 0 to 19 goes to column l, and l = 20
                    ' fills columns 20 and 21. l from 21 to 39 shifts right by one, and l = 40
                    ' fills columns 41 and 42. Any l above 40 shifts right by two, so l = 45 lands
                    ' in column 47. Tse1, Tsd2 and Tse2 use the same mapping below.
                    If l >= 0 AndAlso l <= 19 Then
                        ' Row 0 always reads column 0 of _dtTsx, even at l = 0 where the l <= row
                        ' test would also match, because this test comes first.
                        If row = 0 Then
                            ' MyIIF chooses between the two format strings based on _printTani, so
                            ' a value of 12.3 prints as "12.30" with the first and "12" with the
                            ' second. Every Tsd, Tse and To cell makes this same choice.
                            _dtTsd1Source.Rows(row)(l) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        ElseIf l <= row Then
                            ' From row 1 on, cells with l <= row, diagonal included, come from
                            ' column Tsx1 of _dtTsxh row l. l reaches N on the last row, so
                            ' _dtTsxh needs rows 0 to N.
                            _dtTsd1Source.Rows(row)(l) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx1"))
                        Else
                            ' Cells with l > row read _dtTsx at row l, column row. Here row < l <=
                            ' N, and row 0 reads column 0, so _dtTsx needs rows 0 to N and columns
                            ' 0 to N-1.
                            _dtTsd1Source.Rows(row)(l) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        End If
                    ElseIf l = 20 Then
                        If row = 0 Then
                            _dtTsd1Source.Rows(row)(l) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        ElseIf l <= row Then
                            _dtTsd1Source.Rows(row)(l) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx1"))
                        Else
                            _dtTsd1Source.Rows(row)(l) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        End If

                        ' The repeated slot for l = 20 receives the same value again in column 21,
                        ' using the same three-way choice of source.
                        If row = 0 Then
                            _dtTsd1Source.Rows(row)(l + 1) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        ElseIf l <= row Then
                            _dtTsd1Source.Rows(row)(l + 1) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx1"))
                        Else
                            _dtTsd1Source.Rows(row)(l + 1) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        End If
                    ElseIf l >= 21 AndAlso l <= 39 Then
                        ' These indices shift right by one to make room for the extra slot
                        ' inserted at index 20.
                        If row = 0 Then
                            _dtTsd1Source.Rows(row)(l + 1) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        ElseIf l <= row Then
                            _dtTsd1Source.Rows(row)(l + 1) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx1"))
                        Else
                            _dtTsd1Source.Rows(row)(l + 1) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        End If
                    ElseIf l = 40 Then
                        If row = 0 Then
                            _dtTsd1Source.Rows(row)(l + 1) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        ElseIf l <= row Then
                            _dtTsd1Source.Rows(row)(l + 1) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx1"))
                        Else
                            _dtTsd1Source.Rows(row)(l + 1) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        End If

                        ' The second copy for l = 40 lands in column 42, which is why later
                        ' indices shift right by two.
                        If row = 0 Then
                            _dtTsd1Source.Rows(row)(l + 2) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        ElseIf l <= row Then
                            _dtTsd1Source.Rows(row)(l + 2) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx1"))
                        Else
                            _dtTsd1Source.Rows(row)(l + 2) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        End If
                    Else
                        ' Indices above 40 move right by two, past both repeated slots. When N is
                        ' 40 or less, this branch never runs.
                        If row = 0 Then
                            _dtTsd1Source.Rows(row)(l + 2) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        ElseIf l <= row Then
                            _dtTsd1Source.Rows(row)(l + 2) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx1"))
                        Else
                            _dtTsd1Source.Rows(row)(l + 2) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(l)(row))
                        End If
                    End If

                    ' Tse1 uses the Tsd1 column mapping but wraps each value in parentheses, for
                    ' example "(12)". It draws from _dtTsh and column Tsh1 instead of _dtTsx and
                    ' Tsx1.
                    If l >= 0 AndAlso l <= 19 Then
                        If row = 0 Then
                            _dtTse1Source.Rows(row)(l) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        ElseIf l < row OrElse row = _dtSylerex.Rows.Count Then
                            ' Unlike Tsd1, the diagonal l = row reads _dtTsh, not Tsh1, except on
                            ' the last row N, where every cell reads Tsh1. For example, with N =
                            ' 5, row 3, l = 3 reads _dtTsh row 3, column 3, while row 5, l = 5
                            ' reads Tsh1 of _dtTsxh row 5.
                            _dtTse1Source.Rows(row)(l) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh1")) & ")"
                        Else
                            ' This branch is reached only for rows 1 to N-1 with l >= row, so
                            ' _dtTsh is read at columns 0 to N-1 and at rows up to N.
                            _dtTse1Source.Rows(row)(l) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        End If

                    ElseIf l = 20 Then
                        If row = 0 Then
                            _dtTse1Source.Rows(row)(l) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        ElseIf l < row OrElse row = _dtSylerex.Rows.Count Then
                            _dtTse1Source.Rows(row)(l) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh1")) & ")"
                        Else
                            _dtTse1Source.Rows(row)(l) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        End If

                        ' The repeated slot for l = 20 gets the same parenthesised value in column
                        ' 21.
                        If row = 0 Then
                            _dtTse1Source.Rows(row)(l + 1) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        ElseIf l < row OrElse row = _dtSylerex.Rows.Count Then
                            _dtTse1Source.Rows(row)(l + 1) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh1")) & ")"
                        Else
                            _dtTse1Source.Rows(row)(l + 1) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        End If
                    ElseIf l >= 21 AndAlso l <= 39 Then
                        If row = 0 Then
                            _dtTse1Source.Rows(row)(l + 1) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        ElseIf l < row OrElse row = _dtSylerex.Rows.Count Then
                            _dtTse1Source.Rows(row)(l + 1) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh1")) & ")"
                        Else
                            _dtTse1Source.Rows(row)(l + 1) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        End If
                    ElseIf l = 40 Then
                        If row = 0 Then
                            _dtTse1Source.Rows(row)(l + 1) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        ElseIf l < row OrElse row = _dtSylerex.Rows.Count Then
                            _dtTse1Source.Rows(row)(l + 1) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh1")) & ")"
                        Else
                            _dtTse1Source.Rows(row)(l + 1) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        End If

                        ' The second copy for l = 40 goes into column 42, matching the Tsd1
                        ' layout.
                        If row = 0 Then
                            _dtTse1Source.Rows(row)(l + 2) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        ElseIf l < row OrElse row = _dtSylerex.Rows.Count Then
                            _dtTse1Source.Rows(row)(l + 2) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh1")) & ")"
                        Else
                            _dtTse1Source.Rows(row)(l + 2) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        End If
                    Else
                        If row = 0 Then
                            _dtTse1Source.Rows(row)(l + 2) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        ElseIf l < row OrElse row = _dtSylerex.Rows.Count Then
                            _dtTse1Source.Rows(row)(l + 2) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh1")) & ")"
                        Else
                            _dtTse1Source.Rows(row)(l + 2) = _
                            "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(l)(row)) & ")"
                        End If
                    End If

                    ' Tsd2 and Tse2 are filled only at or left of the diagonal, l <= row,
                    ' including row 0, l = 0. Cells with l > row stay DBNull. Values come from
                    ' Tsx2 and Tsh2 of _dtTsxh row l, using the shared column mapping.
                    If l >= 0 AndAlso l <= row Then

                        If l >= 0 AndAlso l <= 19 Then
                            _dtTsd2Source.Rows(row)(l) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx2"))
                            _dtTse2Source.Rows(row)(l) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh2")) & ")"
                        ElseIf l = 20 Then
                            _dtTsd2Source.Rows(row)(l) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx2"))
                            _dtTse2Source.Rows(row)(l) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh2")) & ")"

                            ' For l = 20, both column 20 and column 21 receive the same Tsx2 and
                            ' Tsh2 values.
                            _dtTsd2Source.Rows(row)(l + 1) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx2"))
                            _dtTse2Source.Rows(row)(l + 1) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh2")) & ")"
                        ElseIf l >= 21 AndAlso l <= 39 Then
                            _dtTsd2Source.Rows(row)(l + 1) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx2"))
                            _dtTse2Source.Rows(row)(l + 1) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh2")) & ")"
                        ElseIf l = 40 Then
                            _dtTsd2Source.Rows(row)(l + 1) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx2"))
                            _dtTse2Source.Rows(row)(l + 1) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh2")) & ")"

                            ' For l = 40, the values also go into column 42, after the copy in
                            ' column 41.
                            _dtTsd2Source.Rows(row)(l + 2) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx2"))
                            _dtTse2Source.Rows(row)(l + 2) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh2")) & ")"
                        Else
                            _dtTsd2Source.Rows(row)(l + 2) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsx2"))
                            _dtTse2Source.Rows(row)(l + 2) = _
                                "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(l).Item("Tsh2")) & ")"

                        End If
                    End If

                    '角度、支間及び水平径間、垂直高低差
                    If l < _dtSylerex.Rows.Count Then
                        ' To1 and Dip1 use l directly as the column and skip l = N. Row 0 reads
                        ' column 0 of _dtToh or _dtDip. Cells with l < row read Toh1 or Dip1 of
                        ' _dtTohE or _dtDipE at row l. The rest read _dtToh or _dtDip at row l,
                        ' column row, which needs rows and columns 0 to N-1.
                        If row = 0 Then
                            _dtTo1Source.Rows(row)(l) = _
                                String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(l)(row))
                        ElseIf l <= row - 1 Then
                            _dtTo1Source.Rows(row)(l) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(l).Item("Toh1"))
                        Else
                            _dtTo1Source.Rows(row)(l) = _
                            String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(l)(row))
                        End If
                        ' Dip values always use one decimal regardless of _printTani, so 3.14
                        ' prints as "3.1".
                        If row = 0 Then
                            _dtDip1Source.Rows(row)(l) = _
                                String.Format("{0:0.0}", _dtDip.Rows(l)(row))
                        ElseIf l <= row - 1 Then
                            _dtDip1Source.Rows(row)(l) = _
                            String.Format("{0:0.0}", _dtDipE.Rows(l).Item("Dip1"))
                        Else
                            _dtDip1Source.Rows(row)(l) = _
                            String.Format("{0:0.0}", _dtDip.Rows(l)(row))
                        End If

                        ' To2 and Dip2 are filled only strictly left of the diagonal, l < row,
                        ' from Toh2 of _dtTohE and Dip2 of _dtDipE. Row 0 and cells with l >= row
                        ' stay DBNull.
                        If Not row = l Then
                            If l >= 0 AndAlso l <= row - 1 Then
                                If row <> _dtSylerex.Rows.Count OrElse l <> _dtSylerex.Rows.Count Then
                                    _dtTo2Source.Rows(row)(l) = _
                                    String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(l).Item("Toh2"))
                                    _dtDip2Source.Rows(row)(l) = _
                                    String.Format("{0:0.0}", _dtDipE.Rows(l).Item("Dip2"))
                                End If
                            End If
                        End If
                    End If

                End If
            Next
        Next

    End Sub

End Class
