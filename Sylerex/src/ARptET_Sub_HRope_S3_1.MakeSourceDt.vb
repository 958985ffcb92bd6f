' Fills four display tables for an ActiveReports report from tension, To and dip source tables,
' and collects the column header labels in _AryTettouNo. MakeSourceDt first adds every column,
' then appends one row per pass and fills it cell by cell. The four tables therefore need to start
' with no columns: calling it again without clearing them would throw on the duplicate column
' names. The source tables it reads (_dtTsx, _dtTsxh, _dtTsh, _dtToh, _dtTohE, _dtDip, _dtDipE and
' _dtSylerex) must be filled before it runs.
Imports Cls.ClsMy

Partial Public Class ARptET_Sub_HRope_S3_1
    Inherits DataDynamics.ActiveReports.ActiveReport3


    ''' <summary>
    ''' Builds N+1 rows in every table, N being the row count of _dtSylerex. Each cell is picked by
    ''' its row ir and item ic, either from column ir of a per-row source table or from one fixed
    ''' column of a per-item table, depending on which side of the diagonal the cell lies. Tension
    ''' sources need N+1 rows and column indexes up to N. _dtToh and _dtDip need N rows and column
    ''' indexes up to N.
    ''' </summary>
    Private Sub MakeSourceDt()
        '荷重用
        For ic As Integer = 0 To _dtSylerex.Rows.Count + 2
            ' The tension tables get N+3 columns (0 to N+2), where N is the row count of _dtSylerex.
            ' Column 20 and column 40 are each written twice, so later values shift right by one
            ' and then by two. For example, with N = 45, value 45 lands in column 47.
            _dtTsd1Source.Columns.Add(ic.ToString)
            _dtTse1Source.Columns.Add(ic.ToString)
            ' The To and dip tables get only N columns (0 to N-1) and no doubled slots, so column
            ' ic holds item ic directly.
            If ic >= 0 AndAlso ic <= _dtSylerex.Rows.Count - 1 Then
                _dtTo1Source.Columns.Add(ic.ToString)
                _dtDip1Source.Columns.Add(ic.ToString)
            End If
        Next

        ' Both loops run to N inclusive, so ic reaches N. That is one past the last To and dip
        ' column, which is why their block below checks ic < N.
        For ir As Integer = 0 To _dtSylerex.Rows.Count
            ' Each pass appends the row before writing it, so Rows(ir) exists for every cell
            ' written in this pass.
            _dtTsd1Source.Rows.Add()
            _dtTse1Source.Rows.Add()
            _dtTo1Source.Rows.Add()
            _dtDip1Source.Rows.Add()

            For ic As Integer = 0 To _dtSylerex.Rows.Count

                '鉄塔番号を取り込む
                If ir = 0 AndAlso ic = 0 Then
                    ' Labels are gathered only on the first row pass. Position 0 gets "(D)" and
                    ' position N gets "(E)". Any other position ic takes the tower number of
                    ' _dtSylerex row ic-1. When N is 0, ic 0 matches this first test, so only
                    ' "(D)" is added.
                    _AryTettouNo.Add("(D)")
                ElseIf ir = 0 AndAlso ic = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf ir = 0 Then
                    ' Positions 20 and 40 add their label twice, matching the doubled columns in
                    ' the tension tables, so label k stays aligned with column k. This test comes
                    ' after the "(E)" test, so with N = 20 or N = 40 the last position gets a
                    ' single "(E)".
                    If ic = 20 OrElse ic = 40 Then
                        _AryTettouNo.Add(_dtSylerex.Rows(ic - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(ic - 1)("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(ic - 1)("鉄塔番号"))
                    End If
                End If

                If ir >= 0 AndAlso ir <= _dtSylerex.Rows.Count Then
                    ' Tsd1 placement works as follows. Items 0 to 19 keep column ic. Item 20 fills
                    ' columns 20 and 21, and items 21 to 39 move to ic+1. Item 40 fills columns 41
                    ' and 42, and later items move to ic+2, so ic = N lands in the last column,
                    ' N+2. When N is below 40 the trailing columns stay empty. For N = 30, column
                    ' 32 is never written.
                    If ic >= 0 AndAlso ic <= 19 Then
                        If ir = 0 Then
                            ' Row 0 always reads column 0 of _dtTsx, even at ic = 0 where ic <= ir
                            ' would also hold. MyIIF picks the format from _printTani, either two
                            ' decimals or whole numbers.
                            _dtTsd1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                        Else
                            ' At and below the diagonal (ic <= ir) the cell takes the Tsx1 value
                            ' of _dtTsxh row ic; above it, the cell takes column ir of _dtTsx row
                            ' ic. With ir = 30, ic = 25 reads _dtTsxh row 25, and ic = 35 reads
                            ' _dtTsx row 35, column 30.
                            If ic <= ir Then
                                _dtTsd1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsx1"))
                            Else
                                _dtTsd1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                            End If
                        End If
                    ElseIf ic = 20 Then
                        If ir = 0 Then
                            _dtTsd1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                        Else
                            If ic <= ir Then
                                _dtTsd1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsx1"))
                            Else
                                _dtTsd1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                            End If
                        End If
                        ' The same value is written again one column to the right, filling the
                        ' doubled slot at column 21.
                        If ir = 0 Then
                            _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                        Else
                            If ic <= ir Then
                                _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsx1"))
                            Else
                                _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                            End If
                        End If

                    ElseIf ic >= 21 AndAlso ic <= 39 Then
                        ' The target is ic+1 here because the doubled column 20 pushed these items
                        ' right by one. For ic = 25 the cell goes in column 26.
                        If ir = 0 Then
                            _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                        Else
                            If ic <= ir Then
                                _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsx1"))
                            Else
                                _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                            End If
                        End If
                    ElseIf ic = 40 Then
                        If ir = 0 Then
                            _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                        Else
                            If ic <= ir Then
                                _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsx1"))
                            Else
                                _dtTsd1Source.Rows(ir).Item(ic + 1) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                            End If
                        End If
                        ' The second copy of item 40 goes in column 42, after which each later
                        ' item sits at ic+2.
                        If ir = 0 Then
                            _dtTsd1Source.Rows(ir).Item(ic + 2) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                        Else
                            If ic <= ir Then
                                _dtTsd1Source.Rows(ir).Item(ic + 2) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsx1"))
                            Else
                                _dtTsd1Source.Rows(ir).Item(ic + 2) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                            End If
                        End If
                    Else
                        ' Items past 40 only occur when N exceeds 40. With N = 45, item 45 goes to
                        ' column 47.
                        If ir = 0 Then
                            _dtTsd1Source.Rows(ir).Item(ic + 2) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                        Else
                            If ic <= ir Then
                                _dtTsd1Source.Rows(ir).Item(ic + 2) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsx1"))
                            Else
                                _dtTsd1Source.Rows(ir).Item(ic + 2) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsx.Rows(ic).Item(ir))
                            End If
                        End If
                    End If

                    ' Tse1 uses the same column layout as Tsd1, so its parenthesised values sit in
                    ' the same positions, but its source switch differs.
                    If ic >= 0 AndAlso ic <= 19 Then
                        If ir = 0 Then
                            _dtTse1Source.Rows(ir).Item(ic) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                        Else
                            ' The diagonal cell stays on the per-row source here. Tsh1 of _dtTsxh
                            ' is used only strictly below the diagonal (ic < ir), or for every
                            ' cell of the last row ir = N. With ir = 30, ic = 30 reads _dtTsh row
                            ' 30, column 30, while with ir = N = 45, ic = 45 reads Tsh1 of _dtTsxh
                            ' row 45.
                            If ic < ir OrElse ir = _dtSylerex.Rows.Count Then
                                _dtTse1Source.Rows(ir).Item(ic) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsh1")) & ")"
                            Else
                                _dtTse1Source.Rows(ir).Item(ic) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                            End If
                        End If
                    ElseIf ic = 20 Then
                        If ir = 0 Then
                            _dtTse1Source.Rows(ir).Item(ic) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                        Else
                            If ic < ir OrElse ir = _dtSylerex.Rows.Count Then
                                _dtTse1Source.Rows(ir).Item(ic) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsh1")) & ")"
                            Else
                                _dtTse1Source.Rows(ir).Item(ic) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                            End If
                        End If
                        ' This is the duplicate for column 21, using the same source choice as
                        ' column 20.
                        If ir = 0 Then
                            _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                        Else
                            If ic < ir OrElse ir = _dtSylerex.Rows.Count Then
                                _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsh1")) & ")"
                            Else
                                _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                            End If
                        End If

                    ElseIf ic >= 21 AndAlso ic <= 39 Then
                        If ir = 0 Then
                            _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                        Else
                            If ic < ir OrElse ir = _dtSylerex.Rows.Count Then
                                _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsh1")) & ")"
                            Else
                                _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                            End If
                        End If
                    ElseIf ic = 40 Then
                        If ir = 0 Then
                            _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                        Else
                            If ic < ir OrElse ir = _dtSylerex.Rows.Count Then
                                _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsh1")) & ")"
                            Else
                                _dtTse1Source.Rows(ir).Item(ic + 1) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                            End If
                        End If
                        ' This is the second copy of item 40, placed in column 42.
                        If ir = 0 Then
                            _dtTse1Source.Rows(ir).Item(ic + 2) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                        Else
                            If ic < ir OrElse ir = _dtSylerex.Rows.Count Then
                                _dtTse1Source.Rows(ir).Item(ic + 2) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsh1")) & ")"
                            Else
                                _dtTse1Source.Rows(ir).Item(ic + 2) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                            End If
                        End If
                    Else
                        If ir = 0 Then
                            _dtTse1Source.Rows(ir).Item(ic + 2) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                        Else
                            If ic < ir OrElse ir = _dtSylerex.Rows.Count Then
                                _dtTse1Source.Rows(ir).Item(ic + 2) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsxh.Rows(ic).Item("Tsh1")) & ")"
                            Else
                                _dtTse1Source.Rows(ir).Item(ic + 2) = "(" & String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTsh.Rows(ic).Item(ir)) & ")"
                            End If
                        End If
                    End If

                    ' The To and dip cells stop at ic = N-1, matching their N columns, with no
                    ' shifted slots.
                    If ic < _dtSylerex.Rows.Count Then
                        If ir = 0 Then
                            ' Row 0 reads column 0 of _dtToh for every item.
                            _dtTo1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtToh.Rows(ic).Item(ir))
                        Else
                            ' Strictly below the diagonal (ic <= ir-1, the same as ic < ir) the
                            ' cell takes Toh1 of _dtTohE; otherwise it takes column ir of _dtToh.
                            ' With ir = 3, ic = 2 reads _dtTohE row 2, and ic = 3 reads _dtToh row
                            ' 3, column 3.
                            If ic <= ir - 1 Then
                                _dtTo1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtTohE.Rows(ic).Item("Toh1"))
                            Else
                                _dtTo1Source.Rows(ir).Item(ic) = String.Format((MyIIF(_printTani, "{0:0.00}", "{0:0}")), _dtToh.Rows(ic).Item(ir))
                            End If
                        End If

                        If ir = 0 Then
                            ' Dip values always show one decimal; _printTani does not affect their
                            ' format. Their source choice mirrors the To table, using _dtDip and
                            ' Dip1 of _dtDipE.
                            _dtDip1Source.Rows(ir).Item(ic) = String.Format("{0:0.0}", _dtDip.Rows(ic).Item(ir))
                        Else
                            If ic <= ir - 1 Then
                                _dtDip1Source.Rows(ir).Item(ic) = String.Format("{0:0.0}", _dtDipE.Rows(ic).Item("Dip1"))
                            Else
                                _dtDip1Source.Rows(ir).Item(ic) = String.Format("{0:0.0}", _dtDip.Rows(ic).Item(ir))
                            End If
                        End If
                    End If

                End If

            Next
        Next

    End Sub

End Class
