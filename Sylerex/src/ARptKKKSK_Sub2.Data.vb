' Transposes four calculated tables into display tables and fills one Detail record per FetchData
' call. The constructor picks up the main form's station table and four ClsCalc tables.
' ReportStart must run before any fetch: MakeSourceDt builds the display tables, Setting sizes
' txtPosition2 from their column count, and a wait dialog opens. FetchData then copies row
' _fetchCount + 1 of each display table into textboxes named by a prefix plus a two-digit column
' number. It advances _fetchCount and closes the dialog once no rows remain.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports System.Data.OleDb

Imports Cls

Partial Public Class ARptKKKSK_Sub2

    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Display tables built by MakeSourceDt. Row 0 of _dtAdSource holds column headings, and every
    ''' table's data starts at row 1.
    ''' </summary>
    Private _dtAdSource As New DataTable
    Private _dtAeSource As New DataTable
    Private _dtASource As New DataTable
    Private _dtFiSource As New DataTable

    ''' <summary>
    ''' Counts the records already emitted, so row _fetchCount + 1 is the next one to read.
    ''' </summary>
    Private _fetchCount As Integer = 0

    ''' <summary>
    ''' レポート_SubのInitializeクラスです
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain()
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtAd = ClsCalc.DtKkkskAr1
        _dtAe = ClsCalc.DtKkkskAr2
        _dtA = ClsCalc.DtKkkskAr
        _dtFi = ClsCalc.DtKkkskFi

    End Sub

    ''' <summary>
    ''' DetailフォーマットのFetchEventです
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks></remarks>
    Private Sub ARptKKKSK_Sub2_FetchData(ByVal sender As Object, _
                                       ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) _
                                       Handles Me.FetchData

        ' With C data rows plus the heading row, this allows fetches 0 to C-1, giving C records.
        If Me._fetchCount < Me._dtAdSource.Rows.Count - 1 Then

            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(Format(_fetchCount + 1, "00"))

            For i As Integer = 1 To Me._dtAdSource.Columns.Count

                Dim index As String = Format(i, "00")

                ' The headings from row 0 are written only on the first fetch.
                If Me._fetchCount = 0 Then
                    CType(Me.Detail.Controls("txtTNo" & index), TextBox).Text = _dtAdSource.Rows(0).Item(i - 1).ToString
                End If
                ' Each column index needs matching txtTNo, txtAd, txtAe, txtA and txtF controls in
                ' Detail. Values are right-aligned to width 5, and only txtF skips StringSignPlus.
                CType(Me.Detail.Controls("txtAd" & index), TextBox).Text = String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtAdSource.Rows(_fetchCount + 1).Item(i - 1).ToString))
                CType(Me.Detail.Controls("txtAe" & index), TextBox).Text = String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtAeSource.Rows(_fetchCount + 1).Item(i - 1).ToString))
                CType(Me.Detail.Controls("txtA" & index), TextBox).Text = String.Format("{0,5}", Cls.ClsMy.StringSignPlus(_dtASource.Rows(_fetchCount + 1).Item(i - 1).ToString))
                CType(Me.Detail.Controls("txtF" & index), TextBox).Text = String.Format("{0,5}", _dtFiSource.Rows(_fetchCount + 1).Item(i - 1))

                '(1)等
                Me.txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
                Me.txtJyoutaiNo2.Text = "(" & CStr(_fetchCount + 1) & ")"

            Next

            ' Fetches 0-20 index CwPos directly. Later fetches switch the two fields and index
            ' CwPos from 0 again, so fetch 22 shows CwPos(1) in txtPosition2.
            If _fetchCount < 21 Then
                '支持物種別
                Me.txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                Me.txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
            Else
                '支持物種別
                Me.txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                Me.txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 21)
            End If
            Me._fetchCount += 1
        End If

        ' EOF is set to False only while rows remain, so the dialog closes on the first fetch that
        ' finds none.
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    ''' <summary>
    ''' レポート_SubのReportStartイベントです
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ARptKKKSK_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '出力用データテーブル生成
        Me.MakeSourceDt()

        ' Must follow MakeSourceDt, because Setting reads the column count of _dtAdSource.
        Setting()

        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "カテナリー角、金車接触角のレポートを生成中"
        dlg.Show()

    End Sub

    ''' <summary>
    ''' txtPosition2の幅を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Setting()

        ' The last column's number picks the control, so 5 columns give "txtAd05".
        Dim index As String = Format(Me._dtAdSource.Columns.Count, "00")

        Dim t As TextBox = CType(Me.Detail.Controls("txtAd" & index), TextBox)
        ' txtPosition2's width becomes the X position of the last txtAd box.
        Dim textboxLength As Single = t.Location.X

        Me.txtPosition2.Width = textboxLength

    End Sub

    ''' <summary>
    ''' 出力用データテーブル生成します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeSourceDt()

        '列の生成
        For stationCount As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
            ' Columns are numbered 0 to the station count, one more than the number of stations.
            _dtAdSource.Columns.Add(stationCount.ToString)
            _dtAeSource.Columns.Add(stationCount.ToString)
            _dtASource.Columns.Add(stationCount.ToString)
            _dtFiSource.Columns.Add(stationCount.ToString)
        Next

        ' Each column of _dtAd becomes a row. The extra row 0 holds the headings, so a 4-column
        ' _dtAd gives 5 rows.
        For adCount As Integer = 0 To _dtAd.Columns.Count

            '行の生成
            _dtAdSource.Rows.Add()
            _dtAeSource.Rows.Add()
            _dtASource.Rows.Add()
            _dtFiSource.Rows.Add()

            ' rowCount indexes display columns. Column 0 and column _dtAd.Rows.Count + 1 frame the
            ' data columns.
            For rowCount As Integer = 0 To _dtAd.Rows.Count + 1
                'adCount  = 0 は、見出し（ヘッダー）of 出力データテーブル
                If adCount = 0 AndAlso rowCount = 0 Then
                    ' Only _dtAdSource gets headings. Row 0 of the other three tables stays empty.
                    _dtAdSource.Rows(adCount).Item(rowCount) = "(D)"

                ElseIf adCount = 0 AndAlso rowCount = _dtAd.Rows.Count + 1 Then
                    _dtAdSource.Rows(adCount).Item(rowCount) = "(E)"

                ElseIf adCount = 0 Then
                    ' Display column k is labelled with the tower number of station row k-1.
                    _dtAdSource.Rows(adCount).Item(rowCount) = _dtSylerex.Rows(rowCount - 1).Item("鉄塔番号")

                End If

                'データの代入
                Select Case rowCount
                    Case 1 To _dtAd.Rows.Count
                        If Not adCount = 0 Then 'データの代入処理
                            ' Transposed copy rounded to one decimal, so _dtAd row 2, column 0
                            ' holding 12.36 appears as "12.4" at row 1, column 3.
                            _dtAdSource.Rows(adCount).Item(rowCount) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAd.Rows(rowCount - 1).Item(adCount - 1)))
                            _dtAeSource.Rows(adCount).Item(rowCount) = String.Format("{0:0.0}", Convert.ToDecimal(_dtAe.Rows(rowCount - 1).Item(adCount - 1)))
                            _dtASource.Rows(adCount).Item(rowCount) = String.Format("{0:0.0}", Convert.ToDecimal(_dtA.Rows(rowCount - 1).Item(adCount - 1)))
                            _dtFiSource.Rows(adCount).Item(rowCount) = String.Format("{0:0.0}", Convert.ToDecimal(_dtFi.Rows(rowCount - 1).Item(adCount - 1)))
                        End If

                End Select

            Next '(For rowCount As Integer = 0 To _dtAd.Rows.Count + 1 -------------------End)

        Next '(For adCount As Integer = 0 To _dtAd.Columns.Count -------------------End)

    End Sub

End Class
