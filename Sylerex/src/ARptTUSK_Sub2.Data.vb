' Builds a transposed table from the main form's tower rows and vertical-load values, then feeds
' it one record per FetchData call to this ActiveReports report. ReportStart fills _dtSource,
' sizes txtPosition2 and opens the wait dialog that each fetch advances and the last fetch closes.
Option Strict Off
Option Explicit On 
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document


Partial Public Class ARptTUSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private _dtSource As New DataTable
    ''' <summary>
    ''' Counts emitted records; record n reads _dtSource row n + 1, because row 0 holds the headers.
    ''' </summary>
    Private _fetchCount As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain

        _IstFrmK_ETUSK = FrmK_ETUSK.IstFrmK_USK

        _printTani = _IstFrmK_ETUSK.PrintTani

        _dtSylerex = _IstFrmMain.DtSylerex

        _dtV = Cls.ClsCalc.DtTuskV(_printTani)
    End Sub

    Private Sub ARptTUSK_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' With R source rows, R - 1 records are emitted; after that EOF is left as passed in.
        If _fetchCount >= _dtSource.Rows.Count - 1 Then
        Else
            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            For iColumns As Integer = 1 To _dtSource.Columns.Count
                Dim txtColumnNo As String = String.Format("{0:00}", iColumns)

                '先頭行の時に設定する
                If _fetchCount = 0 Then
                    ' Header boxes are filled once, from row 0, on the first record.
                    CType(Me.Detail.Controls("txtTNo" & txtColumnNo), DataDynamics.ActiveReports.TextBox).Text _
                     = _dtSource.Rows(0)(iColumns - 1).ToString
                End If

                CType(Me.Detail.Controls("txtV" & txtColumnNo), DataDynamics.ActiveReports.TextBox).Text = _
                 String.Format("{0,5}", _dtSource.Rows(_fetchCount + 1)(iColumns - 1))
                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
            Next
            ' The index restarts after 21 records, so _fetchCount 22 gives CwPos(1) in the second
            ' box.
            If _fetchCount < 21 Then
                txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 21)
            End If

            _fetchCount += 1
        End If

        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If
    End Sub

    Private Sub ARptTUSK_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' MakeSourceDt must run before Setting, which reads the column count it creates.
        MakeSourceDt()
        Setting()

        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "鉄塔腕金垂直荷重のレポートを生成中"
        dlg.Show()
    End Sub

    Private Sub Setting()
        '一番右側の値を検索

        Dim txtColumnNo As String = String.Format("{0:00}", _dtSource.Columns.Count)

        ' The last value box, e.g. txtV10 for 10 columns, sets txtPosition2's width from its X.
        Dim right As Single = CType(Me.Detail.Controls("txtV" & txtColumnNo), DataDynamics.ActiveReports.TextBox).Location.X

        '右側の位置の値を設定
        txtPosition2.Width = right
    End Sub
    Private Sub MakeSourceDt()
        For i As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
            _dtSource.Columns.Add(i.ToString)
        Next

        'レポートに出力するDataTableを生成
        For i As Integer = 0 To _dtV.Columns.Count
            _dtSource.Rows.Add()
            ' Row 0 gets (D) and (E) at both ends with tower numbers between; in later rows, cell
            ' (i, ii) holds _dtV row ii - 1, column i - 1.
            For ii As Integer = 0 To _dtV.Rows.Count + 1
                '②その他の列の場合
                If i = 0 And ii = 0 Then
                    _dtSource.Rows(i)(ii) = "(D)"
                ElseIf i = 0 And ii = _dtV.Rows.Count + 1 Then
                    _dtSource.Rows(i)(ii) = "(E)"
                ElseIf i = 0 Then
                    _dtSource.Rows(i)(ii) = _dtSylerex.Rows(ii - 1)("鉄塔番号")
                End If
                '③値の場合
                Select Case ii
                    Case 1 To _dtV.Rows.Count
                        If i <> 0 Then
                            ' MyIIF on _printTani picks two decimals or whole numbers.
                            _dtSource.Rows(i)(ii) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), _
                             Convert.ToDecimal(_dtV.Rows(ii - 1)(i - 1)))
                        End If

                End Select
            Next
        Next
    End Sub
 End Class
