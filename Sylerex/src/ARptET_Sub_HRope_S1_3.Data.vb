' Builds the per-stage table of a subreport from tower-level calculation tables. At report start
' the values are turned into string tables, with one row per stage and one column per tower
' position. Each FetchData call then copies one stage row into the detail text boxes. ReportStart
' runs MakeSourceDt before Setting, because Setting sizes the position box from the tower-number
' list that MakeSourceDt fills. FetchData uses the shared counter _fetchCount as the row index and
' fills the header only while it is zero, and it drives the wait dialog's progress and closing.
Imports Cls

Partial Public Class ARptET_Sub_HRope_S1_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '2006.10.11

    '=============================================================================
    'クラス    　 :  ARptET_Sub_HRope_S1_3
    '機能      　 :  詳細帳票(単線)の表のサブレポートのイベント処理を行う
    '=============================================================================
    '　 作 成日 :  2006.02.05 2006.05.02

    'クラス:  ARptET_Sub_HRope_S1_3
    'メソッド: FetchData
    '機能　 :  FetchDataイベント
    Private Sub ARptET_Sub_HRope_S1_3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' One detail record is printed per stage, with stages 0 to N where N is the row count of
        ' _dtSylerex, so there are N+1 records. On the next call EOF keeps its default and the
        ' report ends.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then
            ' Setting EOF to False asks ActiveReports for another Detail record, so rows 0..N of
            ' each source table are printed in turn, one per call.
            eArgs.EOF = False

            ' Progress shows the 1-based stage number in two digits; for example, _fetchCount 2
            ' shows "03".
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))       '残り鉄塔数の表示

            ' Loops over N+1 tower columns, matching the N+1 columns MakeSourceDt gives the Tsd
            ' and Tse tables; control names use i+1 in two digits, so column 0 maps to controls
            ' ending in 01.
            For i As Integer = 0 To _dtSylerex.Rows.Count
                Dim suffix As String = String.Format("{0:00}", i + 1)       '項目名のサフィックス

                ' Header tower labels depend only on the column, so they are written once, on the
                ' first fetch.
                If _fetchCount = 0 Then
                    CType(GroupHeader1.Controls("txtTNo" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                        _AryTettouNo(i).ToString()
                End If

                ' Tsd values are right-aligned to five characters and the parenthesised Tse values
                ' to seven.
                CType(Me.Detail.Controls("txtT1Tsd" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount).Item(i).ToString())
                CType(Me.Detail.Controls("txtT1Tse" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount).Item(i).ToString())
                CType(Me.Detail.Controls("txtT2Tsd" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount).Item(i).ToString())
                CType(Me.Detail.Controls("txtT2Tse" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount).Item(i).ToString())
                CType(Me.Detail.Controls("txtT3Tsd" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtTsd3Source.Rows(_fetchCount).Item(i).ToString())
                CType(Me.Detail.Controls("txtT3Tse" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,7}", _dtTse3Source.Rows(_fetchCount).Item(i).ToString())


                ' The To and Dip tables have only N columns, so the last column i = N is skipped
                ' here; this range must match the one in MakeSourceDt or Item(i) is out of range.
                Select Case i
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Me.Detail.Controls("txtT1To" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount).Item(i).ToString())
                        CType(Me.Detail.Controls("txtT1Dip" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount).Item(i).ToString())

                        CType(Me.Detail.Controls("txtT2To" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount).Item(i).ToString())
                        CType(Me.Detail.Controls("txtT2Dip" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount).Item(i).ToString())

                        CType(Me.Detail.Controls("txtT3To" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo3Source.Rows(_fetchCount).Item(i).ToString())
                        CType(Me.Detail.Controls("txtT3Dip" & suffix), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip3Source.Rows(_fetchCount).Item(i).ToString())
                End Select

                '状態_ポジションをタイトル項目に移し変える
                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
            Next
            ' The position text is taken from ClsCH.CwPos for the current stage index, before the
            ' counter advances.
            txtPosition.Text = ClsCH.CwPos(_fetchCount)

        End If

        ' The counter advances on every call, including the final one that leaves EOF set, so
        ' after N+1 records it ends at N+2.
        _fetchCount += 1
        ' Only the call that returns no record gets here with EOF still set, so the wait dialog
        ' closes once.
        If eArgs.EOF Then
            'すべて移動したら画面をクローズに。
            dlgWait.IstDialogWait.CloseDlg()

        End If
    End Sub

    'クラス:  ARptET_Sub_HRope_S1_3
    'メソッド: ReportStart
    '機能　 :  ReportStartイベント
    Private Sub ARptET_Sub_HRope_S1_3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '-----　データソース作成　----------------------------------
        MakeSourceDt()
        '-----　レイアウトの設定　----------------------------------
        Setting()

        '報告書レベルのレポートで印刷する状態の個数を最大値に設定
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"
    End Sub

    'クラス:  ARptET_Sub_HRope_S1_3
    'メソッド: Setting
    '機能　 :   レイアウトの設定
    Private Sub Setting()

        Dim suffix As String
        Dim posX As Single

        Dim point As PointF


        '右端の鉄塔に合わせる
        suffix = String.Format("{0:00}", _AryTettouNo.Count)

        ' The last header box is txtTNo plus the label count in two digits; for example, 4 labels
        ' give txtTNo04, the rightmost tower column.
        point = CType(GroupHeader1.Controls("txtTNo" & suffix), DataDynamics.ActiveReports.TextBox).Location
        posX = point.X


        ' Width is set to that box's X offset alone, so the position text reaches the box's left
        ' edge only when txtPosition itself starts at X 0.
        txtPosition.Width = posX

    End Sub

    'クラス:  ARptET_Sub_HRope_S1_3
    'メソッド: MakeSourceDt
    '機能　 :  フィールドに格納する文字列を作成、格納
    Private Sub MakeSourceDt()

        '必要なカラムを追加
        For i As Integer = 0 To _dtSylerex.Rows.Count
            ' Tsd and Tse tables get N+1 columns named "0".."N", one per tower position including
            ' the last; for example, N = 3 gives columns 0 to 3.
            _dtTsd1Source.Columns.Add(i.ToString())
            _dtTsd2Source.Columns.Add(i.ToString())
            _dtTsd3Source.Columns.Add(i.ToString())
            _dtTse1Source.Columns.Add(i.ToString())
            _dtTse2Source.Columns.Add(i.ToString())
            _dtTse3Source.Columns.Add(i.ToString())

            Select Case i
                Case 0 To _dtSylerex.Rows.Count - 1
                    ' To and Dip tables get only N columns, 0..N-1; the Select Case in FetchData
                    ' relies on this count.
                    _dtTo1Source.Columns.Add(i.ToString())
                    _dtTo2Source.Columns.Add(i.ToString())
                    _dtTo3Source.Columns.Add(i.ToString())
                    _dtDip1Source.Columns.Add(i.ToString())
                    _dtDip2Source.Columns.Add(i.ToString())
                    _dtDip3Source.Columns.Add(i.ToString())
            End Select

        Next

        '必要行の追加
        For i As Integer = 0 To _dtSylerex.Rows.Count

            ' Each table gets N+1 rows, one per stage, and FetchData reads the row whose index
            ' equals _fetchCount.
            _dtTsd1Source.Rows.Add()      '1次延線長
            _dtTsd2Source.Rows.Add()      '2次延線長
            _dtTsd3Source.Rows.Add()      'アタリより取付までの長さ

            _dtTse1Source.Rows.Add()      '許容長
            _dtTse2Source.Rows.Add()      '最終増し張り後の長さ
            _dtTse3Source.Rows.Add()      'L型金具より線で取付までの長さ

            _dtTo1Source.Rows.Add()       '1次横取量
            _dtTo2Source.Rows.Add()       '2次横取量
            _dtTo3Source.Rows.Add()       '3次横取量

            _dtDip1Source.Rows.Add()      '奇数相　吊架線計算上のたるみ
            _dtDip2Source.Rows.Add()      '偶数相　吊架線計算上のたるみ
            _dtDip3Source.Rows.Add()      '地線　　吊架線計算上のたるみ

            ' For stage i the inner loop walks tower columns j; Tsd/Tse cells are filled up to j =
            ' N, while the Exit For below stops before the To/Dip cells at j = N.
            For j As Integer = 0 To _dtSylerex.Rows.Count

                '鉄塔番号の格納
                If i = 0 AndAlso j = 0 Then
                    ' Tower labels are collected only while building stage 0: "(D)" first, "(E)"
                    ' last, and tower numbers from _dtSylerex row j-1 between them.
                    _AryTettouNo.Add("(D)")
                ElseIf i = 0 AndAlso j = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf i = 0 Then


                    ' At j = 20 the same tower number is added twice, as first-line and
                    ' second-line entries; each later label then sits one index further on, and
                    ' the list count grows by one, which changes the suffix Setting picks.
                    If (j = 20) Then
                        '1行目
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1).Item("鉄塔番号"))

                        '2行目
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1).Item("鉄塔番号"))

                    Else
                        '1行のみの場合
                        _AryTettouNo.Add(_dtSylerex.Rows(j - 1).Item("鉄塔番号"))
                    End If

                End If

                '1次延線長
                If i = 0 Then
                    ' Stage 0 takes every column from _dtTsx column 0. In later stages, columns up
                    ' to and including the stage use Tsx1 from _dtTsxh, and later columns use
                    ' _dtTsx column i; for example, stage 2 uses Tsx1 for j = 0, 1, 2 and _dtTsx
                    ' column 2 for j = 3. The format, two decimals or whole numbers, is picked
                    ' through ClsMy.MyIIF from _printTani.
                    _dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                        _dtTsx.Rows(j).Item(i))
                ElseIf j <= i Then
                    _dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                        _dtTsxh.Rows(j).Item("Tsx1"))
                Else
                    _dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                        _dtTsx.Rows(j).Item(i))
                End If

                '許容長
                If i = 0 Then
                    ' From stage 1 on, columns before the stage and every column of the final
                    ' stage N use Tsh1; the column equal to the stage still reads _dtTsh column i,
                    ' except at stage N.
                    _dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                _dtTsh.Rows(j).Item(i)) & ")"
                ElseIf j < i OrElse i = _dtSylerex.Rows.Count Then
                    _dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                _dtTsxh.Rows(j).Item("Tsh1")) & ")"
                Else
                    _dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                _dtTsh.Rows(j).Item(i)) & ")"
                End If

                '2次延線長
                Select Case j
                    ' Second- and third-stage lengths are filled only for columns 0..i and left
                    ' unset beyond; for example, stage 0 fills only column 0 and stage N fills
                    ' all.
                    Case 0 To i
                        _dtTsd2Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                            _dtTsxh.Rows(j).Item("Tsx2"))

                        '最終増し張り後の長さ
                        _dtTse2Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                            _dtTsxh.Rows(j).Item("Tsh2")) & ")"

                        '3次延線長
                        _dtTsd3Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                            _dtTsxh.Rows(j).Item("Tsx3"))

                        'L型金具より線で取付までの長さ
                        _dtTse3Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                            _dtTsxh.Rows(j).Item("Tsh3")) & ")"
                End Select

                ' The To and Dip tables have no column N, so the last tower column stops here,
                ' after its label and Tsd/Tse cells are set.
                If j >= _dtSylerex.Rows.Count Then Exit For

                '1次横取量
                If i = 0 Then
                    ' Columns before the stage (j <= i-1) use Toh1 from _dtTohE; all other
                    ' columns, and all of stage 0, read _dtToh column i.
                    _dtTo1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                _dtToh.Rows(j).Item(i))
                ElseIf j <= i - 1 Then
                    _dtTo1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                 _dtTohE.Rows(j).Item("Toh1"))
                Else
                    _dtTo1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                _dtToh.Rows(j).Item(i))
                End If

                'たるみ
                If i = 0 Then
                    ' Sag always uses one decimal whatever _printTani is, with the same stage
                    ' split as To1, using Dip1 from _dtDipE.
                    _dtDip1Source.Rows(i)(j) = String.Format("{0:0.0}", _
                                _dtDip.Rows(j).Item(i))
                ElseIf j <= i - 1 Then
                    _dtDip1Source.Rows(i)(j) = String.Format("{0:0.0}", _
                    _dtDipE.Rows(j).Item("Dip1"))
                Else
                    _dtDip1Source.Rows(i)(j) = String.Format("{0:0.0}", _
                                _dtDip.Rows(j).Item(i))
                End If

                ' Together these conditions fill To2, Dip2, To3 and Dip3 only for columns before
                ' the stage (j < i); for example, stage 0 fills none and stage 3 fills columns 0
                ' to 2, while the rest stay unset.
                If i <> j Then

                    Select Case j
                        Case 0 To i - 1

                            If Not (i = _dtSylerex.Rows.Count AndAlso j = _dtSylerex.Rows.Count) Then

                                _dtTo2Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                        _dtTohE.Rows(j).Item("Toh2"))
                                _dtDip2Source.Rows(i)(j) = String.Format("{0:0.0}", _
                                            _dtDipE.Rows(j).Item("Dip2"))
                                _dtTo3Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                        _dtTohE.Rows(j).Item("Toh3"))
                                _dtDip3Source.Rows(i)(j) = String.Format("{0:0.0}", _
                                            _dtDipE.Rows(j).Item("Dip3"))
                            End If
                    End Select
                End If
            Next
        Next
    End Sub
End Class
