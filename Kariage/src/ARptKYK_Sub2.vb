' Subreport that binds the DataTable given to its constructor at report start, then fills three
' text boxes from the No, S and Tko fields of each fetched row.
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Math
Imports System


Public Class ARptKYK_Sub2

    ''' <summary>
    ''' Held until ReportStart assigns it as the DataSource.
    ''' </summary>
    Dim _dtSource As DataTable


    Public Sub New(ByVal dtSource As DataTable)

        MyBase.New()

        '
        ' この呼び出しは、Windows フォームデザイナで必要です。
        '
        InitializeComponent()

        'データソースのセット
        _dtSource = dtSource

    End Sub


    Private Sub ARptKYK_Sub2_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData

        Me.txtKNo.Text = Me.Fields("No").Value.ToString
        ' S is right-aligned in eight characters with one decimal, so 3.14 prints as "     3.1".
        Me.txtS.Text = String.Format("{0,8:0.0}", Me.Fields("S").Value)
        Me.txtTko.Text = Me.Fields("Tko").Value.ToString

    End Sub

    Private Sub ARptKYK_Sub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        'データソースのセット
        Me.DataSource = _dtSource


    End Sub

End Class
