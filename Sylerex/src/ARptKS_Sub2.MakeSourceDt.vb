' Builds the report's print source tables by turning per-tower value tables into item-by-tower
' grids of formatted strings, and builds the matching list of tower labels. With N rows in
' _dtSylerex, value row j-1 becomes source column j, and value column i becomes source row i. From
' the 20th tower on, the V, G, E, Ad, Ae, A and Fi grids shift right by one so the 20th tower
' appears twice, once closing the first lower band and once opening the second. _AryTettouNo gets
' the same duplicate so its indices match those columns, and KentouEnd flags decide which groups
' are filled.
Imports Cls

Partial Public Class ARptKS_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバー変数"

#End Region

#Region "ソースDataTable作成"
    ''' <summary>
    ''' Fills the print source tables from _dtSylerex and the value tables. With N towers, value rows
    ''' j-1 (0 to N-2) and columns 0 to N are read, so _dtV, _dtG, _dtE, _dtAd, _dtAe, _dtA and
    ''' _dtFi need at least N-1 rows and N+1 columns. _dtT, _dtDip and _dtL need N rows.
    ''' </summary>
    Private Sub MakeSourceDt()

        'Sourceの為の列作成
        For i As Integer = 0 To _dtSylerex.Rows.Count + 1
            ' Columns are named "0" to N+1 by Add, so the source tables must start with no
            ' columns, since a second call would add names that already exist and DataTable would
            ' throw. The extra column makes room for the shift from the repeated 20th tower, e.g.
            ' N = 25 gives 27 columns, 0 to 26.
            _dtVSource.Columns.Add(i.ToString())
            _dtGSource.Columns.Add(i.ToString())
            _dtESource.Columns.Add(i.ToString())
            _dtAdSource.Columns.Add(i.ToString())
            _dtAeSource.Columns.Add(i.ToString())
            _dtASource.Columns.Add(i.ToString())
            _dtFiSource.Columns.Add(i.ToString())
            Select Case i
                Case 0 To _dtSylerex.Rows.Count - 1 '鉄塔～鉄塔分
                    ' T, Dip and L are never shifted, so they get only the N columns 0 to N-1 that
                    ' their fill step writes.
                    _dtTSource.Columns.Add(i.ToString())
                    _dtDipSource.Columns.Add(i.ToString())
                    _dtLSource.Columns.Add(i.ToString())
            End Select
        Next

        ' Each pass i adds one row to every source table and reads value column i, so N+1 rows are
        ' built, one per value-table column.
        For i As Integer = 0 To _dtSylerex.Rows.Count '項目,上段・下段

            'Sourceの為の行作成
            _dtVSource.Rows.Add()
            _dtGSource.Rows.Add()
            _dtESource.Rows.Add()
            _dtAdSource.Rows.Add()
            _dtAeSource.Rows.Add()
            _dtASource.Rows.Add()
            _dtFiSource.Rows.Add()
            _dtTSource.Rows.Add()
            _dtDipSource.Rows.Add()
            _dtLSource.Rows.Add()

            ' Positions 0 and N are the (D) and (E) end labels, so the shifted grids below are
            ' written only for j from 1 to N-1, and their columns 0 and N+1 stay empty.
            For j As Integer = 0 To _dtSylerex.Rows.Count '鉄塔番号

                'ArrayListに鉄塔番号のAdd
                If i = 0 AndAlso j = 0 Then
                    ' Labels are collected only while i = 0, so each position is added once
                    ' however many rows are built.
                    _AryTettouNo.Add("(D)")
                ElseIf i = 0 AndAlso j = _dtSylerex.Rows.Count Then
                    ' The N test comes before the 20 test, so with exactly 20 rows position 20
                    ' gets (E) and no duplicate. The last row's tower number is never listed,
                    ' because positions 1 to N-1 read rows 0 to N-2.
                    _AryTettouNo.Add("(E)")
                ElseIf i = 0 Then
                    '第2下段の鉄塔番号（20個目は上段下段とも同じ値にする）
                    If j = 20 Then
                        ' Adding the 20th label twice keeps list indices equal to grid columns
                        ' after the shift: for N = 25 the list holds (D), rows 0 to 18, row 19
                        ' twice, rows 20 to 23 and (E), which is 27 entries for columns 0 to 26.
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1)("鉄塔番号"))
                    End If
                End If

                'テーブルに値のセット
                With FrmKS.IstFrmKS
                    ' Each KentouEnd flag gates one group of tables, and when a flag is off those
                    ' source cells stay empty. Convert.ToDecimal throws on a DBNull cell, so every
                    ' value cell that is read must hold a number.
                    If .KentouEnd(0) Then
                        Select Case j
                            Case 1 To _dtSylerex.Rows.Count - 1
                                If j = 20 Then '第1下段の20個目
                                    ' _printTani chooses between two decimals and whole numbers
                                    ' for V, G and T; e.g. 12.347 prints as 12.35 or 12.
                                    _dtVSource.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(j - 1)(i)))
                                    '第2下段（20個目は上段下段とも同じ値にする）
                                    _dtVSource.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(j - 1)(i)))
                                ElseIf j > 20 Then '第2下段
                                    ' From position 21 on, the value lands one column to the
                                    ' right, e.g. j = 24 reads value row 23 into column 25.
                                    _dtVSource.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(j - 1)(i)))
                                Else '第1下段
                                    _dtVSource.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(j - 1)(i)))
                                End If
                        End Select
                    End If
                    If .KentouEnd(1) Then
                        Select Case j
                            Case 1 To _dtSylerex.Rows.Count - 1
                                If j = 20 Then '第1下段の20個目
                                    _dtGSource.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(j - 1)(i)))
                                    '第2下段（20個目は上段下段とも同じ値にする）
                                    _dtGSource.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(j - 1)(i)))
                                ElseIf j > 20 Then '第2下段
                                    _dtGSource.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(j - 1)(i)))
                                Else
                                    _dtGSource.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(j - 1)(i)))
                                End If
                        End Select
                    End If
                    If .KentouEnd(2) Then
                        Select Case j
                            Case 1 To _dtSylerex.Rows.Count - 1
                                If j = 20 Then '第1下段の20個目
                                    ' E, Ad, Ae, A and Fi are printed with one decimal whatever
                                    ' _printTani holds.
                                    _dtESource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(j - 1)(i)))
                                    '第2下段（20個目は上段下段とも同じ値にする）
                                    _dtESource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(j - 1)(i)))
                                ElseIf j > 20 Then '第2下段
                                    _dtESource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(j - 1)(i)))
                                Else
                                    _dtESource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(j - 1)(i)))
                                End If
                        End Select
                    End If
                    If .KentouEnd(3) Then
                        Select Case j
                            Case 1 To _dtSylerex.Rows.Count - 1
                                If j = 20 Then '第1下段の20個目
                                    ' Ad, Ae, A and Fi share one flag and the same positions, so
                                    ' the four grids are filled in the same cells.
                                    _dtAdSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(j - 1)(i)))
                                    _dtAeSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(j - 1)(i)))
                                    _dtASource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(j - 1)(i)))
                                    _dtFiSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(j - 1)(i)))
                                    '第2下段（20個目は上段下段とも同じ値にする）
                                    _dtAdSource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(j - 1)(i)))
                                    _dtAeSource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(j - 1)(i)))
                                    _dtASource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(j - 1)(i)))
                                    _dtFiSource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(j - 1)(i)))
                                ElseIf j > 20 Then '第2下段
                                    _dtAdSource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(j - 1)(i)))
                                    _dtAeSource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(j - 1)(i)))
                                    _dtASource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(j - 1)(i)))
                                    _dtFiSource.Rows(i)(j + 1) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(j - 1)(i)))
                                Else
                                    _dtAdSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(j - 1)(i)))
                                    _dtAeSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(j - 1)(i)))
                                    _dtASource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(j - 1)(i)))
                                    _dtFiSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(j - 1)(i)))
                                End If
                        End Select
                    End If
                    If .KentouEnd(4) Then
                        Select Case j
                            Case 0 To _dtSylerex.Rows.Count - 1
                                ' T, Dip and L cover positions 0 to N-1 with no shift or duplicate
                                ' and read value row j directly, so their value tables also need
                                ' N+1 columns, one per source row.
                                _dtTSource.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtT.Rows(j)(i)))
                                _dtDipSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtDip.Rows(j)(i)))
                                _dtLSource.Rows(i)(j) = String.Format("{0:0.0}", Convert.ToDecimal(_dtL.Rows(j)(i)))
                        End Select
                    End If
                End With

            Next
        Next

    End Sub
#End Region

End Class
