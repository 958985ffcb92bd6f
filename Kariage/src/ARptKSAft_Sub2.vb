''' <summary>
''' Shows rows of the DataTable given to the constructor: ReportStart binds it as the data source,
''' then FetchData copies each row's No, S, Tko and TF fields into text boxes.
''' </summary>
Public Class ARptKSAft_Sub2

    Dim _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '引数を有する初期化
        Me._dtSource = dtSource
    End Sub

    ''' <summary>
    ''' S is right-aligned to 8 characters with one decimal, so 3.14 becomes "     3.1".
    ''' </summary>
    Private Sub ARptKSAft_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        '区分
        Me.txtKNo.Text = Me.Fields("No").Value.ToString

        'S
        Me.txtS.Text = String.Format("{0,8:0.0}", Me.Fields("S").Value)

        'Tko
        Me.txtTko.Text = Me.Fields("Tko").Value.ToString

        'Tkf
        Me.txtTkf.Text = Me.Fields("TF").Value.ToString

    End Sub

    Private Sub ARptKSAft_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Me.DataSource = Me._dtSource

    End Sub

End Class
