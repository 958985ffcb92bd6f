Imports Cls

''' <summary>
''' 延線時必要水平張力：FrmNHT の必要水平張力（DtSuiheiT）を一行ずつ、その下に D場引出口張力
''' （DtDHikidashiT）を、列名を見出しにして FrmESPT の印字単位で印字する
''' </summary>
Partial Public Class ARptET_Sub_NHT
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private ReadOnly _printTani As Boolean
    Private _dtSuiheiT As DataTable
    Private _dtDHikidashiT As DataTable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        _printTani = FrmESPT.IstFrmESPTension.PrintTani
        _dtSuiheiT = FrmNHT.IstFrmNHTension(_printTani)
        _dtDHikidashiT = FrmNHT.IstFrmNHTension.DtDHikidashiT(_printTani)
    End Sub

    Private Sub ARptET_Sub_NHT_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.DataSource = _dtSuiheiT
        For i As Integer = 0 To _dtSuiheiT.Columns.Count - 1
            Me.GroupHeader1.Controls.Add(NewCell("txtTitle" & i, i, 0, _dtSuiheiT.Columns(i).ColumnName))
            Me.Detail.Controls.Add(NewCell("txtValue" & i, i, 0, Nothing))
        Next
        '見出しの行の下に、ロープごとの D場引出口張力
        For r As Integer = 0 To _dtDHikidashiT.Rows.Count
            For i As Integer = 0 To _dtDHikidashiT.Columns.Count - 1
                Me.GroupFooter1.Controls.Add(NewCell("txtDHikidashiT" & r & "_" & i, i, r, _
                    If(r = 0, _dtDHikidashiT.Columns(i).ColumnName, TextOf(_dtDHikidashiT.Rows(r - 1)(i)))))
            Next
        Next
        Me.GroupFooter1.Height = (_dtDHikidashiT.Rows.Count + 1) * Me.Detail.Height
    End Sub

    Private Sub ARptET_Sub_NHT_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        For i As Integer = 0 To _dtSuiheiT.Columns.Count - 1
            CType(Me.Detail.Controls("txtValue" & i), DataDynamics.ActiveReports.TextBox).Text = TextOf(Me.Fields(_dtSuiheiT.Columns(i).ColumnName).Value)
        Next
    End Sub

    ''' <summary>張力は FrmNHT の表示と同じく SI 4 桁、CGS 2 桁</summary>
    Private Function TextOf(ByVal value As Object) As String
        If TypeOf value Is Decimal Then Return CDec(value).ToString(ClsMy.MyIIF(_printTani, "0.0000", "0.00"))
        Return value.ToString
    End Function

    Private Function NewCell(ByVal name As String, ByVal column As Integer, ByVal row As Integer, ByVal text As String) As DataDynamics.ActiveReports.TextBox
        Return New DataDynamics.ActiveReports.TextBox With {.Name = name, .Text = text, .Left = column * 1.2!, .Top = row * Me.Detail.Height, .Width = 1.2!, .Height = Me.Detail.Height}
    End Function

End Class
