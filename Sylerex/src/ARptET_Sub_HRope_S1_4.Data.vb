' Builds a multi-column report of horizontal tension, support height and sag, with one detail
' record per state and one column per tower position. At ReportStart, MakeSourceDt turns the
' ClsCalc tables loaded in the constructor into sixteen tables of formatted strings, four each for
' tension, bracketed tension, height and sag, with one row per state. It also builds the tower
' label list, and Setting then sizes the position box from the header. Each FetchData call copies
' row _fetchCount of those tables into numbered text boxes, so MakeSourceDt must run before the
' first fetch. With N rows in _dtSylerex, the report emits N+1 records while the wait dialog
' tracks progress.
Imports Cls

Partial Public Class ARptET_Sub_HRope_S1_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '台帳データテーブル
    '座標系での傾斜を加味した水平張力データ(台帳,交点間)
    '座標系での傾斜を加味した水平張力データ(端末ー交点間)
    '座標系での勾配を考慮した慣用端の水平張力データ
    '座標系での勾配を考慮した慣用端の支持物高さデータ
    '座標系での勾配を考慮した端末の支持物高さデータ
    '座標系での慣用端の弛度データ
    '座標系での弛度データ
    '鉄塔番号格納配列
    Private _AryTettouNo As New ArrayList

    ''' <summary>
    ''' Tsd and Tse tables get N+1 columns and N+1 rows, where N is the row count of _dtSylerex. The
    ''' row index is the state shown by FetchData and the column index is the tower position. Cells
    ''' hold strings that are already formatted, and Tse cells are wrapped in parentheses.
    ''' </summary>
    Private _dtTsd1Source As New DataTable
    Private _dtTsd2Source As New DataTable
    Private _dtTsd3Source As New DataTable
    Private _dtTsd4Source As New DataTable

    Private _dtTse1Source As New DataTable
    Private _dtTse2Source As New DataTable
    Private _dtTse3Source As New DataTable
    Private _dtTse4Source As New DataTable

    ''' <summary>
    ''' To tables, and Dip tables below, have only N columns (0 to N-1) but N+1 rows, so
    ''' MakeSourceDt and FetchData both skip column N for them.
    ''' </summary>
    Private _dtTo1Source As New DataTable
    Private _dtTo2Source As New DataTable
    Private _dtTo3Source As New DataTable
    Private _dtTo4Source As New DataTable

    Private _dtDip1Source As New DataTable
    Private _dtDip2Source As New DataTable
    Private _dtDip3Source As New DataTable
    Private _dtDip4Source As New DataTable

    '単位表示(Nの場合true)

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        ' The unit flag read here decides which variant of each ClsCalc table is loaded, and also
        ' the number format MakeSourceDt applies later.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        _printTani = _IstFrmESPT.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex

        ' When true, tables are requested with True and later print with two decimals. Otherwise
        ' they are requested with False and print as whole numbers.
        If _printTani Then  'N表示の場合
            _dtTsxh_Cgs = ClsCalc.DtTsxh(True)
            _dtTsx_Cgs = ClsCalc.DtTsx(True)
            _dtTsh_Cgs = ClsCalc.DtTsh(True)
            _dtTohE = ClsCalc.DtTohE(True)
            _dtToh_Cgs = ClsCalc.DtToh(True)
        Else
            _dtTsxh_Cgs = ClsCalc.DtTsxh(False)             '座標系での傾斜を加味した水平張力データ(台帳,交点間)
            _dtTsx_Cgs = ClsCalc.DtTsx(False)               '座標系での傾斜を加味した水平張力データ(端末ー交点間)
            _dtTsh_Cgs = ClsCalc.DtTsh(False)               '座標系での勾配を考慮した慣用端の水平張力データ
            _dtTohE = ClsCalc.DtTohE(False)                 '座標系での勾配を考慮した慣用端の支持物高さデータ
            _dtToh_Cgs = ClsCalc.DtToh(False)         '座標系での勾配を考慮した端末の支持物高さデータ
        End If
        ' Sag tables are taken without the unit flag, which matches the fixed one-decimal format
        ' MakeSourceDt gives them.
        _dtDipE = ClsCalc.dtDipE                        '座標系での慣用端の弛度データ
        _dtDip = ClsCalc.DtDip                          '座標系での弛度データ

    End Sub


    ''' <summary>
    ''' Runs once per detail record: record k shows row k of every source table across boxes 01 to
    ''' N+1. Once _fetchCount passes N, EOF is no longer set to False, which ends the report.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S1_4_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData


        ' Example: with N = 5, fetch counts 0 to 5 fill six records, and at 6 the block is
        ' skipped.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then
            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            Dim nameNum As String      '文字列宣言

            ' The loop runs to N inclusive, and box names start at 01, so i = 0 writes to "...01"
            ' and i = 5 writes to "...06".
            For i As Integer = 0 To _dtSylerex.Rows.Count
                nameNum = String.Format("{0:00}", i + 1)

                ' Header labels are written only for the first record. This reads indices 0 to N
                ' of _AryTettouNo, which MakeSourceDt fills with at least N+1 entries.
                If _fetchCount = 0 Then

                    CType(GroupHeader1.Controls("txtTNo" + nameNum), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(i).ToString
                End If

                ' {0,5} and {0,7} right-align the strings to widths 5 and 7. Cells that
                ' MakeSourceDt never assigned hold DBNull, which converts to an empty string, so
                ' they print blank.
                CType(Detail.Controls("txtT1Tsd" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT1Tse" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT2Tsd" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT2Tse" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT3Tsd" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd3Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT3Tse" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse3Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT4Tsd" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd4Source.Rows(_fetchCount).Item(i).ToString)
                CType(Detail.Controls("txtT4Tse" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse4Source.Rows(_fetchCount).Item(i).ToString)


                Select Case i
                    ' To and Dip tables have no column N, so reading Item(N) would fail; the last
                    ' position therefore shows tension values only.
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Detail.Controls("txtT1To" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount).Item(i).ToString)
                        CType(Detail.Controls("txtT1Dip" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Detail.Controls("txtT2To" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount).Item(i).ToString)
                        CType(Detail.Controls("txtT2Dip" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Detail.Controls("txtT3To" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo3Source.Rows(_fetchCount).Item(i).ToString)
                        CType(Detail.Controls("txtT3Dip" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip3Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Detail.Controls("txtT4To" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo4Source.Rows(_fetchCount).Item(i).ToString)
                        CType(Detail.Controls("txtT4Dip" + nameNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip4Source.Rows(_fetchCount).Item(i).ToString)

                End Select
                ' Shows the one-based state number, e.g. "(3)" when _fetchCount is 2.
                txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
            Next i

            ' The position text for this record comes from ClsCH.CwPos, called with the zero-based
            ' fetch count.
            txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)

        End If


        ' The counter also advances on the ending call, so it finishes at N+2.
        _fetchCount = _fetchCount + 1

        ' Closes the wait dialog only after the call that ends the report.
        If eArgs.EOF Then
            ' フォームをアンロード
            dlgWait.IstDialogWait.CloseDlg()


        End If

    End Sub


    ''' <summary>
    ''' Order matters: MakeSourceDt fills _AryTettouNo before Setting reads its count, and both run
    ''' before the first FetchData.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S1_4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        MakeSourceDt()                       'データテーブルへのデータ格納

        Setting()

        ' The maximum matches the N+1 records that FetchData produces.
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1

        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"
    End Sub


    Private Sub Setting()
        Dim strNo As String      '文字列宣言
        Dim loc As Single


        ' The label count picks the header box to measure. With N = 5 the count is 6, so txtTNo06
        ' is read and txtPosition's width is set to that box's X coordinate. When the count is
        ' N+2, a box with that number must exist in the header.
        Dim iend As Integer = _AryTettouNo.Count               '配列要素数格納用

        strNo = String.Format("{0:00}", iend)
        loc = CType(GroupHeader1.Controls("txtTNo" + strNo), DataDynamics.ActiveReports.TextBox).Location.X

        txtPosition.Width = loc


    End Sub
    ''' <summary>
    ''' Fills every source table cell by cell, for state i (row) and position ii (column). It picks
    ''' the calculated value according to where ii lies relative to i, then formats it using the
    ''' unit flag.
    ''' </summary>
    Private Sub MakeSourceDt()


        ' Tsd and Tse tables get columns "0" to "N". To and Dip tables stop at "N-1".
        For i As Integer = 0 To _dtSylerex.Rows.Count
            _dtTsd1Source.Columns.Add(i.ToString)
            _dtTsd2Source.Columns.Add(i.ToString)
            _dtTsd3Source.Columns.Add(i.ToString)
            _dtTsd4Source.Columns.Add(i.ToString)
            _dtTse1Source.Columns.Add(i.ToString)
            _dtTse2Source.Columns.Add(i.ToString)
            _dtTse3Source.Columns.Add(i.ToString)
            _dtTse4Source.Columns.Add(i.ToString)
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
        Next i

        ' Adds row i to all sixteen tables before its cells are written, because the inner loop
        ' assigns by row index.
        For i As Integer = 0 To _dtSylerex.Rows.Count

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

            For ii As Integer = 0 To _dtSylerex.Rows.Count
                ' Labels are collected only while i = 0: "(D)" first, "(E)" last, and in between
                ' the tower number of _dtSylerex row ii-1. Example: N = 5 gives "(D)", rows 0 to
                ' 3, then "(E)".
                If (i = 0 AndAlso ii = 0) Then  'Star
                    _AryTettouNo.Add("(D)")
                ElseIf (i = 0 AndAlso ii = _dtSylerex.Rows.Count) Then 'End
                    _AryTettouNo.Add("(E)")
                ElseIf i = 0 Then
                    ' At ii = 20 the same tower number is added twice, so the list holds N+2
                    ' entries when N exceeds 20. FetchData, reading 0 to N, then shows that number
                    ' in two adjacent boxes.
                    If ii = 20 Then
                        _AryTettouNo.Add(_dtSylerex.Rows(ii - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(ii - 1)("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(ii - 1)("鉄塔番号"))
                    End If

                End If

                ' Row 0 always uses _dtTsx_Cgs column 0. For later rows, positions up to i use the
                ' "Tsx1" column of _dtTsxh_Cgs. Example: with i = 2, positions 0 to 2 come from
                ' Tsx1 and positions 3 onward from _dtTsx_Cgs column 2. A value of 1234.567 prints
                ' "1234.57" in N mode and "1235" otherwise.
                If i = 0 Then
                    _dtTsd1Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx_Cgs.Rows(ii).Item(i))
                ElseIf ii <= i Then
                    _dtTsd1Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsx1"))
                Else
                    _dtTsd1Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx_Cgs.Rows(ii).Item(i))
                End If


                ' The boundary here is strict (ii < i), unlike Tsd1, so position i still comes
                ' from _dtTsh_Cgs. The last row, i = N, takes every position from "Tsh1".
                If i = 0 Then
                    _dtTse1Source.Rows(i).Item(ii) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh_Cgs.Rows(ii).Item(i)) & ")"

                ElseIf ii < i OrElse i = _dtSylerex.Rows.Count Then
                    _dtTse1Source.Rows(i).Item(ii) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsh1")) & ")"
                Else
                    _dtTse1Source.Rows(i).Item(ii) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh_Cgs.Rows(ii).Item(i)) & ")"
                End If

                ' Tables 2 to 4 are filled only for positions 0 to i. Row 0 gets only column 0,
                ' and later cells stay empty and print blank.
                Select Case ii
                    Case 0 To i
                        _dtTsd2Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsx2"))
                        _dtTse2Source.Rows(i).Item(ii) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsh2")) & ")"

                        _dtTsd3Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsx3"))
                        _dtTse3Source.Rows(i).Item(ii) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsh3")) & ")"

                        _dtTsd4Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsx4"))
                        _dtTse4Source.Rows(i).Item(ii) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh_Cgs.Rows(ii).Item("Tsh4")) & ")"
                End Select


                ' Position N is skipped because the To and Dip tables have no column for it.
                If ii < _dtSylerex.Rows.Count Then
                    If i = 0 Then
                        _dtTo1Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh_Cgs.Rows(ii).Item(i))
                    ElseIf ii <= i - 1 Then
                        _dtTo1Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(ii).Item("Toh1"))
                    Else
                        _dtTo1Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh_Cgs.Rows(ii).Item(i))
                    End If


                    ' Sag uses one decimal in both unit modes, so 12.345 prints as "12.3".
                    If i = 0 Then
                        _dtDip1Source.Rows(i).Item(ii) = String.Format("{0:0.0}", _dtDip.Rows(ii).Item(i))
                    ElseIf ii <= i - 1 Then
                        _dtDip1Source.Rows(i).Item(ii) = String.Format("{0:0.0}", _dtDipE.Rows(ii).Item("Dip1"))
                    Else
                        _dtDip1Source.Rows(i).Item(ii) = String.Format("{0:0.0}", _dtDip.Rows(ii).Item(i))
                    End If

                    ' Height and sag tables 2 to 4 are filled only for positions before i, from
                    ' the "Toh" and "Dip" columns of the E tables. Row 0 and positions from i
                    ' onward stay empty.
                    If i <> ii Then
                        Select Case ii
                            Case 0 To i - 1

                                Select Case True
                                    Case (i = _dtSylerex.Rows.Count AndAlso ii = _dtSylerex.Rows.Count)
                                        Exit Select
                                    Case Else
                                        _dtTo2Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(ii).Item("Toh2"))
                                        _dtDip2Source.Rows(i).Item(ii) = String.Format("{0:0.0}", _dtDipE.Rows(ii).Item("Dip2"))

                                        _dtTo3Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(ii).Item("Toh3"))
                                        _dtDip3Source.Rows(i).Item(ii) = String.Format("{0:0.0}", _dtDipE.Rows(ii).Item("Dip3"))

                                        _dtTo4Source.Rows(i).Item(ii) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(ii).Item("Toh4"))
                                        _dtDip4Source.Rows(i).Item(ii) = String.Format("{0:0.0}", _dtDipE.Rows(ii).Item("Dip4"))
                                End Select

                        End Select
                    End If
                End If


            Next ii

        Next i

    End Sub

End Class
