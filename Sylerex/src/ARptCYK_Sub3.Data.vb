' Builds a report of per-tower values from four calculation tables. ReportStart runs MakeSourceDt,
' which turns _dtT, _dtDip, _dtSit and _dtL into formatted string tables and builds the tower
' label list; it then runs Setting, which sizes txtPosition3 from that list. ActiveReports then
' calls FetchData once per detail record. Each call writes row _fetchCount of every source table
' into numbered text boxes and advances _fetchCount until it reaches the label count minus two. A
' wait dialog opened in ReportStart shows progress and is closed when EOF is reported.
Imports Cls
Imports FileIO = Microsoft.VisualBasic.FileIO

Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '更新履歴
    '20100423　ストレッチャー情報追加

#Region "クラス内変数"

    ''' <summary>
    ''' Filled only while MakeSourceDt handles its first column: "(D)", then the tower number of
    ''' each _dtSylerex row except the last, then "(E)". The numbers at r = 20 and 40 are added
    ''' twice, so 25 rows give 27 entries.
    ''' </summary>
    Private _AryTettouNo As ArrayList = New ArrayList  '鉄塔No用の配列

    ''' <summary>
    ''' Transposed copies of the calculation tables: row i holds column i of the source table and
    ''' column r holds its row r, stored as formatted strings.
    ''' </summary>
    Private _dtTSource As DataTable = New DataTable
    Private _dtDipSource As DataTable = New DataTable
    Private _dtSitSource As DataTable = New DataTable
    Private _dtLSource As DataTable = New DataTable

    ''' <summary>
    ''' One entry per _dtLSource column: ClsMy.ScopeMaxValue over rows 0..i for H and rows i+1..last
    ''' for T.
    ''' </summary>
    Private _AryLmaxH As ArrayList = New ArrayList
    Private _AryLmaxT As ArrayList = New ArrayList

    ''' <summary>
    ''' Index of the next detail record; it selects the source row and the position labels.
    ''' </summary>
    Private _fetchCount As Integer = 0

#End Region

    ''' <summary>
    ''' Reads the shared main-form and ECYK-form instances, so both must exist before the report is
    ''' created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _printTani = FrmK_ECYK.IstFrmK_ECYK.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtT = Cls.ClsCalc.DtCykT(_printTani)
        _dtDip = Cls.ClsCalc.DtCykDip
        _dtSit = Cls.ClsCalc.DtCykSit
        _dtL = Cls.ClsCalc.DtCykL
    End Sub

#Region "イベント"

    Private Sub ARptCYK_Sub3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData


        ' Records run from 0 to _AryTettouNo.Count - 3. EOF is set to False only inside this
        ' block, so once the limit is reached the incoming EOF value ends the report.
        If _fetchCount < _AryTettouNo.Count - 2 Then '一行目を強制読み込みエラー回避
            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            For i As Integer = 0 To _AryTettouNo.Count - 1

                Dim ctlNumber As String = String.Format("{0:00}", i + 1)

                ' Tower numbers and footer maxima are written only on the first fetch and stay in
                ' the controls for later records.
                If _fetchCount = 0 Then
                    Try
                        CType(Me.Detail.Controls("txtTNo" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(i).ToString
                        CType(Me.GroupFooter1.Controls("txtTNoGF" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(i).ToString
                    Catch ex As Exception
                        Stop
                    End Try
                    Select Case i
                        ' Skips indices past the width of _dtLSource, because _AryTettouNo can
                        ' hold more entries than the table has columns.
                        Case 0 To _dtLSource.Columns.Count - 1
                            Try
                                CType(Me.GroupFooter1.Controls("txtLmaxH" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _AryLmaxH(i))
                                CType(Me.GroupFooter1.Controls("txtLmaxT" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _AryLmaxT(i))
                            Catch ex As Exception
                                Stop
                            End Try
                    End Select
                End If

                Select Case i
                    Case 0 To _dtTSource.Columns.Count - 1
                        Try
                            ' Reads row _fetchCount of each source table, which has one row per
                            ' _dtT column; any missing control or row lands in the Catch.
                            CType(Me.Detail.Controls("txtT" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTSource.Rows(_fetchCount)(i).ToString)
                            CType(Me.Detail.Controls("txtDip" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDipSource.Rows(_fetchCount)(i).ToString)
                            CType(Me.Detail.Controls("txtSit" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSitSource.Rows(_fetchCount)(i).ToString)
                            CType(Me.Detail.Controls("txtL" & ctlNumber), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtLSource.Rows(_fetchCount)(i))

                            ' Shows the record number 1-based, e.g. _fetchCount 0 gives "(1)".
                            txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                            txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                            txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"

                        Catch ex As Exception
                            Stop
                        End Try
                    Case Else
                End Select

            Next

            ' Bands of 20 records: up to 20 the index goes to txtPosition, 21–40 to txtPosition2
            ' with offset 20, and later ones to txtPosition3 with offset 40. For example,
            ' _fetchCount 25 shows CwPos(5) in txtPosition2, with CwPosAllTsuke before it and
            ' CwPosAllHiki after it.
            If _fetchCount < 21 Then
                txtPosition.Text = ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = ClsCH.CwPosAllHiki
                txtPosition3.Text = ClsCH.CwPosAllHiki
            ElseIf _fetchCount < 41 Then
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPos(_fetchCount - 20)
                txtPosition3.Text = ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPosAllTsuke
                txtPosition3.Text = ClsCH.CwPos(_fetchCount - 40)
            End If

            _fetchCount += 1
        End If

        If eArgs.EOF Then
            dlgWait.IstDialogWait.CloseDlg()

        End If
    End Sub

    Private Sub ARptCYK_Sub3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        'データ作成
        MakeSourceDt()
        ' Must follow MakeSourceDt, because it reads the filled _AryTettouNo.
        Setting()

        ' FetchData later reports progress and closes this dialog through dlgWait.IstDialogWait.
        Dim waitDialog As dlgWait = New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "延線時弛度、横振れ角、横振れ巾のレポートを生成中"
        waitDialog.Show()

    End Sub

    Private Sub Setting()

        '17列目に表示するテキストボックスの横幅を自動で測るようにする
        Dim tettouCount As Integer = _AryTettouNo.Count

        ' For 27 labels this looks up "txtTNo27" and makes txtPosition3 as wide as that box's X
        ' position.
        Dim ctlNumber As String = String.Format("{0:00}", tettouCount)
        Dim posX As Single = CType(Me.Detail.Controls("txtTNo" & ctlNumber), DataDynamics.ActiveReports.TextBox).Location.X
        Me.txtPosition3.Width = posX

    End Sub

#End Region

#Region "プライベートメソッド"


    Private Sub MakeSourceDt()


        '線長テーブルにシート列分のColumnを拡張
        For i As Integer = 0 To _dtT.Rows.Count - 1
            ' One column per _dtT row, named by the row index.
            _dtTSource.Columns.Add(i.ToString)
            _dtDipSource.Columns.Add(i.ToString)
            _dtSitSource.Columns.Add(i.ToString)
            _dtLSource.Columns.Add(i.ToString)

        Next

        'データのセット
        For i As Integer = 0 To _dtT.Columns.Count - 1
            ' One row per _dtT column, filled by the inner loop.
            _dtTSource.Rows.Add()
            _dtDipSource.Rows.Add()
            _dtSitSource.Rows.Add()
            _dtLSource.Rows.Add()
            ' r runs one past the last _dtSylerex row so that "(E)" can be added at r = Count.
            For r As Integer = 0 To _dtSylerex.Rows.Count '025
                If i = 0 AndAlso r = 0 Then
                    _AryTettouNo.Add("(D)")
                ElseIf i = 0 AndAlso r = _dtSylerex.Rows.Count Then
                    _AryTettouNo.Add("(E)")

                ElseIf i = 0 Then
                    If r = 20 OrElse r = 40 Then
                        _AryTettouNo.Add(_dtSylerex.Rows(r - 1)("鉄塔番号"))
                        _AryTettouNo.Add(_dtSylerex.Rows(r - 1)("鉄塔番号"))
                    Else
                        _AryTettouNo.Add(_dtSylerex.Rows(r - 1)("鉄塔番号"))
                    End If
                End If


                Select Case r
                    Case 0 To _dtT.Rows.Count - 1
                        ' Copies only r below _dtT's row count. Convert.ToDecimal throws on a
                        ' non-numeric cell. The T format, two decimals or none, is chosen through
                        ' ClsMy.MyIIF on _printTani; the other tables use one decimal.
                        _dtTSource.Rows(i)(r) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtT.Rows(r)(i)))
                        _dtDipSource.Rows(i)(r) = String.Format("{0:0.0}", Convert.ToDecimal(_dtDip.Rows(r)(i)))
                        _dtSitSource.Rows(i)(r) = String.Format("{0:0.0}", Convert.ToDecimal(_dtSit.Rows(r)(i)))
                        _dtLSource.Rows(i)(r) = String.Format("{0:0.0}", Convert.ToDecimal(_dtL.Rows(r)(i)))

                End Select

            Next '025
        Next '列

        For i As Integer = 0 To _dtLSource.Columns.Count - 1
            ' Splits the rows at column index i: the H call covers 0..i and the T call covers i+1
            ' to the last row.
            _AryLmaxH.Add(ClsMy.ScopeMaxValue(_dtLSource.Columns(i), 0, i, True))
            _AryLmaxT.Add(ClsMy.ScopeMaxValue(_dtLSource.Columns(i), i + 1, _dtLSource.Rows.Count - 1, True))
        Next
    End Sub

#End Region

End Class
