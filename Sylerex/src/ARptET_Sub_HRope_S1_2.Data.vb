' Prints an unbound ActiveReports sub-report with one detail record per state, showing two sets of
' values (1 and 2) across numbered columns. The constructor loads the shared forms and calculated
' tables. ReportStart builds the source tables and sizes the position box. Each FetchData call
' then writes one state's row.
Imports Cls
Partial Public Class ARptET_Sub_HRope_S1_2
  Inherits DataDynamics.ActiveReports.ActiveReport3

  ''' <summary>
  ''' On the first fetch, header labels are read by indexes 0 to N, where N is the row count of
  ''' _dtSylerex. The list therefore needs N+1 entries.
  ''' </summary>
  Private _AryTettouNo As New ArrayList


  '緘水弛度引数

  '離隔距離引数

  Private _dtTsd1Source As New DataTable
  Private _dtTsd2Source As New DataTable
  Private _dtTse1Source As New DataTable
  Private _dtTse2Source As New DataTable
  Private _dtTo1Source As New DataTable
  Private _dtTo2Source As New DataTable
  Private _dtDip1Source As New DataTable
  Private _dtDip2Source As New DataTable

  Public Sub New()
    InitializeComponent()
    _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
    _IstFrmESPT = FrmESPT.IstFrmESPTension
    _printTani = _IstFrmESPT.PrintTani
    _dtSylerex = _IstFrmMain.DtSylerex
    ' The print unit flag decides which variant of each table ClsCalc returns.
    If _printTani Then
      _dtTsxh = ClsCalc.DtTsxh(True)
      _dtTsx = ClsCalc.DtTsx(True)
      _dtTsh = ClsCalc.DtTsh(True)
      _dtTohE = ClsCalc.DtTohE(True)
      _dtToh = ClsCalc.DtToh(True)
    Else
      _dtTsxh = ClsCalc.DtTsxh(False)
      _dtTsx = ClsCalc.DtTsx(False)
      _dtTsh = ClsCalc.DtTsh(False)
      _dtTohE = ClsCalc.DtTohE(False)
      _dtToh = ClsCalc.DtToh(False)
    End If
    _dtDipE = ClsCalc.dtDipE
    _dtDip = ClsCalc.DtDip
  End Sub

  Private Sub ARptET_Sub_HRope_S1_2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
    ' With N rows there are N+1 records (fetch counts 0 to N). When the count reaches N+1, EOF is
    ' not set to False, so the data ends.
    If _fetchCount < _dtSylerex.Rows.Count + 1 Then
      eArgs.EOF = False
      dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))
      Dim strNo As String
      ' The loop spans N+1 columns; for example, N = 3 fills the boxes suffixed 01 to 04.
      For i As Integer = 0 To _dtSylerex.Rows.Count
        strNo = String.Format("{0:00}", i + 1)
        If _fetchCount = 0 Then
          CType(GroupHeader1.Controls("txtTNo" & strNo), DataDynamics.ActiveReports.TextBox).Text = _AryTettouNo(i).ToString()
        End If
        CType(Detail.Controls("txtT1Tsd" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount)(i).ToString())
        CType(Detail.Controls("txtT1Tse" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount)(i).ToString())
        CType(Detail.Controls("txtT2Tsd" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount)(i).ToString())
        CType(Detail.Controls("txtT2Tse" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount)(i).ToString())
        ' Only the first N columns get To and Dip; with N = 3, column 04 gets only Tsd and Tse.
        Select Case i
          Case 0 To _dtSylerex.Rows.Count - 1
            CType(Detail.Controls("txtT1To" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount)(i).ToString())
            CType(Detail.Controls("txtT1Dip" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount)(i).ToString())
            CType(Detail.Controls("txtT2To" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount)(i).ToString())
            CType(Detail.Controls("txtT2Dip" & strNo), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount)(i).ToString())
        End Select
        txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
      Next
      txtPosition.Text = ClsCH.CwPos(_fetchCount)
    End If
    ' The count advances on every call, including the final call that ends the data, which also
    ' closes the dialog.
    _fetchCount += 1
    If eArgs.EOF Then
      dlgWait.IstDialogWait.CloseDlg()
    End If
  End Sub

  Private Sub ARptET_Sub_HRope_S1_2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    MakeSourceDt()
    Setting()
    ' The dialog's maximum matches the N+1 records that FetchData produces.
    dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1
    dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"
  End Sub

  Private Sub Setting()
    Dim strNo As String
    Dim posX As Single
    Dim cnt As Integer = _AryTettouNo.Count
    strNo = String.Format("{0:00}", cnt)
    ' With five labels this reads txtTNo05, so the position box ends where the last header box
    ' starts.
    Dim pt As PointF = CType(GroupHeader1.Controls("txtTNo" & strNo), DataDynamics.ActiveReports.TextBox).Location
    posX = pt.X
    txtPosition.Width = posX
  End Sub

End Class
