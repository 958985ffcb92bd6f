' Fills an ActiveReports detail section that prints, for each calculation state, one line of
' per-tower values taken from the ClsCalc tables. The constructor picks up the forms, the unit
' flag and the tables. ReportStart then builds four in-memory source tables and the tower header
' list with MakeSourceDt, and sizes a label with Setting, which depends on that list. Each
' FetchData call copies the source row indexed by the shared _fetchCount into numbered text boxes
' and advances the wait dialog. With N as the row count of _dtSylerex, N+1 states are printed, and
' the 21st tower slot appears twice.
Imports Cls

Partial Public Class ARptET_Sub_HRope_S2_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " メンバー変数宣言 "

    '-- テーブル格納用

    '-- 簡易計算パラメータ

    '-- ドラムシナリオテーブル

    '-- 管理用
    Private _AryTettouNo As New ArrayList()                 '鉄塔配列格納

    '-- レポートSource格納用
    Private _dtTsd1Source As New DataTable()
    ''' <summary>
    ''' _dtTse1Source shares the N+3 column layout of _dtTsd1Source, while the To and Dip sources
    ''' below get only N columns; all four receive N+1 rows, one per state and so one per fetch.
    ''' </summary>
    Private _dtTse1Source As New DataTable()
    Private _dtTo1Source As New DataTable()
    Private _dtDip1Source As New DataTable()

    '-- その他

#End Region

    ''' <summary>
    ''' The form instances must already exist, because _printTani and _dtSylerex are read from them
    ''' before any table is loaded.
    ''' </summary>
    Public Sub New()
        Me.InitializeComponent()

        '-- 変数の初期化
        Me._IstFrmMain = FrmSylerexMain.IstFrmSylerexMain '-- メインフォームのインスタンス取得
        Me._IstFrmESPT = FrmESPT.IstFrmESPTension
        Me._printTani = Me._IstFrmESPT.PrintTani '-- ★印字単位
        Me._dtSylerex = Me._IstFrmMain.DtSylerex '-- 電線データの格納

        '-- テーブルの取得
        If Me._printTani Then
            ' Both branches load the same five tables and differ only in the unit flag passed to
            ' ClsCalc; MakeSourceDt reads them by tower as the row index and by state as the
            ' column index, or by the Tsx1/Tsh1/Toh1 columns.
            Me._dtTsxh = ClsCalc.DtTsxh(True) ' -- 弧長・弦長テーブル
            Me._dtTsx = ClsCalc.DtTsx(True)   ' -- 弦長テーブル
            Me._dtTsh = ClsCalc.DtTsh(True)   ' -- 弦長テーブル
            Me._dtTohE = ClsCalc.DtTohE(True) ' -- 弧長テーブル
            Me._dtToh = ClsCalc.DtToh(True)   ' -- 弧長テーブル
        Else
            Me._dtTsxh = ClsCalc.DtTsxh(False) ' -- 弧長・弦長テーブル
            Me._dtTsx = ClsCalc.DtTsx(False)   ' -- 弦長テーブル
            Me._dtTsh = ClsCalc.DtTsh(False)   ' -- 弦長テーブル
            Me._dtTohE = ClsCalc.DtTohE(False) ' -- 弧長テーブル
            Me._dtToh = ClsCalc.DtToh(False)   ' -- 弧長テーブル
        End If

        ' The Dip tables take no unit flag, which matches the fixed one-decimal format
        ' MakeSourceDt applies to them.
        Me._dtDipE = ClsCalc.dtDipE '-- ドラムシナリオテーブル
        Me._dtDip = ClsCalc.DtDip   '-- ドラムシナリオテーブル

    End Sub

#Region " イベント処理 "

    '****************************************************************
    '* FetchData　データが取得された後に発生するイベント
    '****************************************************************
    Private Sub ARptET_Sub_HRope_S2_1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' One source row is printed per call while _fetchCount is below N+1; for N=25 that gives
        ' fetches 0 through 25, matching the 26 rows MakeSourceDt added.
        If Me._fetchCount < Me._dtSylerex.Rows.Count + 1 Then
            eArgs.EOF = False
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", Me._fetchCount + 1))
            Dim i As Integer
            ' The loop runs to N+1, so it covers N+2 boxes. For N=25, indexes 0..26 line up with
            ' the 27 tower headers and the first 27 of the 28 Tsd/Tse columns.
            For i = 0 To Me._dtSylerex.Rows.Count + 1 Step 1

                Dim txtfunc1 As String
                txtfunc1 = String.Format("{0:00}", i + 1)
                ' Tower numbers are written only on the first fetch; later fetches keep the header
                ' text already placed in the controls.
                If Me._fetchCount = 0 Then
                    CType(Me.Detail.Controls.Item("txtTNo" & txtfunc1), DataDynamics.ActiveReports.TextBox).Text = Me._AryTettouNo(i).ToString()
                End If

                ' Each box is found by name plus a two-digit suffix, so i=0 targets txtT1Tsd01.
                ' The values are right-aligned to width 5, and the bracketed Tse values to width
                ' 7.
                CType(Me.Detail.Controls.Item("txtT1Tsd" & txtfunc1), _
                    DataDynamics.ActiveReports.TextBox).Text _
                    = String.Format("{0,5}", Me._dtTsd1Source.Rows(Me._fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls.Item("txtT1Tse" & txtfunc1), _
                    DataDynamics.ActiveReports.TextBox).Text _
                    = String.Format("{0,7}", Me._dtTse1Source.Rows(Me._fetchCount).Item(i).ToString)

                ' To and Dip hold only N columns with no duplicated slot, so only the first N
                ' boxes of those rows are filled.
                Select Case i
                    Case 0 To Me._dtSylerex.Rows.Count - 1
                        CType(Me.Detail.Controls.Item("txtT1To" & txtfunc1), _
                            DataDynamics.ActiveReports.TextBox).Text _
                            = String.Format("{0,5}", Me._dtTo1Source.Rows(Me._fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls.Item("txtT1Dip" & txtfunc1), _
                            DataDynamics.ActiveReports.TextBox).Text _
                            = String.Format("{0,5}", Me._dtDip1Source.Rows(Me._fetchCount).Item(i).ToString)
                End Select

                ' The state label shows the one-based state number, so fetch 0 prints "(1)".
                txtJyoutaiNo.Text = "(" & Me._fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & Me._fetchCount + 1 & ")"
            Next

            ' For fetch 0 through 20, txtPosition takes CwPos of the fetch index. From fetch 21
            ' on, the two labels swap roles, and txtPosition2 takes CwPos of the index minus 20,
            ' so fetch 21 shows CwPos(1).
            If Me._fetchCount < 21 Then
                txtPosition.Text = ClsCH.CwPos(Me._fetchCount)
                txtPosition2.Text = ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPos(Me._fetchCount - 20)
            End If
        End If


        ' The counter advances on every call, including the final one. Past N+1 the EOF flag is
        ' left as the event supplied it, and only a True value closes the wait dialog.
        Me._fetchCount += 1
        If eArgs.EOF Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    '****************************************************************
    '* ReportStart　レポートの開始時点で発生するイベント
    '****************************************************************
    Private Sub ARptET_Sub_HRope_S2_1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '-- グリッドの作成
        Me.MakeSourceDt()

        ' Setting must run after MakeSourceDt, because it reads the count of _AryTettouNo, which
        ' is empty until MakeSourceDt fills it.
        Setting()

        ' The dialog maximum equals the number of fetches that print a row.
        dlgWait.IstDialogWait.MaxJyoutaiCount = Me._dtSylerex.Rows.Count + 1
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"

    End Sub

    ''' <summary>
    ''' Stretches txtPosition2 so that its width equals the left X of the last tower-number box,
    ''' using the header list count to build that box's name.
    ''' </summary>
    Private Sub Setting()

        Dim endNo As String
        Dim endPos As Single

        ' For N=25 the list holds 27 entries, so the box read is txtTNo27.
        endNo = String.Format("{0:00}", Me._AryTettouNo.Count)
        With CType(CType(Me.Detail.Controls.Item("txtTNo" & endNo), DataDynamics.ActiveReports.TextBox), DataDynamics.ActiveReports.ARControl)
            endPos = .Location.X
        End With
        Me.txtPosition2.Width = endPos

    End Sub

    ''' <summary>
    ''' Builds the header list and the four source tables from the ClsCalc tables. Row i is the
    ''' state and column j is the tower. For i&gt;0, towers before or at the state take the fixed
    ''' Tsx1/Tsh1/Toh1/Dip1 column, and the rest take column i of the per-state table.
    ''' </summary>
    Private Sub MakeSourceDt()

        Dim ArrCol As Integer
        Dim i As Integer
        Dim j As Integer

        ' N+3 columns are made for Tsd/Tse so that the shifted index j+1 for the last tower, up to
        ' N+1, always exists.
        For ArrCol = 0 To Me._dtSylerex.Rows.Count + 2 Step 1
            '-- データ格納テーブルのカラム追加
            Me._dtTsd1Source.Columns.Add(ArrCol.ToString)
            Me._dtTse1Source.Columns.Add(ArrCol.ToString)

            Select Case ArrCol
                Case 0 To Me._dtSylerex.Rows.Count - 1
                    '-- データ格納テーブルのカラム追加
                    Me._dtTo1Source.Columns.Add(ArrCol.ToString)
                    Me._dtDip1Source.Columns.Add(ArrCol.ToString)
            End Select

        Next

        '-- Table 行追加
        For i = 0 To Me._dtSylerex.Rows.Count Step 1

            ' Rows are added empty and then filled cell by cell below. Any cell never written
            ' stays DBNull, which FetchData prints as an empty string.
            Me._dtTsd1Source.Rows.Add(New [Object]() {})    '-- DataSource 1行追加
            Me._dtTse1Source.Rows.Add(New [Object]() {})    '-- DataSource 1行追加

            Me._dtTo1Source.Rows.Add(New [Object]() {})     '-- DataSource 1行追加
            Me._dtDip1Source.Rows.Add(New [Object]() {})    '-- DataSource 1行追加

            ' j runs to N inclusive, one step past the last data row of _dtSylerex, so header and
            ' value columns cover the D and E ends as well.
            For j = 0 To Me._dtSylerex.Rows.Count Step 1

                '-- 鉄塔配列作成
                If i = 0 AndAlso j = 0 Then
                    Me._AryTettouNo.Add("(D)")

                ElseIf i = 0 AndAlso j = Me._dtSylerex.Rows.Count Then
                    Me._AryTettouNo.Add("(E)")

                ElseIf i = 0 Then
                    ' Tower j=20 is added twice, which matches the duplicated column 20/21 written
                    ' for Tsd and Tse.
                    If j = 20 Then
                        Me._AryTettouNo.Add(Me._dtSylerex.Rows(j - 1)("鉄塔番号"))
                        Me._AryTettouNo.Add(Me._dtSylerex.Rows(j - 1)("鉄塔番号"))
                    Else
                        Me._AryTettouNo.Add(Me._dtSylerex.Rows(j - 1)("鉄塔番号"))
                    End If
                End If
                Select Case i
                    Case 0 To Me._dtSylerex.Rows.Count
                        Select Case j
                            Case 0 To 19
                                If i = 0 Then ' 初期アラインのとき
                                    ' State 0 reads every tower from column 0 of _dtTsx.
                                    Me._dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                Else
                                    ' Tsd switches to Tsx1 when j<=i, so state 3 uses Tsx1 for
                                    ' towers 0 to 3 and _dtTsx column 3 for tower 4 onward.
                                    If j <= i Then
                                        Me._dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsx1"))
                                    Else
                                        Me._dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                    End If
                                End If

                            ' Tower 20 is written to both column 20 and column 21 with the same
                            ' value, so every later tower shifts one column right.
                            Case 20 '--------20 let's copy
                                If i = 0 Then ' 初期アラインのとき
                                    Me._dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                Else
                                    If j <= i Then
                                        Me._dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsx1"))
                                    Else
                                        Me._dtTsd1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                    End If
                                End If

                                If i = 0 Then ' 初期アラインのとき
                                    Me._dtTsd1Source.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                Else
                                    If j <= i Then
                                        Me._dtTsd1Source.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsx1"))
                                    Else
                                        Me._dtTsd1Source.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                    End If
                                End If
                            ' Towers above 20 go to column j+1; for N=25, tower 25 lands in column
                            ' 26.
                            Case Else
                                If i = 0 Then ' 初期アラインのとき
                                    Me._dtTsd1Source.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                Else
                                    If j <= i Then
                                        Me._dtTsd1Source.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsx1"))
                                    Else
                                        Me._dtTsd1Source.Rows(i)(j + 1) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsx.Rows(j)(i))
                                    End If
                                End If
                        End Select

                        ' Tse follows the same column layout as Tsd and wraps each value in
                        ' parentheses.
                        Select Case j
                            Case 0 To 19
                                If i = 0 Then ' 初期アラインのとき
                                    Me._dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                Else
                                    ' Tse uses a strict j<i, unlike Tsd's j<=i, and the last state
                                    ' i=N takes Tsh1 for every tower. So for state 3, tower 3
                                    ' still reads _dtTsh, while for state N every tower reads
                                    ' Tsh1.
                                    If j < i OrElse i = Me._dtSylerex.Rows.Count Then
                                        Me._dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsh1")) & ")"
                                    Else
                                        Me._dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                    End If
                                End If

                            Case 20
                                If i = 0 Then ' 初期アラインのとき
                                    Me._dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                Else
                                    If j < i OrElse i = Me._dtSylerex.Rows.Count Then
                                        Me._dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsh1")) & ")"
                                    Else
                                        Me._dtTse1Source.Rows(i)(j) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                    End If
                                End If

                                If i = 0 Then ' 初期アラインのとき
                                    Me._dtTse1Source.Rows(i)(j + 1) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                Else
                                    If j < i OrElse i = Me._dtSylerex.Rows.Count Then
                                        Me._dtTse1Source.Rows(i)(j + 1) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsh1")) & ")"
                                    Else
                                        Me._dtTse1Source.Rows(i)(j + 1) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                    End If
                                End If
                            Case Else
                                If i = 0 Then ' 初期アラインのとき
                                    Me._dtTse1Source.Rows(i)(j + 1) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                Else
                                    If j < i OrElse i = Me._dtSylerex.Rows.Count Then
                                        Me._dtTse1Source.Rows(i)(j + 1) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsxh.Rows(j)("Tsh1")) & ")"
                                    Else
                                        Me._dtTse1Source.Rows(i)(j + 1) = "(" & String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTsh.Rows(j)(i)) & ")"
                                    End If
                                End If

                        End Select

                        ' To and Dip stop at j<N and use the unshifted column j, with no
                        ' duplicated slot at 20.
                        If j < Me._dtSylerex.Rows.Count Then
                            If i = 0 Then ' 初期アラインのとき
                                Me._dtTo1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtToh.Rows(j)(i))
                            Else
                                ' j<=i-1 is the same strict j<i test used for Tse, without the
                                ' last-state override.
                                If j <= i - 1 Then
                                    Me._dtTo1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtTohE.Rows(j)("Toh1"))
                                Else
                                    Me._dtTo1Source.Rows(i)(j) = String.Format(ClsMy.MyIIF(Me._printTani, "{0:0.00}", "{0:0}"), Me._dtToh.Rows(j)(i))
                                End If
                            End If
                            If i = 0 Then ' 初期アラインのとき
                                ' Dip is always formatted to one decimal, whatever the print-unit
                                ' flag.
                                Me._dtDip1Source.Rows(i)(j) = String.Format("{0:0.0}", Me._dtDip.Rows(j)(i))
                            Else
                                If j <= i - 1 Then
                                    Me._dtDip1Source.Rows(i)(j) = String.Format("{0:0.0}", Me._dtDipE.Rows(j)("Dip1"))
                                Else
                                    Me._dtDip1Source.Rows(i)(j) = String.Format("{0:0.0}", Me._dtDip.Rows(j)(i))
                                End If
                            End If
                        End If

                End Select

            Next
        Next

    End Sub
#End Region

End Class
