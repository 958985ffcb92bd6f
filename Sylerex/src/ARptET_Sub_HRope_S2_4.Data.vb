' Fills an ActiveReports detail grid in unbound mode, producing one record per loading state. The
' constructor picks up the shared forms and calculation tables, and the print-unit flag decides
' which variant of each table is taken. ReportStart prepares the sixteen source tables and sizes
' the layout. FetchData then runs once per record, copying row _fetchCount of every source table
' into text boxes whose names end in a two-digit column number. _fetchCount is the state carried
' between FetchData calls, and the wait dialog tracks it.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports Cls.ClsCH

Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Column header values. FetchData reads items 0 through _dtSylerex.Rows.Count + 1, so this
    ''' list needs at least Rows.Count + 2 entries. Setting uses its Count to find the last header
    ''' control.
    ''' </summary>
    Private _AryTettouNo As New ArrayList

    ''' <summary>
    ''' These tables are indexed as row = record (_fetchCount) and column = grid column. Each needs
    ''' Rows.Count + 1 rows. The Tsd and Tse tables need Rows.Count + 2 columns, and the To and Dip
    ''' tables need at least Rows.Count columns.
    ''' </summary>
    Private _dtTsd1Source As New DataTable()
    Private _dtTsd2Source As New DataTable()
    Private _dtTsd3Source As New DataTable()
    Private _dtTsd4Source As New DataTable()
    Private _dtTse1Source As New DataTable()
    Private _dtTse2Source As New DataTable()
    Private _dtTse3Source As New DataTable()
    Private _dtTse4Source As New DataTable()
    Private _dtTo1Source As New DataTable()
    Private _dtTo2Source As New DataTable()
    Private _dtTo3Source As New DataTable()
    Private _dtTo4Source As New DataTable()
    Private _dtDip1Source As New DataTable()
    Private _dtDip2Source As New DataTable()
    Private _dtDip3Source As New DataTable()
    Private _dtDip4Source As New DataTable()

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Visual Basic のユーザー Windows フォーム デザイナで必要です。
        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        _printTani = _IstFrmESPT.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex

        ' The print-unit flag from the ESPT form goes to all five calculation getters, so they
        ' come back in the same variant. The Dip tables below take no flag.
        If (_printTani) Then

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

        _dtDipE = Cls.ClsCalc.dtDipE
        _dtDip = Cls.ClsCalc.DtDip

    End Sub

    ''' <summary>
    ''' Emits one record per loading state, _dtSylerex.Rows.Count + 1 in all. Each record fills the
    ''' whole grid from row _fetchCount of the source tables.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S2_4_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        ' With 3 rows in _dtSylerex, _fetchCount values 0 to 3 pass this guard, giving 4 records.
        ' After that, EOF keeps the value it arrived with.
        If (_fetchCount < (_dtSylerex.Rows.Count + 1)) Then

            eArgs.EOF = False
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", (_fetchCount + 1)))

            Dim jyoutaiNo As String

            ' The upper bound is inclusive, so with 3 rows i runs 0..4 and fills the controls
            ' suffixed 01..05.
            For i As Integer = 0 To _dtSylerex.Rows.Count + 1

                jyoutaiNo = String.Format("{0:00}", (i + 1))

                ' Headers are identical on every record, so they are written only on the first
                ' fetch.
                If (_fetchCount = 0) Then
                    CType(Me.Detail.Controls("txtTNo" & jyoutaiNo), TextBox).Text = _AryTettouNo.Item(i).ToString
                End If

                CType(Me.Detail.Controls("txtT1Tsd" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTsd1Source.Rows.Item(_fetchCount).Item(i).ToString)
                CType(Me.Detail.Controls("txtT1Tse" & jyoutaiNo), TextBox).Text = String.Format("{0,7}", _dtTse1Source.Rows.Item(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT2Tsd" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTsd2Source.Rows.Item(_fetchCount).Item(i).ToString)
                CType(Me.Detail.Controls("txtT2Tse" & jyoutaiNo), TextBox).Text = String.Format("{0,7}", _dtTse2Source.Rows.Item(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT3Tsd" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTsd3Source.Rows.Item(_fetchCount).Item(i).ToString)
                CType(Me.Detail.Controls("txtT3Tse" & jyoutaiNo), TextBox).Text = String.Format("{0,7}", _dtTse3Source.Rows.Item(_fetchCount).Item(i).ToString)
                CType(Me.Detail.Controls("txtT4Tsd" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTsd4Source.Rows.Item(_fetchCount).Item(i).ToString)
                CType(Me.Detail.Controls("txtT4Tse" & jyoutaiNo), TextBox).Text = String.Format("{0,7}", _dtTse4Source.Rows.Item(_fetchCount).Item(i).ToString)

                Select Case (i)
                    ' To and Dip cover only the first Rows.Count columns. With 3 rows, their 04
                    ' and 05 boxes are never written here.
                    Case 0 To _dtSylerex.Rows.Count - 1

                        CType(Me.Detail.Controls("txtT1To" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTo1Source.Rows.Item(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtT1Dip" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtDip1Source.Rows.Item(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtT2To" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTo2Source.Rows.Item(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtT2Dip" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtDip2Source.Rows.Item(_fetchCount).Item(i).ToString)

                        CType(Me.Detail.Controls("txtT3To" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTo3Source.Rows.Item(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtT3Dip" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtDip3Source.Rows.Item(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtT4To" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtTo4Source.Rows.Item(_fetchCount).Item(i).ToString)
                        CType(Me.Detail.Controls("txtT4Dip" & jyoutaiNo), TextBox).Text = String.Format("{0,5}", _dtDip4Source.Rows.Item(_fetchCount).Item(i).ToString)
                End Select

                txtJyoutaiNo.Text = "(" & (_fetchCount + 1) & ")"
                txtJyoutaiNo2.Text = "(" & (_fetchCount + 1) & ")"

            Next

            ' Records 0 to 20 show CwPos(_fetchCount) next to the all-Hiki label. From record 21
            ' the roles swap: for example, _fetchCount 21 shows CwPosAllTsuke with CwPos(1).
            If (_fetchCount < 21) Then

                txtPosition.Text = CwPos(_fetchCount)
                txtPosition2.Text = CwPosAllHiki

            Else

                txtPosition.Text = CwPosAllTsuke
                txtPosition2.Text = CwPos(_fetchCount - 20)

            End If

        End If

        ' This runs on every call, including the one that ends the report.
        _fetchCount += 1

        ' The wait dialog opened for this report closes only once FetchData reports the end of
        ' data.
        If (eArgs.EOF) Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    Private Sub ARptET_Sub_HRope_S2_4_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        ' Setting reads _AryTettouNo.Count after MakeSourceDt has run. The dialog maximum matches
        ' the number of records FetchData emits.
        MakeSourceDt()
        Setting()
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"

    End Sub

    Private Sub Setting()

        ' With 4 entries, the last header box is txtTNo04, and its X offset becomes txtPosition2's
        ' width, ending that box where the last column begins.
        Dim tettouCount As Integer = _AryTettouNo.Count
        Dim strNo As String = String.Format("{0:00}", tettouCount)
        Dim positionX As Single = (Me.Detail.Controls("txtTNo" & strNo).Location.X)
        txtPosition2.Width = positionX

    End Sub

End Class
