' Fills a sub-report that prints one detail block per state, with Ts, Te, To and Dip tables laid
' out as numbered text boxes. The constructor takes the shared row table and the calculation
' tables from the running forms and ClsCalc, choosing the with-unit or without-unit variants from
' the PrintTani flag. ReportStart then builds the source tables, sizes the position box and primes
' the wait dialog. After that, each FetchData call copies row _fetchCount of every source table
' into the boxes until rows plus one states have been fetched.
Option Explicit On

Imports Cls
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' ARptET_Sub_HRope_S3_2 の概要の説明です
''' </summary>
Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits ActiveReport3

    Private _AryTettouNo As New ArrayList       ''//[S3_20161017]格納位置№を設定する変数[TS_A,TE_A,TS_B,TE_B]
    ''' <summary>
    ''' These Ts and Te sources are read as Rows(_fetchCount)(i), so each needs rows+1 rows and
    ''' rows+3 columns of _dtSylerex.
    ''' </summary>
    Private _dtTsd1Source As New DataTable
    Private _dtTsd2Source As New DataTable
    Private _dtTse1Source As New DataTable
    Private _dtTse2Source As New DataTable
    ''' <summary>
    ''' The To and Dip sources are only read for columns 0 to rows-1, but they still need rows+1
    ''' rows.
    ''' </summary>
    Private _dtTo1Source As New DataTable
    Private _dtTo2Source As New DataTable
    Private _dtDip1Source As New DataTable
    Private _dtDip2Source As New DataTable

    Public Sub New()

        MyBase.New()

        '
        ' このメソッド呼び出しは、Active Report デザイナで必要です。
        '
        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        ' This flag picks which variant of each calculation table is loaded below, so it must be
        ' read first.
        _printTani = _IstFrmESPT.PrintTani          '//単位印刷を行うか行わないかの判断指標

        _dtSylerex = _IstFrmMain.DtSylerex

        'bTS,TE,TH計算のサブクラス内での読み込み
        If _printTani Then
            _dtTsxh = ClsCalc.DtTsxh(True)
            _dtTsx = ClsCalc.DtTsx(True)
            _dtTsh = ClsCalc.DtTsh(True)
            _dtTohE = ClsCalc.DtTohE(True)
            _dtToh = ClsCalc.DtToh(True)
        Else
            _dtTsxh = ClsCalc.DtTsxh(False)
            _dtTsx = ClsCalc.DtTsx(False)
            _dtTsh = ClsCalc.DtTsh(False)
            _dtTohE = ClsCalc.DtTohE(False)
            _dtToh = ClsCalc.DtToh(False)
        End If

        ' The Dip tables are taken the same way whatever the unit setting.
        _dtDipE = ClsCalc.DtDipE
        _dtDip = ClsCalc.DtDip

    End Sub

    ''' <summary>
    ''' Each call fills one state. There is one state more than rows in _dtSylerex: with 5 rows, fetch
    ''' counts 0 to 5 give states (1) to (6).
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S3_2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
        ' With 5 rows, counts 0 to 5 pass this guard; at count 6 EOF is not set False here, which
        ' ends the detail.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then


            eArgs.EOF = False


            ' The two-digit state number ("01" for the first fetch) is passed to the wait dialog.
            Dim fetchNum As String = String.Format("{0:00}", _fetchCount + 1)
            dlgWait.IstDialogWait.NowCount(fetchNum)

            ' The loop covers rows+3 columns, for example i = 0 to 7 with 5 rows, so boxes "01" to
            ' "08" and _AryTettouNo entries 0 to 7 must exist.
            For i As Integer = 0 To _dtSylerex.Rows.Count + 2
                Dim num As String = String.Format("{0:00}", i + 1)
                ' The TNo headings are the same for every state, so they are written only on the
                ' first fetch.
                If _fetchCount = 0 Then
                    CType(Me.Detail.Controls("txtTNo" & num), TextBox).Text = _AryTettouNo(i).ToString                           ''//[S3_20161017]TNo№のセット
                End If
                CType(Me.Detail.Controls("txtT1Tsd" & num), TextBox).Text = String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount)(i).ToString)          ''//[S3_20161017]Ts  表データのセット
                CType(Me.Detail.Controls("txtT1Tse" & num), TextBox).Text = String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount)(i).ToString)          ''//[S3_20161017]Te  表データのセット
                CType(Me.Detail.Controls("txtT2Tsd" & num), TextBox).Text = String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount)(i).ToString)          ''//[S3_20161017]Ts  表データのセット
                CType(Me.Detail.Controls("txtT2Tse" & num), TextBox).Text = String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount)(i).ToString)          ''//[S3_20161017]Te  表データのセット

                Select Case i
                    ' To and Dip only fill the first rows columns, so boxes beyond the row count
                    ' keep whatever they held.
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Me.Detail.Controls("txtT1To" & num), TextBox).Text = String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount)(i).ToString)
                        CType(Me.Detail.Controls("txtT1Dip" & num), TextBox).Text = String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount)(i).ToString)

                        CType(Me.Detail.Controls("txtT2To" & num), TextBox).Text = String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount)(i).ToString)
                        CType(Me.Detail.Controls("txtT2Dip" & num), TextBox).Text = String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount)(i).ToString)
                    Case Else

                End Select
                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"                                     ''//[S3_20161017]状態位置の確認用コントロール(FETCHカウントを使用)
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"                                    ''//[S3_20161017]状態位置の確認用コントロール(FETCHカウントを使用)
                txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"                                    ''//[S3_20161017]状態位置の確認用コントロール(FETCHカウントを使用)
            Next

            ' Each of the three position boxes takes 20 states. For example, count 25 sets box 2
            ' to CwPos(5), box 1 to the all-Tsuke text and box 3 to the all-Hiki text.
            If _fetchCount <= 20 Then                                                 ''//[20210209]ADD
                txtPosition.Text = ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = ClsCH.CwPosAllHiki
                txtPosition3.Text = ClsCH.CwPosAllHiki
            ElseIf Me._fetchCount <= 40 Then
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPos(_fetchCount - 20)
                txtPosition3.Text = ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPosAllTsuke
                txtPosition3.Text = ClsCH.CwPos(_fetchCount - 40)
            End If

        End If

        ' The count is raised even when the guard fails, so every call moves it on.
        _fetchCount += 1

        ' The wait dialog is closed only on the call that ends the data.
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If
    End Sub

    Private Sub ARptET_Sub_HRope_S3_2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The source tables must exist before Setting and before the first FetchData.
        MakeSourceDt()                                                          ''//[S3_20161018]表で使用するデータソースの作成をする。
        Setting()

        ' This maximum matches the rows+1 states that FetchData produces.
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1       ''//[S3_20161023]dlgWaitへ値のセット
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"                    ''//[S3_20161023]dlgWaitへテキストのセット
    End Sub
    Private Sub Setting()


        ' With 8 entries this finds "txtTNo08", the last TNo box, and its X position becomes the
        ' width of txtPosition3.
        Dim num As String = String.Format("{0:00}", _AryTettouNo.Count)
        Dim loc As PointF = CType(Me.Detail.Controls("txtTNo" & num), TextBox).Location
        Dim x As Single = loc.X
        txtPosition3.Width = x                      ''//[S3_20170227] ME → Detail へ変更
    End Sub

End Class
