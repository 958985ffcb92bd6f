' Fills a secondary ActiveReports report with three transposed tables of V, Y and E values, with
' one column per tower and one detail record per state. ReportStart builds the source tables from
' the data the constructor loaded, sizes a position box and opens a wait dialog. FetchData then
' walks the state rows with _fetchCount, copies each row into numbered text boxes and closes the
' dialog at the end. The constructor must run first, because MakeSourceDt reads the tables it
' loads.
Imports Cls.ClsCalc
Imports Cls.ClsCH
Imports Cls.ClsGIS
Imports Cls.ClsMy
Imports System.Runtime.InteropServices

Partial Public Class ARptKYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private _dtVSource As New DataTable
    Private _dtYSource As New DataTable
    Private _dtESource As New DataTable
    ''' <summary>
    ''' Count of records already fetched. Row 0 holds the header, so record k reads source row k +
    ''' 1.
    ''' </summary>
    Private _fetchCount As Integer = 0

    Public Sub New()
        MyBase.New()

        'この呼び出しはデザイナーで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _printTani = FrmK_EKYK.IstFrmK_EKYK.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtV = DtKykV(_printTani)
        _dtY = DtKykY(_printTani)
        _dtE = DtKykE

    End Sub

    Private Sub ARptKYK_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) _
            Handles Me.FetchData
        'Return Value:=False で、処理を継続。
        If _fetchCount < _dtVSource.Rows.Count - 1 Then
            eArgs.EOF = False
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            Dim data As String

            For i As Integer = 1 To _dtVSource.Columns.Count
                data = String.Format("{0:00}", i)
                If _fetchCount = 0 Then
                    ' Tower headers come from row 0 and are written only on the first record.
                    CType(Me.Detail.Controls("txtTNo" & data), DataDynamics.ActiveReports.TextBox).Text = _
                            _dtVSource.Rows(0).Item(i - 1).ToString
                End If
                ' Control names are built from the two-digit column number, so column 3 maps to
                ' txtV03. Values are right-aligned to width 5.
                CType(Me.Detail.Controls("txtV" & data), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtVSource.Rows(_fetchCount + 1).Item(i - 1))
                CType(Me.Detail.Controls("txtH" & data), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtYSource.Rows(_fetchCount + 1).Item(i - 1))
                CType(Me.Detail.Controls("txtE" & data), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtESource.Rows(_fetchCount + 1).Item(i - 1))

                Me.txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
                Me.txtJyoutaiNo2.Text = "(" & CStr(_fetchCount + 1) & ")"

            Next
            ' The first 21 states show CwPos by index with CwPosAllHiki beside it. Later states
            ' swap the two, so _fetchCount 23 shows CwPosAllTsuke and CwPos(2).
            If _fetchCount < 21 Then
                txtPosition.Text = CwPos(_fetchCount)
                txtPosition2.Text = CwPosAllHiki
            Else
                txtPosition.Text = CwPosAllTsuke
                txtPosition2.Text = CwPos(_fetchCount - 21)
            End If
            _fetchCount += 1
        End If
        ' If the branch above did not set EOF to False, the incoming EOF value decides whether the
        ' wait dialog closes.
        If eArgs.EOF Then
            dlgWait.IstDialogWait.CloseDlg()
        End If
    End Sub

    Private Sub ARptKYK_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' MakeSourceDt must run before Setting, because Setting reads the column count that
        ' MakeSourceDt creates.
        MakeSourceDt()
        Setting()
        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "金車横振れ角のレポートを生成中"
        dlg.Show()
    End Sub

    Private Sub Setting()
        Dim strNo As String = String.Format("{0:00}", _dtVSource.Columns.Count)
        ' Needs a text box named for the last column, such as txtV10 for 10 columns. Its left X
        ' becomes the width of txtPosition2.
        Dim pt As PointF = CType(Me.Detail.Controls("txtV" & strNo), DataDynamics.ActiveReports.TextBox).Location
        Dim ptX As Single = pt.X
        Me.txtPosition2.Width = ptX
    End Sub

    ''' <summary>
    ''' Builds transposed tables with one column per tower slot (DtSylerex row count + 1) and one row
    ''' per state after a header row 0. With 3 states, each table gets 4 rows.
    ''' </summary>
    Private Sub MakeSourceDt()
        For idxCol As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
            _dtVSource.Columns.Add(idxCol.ToString)
            _dtYSource.Columns.Add(idxCol.ToString)
            _dtESource.Columns.Add(idxCol.ToString)
        Next

        ' Each row from row 1 onward takes one column of _dtV, _dtY and _dtE, so the source tables
        ' are transposed.
        For idxV As Integer = 0 To _dtV.Columns.Count
            _dtVSource.Rows.Add()
            _dtYSource.Rows.Add()
            _dtESource.Rows.Add()
            For idxCol As Integer = 0 To _dtV.Rows.Count + 1
                If idxV = 0 AndAlso idxCol = 0 Then
                    ' Only _dtVSource gets header labels, so row 0 of the Y and E tables stays
                    ' empty. Writing "(E)" at index _dtV.Rows.Count + 1 requires that column to
                    ' exist.
                    _dtVSource.Rows(idxV).Item(idxCol) = "(D)"
                ElseIf idxV = 0 AndAlso idxCol = _dtV.Rows.Count + 1 Then
                    _dtVSource.Rows(idxV).Item(idxCol) = "(E)"
                ElseIf idxV = 0 Then
                    _dtVSource.Rows(idxV).Item(idxCol) = _dtSylerex.Rows(idxCol - 1).Item("鉄塔番号")
                Else
                    Select Case idxCol
                        ' In data rows, column 0 and the last column stay empty. With _printTani
                        ' true, 3.14159 becomes "3.14", otherwise "3". E values always keep one
                        ' decimal.
                        Case 1 To _dtV.Rows.Count
                            _dtVSource.Rows(idxV).Item(idxCol) = _
                                    String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(idxCol - 1).Item(idxV - 1)))
                            _dtYSource.Rows(idxV).Item(idxCol) = _
                                    String.Format(MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtY.Rows(idxCol - 1).Item(idxV - 1)))
                            _dtESource.Rows(idxV).Item(idxCol) = _
                                    String.Format("{0:0.0}", Convert.ToDecimal(_dtE.Rows(idxCol - 1).Item(idxV - 1)))
                    End Select

                End If
            Next
        Next
    End Sub

End Class
