' Fills an ActiveReports detail section with one record per state, writing values from eight
' source DataTables into numbered text boxes, one per column. The constructor takes the shared
' forms, the main table and the ClsCalc tables, choosing the table variant by the ESPT form's
' print flag. ReportStart runs MakeSourceDt and Setting and sizes the wait dialog. Each FetchData
' call then reads the rows at _fetchCount and advances that counter. The wait dialog is closed on
' the call that returns no record.
Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' Column header values read by column index; FetchData writes them only on the first record,
    ''' and Setting uses their count.
    ''' </summary>
    Private _AryTettouNo As New ArrayList

    ''' <summary>
    ''' Each source table is read as Rows(state)(column), so it needs a row for every state index up
    ''' to the main table's row count.
    ''' </summary>
    Private _dtTsd1Source As New DataTable
    Private _dtTsd2Source As New DataTable    '実データの出発バージョン、リバース
    Private _dtTse1Source As New DataTable
    Private _dtTse2Source As New DataTable    '実データの到着バージョン、リバース
    Private _dtTo1Source As New DataTable
    Private _dtTo2Source As New DataTable
    Private _dtDip1Source As New DataTable
    Private _dtDip2Source As New DataTable

    Public Sub New()
        MyBase.New()

        'この呼び出しは ActiveReport デザイナで必要です。
        InitializeComponent()
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        _printTani = _IstFrmESPT.PrintTani

        _dtSylerex = _IstFrmMain.DtSylerex

        ' The same flag goes to all five table getters, keeping them in one variant; the dip
        ' tables take no flag.
        If _printTani Then
            _dtTsxh = Cls.ClsCalc.DtTsxh(True)
            _dtTsx = Cls.ClsCalc.DtTsx(True)
            _dtTsh = Cls.ClsCalc.DtTsh(True)
            _dtTohE = Cls.ClsCalc.DtTohE(True)
            _dtToh = Cls.ClsCalc.DtToh(True)
        Else
            _dtTsxh = Cls.ClsCalc.DtTsxh(False)
            _dtTsx = Cls.ClsCalc.DtTsx(False)
            _dtTsh = Cls.ClsCalc.DtTsh(False)
            _dtTohE = Cls.ClsCalc.DtTohE(False)
            _dtToh = Cls.ClsCalc.DtToh(False)
        End If

        _dtDipE = Cls.ClsCalc.DtDipE
        _dtDip = Cls.ClsCalc.DtDip

    End Sub

    Private Sub ARptET_Sub_HRope_S2_2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        Dim strNum As String

        ' Yields main-row count plus one records; with 20 rows, counts 0 to 20 produce records and
        ' the 22nd call leaves EOF uncleared.
        If _fetchCount < _dtSylerex.Rows.Count + 1 Then

            eArgs.EOF = False

            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            ' The inclusive bound fills Tsd and Tse for rows count plus two columns, while the
            ' Select limits To and Dip to the first rows count columns.
            For cntColumn As Integer = 0 To _dtSylerex.Rows.Count + 1
                ' Suffixes are one-based and two digits, so column 0 maps to txtTNo01.
                strNum = String.Format("{0:00}", cntColumn + 1)

                If _fetchCount = 0 Then
                    ' Header numbers are the same for every state, so they are set only once.
                    CType(Detail.Controls("txtTNo" & strNum), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(cntColumn).ToString
                End If

                CType(Detail.Controls("txtT1Tsd" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount)(cntColumn).ToString)
                CType(Detail.Controls("txtT1Tse" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount)(cntColumn).ToString)
                CType(Detail.Controls("txtT2Tsd" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount)(cntColumn).ToString)
                CType(Detail.Controls("txtT2Tse" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount)(cntColumn).ToString)

                Select Case cntColumn
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Detail.Controls("txtT1To" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount)(cntColumn).ToString)
                        CType(Detail.Controls("txtT1Dip" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount)(cntColumn).ToString)
                        CType(Detail.Controls("txtT2To" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount)(cntColumn).ToString)
                        CType(Detail.Controls("txtT2Dip" & strNum), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount)(cntColumn).ToString)
                End Select

                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"

            Next

            ' States 0 to 20 show their own position in the first label; later states shift into
            ' the second, so state 21 shows CwPos(1).
            If _fetchCount < 21 Then
                txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
            Else
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 20)
            End If
        End If

        ' The counter advances even on the closing call, ending one past the last record.
        _fetchCount += 1

        ' EOF is cleared only while records remain, so the dialog closes only on a call that
        ' produced no record.
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If
    End Sub

    Private Sub ARptET_Sub_HRope_S2_2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        MakeSourceDt()

        ' Setting reads _AryTettouNo, so the list must already hold its entries here.
        Setting()

        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"

    End Sub

    Private Sub Setting()
        Dim intColCnt As Integer = _AryTettouNo.Count
        Dim strNum As String = String.Format("{0:00}", intColCnt)

        ' With N header values, suffix N names the last header box; 12 values give txtTNo12.
        Dim targetLocX As Single = CType(Detail.Controls("txtTNo" & strNum), DataDynamics.ActiveReports.TextBox).Location.X

        txtPosition2.Width = targetLocX
    End Sub

End Class
