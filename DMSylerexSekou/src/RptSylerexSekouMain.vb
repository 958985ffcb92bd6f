Imports DataDynamics.ActiveReports

''' <summary>
''' 延線施工データの印刷: 線路名と鉄塔数、続いて施工データを No 順に 1 行ずつ。鉄塔の条件
''' （鉄塔番号, L1～L3, θ）の横に、その鉄塔で終わる鉄塔間（鉄塔～鉄塔, H, S, a, b）を印刷する。
''' 最終行「―(E)―」はエンジン場までの鉄塔間のみ。
''' </summary>
Public Class RptSylerexSekouMain
    Inherits ActiveReport3

    ' 印刷する施工データの列と、その幅（インチ）
    Private Shared ReadOnly PrintColumns As String() = {SYLEREX1_CN_NO, SYLEREX1_CN_TNO, SYLEREX1_CN_L1, SYLEREX1_CN_L2, SYLEREX1_CN_L3,
        SYLEREX1_CN_SHITA1, SYLEREX1_CN_SHITA2, SYLEREX2_CN_NONO, SYLEREX2_CN_H, SYLEREX2_CN_S, SYLEREX2_CN_A, SYLEREX2_CN_B}
    ''' <summary>
    ''' Widths pair with PrintColumns by index, so both arrays must keep the same length. They total
    ''' 6.6 inches, placed to the right of the 0.5-inch left margin.
    ''' </summary>
    Private Shared ReadOnly PrintWidths As Single() = {0.4!, 0.7!, 0.5!, 0.5!, 0.5!, 0.4!, 0.4!, 1.0!, 0.55!, 0.55!, 0.55!, 0.55!}

    Private ReadOnly _dtSource As DataTable
    ''' <summary>
    ''' The detail section is kept in a field so FetchData can look up its text boxes by column name
    ''' on every record.
    ''' </summary>
    Private ReadOnly _detail As New Detail With {.Name = "Detail", .Height = 0.25!}

    Public Sub New(ByVal dt As DataTable, ByVal lineName As String, ByVal tettouCount As Integer)
        _dtSource = dt
        PageSettings.Margins.Left = 0.5!

        Dim header As New PageHeader With {.Name = "PageHeader", .Height = 1.0!}
        header.Controls.Add(New TextBox With {.Name = "txtTitle", .Text = "延線施工データ", .Width = 3, .Height = 0.25!})
        header.Controls.Add(New TextBox With {.Name = "txtLineName", .Text = "線路名：" & lineName, .Top = 0.3!, .Width = 7, .Height = 0.2!})
        header.Controls.Add(New TextBox With {.Name = "txtTettouCount", .Text = "鉄塔数：" & tettouCount & " 基", .Top = 0.5!, .Width = 3, .Height = 0.2!})
        ' Running left edge: each header label and its detail text box share Left and Width, so
        ' captions sit over their values. For example, the L1 column starts at 0.4 + 0.7 = 1.1.
        Dim left As Single = 0
        For i As Integer = 0 To PrintColumns.Length - 1
            header.Controls.Add(New TextBox With {.Name = "lbl" & i, .Text = PrintColumns(i), .Left = left, .Top = 0.75!, .Width = PrintWidths(i), .Height = 0.25!})
            ' Naming the text box after its data column is what lets FetchData find it with
            ' _detail.Controls(column).
            _detail.Controls.Add(New TextBox With {.Name = PrintColumns(i), .Left = left, .Width = PrintWidths(i), .Height = 0.25!})
            left += PrintWidths(i)
        Next
        Sections.Add(header)
        Sections.Add(_detail)
    End Sub

    Private Sub RptSylerexSekouMain_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The table given to the constructor is bound only once the report starts. Each row then
        ' raises FetchData.
        Me.DataSource = _dtSource
    End Sub

    Private Sub RptSylerexSekouMain_FetchData(ByVal sender As Object, ByVal eArgs As ActiveReport3.FetchEventArgs) Handles Me.FetchData
        For Each column As String In PrintColumns
            ' Every printed column must exist in the table. A DBNull value prints as an empty
            ' string.
            CType(_detail.Controls(column), TextBox).Text = Fields(column).Value.ToString
        Next
    End Sub
End Class
