' Fills eight report grids with formatted text from _dtTsx, _dtTsh, _dtTsxh, _dtToh, _dtTohE,
' _dtDip and _dtDipE, sized by N, the row count of _dtSylerex. MakeSourceDt first adds index-named
' columns, then adds N+1 rows per grid and picks each cell's source by its place against the
' diagonal: a matrix value at row j, column i, or a per-row value from _dtTsxh, _dtTohE or
' _dtDipE. While filling row 0 it also collects header labels in _AryTettouNo. The grids must
' start without these columns, because DataTable rejects a duplicate column name.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.ControlChars
Imports Cls

Partial Public Class ARptET_Sub_HRope_S1_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Builds grids of N+1 rows, where N is the row count of _dtSylerex; the Tsd and Tse grids get
    ''' N+1 columns, the To and Dip grids only N.
    ''' </summary>
    Private Sub MakeSourceDt()
        ' Columns are named "0" to "N"; the Select keeps To and Dip one narrower, so N = 3 gives
        ' 4-wide Tsd/Tse grids and 3-wide To/Dip grids.
        For i As Integer = 0 To _dtSylerex.Rows.Count
            _dtTsd1Source.Columns.Add(i.ToString)
            _dtTsd2Source.Columns.Add(i.ToString)
            _dtTse1Source.Columns.Add(i.ToString)
            _dtTse2Source.Columns.Add(i.ToString)
            Select Case i
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTo1Source.Columns.Add(i.ToString)
                    _dtTo2Source.Columns.Add(i.ToString)
                    _dtDip1Source.Columns.Add(i.ToString)
                    _dtDip2Source.Columns.Add(i.ToString)
            End Select
        Next
        For i As Integer = 0 To _dtSylerex.Rows.Count
            _dtTsd1Source.Rows.Add()
            _dtTsd2Source.Rows.Add()
            _dtTse1Source.Rows.Add()
            _dtTse2Source.Rows.Add()
            _dtTo1Source.Rows.Add()
            _dtTo2Source.Rows.Add()
            _dtDip1Source.Rows.Add()
            _dtDip2Source.Rows.Add()
            For j As Integer = 0 To _dtSylerex.Rows.Count
                ' Labels are collected only on row 0: "(D)" first, "(E)" last, and the 鉄塔番号 of row
                ' j-1 between them, so N = 3 yields four labels; with N = 0 only "(D)" is added,
                ' since the first branch wins.
                If i = 0 AndAlso j = 0 Then
                    _AryTettouNo.Add("(D)")
                ElseIf i = 0 AndAlso j = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf i = 0 Then
                    ' At j = 20 the same value is added twice, which happens only when N exceeds
                    ' 20.
                    If j = 20 Then
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                    End If
                End If

                ' Row 0 and cells above the diagonal read _dtTsx at row j, column i; cells on or
                ' below it take Tsx1 of row j from _dtTsxh. For N = 3, row 2 fills columns 0 to 2
                ' from _dtTsxh and column 3 from _dtTsx.
                If i = 0 Then
                    _dtTsd1Source.Rows(i).Item(j) = _
                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                 _dtTsx.Rows(j).Item(i))
                ElseIf j <= i Then
                    _dtTsd1Source.Rows(i).Item(j) = _
                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                 _dtTsxh.Rows(j).Item("Tsx1"))
                Else
                    _dtTsd1Source.Rows(i).Item(j) = _
                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                 _dtTsx.Rows(j).Item(i))
                End If

                ' Same split as Tsd1 but strictly below the diagonal and in parentheses; the last
                ' row, i = N, takes _dtTsxh for every column.
                If i = 0 Then 'i行目j列目に、(Tsh)
                    _dtTse1Source.Rows(i).Item(j) = _
                        "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                 _dtTsh.Rows(j).Item(i)) & ")"

                ElseIf j < i OrElse i = _dtSylerex.Rows.Count Then
                    _dtTse1Source.Rows(i).Item(j) = "(" & _
                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(j).Item("Tsh1")) & ")"

                Else 'i行目j列目に、(Tsh)
                    _dtTse1Source.Rows(i).Item(j) = "(" & _
                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(j).Item(i)) & ")"
                End If

                ' The second Tsd/Tse grids are filled only on and below the diagonal; cells above
                ' are left unset, so row 0 holds only column 0.
                Select Case j
                    Case 0 To i
                        _dtTsd2Source.Rows(i).Item(j) = _
                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                     _dtTsxh.Rows(j).Item("Tsx2"))
                        _dtTse2Source.Rows(i).Item(j) = _
                            "(" & _
                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                     _dtTsxh.Rows(j).Item("Tsh2")) & ")"
                End Select

                ' To and Dip grids have no column N, so j = N is skipped; Dip always uses one
                ' decimal whatever _printTani is.
                If j < _dtSylerex.Rows.Count Then
                    If i = 0 Then
                        _dtTo1Source.Rows(i).Item(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(j).Item(i))
                    ElseIf j <= i - 1 Then
                        _dtTo1Source.Rows(i).Item(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(j).Item("Toh1"))
                    Else

                        _dtTo1Source.Rows(i).Item(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(j).Item(i))
                    End If

                    If i = 0 Then
                        _dtDip1Source.Rows(i).Item(j) = String.Format("{0:0.0}", _dtDip.Rows(j).Item(i))

                    ElseIf j <= i - 1 Then
                        _dtDip1Source.Rows(i).Item(j) = String.Format("{0:0.0}", _dtDipE.Rows(j).Item("Dip1"))
                    Else
                        _dtDip1Source.Rows(i).Item(j) = String.Format("{0:0.0}", _dtDip.Rows(j).Item(i))
                    End If

                    ' To2 and Dip2 are filled only strictly below the diagonal, so row 0 stays
                    ' empty and row i holds columns 0 to i-1.
                    If i <> j Then
                        Select Case j
                            Case 0 To i - 1
                                If Not (i = _dtSylerex.Rows.Count AndAlso j = _dtSylerex.Rows.Count) Then
                                    _dtTo2Source.Rows(i).Item(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(j).Item("Toh2"))
                                    _dtDip2Source.Rows(i).Item(j) = String.Format("{0:0.0}", _dtDipE.Rows(j).Item("Dip2"))
                                End If
                        End Select
                    End If
                End If
            Next
        Next
    End Sub


End Class
