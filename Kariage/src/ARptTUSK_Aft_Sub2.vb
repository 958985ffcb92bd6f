' Report that takes a DataTable in its constructor, binds it as the data source when the report
' starts, and fills three text boxes from each fetched row's No, S and TF columns.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class ARptTUSK_Aft_Sub2
  Inherits DataDynamics.ActiveReports.ActiveReport3

  Dim _dtSource As DataTable

  Public Sub New(ByVal dtSource As DataTable)
    MyBase.New()

    '    この呼び出しは、ActiveReport デザイナで必要です。
    InitializeComponent()

    '    InitializeComponent() 呼び出しの後で初期化処理を追加してください。
    _dtSource = dtSource
  End Sub

  Private Sub ARptTUSK_Aft_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles MyBase.FetchData
    txtKNo.Text = Me.Fields("No").Value.ToString()
    ' Right-aligns to width 8, so S = 3.14 becomes "     3.1" and TF = 3.14 becomes "    3.14".
    txtS.Text = String.Format("{0,8:0.0}", Me.Fields("S").Value)
    txtTks.Text = String.Format("{0,8:0.00}", Me.Fields("TF").Value)

  End Sub

  Private Sub ARptTUSK_Aft_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
    Me.DataSource = _dtSource
  End Sub

End Class
