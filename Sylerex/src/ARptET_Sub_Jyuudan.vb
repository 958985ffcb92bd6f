''' <summary>
''' 縦断：ARptET が渡す延線データ（先頭に (D) 行、支持点高さ補正 TdhHoseiH 付き）を、
''' 列名を見出しにして一行ずつ印字する
''' </summary>
Partial Public Class ARptET_Sub_Jyuudan
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Set once by the constructor and used both as the data source and as the column list.
    ''' ReportStart and FetchData both loop over its columns, so the column count must stay the same
    ''' between them.
    ''' </summary>
    Private _dtSource As DataTable

    Public Sub New(ByVal dtSource As DataTable)
        MyBase.New()
        InitializeComponent()
        _dtSource = dtSource
    End Sub

    Private Sub ARptET_Sub_Jyuudan_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.DataSource = _dtSource
        '列ごとに見出しと値の欄を並べる
        For i As Integer = 0 To _dtSource.Columns.Count - 1
            ' The header and value cells share index i, and FetchData finds each value cell by the
            ' name "txtValue" & i. Column i starts i × 0.72 in from the left, so column 3 starts
            ' at 2.16 in.
            Me.GroupHeader1.Controls.Add(NewCell("txtTitle" & i, i, _dtSource.Columns(i).ColumnName))
            Me.Detail.Controls.Add(NewCell("txtValue" & i, i, Nothing))
        Next
    End Sub

    Private Sub ARptET_Sub_Jyuudan_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        For i As Integer = 0 To _dtSource.Columns.Count - 1
            ' Each value is read by its column name and formatted through TextOf, so a subclass's
            ' override changes every printed cell.
            CType(Me.Detail.Controls("txtValue" & i), DataDynamics.ActiveReports.TextBox).Text = TextOf(Me.Fields(_dtSource.Columns(i).ColumnName).Value)
        Next
    End Sub

    Protected Overridable Function TextOf(ByVal value As Object) As String
        Return value.ToString
    End Function

    ''' <summary>column 列目、row 行目の欄（幅 0.72、高さ 0.1574803 インチ）</summary>
    Protected Shared Function NewCell(ByVal name As String, ByVal column As Integer, ByVal text As String, Optional ByVal row As Integer = 0) As DataDynamics.ActiveReports.TextBox
        ' Rows stack with no gap because Top is row × cell height. Row 2 starts at 0.3149606 in.
        Return New DataDynamics.ActiveReports.TextBox With {.Name = name, .Text = text, .Left = column * 0.72!, .Top = row * 0.1574803!, .Width = 0.72!, .Height = 0.1574803!}
    End Function

End Class
