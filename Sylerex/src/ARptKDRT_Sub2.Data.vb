' Builds three text tables from the ClsCalc results and feeds them to the report one detail record
' per data row. ReportStart runs MakeSourceDt before setting, because setting reads the source
' column count, and then opens the wait dialog that FetchData updates and closes. Each source
' table turns its calculated table sideways: towers become columns and the calculated table's
' columns become rows, with row 0 of the V table holding tower labels. FetchData walks rows 1
' onward using _fetchCount.
Imports Cls

Partial Public Class ARptKDRT_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private _dtVSource As New DataTable
    Private _dtYSource As New DataTable
    Private _dtGSource As New DataTable
    ''' <summary>
    ''' Counts the detail records already emitted, and FetchData reads source row _fetchCount + 1.
    ''' It starts at zero and is never reset.
    ''' </summary>
    Private _fetchCount As Integer = 0

    Public Sub New()

        InitializeComponent()

        ' Every table the report reads is captured here, so the main form and FrmK_EKDRT instances
        ' must already exist when the report is created.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmK_EKDRT = FrmK_EKDRT.IstFrmK_EKDT
        _printTani = _IstFrmK_EKDRT.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtV = ClsCalc.DtKdrtV(_printTani)
        _dtY = ClsCalc.DtKdrtY(_printTani)
        _dtG = ClsCalc.DtKdrtG(_printTani)

    End Sub

    Private Sub ARptKDRT_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        Dim sNum As String
        Dim cCol As Integer

        ' Source row 0 is the header, so there are Rows.Count - 1 records. For example, 43 rows
        ' give records 0 to 41. Once that count is reached, EOF keeps its incoming value.
        If _fetchCount >= _dtVSource.Rows.Count - 1 Then
        Else
            eArgs.EOF = False
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))
            For cCol = 1 To _dtVSource.Columns.Count
                sNum = String.Format("{0:00}", cCol)
                'TNo
                If _fetchCount = 0 Then
                    DirectCast(Me.Detail.Controls("txtTNo" & sNum), DataDynamics.ActiveReports.TextBox).Text = _dtVSource.Rows(0)(cCol - 1).ToString
                End If
                ' Each control is found by a two-digit suffix, so txtV01 gets source column 0, and
                ' the values are right-aligned to five characters.
                DirectCast(Me.Detail.Controls("txtV" & sNum), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtVSource.Rows(_fetchCount + 1)(cCol - 1))
                DirectCast(Me.Detail.Controls("txtH" & sNum), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtYSource.Rows(_fetchCount + 1)(cCol - 1))
                DirectCast(Me.Detail.Controls("txtG" & sNum), DataDynamics.ActiveReports.TextBox).Text = _
                    String.Format("{0,5}", _dtGSource.Rows(_fetchCount + 1)(cCol - 1))
                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
            Next

            ' The first 21 records take CwPos by index with CwPosAllHiki. Later records swap
            ' roles, so _fetchCount 21 uses CwPos(0).
            If _fetchCount < 21 Then
                txtPosition.Text = ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPos(_fetchCount - 21)
            End If

            _fetchCount += 1
        End If

        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    Private Sub ARptKDRT_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        MakeSourceDt()
        setting()

        ' The dialog total is _dtSylerex.Rows.Count + 1, which equals the source column count.
        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "金車台付けロープ張力のレポートを生成中"
        dlg.Show()
    End Sub

    Private Sub setting()

        Dim cnt As Integer = _dtVSource.Columns.Count
        Dim cNum As String = String.Format("{0:00}", cnt)
        ' Uses the last txtV box, for example txtV05 when there are five columns, so txtPosition2
        ' stretches to where that box starts.
        Dim X1 As Single = CType(Me.Detail.Controls("txtV" & cNum), DataDynamics.ActiveReports.TextBox).Location.X
        txtPosition2.Width = X1

    End Sub

    Private Sub MakeSourceDt()

        Dim cCol, cRow As Integer

        For cCol = 0 To _IstFrmMain.DtSylerex.Rows.Count
            _dtVSource.Columns.Add(cCol.ToString)
            _dtYSource.Columns.Add(cCol.ToString)
            _dtGSource.Columns.Add(cCol.ToString)
        Next

        ' Gives _dtV.Columns.Count + 1 rows, so each _dtV column becomes one data row after header
        ' row 0.
        For cRow = 0 To _dtV.Columns.Count
            _dtVSource.Rows.Add()
            _dtYSource.Rows.Add()
            _dtGSource.Rows.Add()
            ' Tower n of _dtV goes to source column n+1 and "(E)" goes to column n+1 past the last
            ' tower. That index exists only if _dtSylerex has at least that many rows. Data rows
            ' leave columns 0 and n+1 empty.
            For cCol = 0 To _dtV.Rows.Count + 1
                If cRow = 0 AndAlso cCol = 0 Then
                    _dtVSource.Rows(cRow)(cCol) = "(D)"
                ElseIf cRow = 0 AndAlso cCol = _dtV.Rows.Count + 1 Then
                    _dtVSource.Rows(cRow)(cCol) = "(E)"
                ElseIf cRow = 0 Then
                    _dtVSource.Rows(cRow)(cCol) = _dtSylerex.Rows(cCol - 1)("鉄塔番号")
                End If
                Select Case cCol
                    Case 1 To _dtV.Rows.Count
                        If cRow <> 0 Then
                            ' A cell at row r and column c reads _dtV row c-1, column r-1.
                            ' ClsMy.MyIIF picks between a two-decimal pattern and a whole-number
                            ' pattern based on _printTani.
                            _dtVSource.Rows(cRow)(cCol) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(cCol - 1)(cRow - 1)))
                            _dtYSource.Rows(cRow)(cCol) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtY.Rows(cCol - 1)(cRow - 1)))
                            _dtGSource.Rows(cRow)(cCol) = String.Format(ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtG.Rows(cCol - 1)(cRow - 1)))
                        End If
                End Select
            Next
        Next

    End Sub

End Class
