' Fills a multi-tower report with one detail section per state by reading rows from tables built
' when the report starts. The constructor takes the main form's data, the print unit and the
' calculation tables; ReportStart then builds the source tables, sizes the layout and opens a
' progress dialog. Each FetchData call writes row _fetchCount of each source table into per-tower
' text boxes, then advances the counter. The dialog is closed once ActiveReports reports EOF.
Imports Cls

Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Its count sets how many two-digit-numbered tower columns are filled, e.g. three towers use
    ''' controls 01 to 03.
    ''' </summary>
    Private _AryTettouNo As New ArrayList '鉄塔No.
    Private _dtTSource As New DataTable '弛度ソースデータ
    Private _dtDipSource As New DataTable '傾斜ソースデータ
    Private _dtSitSource As New DataTable '静止ソースデータ
    Private _dtLSource As New DataTable '電線長ソースデータ
    Private _AryLmaxH As New ArrayList '最大弛度高底配列
    Private _AryLmaxT As New ArrayList '最大弛度Ｔ配列
    Public Sub New()
        InitializeComponent()
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _printTani = FrmK_ECYK.IstFrmK_ECYK.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtT = ClsCalc.DtCykT(_printTani)
        _dtDip = ClsCalc.DtCykDip
        _dtSit = ClsCalc.DtCykSit
        _dtL = ClsCalc.DtCykL
    End Sub
    ''' <summary>
    ''' Counts completed fetches and doubles as the row index into every source table, so all four
    ''' tables must have at least as many rows as fetches.
    ''' </summary>
    Private _fetchCount As Integer = 0
    Private Sub ARptCYK_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' Setting EOF to False asks for another detail section; when the test fails EOF is left as
        ' ActiveReports supplied it.
        If _fetchCount < _AryTettouNo.Count - 1 Then
            eArgs.EOF = False
            '進捗状況を表示
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))
            Dim iStr As String
            For i As Integer = 0 To _AryTettouNo.Count - 1
                iStr = String.Format("{0:00}", i + 1)
                ' Tower numbers and maximum values do not change between states, so they are
                ' written only on the first fetch.
                If _fetchCount = 0 Then
                    CType(Me.Detail.Controls("txtTNo" & iStr), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo.Item(i).ToString
                    CType(Me.GroupFooter1.Controls("txtTNoGF" & iStr), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo.Item(i).ToString
                    Select Case i
                        ' Towers past the column count of the length table keep their footer boxes
                        ' untouched.
                        Case 0 To _dtLSource.Columns.Count - 1
                            CType(Me.GroupFooter1.Controls("txtLmaxH" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _AryLmaxH.Item(i))
                            CType(Me.GroupFooter1.Controls("txtLmaxT" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _AryLmaxT.Item(i))
                    End Select
                End If
                Select Case i
                    ' Only towers with a matching column are filled, and {0,5} right-aligns each
                    ' value to five characters.
                    Case 0 To _dtTSource.Columns.Count - 1
                        CType(Me.Detail.Controls("txtT" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTSource.Rows(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtDip" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDipSource.Rows(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtSit" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSitSource.Rows(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtL" & iStr), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtLSource.Rows(_fetchCount).Item(i))

                        txtJyoutaiNo.Text = "(" & CType(_fetchCount + 1, String) & ")"
                        txtJyoutaiNo2.Text = "(" & CType(_fetchCount + 1, String) & ")"
                End Select
            Next

            '支持物の設置高さ位置を印字
            If _fetchCount < 21 Then
                txtPosition.Text = ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = ClsCH.CwPosAllTsuke
                txtPosition2.Text = ClsCH.CwPos(_fetchCount - 20)
            End If

            _fetchCount += 1
        End If

        If eArgs.EOF Then
            dlgWait.IstDialogWait.CloseDlg()
        End If
    End Sub
    Private Sub ARptCYK_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Call MakeSourceDt()
        Call Setting()
        '進行状況表示
        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "延線時弛度、横振れ角、横振れ巾のレポートを生成中"
        dlg.Show()
    End Sub
    '■レイアウト設定
    Private Sub Setting()
        Dim Lmax As Integer
        Dim L_right As Single

        '■Lmax
        Lmax = _AryTettouNo.Count
        Dim strNo As String = String.Format("{0:00}", Lmax)
        ' The box's width is set to the left X coordinate of the last tower's number box, e.g.
        ' txtTNo12 when there are twelve towers.
        L_right = CType(Me.Detail.Controls("txtTNo" & strNo), DataDynamics.ActiveReports.TextBox).Location.X
        Me.txtPosition2.Width = L_right
    End Sub
End Class
