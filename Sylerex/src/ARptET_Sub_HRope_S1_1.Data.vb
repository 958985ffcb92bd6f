' Reshapes computed tension, slack and dip tables into grids and prints one report row per load
' state, with columns headed by tower numbers. The constructor pulls the source tables from the
' main forms and Cls.ClsCalc, using the ESPT form's PrintTani flag to choose units. On
' ReportStart, MakeSourceDt builds four grid tables (one row per state, one column per position)
' and the tower-number list, and then Setting sizes the position label from that list. FetchData
' then runs once per state, copying row _fetchCount of each grid into the numbered text boxes and
' updating the wait dialog. With N rows in _dtSylerex there are N+1 states.
Partial Public Class ARptET_Sub_HRope_S1_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' 鉄塔番号保管配列
    ''' </summary>
    Private _AryTettouNo As New ArrayList

    ''' <summary>
    ''' データテーブル型変数（Ｈロープ施工時）を定義
    ''' </summary>
    Private _dtTsd1Source As New DataTable

    ''' <summary>
    ''' データテーブル型変数（Ｈロープ施工時）を定義
    ''' </summary>
    Private _dtTse1Source As New DataTable

    ''' <summary>
    ''' データテーブル型変数（Ｈロープ施工時）を定義
    ''' </summary>
    Private _dtTo1Source As New DataTable

    ''' <summary>
    ''' データテーブル型変数（Ｈロープ施工時）を定義
    ''' </summary>
    Private _dtDip1Source As New DataTable

    Public Sub New()
        MyBase.New()

        '        This call is required by the Windows Form Designer.
        InitializeComponent()

        ' _dtSylerex must be set before ReportStart, because every loop below sizes itself by
        ' _dtSylerex.Rows.Count.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        _printTani = _IstFrmESPT.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex

        '20211102 修正 st　===========================================================================================
        'Hロープ施工時の吊り合い張力を取得
        If _printTani = True Then
            ' The two branches differ only in the flag they pass, so each table is fetched with
            ' the same value as _printTani, and MakeSourceDt later uses that flag again to pick
            ' the number format.
            _dtTsxh = Cls.ClsCalc.DtTsxh(True)                 'Hロープ施工時の吊り合い張力を取得
            _dtTsx = Cls.ClsCalc.DtTsx(True)                 'Hロープ施工時の吊り合い張力を取得
            _dtTsh = Cls.ClsCalc.DtTsh(True)                 'Hロープ施工時の吊り合い張力を取得
            ''''''＋追加20090716_1＿打合せメモより
            _dtTohE = Cls.ClsCalc.DtTohE(True)                 'Hロープ施工時の吊り合い張力を取得
            _dtToh = Cls.ClsCalc.DtToh(True)                 'Hロープ施工時の吊り合い張力を取得
        Else
            _dtTsxh = Cls.ClsCalc.DtTsxh(False)                 'Hロープ施工時の吊り合い張力を取得
            _dtTsx = Cls.ClsCalc.DtTsx(False)                 'Hロープ施工時の吊り合い張力を取得
            _dtTsh = Cls.ClsCalc.DtTsh(False)                 'Hロープ施工時の吊り合い張力を取得
            ''''''＋追加20090716_1＿打合せメモより
            _dtTohE = Cls.ClsCalc.DtTohE(False)                 'Hロープ施工時の吊り合い張力を取得
            _dtToh = Cls.ClsCalc.DtToh(False)                 'Hロープ施工時の吊り合い張力を取得
        End If
        '20211102 修正ed　===========================================================================================

        ''''''ー追加20090716_1＿打合せメモより
        _dtDipE = Cls.ClsCalc.dtDipE
        ' The dip tables are fetched without a unit flag, and MakeSourceDt always formats them
        ' with one decimal.
        _dtDip = Cls.ClsCalc.DtDip
    End Sub

    ''' <summary>
    ''' Each call prints state _fetchCount (0-based) from row _fetchCount of the grid tables built
    ''' in MakeSourceDt.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S1_1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        'レコードが無くなるまで取得
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then
            ' Calls with _fetchCount 0..N clear EOF. Once _fetchCount reaches N+1 this branch is
            ' skipped and EOF is left as it was passed in.
            eArgs.EOF = False

            ' Progress is shown 1-based and zero-padded, so the first call shows "01".
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            'Hロープ施工時の印字
            For i = 0 To _dtSylerex.Rows.Count
                Dim strPlu As String
                ' Control names use 1-based, two-digit suffixes: column i = 0 maps to "01" and i =
                ' 11 maps to "12".
                strPlu = String.Format("{0:00}", i + 1)

                ' The header cells in GroupHeader1 are the same for every state, so they are
                ' filled only on the first fetch.
                If _fetchCount = 0 Then
                    DirectCast(Me.GroupHeader1.Controls("txtTNo" & strPlu), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(i).ToString
                End If
                ' The Tsd and Tse grids have N+1 columns, so every i has a value. Tsd is padded to
                ' width 5 and Tse to width 7, which includes its parentheses.
                DirectCast(Me.Detail.Controls("txtT1Tsd" & strPlu), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount)(i).ToString)
                DirectCast(Me.Detail.Controls("txtT1Tse" & strPlu), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount)(i).ToString)

                ' The To and Dip grids have only N columns, so the last column, i = N, gets no To
                ' or Dip value.
                Select Case i
                    Case 0 To _dtSylerex.Rows.Count - 1
                        DirectCast(Me.Detail.Controls("txtT1To" & strPlu), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount)(i).ToString)
                        DirectCast(Me.Detail.Controls("txtT1Dip" & strPlu), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount)(i).ToString)
                End Select
                ' This sets the same value on each pass; for the first state it reads "(1)".
                txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
            Next

            txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
        End If

        ' This runs on every call, including the one that skips printing.
        _fetchCount += 1

        ' The wait dialog is closed only on a call that did not set EOF to False.
        If eArgs.EOF Then
            dlgWait.IstDialogWait.CloseDlg()
        End If
    End Sub

    ''' <summary>
    ''' MakeSourceDt must run before Setting, because Setting reads _AryTettouNo, which MakeSourceDt
    ''' fills.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S1_1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart


        'データソースの生成を行う
        Call MakeSourceDt()

        'ページ設定
        Call Setting()

        ' The maximum of N+1 matches the number of states FetchData prints.
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1     'ステータスバーの最大値を取得する
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"
    End Sub
    ''' <summary>
    ''' 設定
    ''' </summary>
    Private Sub Setting()

        Dim strNo As String
        Dim intDetailCnt As Integer
        Dim posX As Single

        ' The entry count selects the last header box. For N = 5 the list is (D), four tower
        ' numbers and (E), a count of 6, so txtTNo06's X position becomes txtPosition's width and
        ' the label spans up to that cell.
        intDetailCnt = _AryTettouNo.Count
        strNo = String.Format("{0:00}", intDetailCnt)
        posX = DirectCast(Me.GroupHeader1.Controls("txtTNo" & strNo), DataDynamics.ActiveReports.TextBox).Location.X
        txtPosition.Width = posX
    End Sub
    ''' <summary>
    ''' 【取得】データソースの生成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeSourceDt()

        Dim i, j, f As Integer

        ' Columns are named "0".."N". Tsd and Tse get N+1 columns and To and Dip get N, matching
        ' the ranges FetchData reads.
        For i = 0 To _dtSylerex.Rows.Count
            _dtTsd1Source.Columns.Add(i.ToString)
            _dtTse1Source.Columns.Add(i.ToString)
            Select Case i
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTo1Source.Columns.Add(i.ToString)
                    _dtDip1Source.Columns.Add(i.ToString)
            End Select
        Next

        ' Each grid gets N+1 rows, one per state j, filled column by column with f. The
        ' tower-number list is built only while j = 0.
        For j = 0 To _dtSylerex.Rows.Count
            _dtTsd1Source.Rows.Add()
            _dtTse1Source.Rows.Add()
            _dtTo1Source.Rows.Add()
            _dtDip1Source.Rows.Add()
            For f = 0 To _dtSylerex.Rows.Count

                ' For N = 5, f = 0 gives "(D)", f = 1..4 take 鉄塔番号 from rows 0..3 of _dtSylerex,
                ' and f = 5 gives "(E)".
                If (j = 0 And f = 0) Then       '(D)情報を取り込み
                    _AryTettouNo.Add("(D)")
                ElseIf ((j = 0 And f = _dtSylerex.Rows.Count)) Then       '(E)情報を取り込み
                    _AryTettouNo.Add("(E)")

                Else
                    If j = 0 Then       '鉄塔情報を取り込み

                        ' At f = 20 the same tower number is added twice, so when N is above 20
                        ' the list holds one entry more than there are Tsd columns.
                        If f = 20 Then      'f=20の場合、"20-1"および"20-2"を追加する
                            _AryTettouNo.Add(_dtSylerex.Rows(f - 1)("鉄塔番号"))
                            _AryTettouNo.Add(_dtSylerex.Rows(f - 1)("鉄塔番号"))
                        Else
                            _AryTettouNo.Add(_dtSylerex.Rows(f - 1)("鉄塔番号"))
                        End If
                    End If

                End If

                'Tsd_Hロープ施工時の吊り合い張力
                If j = 0 Then
                    ' Row 0 reads column 0 of _dtTsx. Cls.ClsMy.MyIIF picks either "{0:0.00}" or
                    ' "{0:0}" from _printTani.
                    _dtTsd1Source.Rows(j)(f) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(f)(j))
                ElseIf f <= j Then
                    ' In later states, columns up to and including j take Tsx1 of _dtTsxh, and
                    ' columns to the right take column j of _dtTsx. For example, with j = 2,
                    ' columns 0–2 come from _dtTsxh and column 3 onward comes from _dtTsx column
                    ' 2.
                    _dtTsd1Source.Rows(j)(f) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(f)("Tsx1"))

                Else
                    _dtTsd1Source.Rows(j)(f) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsx.Rows(f)(j))
                End If

                'Tse_Hロープ施工時の吊り合い張力
                If j = 0 Then
                    _dtTse1Source.Rows(j)(f) = "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(f)(j)) & ")"
                ElseIf f < j OrElse j = _dtSylerex.Rows.Count Then
                    ' Unlike Tsd, only columns strictly left of j use Tsh1 of _dtTsxh, except in
                    ' the last state, j = N, where every column does. With j = 2, columns 0–1 use
                    ' Tsh1 and column 2 onward uses column 2 of _dtTsh.
                    _dtTse1Source.Rows(j)(f) = "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsxh.Rows(f)("Tsh1")) & ")"
                Else
                    _dtTse1Source.Rows(j)(f) = "(" & String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTsh.Rows(f)(j)) & ")"
                End If
                'データソース作成 
                Select Case f
                    ' Only the first N columns get To and Dip values, matching those grids' column
                    ' count.
                    Case 0 To _dtSylerex.Rows.Count - 1

                        'To_Hロープ施工時の通常たるみ
                        If j = 0 Then
                            '20211102 修正 st　===========================================================================================
                            _dtTo1Source.Rows(j)(f) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(f)(j))
                            '20211102 修正 ed　===========================================================================================
                        ElseIf f <= j - 1 Then
                            '20211102 修正 st　===========================================================================================
                            _dtTo1Source.Rows(j)(f) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtTohE.Rows(f)("Toh1"))
                            '20211102 修正 ed　===========================================================================================
                        Else
                            '20211102 修正 st　===========================================================================================
                            _dtTo1Source.Rows(j)(f) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _dtToh.Rows(f)(j))
                            '20211102 修正 ed　===========================================================================================
                        End If

                        'Dip_Hロープ施工時の通常弛度
                        If j = 0 Then
                            ' Dip always uses one decimal, whatever _printTani is. Like To, it
                            ' takes Dip1 of _dtDipE for columns strictly left of j and column j of
                            ' _dtDip for the rest.
                            _dtDip1Source.Rows(j)(f) = String.Format("{0:0.0}", _dtDip.Rows(f)(j))
                        ElseIf f <= j - 1 Then
                            _dtDip1Source.Rows(j)(f) = String.Format("{0:0.0}", _dtDipE.Rows(f)("Dip1"))
                        Else
                            _dtDip1Source.Rows(j)(f) = String.Format("{0:0.0}", _dtDip.Rows(f)(j))
                        End If
                End Select  'データソース作成


            Next
        Next

    End Sub

End Class
