''' <summary>
''' Subreport that binds the DataTable given at construction and, for each fetched row, copies that
''' row's fields into text boxes, padding numeric ones to a fixed width.
''' </summary>
Public Class ARptKT_Sub2

    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)
        MyBase.New()

        InitializeComponent()

        ' Held until ReportStart sets it as the data source, so the table must supply every field
        ' FetchData reads.
        Me._dtSource = dtSource

    End Sub

    Private Sub ARptKT_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        '*****************************************************
        ' FetchData()
        '*****************************************************
        txtKNo.Text = Me.Fields("No").Value.ToString
        txtS.Text = String.Format("{0,8:0.0}", Me.Fields("S").Value.ToString)
        ' "{0,8:0.00}" rounds to two decimals and right-aligns in eight characters, so 3.456
        ' prints as "    3.46".
        txtTko.Text = String.Format("{0,8:0.00}", Me.Fields("Tko").Value)
        txtDk.Text = String.Format("{0,8:0.00}", Me.Fields("d").Value)
        txtBikou.Text = Me.Fields("備考").Value.ToString
    End Sub

    Private Sub ARptKT_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '*****************************************************
        ' ReportStart()
        '*****************************************************
        Me.DataSource = Me._dtSource
    End Sub
End Class
