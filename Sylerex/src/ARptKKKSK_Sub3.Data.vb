' Builds a report page from four calculated result tables. At report start each table is
' transposed into a display table with values at one decimal. The Ad table also gets a header row
' of tower numbers with "(D)" and "(E)" at its ends. Each FetchData call then copies one data row
' of all four tables into numbered text boxes. _fetchCount is shared by the fetch handler and
' selects the row. MakeSourceDt must run before Setting and before fetching, since both read its
' row and column counts. A wait dialog opened at start shows progress and is closed when fetching
' ends.
Option Explicit On 
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'レポートデザイナーで必要です。

    Private _dtAdSource As New DataTable
    Private _dtAeSource As New DataTable
    Private _dtASource As New DataTable
    Private _dtFiSource As New DataTable

    ''' <summary>
    ''' Zero-based index of the next detail record; display row _fetchCount + 1 is shown, because
    ''' row 0 holds the header.
    ''' </summary>
    Private _fetchCount As Integer = 0

    Public Sub New()

        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _dtSylerex = _IstFrmMain.DtSylerex

        _dtAd = Cls.ClsCalc.DtKkkskAr1
        _dtAe = Cls.ClsCalc.DtKkkskAr2
        _dtA = Cls.ClsCalc.DtKkkskAr
        _dtFi = Cls.ClsCalc.DtKkkskFi

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub ARptKKKSK_Sub3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' With C source columns a display table has C + 1 rows, so records are fetched for counts
        ' 0 to C - 1; once the count reaches C no record is supplied and EOF is left as it is,
        ' ending the detail section.
        If _fetchCount >= _dtAdSource.Rows.Count - 1 Then
            'レコードがある間ループ
        Else
            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            ' Text boxes are numbered from 01, so box i shows column i - 1; with 5 columns the
            ' boxes run from 01 to 05.
            For i As Integer = 1 To _dtAdSource.Columns.Count
                Dim jj As String
                jj = String.Format("{0:00}", i)
                ' The tower-number header is written only on the first fetch.
                If _fetchCount = 0 Then
                    CType(Me.Detail.Controls("txtTNo" & jj), TextBox).Text = _dtAdSource.Rows(0)(i - 1).ToString
                End If
                CType(Me.Detail.Controls("txtAd" & jj), TextBox).Text = (String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtAdSource.Rows(_fetchCount + 1)(i - 1).ToString)))
                CType(Me.Detail.Controls("txtAe" & jj), TextBox).Text = (String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtAeSource.Rows(_fetchCount + 1)(i - 1).ToString)))
                CType(Me.Detail.Controls("txtA" & jj), TextBox).Text = (String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtASource.Rows(_fetchCount + 1)(i - 1).ToString)))
                ' Fi values are right-aligned to width 5 without the StringSignPlus treatment
                ' given to the other three tables.
                CType(Me.Detail.Controls("txtF" & jj), TextBox).Text = (String.Format("{0,5}", _dtFiSource.Rows(_fetchCount + 1)(i - 1)))

                Me.txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                Me.txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                Me.txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"

            Next

            ' Records fall into blocks of 21: counts 0 to 20 use the first position box, 21 to 41
            ' the second, and 42 and above the third, while the other boxes get fixed texts; for
            ' count 25 the second box shows CwPos(4).
            If _fetchCount < 21 Then
                txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki
            ElseIf _fetchCount < 42 Then
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 21)
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition3.Text = Cls.ClsCH.CwPos(_fetchCount - 42)
            End If

            _fetchCount += 1
        End If

        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If


    End Sub

    Private Sub ARptKKKSK_Sub3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '「データベースから情報を取得しています」ダイアログ表示　開始
        MakeSourceDt()
        ' Setting reads the column count built by MakeSourceDt, so it must come after it.
        Setting()
        ' The dialog is sized from DtSylerex.Rows.Count + 1, which equals the column count of the
        ' display tables.
        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "カテナリー角、金車接触角のレポートを生成中"
        dlg.Show()

    End Sub

    Private Sub Setting()
        Dim jj As Integer
        Dim jjStr As String
        Dim dloc As PointF

        ' Stretches txtPosition3 to the left edge of the last Ad box; with 5 columns that is
        ' txtAd05.
        jj = _dtAdSource.Columns.Count
        jjStr = String.Format("{0:00}", jj)
        dloc = CType(Me.Detail.Controls("txtAd" & jjStr), TextBox).Location
        txtPosition3.Width = dloc.X

    End Sub

    Private Sub MakeSourceDt()
        'カラム作る
        For i As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
            _dtAdSource.Columns.Add(i.ToString)
            _dtAeSource.Columns.Add(i.ToString)
            _dtASource.Columns.Add(i.ToString)
            _dtFiSource.Columns.Add(i.ToString)
        Next

        ' Transposes the source: source row k - 1 becomes display column k and source column i - 1
        ' becomes display row i, which leaves row 0 free for the header.
        For i As Integer = 0 To _dtAd.Columns.Count
            _dtAdSource.Rows.Add()
            _dtAeSource.Rows.Add()
            _dtASource.Rows.Add()
            _dtFiSource.Rows.Add()
            ' The last index, _dtAd.Rows.Count + 1, must be an existing column, so _dtAd may have
            ' at most DtSylerex.Rows.Count - 1 rows.
            For k As Integer = 0 To _dtAd.Rows.Count + 1
                ' Only the Ad table gets header texts; row 0 of the other three tables stays
                ' empty.
                If i = 0 AndAlso k = 0 Then
                    '左上がり
                    _dtAdSource.Rows(i)(k) = "(D)"
                ElseIf i = 0 AndAlso k = _dtAd.Rows.Count + 1 Then
                    '右上がり
                    _dtAdSource.Rows(i)(k) = "(E)"
                ElseIf i = 0 Then
                    '鉄塔番号行
                    _dtAdSource.Rows(i)(k) = _dtSylerex.Rows(k - 1)("鉄塔番号")
                End If

                Select Case k
                    Case 1 To _dtAd.Rows.Count
                        If i <> 0 Then
                            ' Values go through Decimal and are formatted with one decimal, so
                            ' 12.34 becomes 12.3; column 0 and the last column stay empty in data
                            ' rows.
                            _dtAdSource.Rows(i)(k) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(k - 1)(i - 1)))
                            _dtAeSource.Rows(i)(k) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(k - 1)(i - 1)))
                            _dtASource.Rows(i)(k) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(k - 1)(i - 1)))
                            _dtFiSource.Rows(i)(k) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(k - 1)(i - 1)))
                        End If
                End Select
            Next
        Next

    End Sub


End Class
