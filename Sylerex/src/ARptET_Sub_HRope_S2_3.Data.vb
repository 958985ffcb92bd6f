' Builds a per-state table report: ReportStart fills twelve string tables with formatted values
' and a list of tower labels, then FetchData copies one row of those tables per detail record into
' numbered text boxes. With N rows in _dtSylerex, the report prints N + 1 records, one per state.
' Each record has N + 2 tower columns for the three Tsd/Tse pairs and N span columns for the
' To/Dip sets. State k reads row k of every source table, so MakeSourceDt must finish before the
' first fetch, and _fetchCount must start at the first row. Progress goes to the wait dialog,
' whose maximum is set at start and which is closed when fetching ends.
Imports Cls

Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "フィールド"

#End Region

    ''' <summary>
    ''' Called once per detail record. While _fetchCount is below N + 1, it marks that more data
    ''' follows and fills every control of the record from row _fetchCount of the source tables. On
    ''' a later call it leaves EOF as it came in and closes the wait dialog if EOF is set.
    ''' _fetchCount grows on every call, so the record for _fetchCount k shows state k + 1.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S2_3_FetchData(ByVal sender As System.Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' The limit N + 1 matches the N + 1 rows MakeSourceDt adds to each source table. For N =
        ' 25, fetches 0 to 25 carry data, and the call at _fetchCount = 26 does not set EOF to
        ' False.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then
            eArgs.EOF = False
            ' Progress is the 1-based record number as two digits, e.g. _fetchCount 4 sends "05".
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            ' Column index i runs from 0 to N + 1, which gives N + 2 tower columns. Control names
            ' take i + 1 as two digits, so i = 0 fills the ...01 boxes. The Tsd/Tse source tables
            ' have N + 3 columns, so every i is a valid column.
            For i As Integer = 0 To _dtSylerex.Rows.Count + 1
                Dim str = String.Format("{0:00}", i + 1)

                ' Tower labels are the same for every state, so they are written only on the first
                ' record. _AryTettouNo must hold N + 2 items here. MakeSourceDt adds N + 1, plus
                ' one more when the position-20 label is added twice, which happens only when N is
                ' over 20.
                If _fetchCount = 0 Then
                    CType(Detail.Controls("txtTNo" & str), DataDynamics.ActiveReports.TextBox).Text = _
                        _AryTettouNo.Item(i).ToString
                End If

                ' Tsd values are padded to at least five characters, right-aligned. Tse values get
                ' seven, the extra two for the parentheses MakeSourceDt adds. Cells MakeSourceDt
                ' never set are DBNull, whose ToString is empty, so they print blank; this is how
                ' Tsd2/Tse2 and Tsd3/Tse3 show nothing past the current state.
                CType(Detail.Controls("txtT1Tsd" & str), DataDynamics.ActiveReports.TextBox).Text = _
                                String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT1Tse" & str), DataDynamics.ActiveReports.TextBox).Text = _
                                String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount).Item(i).ToString)

                CType(Detail.Controls("txtT2Tsd" & str), DataDynamics.ActiveReports.TextBox).Text = _
                                String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT2Tse" & str), DataDynamics.ActiveReports.TextBox).Text = _
                                String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount).Item(i).ToString)

                CType(Detail.Controls("txtT3Tsd" & str), DataDynamics.ActiveReports.TextBox).Text = _
                                String.Format("{0,5}", _dtTsd3Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT3Tse" & str), DataDynamics.ActiveReports.TextBox).Text = _
                                String.Format("{0,7}", _dtTse3Source.Rows(_fetchCount).Item(i).ToString)

                ' To and Dip are per span, so only i below N is written. Their tables have N
                ' columns, so the last two tower columns get no span values.
                Select Case i
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Detail.Controls("txtT1To" & str), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount).Item(i).ToString)
                        CType(Detail.Controls("txtT1Dip" & str), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Detail.Controls("txtT2To" & str), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount).Item(i).ToString)
                        CType(Detail.Controls("txtT2Dip" & str), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Detail.Controls("txtT3To" & str), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo3Source.Rows(_fetchCount).Item(i).ToString)
                        CType(Detail.Controls("txtT3Dip" & str), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip3Source.Rows(_fetchCount).Item(i).ToString)
                End Select

                ' Both state labels show the 1-based state, e.g. "(3)" on the record for
                ' _fetchCount 2; the text does not depend on i.
                txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
                txtJyoutaiNo2.Text = "(" & CStr(_fetchCount + 1) & ")"
            Next

            ' States 0 to 20 show ClsCH.CwPos(_fetchCount) in txtPosition with ClsCH.CwPosAllHiki
            ' in txtPosition2. From state 21 on, txtPosition holds ClsCH.CwPosAllTsuke and
            ' txtPosition2 takes CwPos from 1 upward, e.g. state 23 uses CwPos(3).
            If _fetchCount < 21 Then
                txtPosition.Text = ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPos(_fetchCount - 20)
            End If
        End If
        ' Incremented on every call, including the one that ends the data.
        _fetchCount += 1
        ' True only on a call where the branch above did not set EOF to False, i.e. once
        ' _fetchCount has reached N + 1.
        If eArgs.EOF Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    ''' <summary>
    ''' Runs before any fetch, so the source tables and tower labels exist before FetchData reads
    ''' them.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S2_3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        MakeSourceDt()
        ' Must follow MakeSourceDt, because Setting uses the label count that MakeSourceDt
        ' produces.
        Setting()

        ' The maximum is N + 1, the number of records FetchData fills and the highest value it
        ' sends through NowCount.
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"
    End Sub


    ''' <summary>
    ''' Sets the width of txtPosition2 to the left X of the tower-number box that holds the last
    ''' label. A txtTNo control numbered with the label count must exist in Detail.
    ''' </summary>
    Private Sub Setting()

        Dim tettouCount = _AryTettouNo.Count
        Dim strNo = String.Format("{0:00}", tettouCount)
        Dim x As Single

        ' For 23 labels this reads "txtTNo23", the box FetchData fills with the last label at i =
        ' 22.
        x = CType(Detail.Controls("txtTNo" & strNo), DataDynamics.ActiveReports.TextBox).Location.X


        txtPosition2.Width = x

    End Sub

    ''' <summary>
    ''' Builds the twelve formatted source tables and the tower-label list from _dtSylerex and the
    ''' tension tables. The tables must exist and be empty. Columns are added by name, so a second
    ''' run on the same tables throws a DuplicateNameException.
    ''' </summary>
    Private Sub MakeSourceDt()

        ' Ax walks columns, Bx walks rows (one per state), and Cx walks tower positions within a
        ' row.
        Dim Ax, Bx, Cx As Integer

        ' Tsd/Tse tables get N + 3 columns named "0" up to N + 2. Positions from 21 on shift right
        ' by one, so the highest column written is N + 1. To/Dip tables get only N columns, one
        ' per span.
        For Ax = 0 To _dtSylerex.Rows.Count + 2
            _dtTsd1Source.Columns.Add(Ax.ToString)
            _dtTsd2Source.Columns.Add(Ax.ToString)
            _dtTsd3Source.Columns.Add(Ax.ToString)
            _dtTse1Source.Columns.Add(Ax.ToString)
            _dtTse2Source.Columns.Add(Ax.ToString)
            _dtTse3Source.Columns.Add(Ax.ToString)

            Select Case Ax
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTo1Source.Columns.Add(Ax.ToString)
                    _dtTo2Source.Columns.Add(Ax.ToString)
                    _dtTo3Source.Columns.Add(Ax.ToString)
                    _dtDip1Source.Columns.Add(Ax.ToString)
                    _dtDip2Source.Columns.Add(Ax.ToString)
                    _dtDip3Source.Columns.Add(Ax.ToString)
            End Select
        Next

        ' Adds N + 1 rows, one per state, to all twelve tables in step, so row Bx exists
        ' everywhere before its cells are set.
        For Bx = 0 To _dtSylerex.Rows.Count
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

            ' Cx covers the N + 1 tower positions. _dtTsx, _dtTsh and _dtTsxh are read at row Cx,
            ' so they need N + 1 rows, and _dtTsx/_dtTsh also need a column for every state Bx.
            For Cx = 0 To _dtSylerex.Rows.Count

                '鉄塔番号の格納
                If Bx = 0 AndAlso Cx = 0 Then
                    ' "(D)" and "(E)" take the first and last positions. The tower numbers between
                    ' them come from row Cx - 1 of _dtSylerex.
                    _AryTettouNo.Add("(D)")
                ElseIf Bx = 0 AndAlso Cx = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf Bx = 0 Then
                    ' Position 20 gets its label twice, matching the doubled column 20/21 in the
                    ' Tsd/Tse tables, so labels and values stay aligned. For N = 25 the labels are
                    ' (D), rows 0 to 18, row 19 twice, rows 20 to 23, and (E): 27 items, which is
                    ' N + 2.
                    If Cx = 20 Then
                        _AryTettouNo.Add(_dtSylerex.Rows.Item(Cx - 1).Item("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows.Item(Cx - 1).Item("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows.Item(Cx - 1).Item("鉄塔番号"))
                    End If
                End If
                Select Case Bx
                    Case 0 To _dtSylerex.Rows.Count
                        '水平
                        Select Case Cx
                            ' Tsd1: state 0 takes column 0 of _dtTsx. Later states take Tsx1 of
                            ' _dtTsxh for positions up to and including Bx, and _dtTsx column Bx
                            ' after that. E.g. for Bx = 3, positions 0 to 3 come from _dtTsxh and
                            ' positions 4 onward from _dtTsx column 3. The cases differ only in
                            ' placement: positions 0 to 19 go to column Cx, 20 to both 20 and 21,
                            ' and positions above 20 to Cx + 1.
                            Case 0 To 19
                                If Bx = 0 Then
                                    ' ClsMy.MyIIF is handed _printTani with a two-decimal and a
                                    ' whole-number pattern, and its result formats the value. The
                                    ' same call is used for every Tsd, Tse and To cell, while Dip
                                    ' cells always use one decimal.
                                    _dtTsd1Source.Rows(Bx).Item(Cx) =
                                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                Else
                                    If Cx <= Bx Then
                                        _dtTsd1Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx1"))
                                    Else
                                        _dtTsd1Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                    End If
                                End If
                            ' Position 20 is written into column 20 and again into column 21, so
                            ' position 21 starts at column 22.
                            Case 20
                                If Bx = 0 Then
                                    _dtTsd1Source.Rows(Bx).Item(Cx) =
                                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                Else
                                    If Cx <= Bx Then
                                        _dtTsd1Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx1"))
                                    Else
                                        _dtTsd1Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                    End If
                                End If

                                If Bx = 0 Then
                                    _dtTsd1Source.Rows(Bx).Item(Cx + 1) =
                                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                Else
                                    If Cx <= Bx Then
                                        _dtTsd1Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx1"))
                                    Else
                                        _dtTsd1Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                    End If
                                End If
                            ' Positions above 20 sit one column to the right of their index. For N
                            ' = 25, position 25 goes to column 26, the last one FetchData reads (i
                            ' = N + 1).
                            Case Else
                                If Bx = 0 Then
                                    _dtTsd1Source.Rows(Bx).Item(Cx + 1) =
                                        String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                Else
                                    If Cx <= Bx Then
                                        _dtTsd1Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx1"))
                                    Else
                                        _dtTsd1Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(Cx).Item(Bx))
                                    End If
                                End If
                        End Select


                        '仰角
                        Select Case Cx
                            ' Tse1 follows Tsd1 with _dtTsh and Tsh1 and adds parentheses, but its
                            ' switch is strict: positions below Bx take _dtTsxh, and position Bx
                            ' itself still takes _dtTsh column Bx. The exception is the last state
                            ' (Bx = N), where every position takes _dtTsxh. E.g. for Bx = 3,
                            ' positions 0 to 2 come from Tsh1 and positions 3 onward from _dtTsh
                            ' column 3.
                            Case 0 To 19
                                If Bx = 0 Then
                                    _dtTse1Source.Rows(Bx).Item(Cx) =
                                        "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                Else
                                    If Cx < Bx OrElse Bx = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh1")) & ")"
                                    Else
                                        _dtTse1Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                    End If
                                End If
                            ' Same doubling of position 20 into columns 20 and 21 as for Tsd1.
                            Case 20
                                If Bx = 0 Then
                                    _dtTse1Source.Rows(Bx).Item(Cx) =
                                    "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                Else
                                    If Cx < Bx OrElse Bx = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh1")) & ")"
                                    Else
                                        _dtTse1Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                    End If
                                End If

                                If Bx = 0 Then
                                    _dtTse1Source.Rows(Bx).Item(Cx + 1) =
                                    "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                Else
                                    If Cx < Bx OrElse Bx = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh1")) & ")"
                                    Else
                                        _dtTse1Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                    End If
                                End If
                            Case Else
                                If Bx = 0 Then
                                    _dtTse1Source.Rows(Bx).Item(Cx + 1) =
                                    "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                Else
                                    If Cx < Bx OrElse Bx = _dtSylerex.Rows.Count Then
                                        _dtTse1Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh1")) & ")"
                                    Else
                                        _dtTse1Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(Cx).Item(Bx)) & ")"
                                    End If
                                End If
                        End Select
                        ' Tsd2/Tse2 and Tsd3/Tse3 are filled only for positions 0 to Bx, from
                        ' Tsx2/Tsh2 and Tsx3/Tsh3 of _dtTsxh. Later columns stay DBNull and print
                        ' blank, so state 0 shows only position 0.
                        Select Case Cx
                            Case 0 To Bx
                                '水平
                                Select Case Cx
                                    Case 0 To 19
                                        _dtTsd2Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx2"))

                                        '仰角
                                        _dtTse2Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh2")) & ")"

                                        '水平
                                        _dtTsd3Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx3"))

                                        '仰角
                                        _dtTse3Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh3")) & ")"

                                    ' Only when Bx is 20 or more is position 20 copied to columns
                                    ' 20 and 21 as in the other tables; for smaller Bx both
                                    ' columns stay blank.
                                    Case 20
                                        _dtTsd2Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx2"))

                                        '仰角
                                        _dtTse2Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh2")) & ")"

                                        '水平
                                        _dtTsd3Source.Rows(Bx).Item(Cx) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx3"))

                                        '仰角
                                        _dtTse3Source.Rows(Bx).Item(Cx) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh3")) & ")"

                                        _dtTsd2Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx2"))

                                        '仰角
                                        _dtTse2Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh2")) & ")"

                                        '水平
                                        _dtTsd3Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx3"))

                                        '仰角
                                        _dtTse3Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh3")) & ")"

                                    ' Positions 21 to Bx land at column Cx + 1.
                                    Case Else

                                        _dtTsd2Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx2"))

                                        '仰角
                                        _dtTse2Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh2")) & ")"

                                        '水平
                                        _dtTsd3Source.Rows(Bx).Item(Cx + 1) =
                                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsx3"))

                                        '仰角
                                        _dtTse3Source.Rows(Bx).Item(Cx + 1) =
                                            "(" &
                                                String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(Cx).Item("Tsh3")) & ")"
                                End Select
                        End Select
                        ' Position N (the "(E)" end) has no span value. Spans 0 to N - 1 map
                        ' straight to columns 0 to N - 1, with no doubling at 20.
                        If Cx < _dtSylerex.Rows.Count Then
                            If Bx = 0 Then
                                ' To1: state 0 uses _dtToh column 0 throughout. Later states take
                                ' Toh1 from _dtTohE for spans below Bx and _dtToh column Bx for
                                ' the rest. E.g. for Bx = 3, spans 0 to 2 come from _dtTohE and
                                ' spans 3 onward from _dtToh column 3.
                                _dtTo1Source.Rows(Bx).Item(Cx) =
                                    String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(Cx).Item(Bx))
                            Else
                                If Cx <= Bx - 1 Then
                                    _dtTo1Source.Rows(Bx).Item(Cx) =
                                    String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(Cx).Item("Toh1"))
                                Else
                                    _dtTo1Source.Rows(Bx).Item(Cx) =
                                    String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(Cx).Item(Bx))
                                End If
                            End If

                            '最小弛度
                            If Bx = 0 Then
                                ' Dip1 splits the same way between Dip1 of _dtDipE and _dtDip
                                ' column Bx, but it is always formatted with one decimal, whatever
                                ' _printTani is.
                                _dtDip1Source.Rows(Bx).Item(Cx) =
                                        String.Format("{0:0.0}", _dtDip.Rows(Cx).Item(Bx))
                            Else
                                If Cx <= Bx - 1 Then
                                    _dtDip1Source.Rows(Bx).Item(Cx) =
                                           String.Format("{0:0.0}", _dtDipE.Rows(Cx).Item("Dip1"))
                                Else
                                    _dtDip1Source.Rows(Bx).Item(Cx) =
                                        String.Format("{0:0.0}", _dtDip.Rows(Cx).Item(Bx))
                                End If
                            End If


                            ' To2/Dip2 and To3/Dip3 fill only spans below the current state, from
                            ' _dtTohE and _dtDipE. Span Bx and later stay blank, and state 0 has
                            ' none.
                            If Not Bx = Cx Then
                                Select Case Cx
                                    Case 0 To Bx - 1
                                        If Not Bx = _dtSylerex.Rows.Count OrElse Not Cx = _dtSylerex.Rows.Count Then
                                            _dtTo2Source.Rows(Bx).Item(Cx) =
                                                               String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(Cx).Item("Toh2"))
                                            '最小弛度
                                            _dtDip2Source.Rows(Bx).Item(Cx) =
                                                            String.Format("{0:0.0}", _dtDipE.Rows(Cx).Item("Dip2"))
                                            ' To3/Dip3 use the same span rows as To2/Dip2 but take
                                            ' the Toh3 and Dip3 columns.
                                            _dtTo3Source.Rows(Bx).Item(Cx) =
                                                              String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(Cx).Item("Toh3"))
                                            '最小弛度
                                            _dtDip3Source.Rows(Bx).Item(Cx) =
                                                           String.Format("{0:0.0}", _dtDipE.Rows(Cx).Item("Dip3"))
                                        End If
                                End Select
                            End If
                        End If

                End Select
            Next
        Next
    End Sub

End Class
