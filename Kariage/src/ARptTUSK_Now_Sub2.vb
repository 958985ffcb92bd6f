''' <summary>
''' Lays out each row of the DataTable passed at construction, filling text boxes from its No, S and
''' Tko columns.
''' </summary>
Public Class ARptTUSK_Now_Sub2

    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)
        InitializeComponent()
        _dtSource = dtSource
    End Sub

    Private Sub ARptTUSK_Now_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        Me.txtKNo.Text = Me.Fields("No").Value.ToString
        ' Right-aligns S in eight characters with one decimal, so 3.14 becomes "     3.1".
        Me.txtS.Text = String.Format("{0,8:0.0}", Me.Fields("S").Value)
        Me.txtTko.Text = Me.Fields("Tko").Value.ToString

    End Sub
    Private Sub ARptTUSK_Now_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Binds the stored table when the report starts, before any rows are fetched.
        Me.DataSource = _dtSource
    End Sub

End Class
