''' <summary>
''' Subreport that keeps the DataTable passed to its constructor, binds it as the data source at
''' report start, and fills three text boxes from each fetched row.
''' </summary>
Public Class ARptKSNow_Sub2
    '　既設構造物延長計算書(条長)(SSS1-0)
    Dim _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)
        InitializeComponent()
        _dtSource = dtSource
    End Sub

    Private Sub ARptKSNow_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        'フィールド設定
        txtKNo.Text = Fields("No").Value.ToString
        ' Right-aligns S in eight characters with one decimal, so 12.34 becomes "    12.3".
        txtS.Text = String.Format("{0,8:0.0}", Fields("S").Value)
        txtTko.Text = Fields("Tko").Value.ToString
    End Sub

    Private Sub ARptKSNow_Sub2_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Me.DataSource = _dtSource
    End Sub
End Class
