' Builds sixteen string tables for the report's grids, plus the header list _AryTettouNo. The
' Tsd/Tse tables come from _dtTsx, _dtTsh and _dtTsxh, and the To/Dip tables from _dtToh, _dtTohE,
' _dtDip and _dtDipE. With N rows in _dtSylerex, every table gets N+1 rows, each Tsd/Tse table N+3
' columns and each To/Dip table N columns. Row i is a stage: columns before or up to i take values
' from the per-row summary tables (_dtTsxh, _dtTohE, _dtDipE), and later columns take column i of
' the matrix tables. Tsd/Tse indexes from 20 on are shifted one column right, so index 20 fills
' two columns, matching the tower number listed twice in _AryTettouNo. Everything is appended, so
' the tables must not already hold columns named "0" onward, and the list should start empty.
Imports DataDynamics.ActiveReports

Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits ActiveReport3

    ''' <summary>
    ''' Fills all tables in one pass: the outer loop over i = 0..N adds one row to every table, and
    ''' the inner loop over j = 0..N then writes that row's cells, so Rows(i) always exists when
    ''' indexed. Cells hold formatted strings: Tsd/Tse/To cells use the pattern that Cls.ClsMy.MyIIF
    ''' returns for _printTani given "{0:0.00}" and "{0:0}", while Dip cells always use "{0:0.0}".
    ''' </summary>
    Private Sub MakeSourceDt()
        '项目表生成
        For j As Integer = 0 To _dtSylerex.Rows.Count + 2
            ' Columns are named "0" to "N+2", so with N = 25 each Tsd/Tse table has 28 columns;
            ' the shift at index 20 below writes up to column N+1.
            _dtTsd1Source.Columns.Add(j.ToString)
            _dtTsd2Source.Columns.Add(j.ToString)
            _dtTsd3Source.Columns.Add(j.ToString)
            _dtTsd4Source.Columns.Add(j.ToString)
            _dtTse1Source.Columns.Add(j.ToString)
            _dtTse2Source.Columns.Add(j.ToString)
            _dtTse3Source.Columns.Add(j.ToString)
            _dtTse4Source.Columns.Add(j.ToString)

            Select Case j
                Case Is < _dtSylerex.Rows.Count
                    ' To/Dip tables stop at N columns ("0" to "N-1"), because their cells are only
                    ' written for j < N and are never shifted.
                    _dtTo1Source.Columns.Add(j.ToString)
                    _dtTo2Source.Columns.Add(j.ToString)
                    _dtTo3Source.Columns.Add(j.ToString)
                    _dtTo4Source.Columns.Add(j.ToString)
                    _dtDip1Source.Columns.Add(j.ToString)
                    _dtDip2Source.Columns.Add(j.ToString)
                    _dtDip3Source.Columns.Add(j.ToString)
                    _dtDip4Source.Columns.Add(j.ToString)
            End Select
        Next

        '记录生成
        For i As Integer = 0 To _dtSylerex.Rows.Count
            ' One row per i, N+1 rows in all; row i of each table is added here, before the inner
            ' loop writes into it.
            _dtTsd1Source.Rows.Add()
            _dtTsd2Source.Rows.Add()
            _dtTsd3Source.Rows.Add()
            _dtTsd4Source.Rows.Add()
            _dtTse1Source.Rows.Add()
            _dtTse2Source.Rows.Add()
            _dtTse3Source.Rows.Add()
            _dtTse4Source.Rows.Add()

            _dtTo1Source.Rows.Add()
            _dtTo2Source.Rows.Add()
            _dtTo3Source.Rows.Add()
            _dtTo4Source.Rows.Add()
            _dtDip1Source.Rows.Add()
            _dtDip2Source.Rows.Add()
            _dtDip3Source.Rows.Add()
            _dtDip4Source.Rows.Add()

            ' j runs to N inclusive, so _dtTsx, _dtTsh and _dtTsxh are read at row N and need at
            ' least N+1 rows, while the To/Dip sources are read only for j < N.
            For j As Integer = 0 To _dtSylerex.Rows.Count

                '生成塔号 第一，二行
                If i = 0 AndAlso j = 0 Then
                    ' The header list is built only on the first pass (i = 0): "(D)" first, then
                    ' the tower number from _dtSylerex row j-1 for each middle j, then "(E)" at j
                    ' = N.
                    _AryTettouNo.Add("(D)")
                ElseIf i = 0 AndAlso j = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf i = 0 Then
                    ' At j = 20 the tower number goes in twice to line up with Tsd/Tse columns 20
                    ' and 21. Because the j = N test comes first, N = 20 adds only "(E)" there, so
                    ' the list has N+1 entries when N <= 20 and N+2 otherwise.
                    If j = 20 Then
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))

                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                    End If
                End If
                Select Case i
                    Case 0 To _dtSylerex.Rows.Count
                        Select Case j
                            Case 0 To 19
                                If i = 0 Then
                                    ' Row 0 is the starting state: every cell takes column 0 of
                                    ' _dtTsx at row j.
                                    _dtTsd1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))

                                Else
                                    ' For later rows, columns up to and including i take Tsx1 from
                                    ' _dtTsxh and the rest take column i of _dtTsx; e.g. with i =
                                    ' 2, j = 0, 1, 2 use Tsx1 and j = 3 onward use
                                    ' _dtTsx.Rows(j)(2).
                                    If j <= i Then
                                        _dtTsd1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx1")))
                                    Else
                                        _dtTsd1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))
                                    End If
                                End If

                            ' Index 20 uses the same value choice but is written into both column
                            ' 20 and column 21, so from here on the target column is j + 1.
                            Case 20
                                If i = 0 Then
                                    _dtTsd1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))
                                Else
                                    If j <= i Then
                                        _dtTsd1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx1")))
                                    Else
                                        _dtTsd1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))
                                    End If
                                End If
                                If i = 0 Then
                                    _dtTsd1Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))
                                Else
                                    If j <= i Then
                                        _dtTsd1Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx1")))
                                    Else
                                        _dtTsd1Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))
                                    End If
                                End If
                            ' Beyond 20 each cell goes to column j + 1, so the last index, j = N,
                            ' lands in column N + 1.
                            Case Else
                                If i = 0 Then
                                    _dtTsd1Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))
                                Else
                                    If j <= i Then
                                        _dtTsd1Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx1")))
                                    Else
                                        _dtTsd1Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(j)(i)))
                                    End If
                                End If
                        End Select
                        Select Case j
                            Case 0 To 19
                                If i = 0 Then
                                    ' Tse1 follows Tsd1's column layout but reads _dtTsh and the
                                    ' Tsh1 field of _dtTsxh, and wraps each formatted value in
                                    ' parentheses.
                                    _dtTse1Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                Else
                                    ' Unlike Tsd1 the test is j < i, so the diagonal cell j = i
                                    ' still comes from _dtTsh column i; e.g. i = 2 gives Tsh1 at j
                                    ' = 0, 1 and _dtTsh.Rows(j)(2) from j = 2 on. On the last row,
                                    ' i = N, every cell uses Tsh1, so _dtTsh is read only at
                                    ' columns 0 to N-1.
                                    If j < i OrElse i = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh1")) & ")")
                                    Else
                                        _dtTse1Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                    End If
                                End If


                            Case 20
                                If i = 0 Then
                                    _dtTse1Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                Else
                                    If j < i OrElse i = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh1")) & ")")
                                    Else
                                        _dtTse1Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                    End If
                                End If

                                If i = 0 Then
                                    _dtTse1Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                Else
                                    If j < i OrElse i = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh1")) & ")")
                                    Else
                                        _dtTse1Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                    End If
                                End If
                            Case Else
                                If i = 0 Then
                                    _dtTse1Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                Else
                                    If j < i OrElse i = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh1")) & ")")
                                    Else
                                        _dtTse1Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j)(i)) & ")")
                                    End If
                                End If
                        End Select

                        Select Case j
                            ' Tables 2 to 4 are filled only for j from 0 to i, all from _dtTsxh
                            ' (Tsx2–Tsx4, Tsh2–Tsh4). Cells with j > i are never written and keep
                            ' the new row's default, so row 0 has only column 0 set.
                            Case 0 To i

                                Select Case j
                                    Case 0 To 19
                                        _dtTsd2Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx2")))
                                        _dtTse2Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh2")) & ")")
                                        _dtTsd3Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx3")))
                                        _dtTse3Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh3")) & ")")
                                        _dtTsd4Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx4")))
                                        _dtTse4Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh4")) & ")")
                                    ' Same shift as Tsd1: index 20 is stored in columns 20 and 21,
                                    ' and later indexes at j + 1.
                                    Case 20
                                        _dtTsd2Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx2")))
                                        _dtTse2Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh2")) & ")")
                                        _dtTsd3Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx3")))
                                        _dtTse3Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh3")) & ")")
                                        _dtTsd4Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx4")))
                                        _dtTse4Source.Rows(i).Item(j) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh4")) & ")")

                                        _dtTsd2Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx2")))
                                        _dtTse2Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh2")) & ")")
                                        _dtTsd3Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx3")))
                                        _dtTse3Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh3")) & ")")
                                        _dtTsd4Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx4")))
                                        _dtTse4Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh4")) & ")")
                                    Case Else
                                        _dtTsd2Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx2")))
                                        _dtTse2Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh2")) & ")")
                                        _dtTsd3Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx3")))
                                        _dtTse3Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh3")) & ")")
                                        _dtTsd4Source.Rows(i).Item(j + 1) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsx4")))
                                        _dtTse4Source.Rows(i).Item(j + 1) = ("(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j)("Tsh4")) & ")")
                                End Select


                        End Select


                        ' To/Dip tables have N columns and no shift, so this block runs only for j
                        ' < N and writes column j directly.
                        If j < _dtSylerex.Rows.Count Then
                            If i = 0 Then
                                _dtTo1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(j)(i)))

                            Else
                                ' The split here is j < i, written as j <= i - 1: earlier columns
                                ' take Toh1 from _dtTohE and the rest take column i of _dtToh. On
                                ' row i = N every j < N counts as earlier, so _dtToh is read only
                                ' at columns 0 to N-1.
                                If j <= i - 1 Then
                                    _dtTo1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(j)("Toh1")))
                                Else
                                    _dtTo1Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(j)(i)))
                                End If
                            End If

                            If i = 0 Then
                                ' Dip cells always use one decimal place, regardless of
                                ' _printTani, and split like To1 between _dtDip column i and the
                                ' Dip1 field of _dtDipE.
                                _dtDip1Source.Rows(i).Item(j) = (String.Format("{0:0.0}", _dtDip.Rows(j)(i)))
                            Else
                                If j <= i - 1 Then
                                    _dtDip1Source.Rows(i).Item(j) = (String.Format("{0:0.0}", _dtDipE.Rows(j)("Dip1")))
                                Else
                                    _dtDip1Source.Rows(i).Item(j) = (String.Format("{0:0.0}", _dtDip.Rows(j)(i)))
                                End If
                            End If

                            ' To2–To4 and Dip2–Dip4 are written only for j < i, from _dtTohE and
                            ' _dtDipE. The diagonal and every cell to its right stay unset, so row
                            ' 0 of these tables is left entirely empty, while row N is filled
                            ' across all N columns.
                            If i <> j Then
                                Select Case j
                                    Case 0 To i - 1
                                        If i <> _dtSylerex.Rows.Count OrElse j <> _dtSylerex.Rows.Count Then
                                            _dtTo2Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(j)("Toh2")))
                                            _dtDip2Source.Rows(i).Item(j) = (String.Format("{0:0.0}", _dtDipE.Rows(j)("Dip2")))
                                            _dtTo3Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(j)("Toh3")))
                                            _dtDip3Source.Rows(i).Item(j) = (String.Format("{0:0.0}", _dtDipE.Rows(j)("Dip3")))
                                            _dtTo4Source.Rows(i).Item(j) = (String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(j)("Toh4")))
                                            _dtDip4Source.Rows(i).Item(j) = (String.Format("{0:0.0}", _dtDipE.Rows(j)("Dip4")))
                                        End If
                                End Select
                            End If

                        End If
                End Select
            Next
        Next
    End Sub
End Class
