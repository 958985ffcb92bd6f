' Fills an ActiveReports detail section with one state per fetch, taking values from source tables
' indexed by _fetchCount (row) and column position. The constructor picks up shared data from the
' main form and the calculation class; _printTani decides which variant of the Ts/To tables is
' requested. ReportStart must run before the first FetchData: it calls MakeSourceDt and Setting
' and gives the wait dialog its total count. Each FetchData call writes one row of every source
' table into the numbered text boxes and then advances _fetchCount, which is shared across calls.
Imports Cls.ClsCH
Imports Cls.ClsCalc

Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Header labels for the txtTNo boxes. They are indexed up to _dtSylerex.Rows.Count + 2, so the
    ''' list needs at least Rows.Count + 3 entries. Its Count also tells Setting which box is the
    ''' last one.
    ''' </summary>
    Private _AryTettouNo As New ArrayList

    '築造時と現在用
    Private _dtTsd1Source As New DataTable
    Private _dtTsd2Source As New DataTable
    Private _dtTsd3Source As New DataTable
    Private _dtTsd4Source As New DataTable
    Private _dtTse1Source As New DataTable
    Private _dtTse2Source As New DataTable
    Private _dtTse3Source As New DataTable
    Private _dtTse4Source As New DataTable

    ' 現在用
    Private _dtTo1Source As New DataTable
    ''' <summary>
    ''' Only columns 0 to _dtSylerex.Rows.Count - 1 of these tables are read. The 築造時 tables above
    ''' are read up to column Rows.Count + 2.
    ''' </summary>
    Private _dtTo2Source As New DataTable
    Private _dtTo3Source As New DataTable
    Private _dtTo4Source As New DataTable
    Private _dtDip1Source As New DataTable
    Private _dtDip2Source As New DataTable
    Private _dtDip3Source As New DataTable
    Private _dtDip4Source As New DataTable

    ''' <summary>
    ''' Each call fills one state. _fetchCount runs from 0 to _dtSylerex.Rows.Count, giving Rows.Count
    ''' + 1 states, which matches MaxJyoutaiCount set in ReportStart.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S3_4_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        ' When every state has been written, EOF is left as the event supplied it, so no further
        ' record is produced. _fetchCount is still incremented below.
        If _fetchCount >= _dtSylerex.Rows.Count + 1 Then
        Else
            eArgs.EOF = False
            ' ダイアログへの表示
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))
            Dim i As Integer
            ' Covers Rows.Count + 3 columns. With 4 rows, i runs from 0 to 6 and fills boxes "01"
            ' to "07".
            For i = 0 To _dtSylerex.Rows.Count + 2
                Dim strTettouNo As String = String.Format("{0:00}", i + 1)
                ' Header numbers do not change between states, so they are written only on the
                ' first fetch.
                If _fetchCount = 0 Then
                    CType(Me.Detail.Controls("txtTNo" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(i).ToString
                End If

                '築造時
                CType(Me.Detail.Controls("txtT1Tsd" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount).Item(i).ToString)

                ' Tsd values are right-aligned in a width of 5 and Tse values in a width of 7.
                ' Longer strings are not cut.
                CType(Me.Detail.Controls("txtT1Tse" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT2Tsd" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT2Tse" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT3Tsd" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,5}", _dtTsd3Source.Rows(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT3Tse" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,7}", _dtTse3Source.Rows(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT4Tsd" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,5}", _dtTsd4Source.Rows(_fetchCount).Item(i).ToString)

                CType(Me.Detail.Controls("txtT4Tse" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                  String.Format("{0,7}", _dtTse4Source.Rows(_fetchCount).Item(i).ToString)

                '現在
                Select Case i
                    ' Only the first Rows.Count columns get current values. The remaining three
                    ' columns keep whatever text their To/Dip boxes already have.
                    Case 0 To CInt(_dtSylerex.Rows.Count - 1)
                        CType(Me.Detail.Controls("txtT1To" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
    String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Me.Detail.Controls("txtT1Dip" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount).Item(i).ToString)


                        CType(Me.Detail.Controls("txtT2To" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Me.Detail.Controls("txtT2Dip" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Me.Detail.Controls("txtT3To" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo3Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Me.Detail.Controls("txtT3Dip" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip3Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Me.Detail.Controls("txtT4To" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtTo4Source.Rows(_fetchCount).Item(i).ToString)

                        CType(Me.Detail.Controls("txtT4Dip" & strTettouNo), DataDynamics.ActiveReports.TextBox).Text = _
                            String.Format("{0,5}", _dtDip4Source.Rows(_fetchCount).Item(i).ToString)

                    Case Else
                        '描画しない
                End Select

                ' Shows the 1-based state number, for example "(3)" when _fetchCount is 2. The
                ' value is the same on every pass of the loop.
                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"

            Next

            ' Each of the three position boxes covers a band of states. In its own band a box
            ' shows CwPos at an offset index, before the band it shows CwPosAllHiki, and after the
            ' band it shows CwPosAllTsuke. For example, with _fetchCount = 25: box 1 shows
            ' CwPosAllTsuke, box 2 shows CwPos(5) and box 3 shows CwPosAllHiki.
            Select Case _fetchCount
                Case Is <= 20
                    txtPosition.Text = CwPos(_fetchCount)
                    txtPosition2.Text = CwPosAllHiki
                    txtPosition3.Text = CwPosAllHiki

                Case Is <= 40
                    txtPosition.Text = CwPosAllTsuke
                    txtPosition2.Text = CwPos(_fetchCount - 20)
                    txtPosition3.Text = CwPosAllHiki

                ' For states past 40, CwPos is indexed from _fetchCount - 40.
                Case Else
                    txtPosition.Text = CwPosAllTsuke
                    txtPosition2.Text = CwPosAllTsuke
                    txtPosition3.Text = CwPos(_fetchCount - 40)

            End Select

        End If
        ' Runs on both branches, so the count goes past Rows.Count + 1 after the end is reached.
        _fetchCount += 1

        ' Closes the wait dialog only once, on the call that ends the data.
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    ''' <summary>
    ''' Fields are read from the current main form and tension form instances, so both must exist
    ''' before this report is constructed.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension

        _printTani = _IstFrmESPT.PrintTani

        '初期化
        _dtSylerex = _IstFrmMain.DtSylerex

        ' The same flag is passed to all five Ts/To table getters, so they always come from the
        ' same variant.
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


        ' The Dip tables take no flag and are the same whatever _printTani is.
        _dtDipE = Cls.ClsCalc.DtDipE
        _dtDip = Cls.ClsCalc.DtDip

    End Sub

    ''' <summary>
    ''' MakeSourceDt has to fill the source tables before the first FetchData reads them by row and
    ''' column.
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S3_4_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '築造時、現在のデータテーブル設定
        MakeSourceDt()

        Call Setting()

        ' Rows.Count + 1 states, which matches the number of fetches that set EOF to False.
        dlgWait.IstDialogWait.MaxJyoutaiCount = CInt(_dtSylerex.Rows.Count + 1)

        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"
    End Sub

    ''' <summary>
    ''' Makes txtPosition3 as wide as the X location of the last header box, named from
    ''' _AryTettouNo.Count. With 7 labels the box used is "txtTNo07".
    ''' </summary>
    Private Sub Setting()

        Dim i As Integer = _AryTettouNo.Count
        Dim str As String = String.Format("{0:00}", i)

        Dim posX As Single = CType(Me.Detail.Controls("txtTNo" & str), DataDynamics.ActiveReports.TextBox).Location.X

        Me.txtPosition3.Width = posX

    End Sub

End Class
