' Subreport bound to a DataTable given in the constructor, which ReportStart assigns as the
' DataSource; FetchData then copies each row's No, S and Tko fields into text boxes.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class ARptKKKSK_Sub2

    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)

        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        Me._dtSource = dtSource
    End Sub

    Private Sub ARptKKKSK_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        Me.txtKNo.Text = Me.Fields("No").Value.ToString
        ' S is right-aligned to width 8 with one decimal, so 3.14 prints as five spaces then 3.1.
        Me.txtS.Text = String.Format("{0,8:0.0}", Me.Fields("S").Value)
        Me.txtTko.Text = Me.Fields("Tko").Value.ToString

    End Sub

    Private Sub ARptKKKSK_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.DataSource = Me._dtSource
    End Sub
End Class
