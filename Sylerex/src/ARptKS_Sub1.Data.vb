' Builds a per-state result table report in which columns are tower positions and detail records
' are calculation states. The constructor loads whichever ClsCalc result tables the FrmKS
' KentouEnd flags mark as finished. ReportStart then runs MakeSourceDt, which transposes those
' tables into formatted string tables and builds the tower label list, sizes txtPosition, and
' opens a wait dialog. FetchData then emits one detail record per source row, copying that row
' into txt controls named by a two-digit column suffix. With N rows in _dtSylerex, there are N+1
' columns and N+1 records.
Imports Cls

Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReport デザイナで生成されたコード "

    'ActiveReport は、レポート定義の一覧の中でコンポーネント 'レポート デザイナ' をサポートします。'レポート デザイナ' を使用して、ActiveReport を変更します。
    'コード エディタを使用して、ActiveReport には適用されない、手動によるコード変更は行わないでください。
    'レポート デザイナが同期してコードを更新できなくなる可能性があります。

#End Region

#Region "変数"

    ''' <summary>
    ''' Header labels, one per column: "(D)" first, "(E)" last, and tower numbers between. The list
    ''' is filled on the first row pass of MakeSourceDt and read by Setting and by the first fetch.
    ''' </summary>
    Private _AryTettouNo As New ArrayList       '鉄塔No

    ''' <summary>
    ''' Each source table holds formatted strings with row = state index and column = tower
    ''' position, which is the transpose of the ClsCalc results. _dtTSource, _dtDipSource and
    ''' _dtLSource get one column fewer than the others.
    ''' </summary>
    Private _dtVSource As New DataTable

    Private _dtGSource As New DataTable

    Private _dtESource As New DataTable

    Private _dtAdSource As New DataTable

    Private _dtAeSource As New DataTable

    Private _dtASource As New DataTable

    Private _dtFiSource As New DataTable

    Private _dtTSource As New DataTable

    Private _dtDipSource As New DataTable

    Private _dtLSource As New DataTable

    ''' <summary>
    ''' Index of the next source row to print. It also drives the wait dialog count and the state
    ''' label.
    ''' </summary>
    Private _fetchCount As Integer = 0

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        Me.InitializeComponent()

        ' The print unit flag chooses between two-decimal and whole-number formatting for the V, G
        ' and T values in MakeSourceDt.
        _printTani = FrmKS.IstFrmKS.PrintTani()

        _dtSylerex = FrmSylerexMain.IstFrmSylerexMain.DtSylerex

        ' Each KentouEnd flag gates the loading of one group of result tables. MakeSourceDt checks
        ' the same flags, so a table is read only if it was loaded here, and the cells of
        ' unfinished groups stay empty.
        If FrmKS.IstFrmKS.KentouEnd(0) = True Then
            _dtV = ClsCalc.DtTuskV(_printTani)
        End If

        If FrmKS.IstFrmKS.KentouEnd(1) = True Then
            _dtG = ClsCalc.DtKdrtG(_printTani)
        End If

        If FrmKS.IstFrmKS.KentouEnd(2) = True Then
            _dtE = ClsCalc.DtKykE
        End If

        If FrmKS.IstFrmKS.KentouEnd(3) = True Then
            _dtAd = ClsCalc.DtKkkskAr1()
            _dtAe = ClsCalc.DtKkkskAr2()
            _dtA = ClsCalc.DtKkkskAr()
            _dtFi = ClsCalc.DtKkkskFi()
        End If

        If FrmKS.IstFrmKS.KentouEnd(4) = True Then
            _dtT = ClsCalc.DtCykT(_printTani)
            _dtDip = ClsCalc.DtCykDip()
            _dtL = ClsCalc.DtCykL()
        End If

    End Sub


    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks></remarks>
    Private Sub ARptKS_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' Records run from 0 to N, matching the N+1 rows in each source table. Once they are used
        ' up, EOF is not set to False here, which ends the detail section.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then
            eArgs.EOF = False

            Dim cr As String

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            ' Walks all N+1 columns; cr is the 1-based two-digit suffix, so column 0 writes
            ' txtV01. Values are right-aligned in five characters, and empty cells print as
            ' blanks.
            For i As Integer = 0 To _dtSylerex.Rows.Count
                cr = String.Format("{0:00}", i + 1)

                ' Header labels are the same for every record, so they are written only on the
                ' first fetch.
                If _fetchCount = 0 Then
                    CType(Me.GroupHeader1.Controls("txtTNo" & cr), DataDynamics.ActiveReports.TextBox).Text _
                                                        = _AryTettouNo(i).ToString
                End If

                '水平角度
                CType(Me.Detail.Controls("txtV" & cr), DataDynamics.ActiveReports.TextBox).Text _
                    = String.Format("{0,5}", _dtVSource.Rows(_fetchCount).Item(i).ToString())

                '経度傾斜
                CType(Me.Detail.Controls("txtG" & cr), DataDynamics.ActiveReports.TextBox).Text _
                    = String.Format("{0,5}", _dtGSource.Rows(_fetchCount).Item(i).ToString())

                '角度
                CType(Me.Detail.Controls("txtE" & cr), DataDynamics.ActiveReports.TextBox).Text _
                    = String.Format("{0,5}", _dtESource.Rows(_fetchCount).Item(i).ToString())

                '下段の離隔
                CType(Me.Detail.Controls("txtAd" & cr), DataDynamics.ActiveReports.TextBox).Text _
                        = String.Format("{0,5}", ClsMy.StringSignPlus(_dtAdSource.Rows(_fetchCount).Item(i).ToString()))

                '中段の離隔
                CType(Me.Detail.Controls("txtAe" & cr), DataDynamics.ActiveReports.TextBox).Text _
                    = String.Format("{0,5}", ClsMy.StringSignPlus(_dtAeSource.Rows(_fetchCount).Item(i).ToString()))

                '上段の離隔
                CType(Me.Detail.Controls("txtA" & cr), DataDynamics.ActiveReports.TextBox).Text _
                         = String.Format("{0,5}", ClsMy.StringSignPlus(_dtASource.Rows(_fetchCount).Item(i).ToString()))

                '安全率
                CType(Me.Detail.Controls("txtF" & cr), DataDynamics.ActiveReports.TextBox).Text _
                     = String.Format("{0,5}", ClsMy.StringSignPlus(_dtFiSource.Rows(_fetchCount).Item(i).ToString()))

                ' The T, Dip and L tables have only N columns, so column N is skipped for them and
                ' its txtT, txtDip and txtL controls are left untouched.
                Select Case i

                    Case 0 To _dtSylerex.Rows.Count - 1
                        '弛度
                        CType(Me.Detail.Controls("txtT" & cr), DataDynamics.ActiveReports.TextBox).Text _
                               = String.Format("{0,5}", _dtTSource.Rows(_fetchCount).Item(i).ToString())

                        '最低地上高
                        CType(Me.Detail.Controls("txtDip" & cr), DataDynamics.ActiveReports.TextBox).Text _
                            = String.Format("{0,5}", _dtDipSource.Rows(_fetchCount).Item(i).ToString())

                        'スパン
                        CType(Me.Detail.Controls("txtL" & cr), DataDynamics.ActiveReports.TextBox).Text _
                               = String.Format("{0,5}", _dtLSource.Rows(_fetchCount).Item(i).ToString())

                End Select


                ' Concatenation binds more loosely than addition, so the first record shows "(1)".
                ' The same value is reassigned on every column pass.
                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"


            Next


            ' The position text is taken for the current record index before that index is
            ' advanced.
            txtPosition.Text = ClsCH.CwPos(_fetchCount)

            _fetchCount += 1
        End If

        ' Closes the wait dialog opened in ReportStart once the event reports end of data.
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub


    ''' <summary>
    ''' レポートの開始
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ARptKS_Sub1_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The source tables and labels must exist before Setting reads the label count and before
        ' the first FetchData runs.
        Call MakeSourceDt()

        Call Setting()

        ' The dialog's count of N+1 matches the number of records FetchData emits, and NowCount
        ' reports each one.
        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)

        dlgWait.IstDialogWait.FreeText = "検討結果一覧を生成中"
        dlg.Show()

    End Sub

    Private Sub Setting()

        ' n is N+1, so cr names the last header label, which is the "(E)" column; with N = 3 it is
        ' txtTNo04. txtPosition is widened to reach that label's left edge.
        Dim n As Integer = _AryTettouNo.Count
        Dim cr As String = String.Format("{0:00}", n)
        Dim wLocation As Single



        wLocation = CType(Me.GroupHeader1.Controls("txtTNo" & cr), DataDynamics.ActiveReports.TextBox).Location.X

        Me.txtPosition.Width = wLocation

    End Sub

#End Region


    ''' <summary>
    ''' ソースDTの作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeSourceDt()


        '項目の追加
        For i As Integer = 0 To _dtSylerex.Rows.Count
            ' Columns are named "0" to "N", so the V through Fi tables get N+1 columns.
            _dtVSource.Columns.Add(i.ToString)
            _dtGSource.Columns.Add(i.ToString)
            _dtESource.Columns.Add(i.ToString)
            _dtAdSource.Columns.Add(i.ToString)
            _dtAeSource.Columns.Add(i.ToString)
            _dtASource.Columns.Add(i.ToString)
            _dtFiSource.Columns.Add(i.ToString)

            ' The T, Dip and L tables get only columns 0 to N-1.
            Select Case i
                Case 0 To _dtSylerex.Rows.Count - 1
                    _dtTSource.Columns.Add(i.ToString)
                    _dtDipSource.Columns.Add(i.ToString)
                    _dtLSource.Columns.Add(i.ToString)

            End Select
        Next

        '行の追加
        For i As Integer = 0 To _dtSylerex.Rows.Count
            ' Each pass adds row i, so every table ends with N+1 rows, one per state, whether or
            ' not its group was loaded.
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

            For j As Integer = 0 To _dtSylerex.Rows.Count

                ' Labels are built only on the first row pass, and the checks run in order, so
                ' with N = 0 the single label is "(D)". With N = 3 the labels are "(D)", the tower
                ' of row 0, the tower of row 1, and "(E)".
                If i = 0 AndAlso j = 0 Then
                    _AryTettouNo.Add("(D)")
                ElseIf i = 0 AndAlso j = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")
                ElseIf i = 0 Then
                    _AryTettouNo.Add(_dtSylerex.Rows(j - 1).Item("鉄塔番号"))
                End If

                If FrmKS.IstFrmKS.KentouEnd(0) = True Then
                    '水平角度
                    Select Case j
                        Case 1 To _dtSylerex.Rows.Count - 1
                            ' Columns 1 to N-1 take tower row j-1 and state column i of the result
                            ' table, while columns 0 and N stay empty. For example, j = 2 and i =
                            ' 0 read _dtV row 1, column 0.
                            _dtVSource.Rows(i).Item(j) = _
                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal((_dtV.Rows(j - 1)(i))))
                    End Select
                End If

                If FrmKS.IstFrmKS.KentouEnd(1) = True Then
                    '経度傾斜
                    Select Case j
                        Case 1 To _dtSylerex.Rows.Count - 1
                            _dtGSource.Rows(i).Item(j) = _
                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal((_dtG.Rows(j - 1)(i))))
                    End Select
                End If

                If FrmKS.IstFrmKS.KentouEnd(2) = True Then
                    '角度
                    Select Case j
                        Case 1 To _dtSylerex.Rows.Count - 1
                            ' E and the clearance and safety-factor tables always use one decimal
                            ' place, whatever the print unit.
                            _dtESource.Rows(i).Item(j) = _
                            String.Format("{0:0.0}", Convert.ToDecimal((_dtE.Rows(j - 1)(i))))
                    End Select
                End If

                If FrmKS.IstFrmKS.KentouEnd(3) = True Then
                    '離隔
                    Select Case j
                        Case 1 To _dtSylerex.Rows.Count - 1
                            '下段の離隔
                            _dtAdSource.Rows(i).Item(j) = _
                            String.Format("{0:0.0}", Convert.ToDecimal((_dtAd.Rows(j - 1)(i))))

                            '中段の離隔
                            _dtAeSource.Rows(i).Item(j) = _
                            String.Format("{0:0.0}", Convert.ToDecimal((_dtAe.Rows(j - 1)(i))))

                            '上段の離隔
                            _dtASource.Rows(i).Item(j) = _
                            String.Format("{0:0.0}", Convert.ToDecimal((_dtA.Rows(j - 1)(i))))

                            '安全率
                            _dtFiSource.Rows(i).Item(j) = _
                            String.Format("{0:0.0}", Convert.ToDecimal((_dtFi.Rows(j - 1)(i))))
                    End Select
                End If

                If FrmKS.IstFrmKS.KentouEnd(4) = True Then
                    Select Case j

                        ' Unlike the groups above, T, Dip and L read result row j directly with no
                        ' offset, for columns 0 to N-1.
                        Case 0 To _dtSylerex.Rows.Count - 1
                            '弛度
                            _dtTSource.Rows(i).Item(j) = _
                            String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal((_dtT.Rows(j)(i))))

                            _dtDipSource.Rows(i).Item(j) = _
                            String.Format("{0:0.0}", Convert.ToDecimal((_dtDip.Rows(j)(i))))

                            _dtLSource.Rows(i).Item(j) = _
                           String.Format("{0:0.0}", Convert.ToDecimal((_dtL.Rows(j)(i))))

                    End Select
                End If

            Next
        Next


    End Sub

End Class
