Imports Cls

Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' ソースdtの作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeSourceDt()
        'dt内容
        '          |自径間                                      |両隣径間
        '   |   背|鉄塔@|鉄塔A|鉄塔B|鉄塔C|・・|鉄塔O|前|正  |後|鉄塔@|鉄塔A|鉄塔B|鉄塔C|・・|鉄塔O   |
        '   |Load |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        '---|-----|-----|-----|-----|-----|----|-----|--|---|--|-----|-----|-----|-----|----|------|
        ' 1-|S.D.L|     |     |     |     |    |     |0 |   |25|     |     |     |     |    |      |
        ' 1-|S.WL |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        ' 1-|T.WL |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        '   |     |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        '---|-----|-----|-----|-----|-----|----|-----|--|---|--|-----|-----|-----|-----|----|------|
        '---|-----|-----|-----|-----|-----|----|-----|--|---|--|-----|-----|-----|-----|----|------|
        ' 1-|S.D.L|     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        ' 1-|S.WL |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        ' 1-|T.WL |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        '   |     |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        '---|-----|-----|-----|-----|-----|----|-----|--|---|--|-----|-----|-----|-----|----|------|
        '---|-----|-----|-----|-----|-----|----|-----|--|---|--|-----|-----|-----|-----|----|------|
        ' 1-|S.D.L|     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        ' 1-|S.WL |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        ' 1-|T.WL |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |
        '   |     |     |     |     |     |    |     |  |   |  |     |     |     |     |    |      |

        Dim i As Int32
        ' The tables and the list must already exist and be empty. Columns.Add throws
        ' DuplicateNameException for a name already present, so a second call on the same tables
        ' fails here. Rows are appended, so Rows(row) would also no longer match the stage.
        Dim n As Integer = 0
        ' The loop runs up to N+2 inclusive, giving N+3 columns for the two extra duplicated
        ' columns at 20 and 40. For example, N = 45 gives columns "0" to "47", and col 45 lands
        ' in column 47 after the two-column shift.
        For i = n To _dtSylerex.Rows.Count + 2

            _dtTsd1Source.Columns.Add(i.ToString)
            _dtTsd2Source.Columns.Add(i.ToString)
            _dtTsd3Source.Columns.Add(i.ToString)
            _dtTse1Source.Columns.Add(i.ToString)
            _dtTse2Source.Columns.Add(i.ToString)
            _dtTse3Source.Columns.Add(i.ToString)
            Select Case i
                ' Load and dip tables have no duplicated columns, so they take only columns 0 to
                ' N-1. With an empty _dtSylerex they get no columns at all.
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTo1Source.Columns.Add(i.ToString)
                    _dtTo2Source.Columns.Add(i.ToString)
                    _dtTo3Source.Columns.Add(i.ToString)
                    _dtDip1Source.Columns.Add(i.ToString)
                    _dtDip2Source.Columns.Add(i.ToString)
                    _dtDip3Source.Columns.Add(i.ToString)
            End Select

        Next i

        Dim row As Integer
        Dim col As Integer

        ' row runs 0 to N, giving N+1 rows. Rows(row) below relies on the row index equalling
        ' row because each row is added just before it is filled.
        For row = 0 To _dtSylerex.Rows.Count
            _dtTsd1Source.Rows.Add()
            _dtTsd2Source.Rows.Add()
            _dtTsd3Source.Rows.Add()
            _dtTse1Source.Rows.Add()
            _dtTse2Source.Rows.Add()
            _dtTse3Source.Rows.Add()
            _dtTo1Source.Rows.Add()
            _dtTo2Source.Rows.Add()
            _dtTo3Source.Rows.Add()
            _dtDip1Source.Rows.Add()
            _dtDip2Source.Rows.Add()
            _dtDip3Source.Rows.Add()

            ' col runs one past the last tower so that the closing "(E)" position also gets a
            ' tension value.
            For col = 0 To _dtSylerex.Rows.Count

                '鉄塔数まで
                If row = 0 AndAlso col = 0 Then
                    ' With N = 0 this branch wins over the "(E)" branch, so only "(D)" is added.
                    _AryTettouNo.Add("(D)")
                ElseIf row = 0 AndAlso col = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf row = 0 Then
                    ' Labels at 20 and 40 are added twice to match the two columns those positions
                    ' get below, keeping label index equal to column index. When col equals N,
                    ' the "(E)" branch is taken instead and only one label is added.
                    If col = 20 OrElse col = 40 Then
                        _AryTettouNo.Add(_dtSylerex.Rows(col - 1).Item("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(col - 1).Item("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(col - 1).Item("鉄塔番号"))
                    End If
                End If


                Select Case row
                    Case 0 To _dtSylerex.Rows.Count
                        Select Case col
                            ' Column mapping: col 0 to 19 goes to column col, 20 to columns
                            ' 20 and 21, 21 to 39 to col+1, 40 to columns 41 and 42, and
                            ' anything above to col+2. For example, col 30 goes to column
                            ' 31. All four mapping blocks and the label list must keep this same
                            ' layout.
                            Case 0 To 19
                                ' Row 0 takes every value from _dtTsx column 0. In later rows,
                                ' spans up to and including row come from "Tsx1" and spans beyond
                                ' it come from _dtTsx column row. For example, with row 3,
                                ' col 0 to 3 read "Tsx1" and 4 onward read column 3.
                                If row = 0 Then
                                    ' For example, 1234.567 prints as "1234.57" when _printTani is
                                    ' True and "1235" otherwise.
                                    _dtTsd1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                ElseIf col <= row Then
                                    _dtTsd1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx1"))  'Sd(n-1)
                                Else
                                    _dtTsd1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                End If
                            Case 20
                                If row = 0 Then
                                    _dtTsd1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                ElseIf col <= row Then
                                    _dtTsd1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx1"))  'Sd(n-1)
                                Else
                                    _dtTsd1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                End If

                                If row = 0 Then
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                ElseIf col <= row Then
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx1"))  'Sd(n-1)
                                Else
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                End If
                            Case 21 To 39
                                If row = 0 Then
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                ElseIf col <= row Then
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx1"))  'Sd(n-1)
                                Else
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                End If
                            Case 40
                                If row = 0 Then
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                ElseIf col <= row Then
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx1"))  'Sd(n-1)
                                Else
                                    _dtTsd1Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                End If

                                If row = 0 Then
                                    _dtTsd1Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                ElseIf col <= row Then
                                    _dtTsd1Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx1"))  'Sd(n-1)
                                Else
                                    _dtTsd1Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                End If
                            Case Else
                                If row = 0 Then
                                    _dtTsd1Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                ElseIf col <= row Then
                                    _dtTsd1Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx1"))  'Sd(n-1)
                                Else
                                    _dtTsd1Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(col).Item(row))    'Sd(n)
                                End If
                        End Select

                        ' Back tensions are wrapped in parentheses. The split here is strictly
                        ' col < row, so the cell at col = row still comes from _dtTsh
                        ' column row. The last row, row = N, is taken wholly from "Tsh1".
                        Select Case col
                            Case 0 To 19
                                If row = 0 Then
                                    _dtTse1Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                ElseIf col < row OrElse row = _dtSylerex.Rows.Count Then
                                    _dtTse1Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh1")) & ")"   'Se(n-1)
                                Else
                                    _dtTse1Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                End If
                            Case 20
                                If row = 0 Then
                                    _dtTse1Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                ElseIf col < row OrElse row = _dtSylerex.Rows.Count Then
                                    _dtTse1Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh1")) & ")"   'Se(n-1)
                                Else
                                    _dtTse1Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                End If

                                If row = 0 Then
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                ElseIf col < row OrElse row = _dtSylerex.Rows.Count Then
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh1")) & ")"   'Se(n-1)
                                Else
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                End If
                            Case 21 To 39
                                If row = 0 Then
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                ElseIf col < row OrElse row = _dtSylerex.Rows.Count Then
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh1")) & ")"   'Se(n-1)
                                Else
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                End If
                            Case 40
                                If row = 0 Then
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                ElseIf col < row OrElse row = _dtSylerex.Rows.Count Then
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh1")) & ")"   'Se(n-1)
                                Else
                                    _dtTse1Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                End If

                                If row = 0 Then
                                    _dtTse1Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                ElseIf col < row OrElse row = _dtSylerex.Rows.Count Then
                                    _dtTse1Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh1")) & ")"   'Se(n-1)
                                Else
                                    _dtTse1Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                End If
                            Case Else
                                If row = 0 Then
                                    _dtTse1Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                ElseIf col < row OrElse row = _dtSylerex.Rows.Count Then
                                    _dtTse1Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh1")) & ")"   'Se(n-1)
                                Else
                                    _dtTse1Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(col).Item(row)) & ")"     'Se(n)
                                End If
                        End Select


                        ' Only cells on or left of the diagonal are filled, so cells with col >
                        ' row stay DBNull. Row 0 therefore holds a value only in column 0.
                        If col <= row Then
                            Select Case col
                                Case 0 To 19
                                    _dtTsd2Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx2"))  'Sde(n)
                                    _dtTse2Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh2")) & ")"   'Sde(n)
                                    _dtTsd3Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx3"))  'Sde(n-1)
                                    _dtTse3Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh3")) & ")"   'Sde(n-1)
                                Case 20
                                    _dtTsd2Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx2"))  'Sde(n)
                                    _dtTse2Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh2")) & ")"   'Sde(n)
                                    _dtTsd3Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx3"))  'Sde(n-1)
                                    _dtTse3Source.Rows(row).Item(col) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh3")) & ")"   'Sde(n-1)

                                    _dtTsd2Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx2"))  'Sde(n)
                                    _dtTse2Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh2")) & ")"   'Sde(n)
                                    _dtTsd3Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx3"))  'Sde(n-1)
                                    _dtTse3Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh3")) & ")"   'Sde(n-1)
                                Case 21 To 39
                                    _dtTsd2Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx2"))  'Sde(n)
                                    _dtTse2Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh2")) & ")"   'Sde(n)
                                    _dtTsd3Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx3"))  'Sde(n-1)
                                    _dtTse3Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh3")) & ")"   'Sde(n-1)
                                Case 40
                                    _dtTsd2Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx2"))  'Sde(n)
                                    _dtTse2Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh2")) & ")"   'Sde(n)
                                    _dtTsd3Source.Rows(row).Item(col + 1) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx3"))  'Sde(n-1)
                                    _dtTse3Source.Rows(row).Item(col + 1) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh3")) & ")"   'Sde(n-1)

                                    _dtTsd2Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx2"))  'Sde(n)
                                    _dtTse2Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh2")) & ")"   'Sde(n)
                                    _dtTsd3Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx3"))  'Sde(n-1)
                                    _dtTse3Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh3")) & ")"   'Sde(n-1)
                                Case Else
                                    _dtTsd2Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx2"))  'Sde(n)
                                    _dtTse2Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh2")) & ")"   'Sde(n)
                                    _dtTsd3Source.Rows(row).Item(col + 2) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsx3"))  'Sde(n-1)
                                    _dtTse3Source.Rows(row).Item(col + 2) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(col).Item("Tsh3")) & ")"   'Sde(n-1)
                            End Select
                        End If

                        ' Load and dip tables have no column N and no duplicated columns. Because
                        ' of that, col = N is skipped and values go to column col without
                        ' any shift.
                        If col < _dtSylerex.Rows.Count Then
                            ' This uses the same split as the front tension table, written as
                            ' col <= row - 1. The diagonal cell therefore reads _dtToh column
                            ' row rather than "Toh1".
                            If row = 0 Then
                                _dtTo1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(col).Item(row))
                            ElseIf col <= row - 1 Then
                                _dtTo1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(col).Item("Toh1"))
                            Else
                                _dtTo1Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(col).Item(row))
                            End If

                            If row = 0 Then
                                ' Dip angles always print with one decimal regardless of
                                ' _printTani. For example, 12.345 prints as "12.3".
                                _dtDip1Source.Rows(row).Item(col) = String.Format("{0:0.0}", _dtDip.Rows(col).Item(row))
                            ElseIf col <= row - 1 Then
                                _dtDip1Source.Rows(row).Item(col) = String.Format("{0:0.0}", _dtDipE.Rows(col).Item("Dip1"))
                            Else
                                _dtDip1Source.Rows(row).Item(col) = String.Format("{0:0.0}", _dtDip.Rows(col).Item(row))
                            End If

                            ' Stage 2 and 3 loads and dips are filled only for col < row. The
                            ' diagonal and the cells to its right stay DBNull, and row 0 gets none
                            ' of them.
                            If row <> col Then
                                Select Case col
                                    Case 0 To row - 1
                                        '終わり部
                                        If Not (row = _dtSylerex.Rows.Count AndAlso col = _dtSylerex.Rows.Count) Then
                                            _dtTo2Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(col).Item("Toh2"))
                                            _dtDip2Source.Rows(row).Item(col) = String.Format("{0:0.0}", _dtDipE.Rows(col).Item("Dip2"))
                                            _dtTo3Source.Rows(row).Item(col) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(col).Item("Toh3")) 'back
                                            _dtDip3Source.Rows(row).Item(col) = String.Format("{0:0.0}", _dtDipE.Rows(col).Item("Dip3")) 'back
                                        End If
                                End Select
                            End If
                        End If

                    Case Else
                        '条件無し
                End Select
            Next col


        Next row

    End Sub

End Class
