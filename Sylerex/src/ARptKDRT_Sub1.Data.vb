Imports System.Data.OleDb

Partial Public Class ARptKDRT_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Dim _dtVSource, _dtYSource, _dtGSource As New DataTable       'レポートソース用DataTable
    ''' <summary>
    ''' Number of detail records fetched so far. Record n reads source row n + 1, because row 0 of
    ''' _dtVSource holds the header line of tower numbers.
    ''' </summary>
    Dim _fetchCount As Integer = 0

    Sub New()

        InitializeComponent()

        ' Takes DtSylerex from the main form and the print unit from the KDRT form, then gets the
        ' V, Y and G tables for that unit. ReportStart reads all of these, so they must be set
        ' here.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmK_EKDRT = FrmK_EKDRT.IstFrmK_EKDT
        _printTani = _IstFrmK_EKDRT.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtV = Cls.ClsCalc.DtKdrtV(_printTani)
        _dtY = Cls.ClsCalc.DtKdrtY(_printTani)
        _dtG = Cls.ClsCalc.DtKdrtG(_printTani)

    End Sub

    'フェッチイベント
    Private Sub ARptKDRT_Sub1_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' The source tables have _dtV.Columns.Count + 1 rows, so there is one record per _dtV
        ' column. With 3 columns, records are fetched at counts 0, 1 and 2; at 3 the EOF the event
        ' came with is left unchanged.
        If _fetchCount < (_dtVSource.Rows.Count - 1) Then

            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            'Detailの固定スペース数分ループ
            For j As Integer = 1 To _dtVSource.Columns.Count

                ' Two-digit suffix that names the matching controls, e.g. j = 3 gives "txtV03".
                ' The layout needs one such control for each source column.
                Dim k As String = String.Format("{0:00}", j)

                ' Header tower numbers come from row 0, which only _dtVSource fills, so they are
                ' set only once.
                If _fetchCount = 0 Then
                    'Headerに鉄塔番号のセット
                    DirectCast(Me.GroupHeader1.Controls("txtTNo" & k), DataDynamics.ActiveReports.TextBox).Text = _dtVSource.Rows(0).Item(j - 1).ToString
                End If

                'Detailに計算結果数値のセット
                DirectCast(Me.Detail.Controls("txtV" & k), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtVSource.Rows(_fetchCount + 1).Item(j - 1))
                DirectCast(Me.Detail.Controls("txtH" & k), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtYSource.Rows(_fetchCount + 1).Item(j - 1))
                DirectCast(Me.Detail.Controls("txtG" & k), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtGSource.Rows(_fetchCount + 1).Item(j - 1))
                Me.txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
            Next

            'Detailの4段目にまとめて金具取り付け位置をセットする
            Me.txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)

            '次レコードへ
            _fetchCount += 1

        End If

        'レポート終了
        If eArgs.EOF = True Then
            ' Closes the progress dialog opened in ReportStart once no record is left.
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    ''' <summary>
    ''' MakeSourceDt must run before Setting, which reads the column count that MakeSourceDt
    ''' creates.
    ''' </summary>
    Private Sub ARptKDRT_Sub1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        'レポートソースを作成
        MakeSourceDt()

        '表示設定
        Setting()

        'レポート生成中のダイアログ（プログレスバー表示）を表示
        Dim dlg As dlgWait = New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "金車台付けロープ張力のレポートを生成中"
        dlg.Show()

    End Sub

    Private Sub Setting()

        '最後階下のコントロール名を取得
        Dim strF As String = String.Format("{0:00}", _dtVSource.Columns.Count)
        ' The X of the last txtV control becomes the width of txtPosition. For example, with five
        ' columns that control is txtV05.
        Dim posX As Single = DirectCast(Me.Detail.Controls("txtV" & strF), DataDynamics.ActiveReports.TextBox).Location.X
        'txtポジション（金具位置）幅を塔数のサイズに修正
        Me.txtPosition.Width = posX

    End Sub

#Region " レポート用DataTable作成 "

    'レポート印字用データソース作成
    Private Sub MakeSourceDt()

        'レポート用の空ソース作成
        For i As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
            ' One column per DtSylerex row plus one: column 0 holds the "(D)" label and the towers
            ' follow from column 1.
            _dtVSource.Columns.Add(i.ToString)
            _dtYSource.Columns.Add(i.ToString)
            _dtGSource.Columns.Add(i.ToString)
        Next

        ' One row per _dtV column plus row 0 for the header. This transposes the data: _dtV rows
        ' become source columns.
        For i As Integer = 0 To _dtV.Columns.Count
            _dtVSource.Rows.Add()       'レポートレコード用の行追加
            _dtYSource.Rows.Add()       'レポートレコード用の行追加
            _dtGSource.Rows.Add()       'レポートレコード用の行追加

            ' The last index is the "(E)" column, so DtSylerex needs at least one row more than _dtV
            ' or that cell falls outside the columns.
            For j As Integer = 0 To _dtV.Rows.Count + 1
                ' Only row 0 of _dtVSource gets header text. Row 0 of the Y and G tables stays
                ' empty, and FetchData never reads it.
                If i = 0 AndAlso j = 0 Then
                    _dtVSource.Rows(i).Item(j) = "(D)"
                ElseIf i = 0 AndAlso j = (_dtV.Rows.Count + 1) Then
                    _dtVSource.Rows(i).Item(j) = "(E)"
                ElseIf i = 0 Then
                    ' Tower j is in DtSylerex row j - 1, because column 0 holds the "(D)" label.
                    _dtVSource.Rows(i).Item(j) = _dtSylerex.Rows(j - 1)("鉄塔番号")
                End If
                Select Case j
                    Case 1 To _dtV.Rows.Count
                        '-----------------------------------------------------------
                        '計算結果をソースへ代入 
                        '-----------------------------------------------------------
                        If i <> 0 Then     '引数の逆転に注意   
                            Dim tsnno As Integer = i - 1
                            ' Cell (i, j) takes _dtV row j - 1, column i - 1, formatted with the
                            ' string MyIIF picks from _printTani. For example, 12.3 becomes
                            ' "12.30" with "{0:0.00}" or "12" with "{0:0}".
                            _dtVSource.Rows(i).Item(j) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(j - 1).Item(tsnno)))
                            _dtYSource.Rows(i).Item(j) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtY.Rows(j - 1).Item(tsnno)))
                            _dtGSource.Rows(i).Item(j) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(j - 1).Item(tsnno)))
                        End If
                End Select
            Next

        Next

    End Sub

#End Region

End Class
