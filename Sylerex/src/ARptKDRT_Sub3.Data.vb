' Fills an unbound ActiveReports subreport with three tension tables (horizontal, vertical and
' combined) laid out across the towers. The constructor loads the calculated tables and the
' print-unit flag. ReportStart then runs MakeSourceDt, which transposes those tables into three
' display tables whose row 0 holds tower headings, sizes a label, and shows a wait dialog. Each
' FetchData call copies one data row from all three display tables into numbered text boxes and
' advances _fetchCount. The wait dialog closes when end of data is reported.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Partial Public Class ARptKDRT_Sub3

    Inherits ActiveReport3

    ''クラス内変数宣言

    '水平
    Dim _dtVSource As New DataTable        'レポート表示用瀬平データテーブル
    '鉛直
    Dim _dtYSource As New DataTable        'レポート表示用鉛直データテーブル
    '合成
    Dim _dtGSource As New DataTable        'レポート表示用合成データテーブル
    ''' <summary>
    ''' Index of the data row to print next. Display row _fetchCount + 1 is printed, because row 0
    ''' is the heading row.
    ''' </summary>
    Dim _fetchCount As Integer = 0          'データベース読込処理用

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain()            '電線諸元メインフォーム
        _IstFrmK_EKDRT = FrmK_EKDRT.IstFrmK_EKDT                '呼び出し元フォーム

        _printTani = _IstFrmK_EKDRT.PrintTani                 'メインフォームで入力された印刷単位

        _dtSylerex = _IstFrmMain.DtSylerex
        ' The print-unit flag passed here is also used in MakeSourceDt to choose between
        ' two-decimal and whole-number formatting.
        _dtV = Cls.ClsCalc.DtKdrtV(_printTani)
        _dtY = Cls.ClsCalc.DtKdrtY(_printTani)
        _dtG = Cls.ClsCalc.DtKdrtG(_printTani)

    End Sub

    ''' <summary>
    ''' レポートフェッチイベント 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks></remarks>
    Private Sub ARptKDRT_Sub3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' Rows.Count - 1 is the number of data rows below the heading. With 4 display rows,
        ' fetches 0 to 2 print rows 1 to 3. After that, EOF is no longer set to False here.
        If _fetchCount < _dtVSource.Rows.Count - 1 Then
            eArgs.EOF = False

            '処理中のレコードをダイアログに表示
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            Dim tmpStr As String

            ' Columns are numbered from 1 to match controls named with two digits, such as txtV01;
            ' item i - 1 is the matching display-table column.
            For i = 1 To _dtVSource.Columns.Count
                tmpStr = String.Format("{0:00}", i)     '項目番号

                '1行目のみテキストボックスに代入
                If _fetchCount = 0 Then
                    ' Tower headings come only from the first row of _dtVSource, so they are
                    ' written once, on the first fetch.
                    DirectCast(Me.Detail.Controls("txtTNo" & tmpStr), DataDynamics.ActiveReports.TextBox).Text = _
                    _dtVSource.Rows(0).Item(i - 1).ToString
                End If

                ' Each value is right-aligned to a width of five characters.
                DirectCast(Me.Detail.Controls("txtV" & tmpStr), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtVSource.Rows(_fetchCount + 1).Item(i - 1))

                DirectCast(Me.Detail.Controls("txtH" & tmpStr), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtYSource.Rows(_fetchCount + 1).Item(i - 1))

                DirectCast(Me.Detail.Controls("txtG" & tmpStr), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtGSource.Rows(_fetchCount + 1).Item(i - 1))

                Me.txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                Me.txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                Me.txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"
            Next

            '種別
            If _fetchCount < 21 Then
                ' The three states each take 21 rows. Within its own block, a state's label comes
                ' from CwPos at the offset inside that block; before the block its label is
                ' CwPosAllHiki, after it CwPosAllTsuke. For example, _fetchCount 25 gives
                ' CwPosAllTsuke, CwPos(4), CwPosAllHiki.
                Me.txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                Me.txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
                Me.txtPosition3.Text = Cls.ClsCH.CwPosAllHiki

            ElseIf _fetchCount < 42 Then
                Me.txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                Me.txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 21)
                Me.txtPosition3.Text = Cls.ClsCH.CwPosAllHiki

            Else
                Me.txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                Me.txtPosition2.Text = Cls.ClsCH.CwPosAllTsuke
                Me.txtPosition3.Text = Cls.ClsCH.CwPos(_fetchCount - 42)
            End If

            _fetchCount += 1
        End If

        'データの最後に達したらダイアログを消す
        If eArgs.EOF Then
            ' This runs on the call where no row remains, so the dialog stays open until the last
            ' row has been printed.
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    ''' <summary>
    '''   レポート開始時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ARptKDRT_Sub3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' MakeSourceDt must run before setting, because setting reads the column count of
        ' _dtVSource.
        MakeSourceDt()
        setting()


        Dim dlg As dlgWait = New dlgWait(_dtSylerex.Rows.Count + 1)

        dlgWait.IstDialogWait.FreeText = "金車台付けロープ張力のレポートを生成中"
        dlg.Show()

    End Sub

    ''' <summary>
    ''' Sets the width of txtPosition3 to the X position of the last txtV text box. With 5 columns,
    ''' that box is txtV05.
    ''' </summary>
    Private Sub setting()
        Dim tmpStr As String
        Dim tmpX As Single

        Dim i As Integer = _dtVSource.Columns.Count

        tmpStr = String.Format("{0:00}", i)

        Dim tmp As System.Drawing.PointF = (CType(Me.Detail.Controls("txtV" & tmpStr), DataDynamics.ActiveReports.TextBox)).Location '0行目のテキストボックス位置をコピー

        tmpX = tmp.X

        Me.txtPosition3.Width = tmpX

    End Sub

    ''' <summary>
    ''' Builds the display tables by transposing the calculated tables. Display row i, column j
    ''' takes source row j - 1, column i - 1. Row 0 of _dtVSource holds the headings: "(D)", the
    ''' tower numbers, then "(E)". The first and last columns of data rows stay empty.
    ''' </summary>
    Private Sub MakeSourceDt()
        Dim i, j, k As Integer

        ' The inclusive upper bound gives one more column than there are towers. With 4 towers,
        ' the columns are named 0 to 4.
        For i = 0 To _IstFrmMain.DtSylerex.Rows.Count
            _dtVSource.Columns.Add(i.ToString)
            _dtYSource.Columns.Add(i.ToString)
            _dtGSource.Columns.Add(i.ToString)
        Next

        ' The inclusive bound gives one display row per source column, plus the heading row.
        For i = 0 To _dtV.Columns.Count

            _dtVSource.Rows.Add()
            _dtYSource.Rows.Add()
            _dtGSource.Rows.Add()

            For j = 0 To (_dtV.Rows.Count + 1)

                '0行目かつ0列目の場合左端のテキストボックスのタイトルを入れる
                If i = 0 And j = 0 Then
                    _dtVSource.Rows(i).Item(j) = "(D)"

                    '0行目かつ最終列の場合右端のテキストボックスのタイトルを入れる
                ElseIf i = 0 And j = _dtV.Rows.Count + 1 Then
                    _dtVSource.Rows(i).Item(j) = "(E)"

                    '0行目かつ1列目の場合電線諸元マスタから左端の値を入れる
                ElseIf i = 0 Then
                    _dtVSource.Rows(i).Item(j) = _dtSylerex.Rows(j - 1).Item("鉄塔番号")
                End If


                Select Case j
                    Case 1 To _dtV.Rows.Count

                        If i <> 0 Then
                            ' The format string is picked by Cls.ClsMy.MyIIF from _printTani:
                            ' either two decimal places or a whole number.
                            _dtVSource.Rows(i).Item(j) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                                                       Convert.ToDecimal(_dtV.Rows(j - 1).Item(i - 1)))

                            _dtYSource.Rows(i).Item(j) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                                                      Convert.ToDecimal(_dtY.Rows(j - 1).Item(i - 1)))

                            _dtGSource.Rows(i).Item(j) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                                                                      Convert.ToDecimal(_dtG.Rows(j - 1).Item(i - 1)))
                        End If

                End Select
            Next
        Next


    End Sub
 
End Class
