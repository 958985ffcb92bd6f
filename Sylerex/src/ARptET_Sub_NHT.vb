Imports Cls

''' <summary>
''' 延線時必要水平張力：FrmNHT の必要水平張力（DtSuiheiT）を縦断と同じく一行ずつ、その下に
''' D場引出口張力（DtDHikidashiT）を、FrmESPT の印字単位で印字する
''' </summary>
Public Class ARptET_Sub_NHT
    Inherits ARptET_Sub_Jyuudan

    ''' <summary>
    ''' Read once at construction. True selects kN and the four-decimal format, and False selects
    ''' kgf and two decimals.
    ''' </summary>
    Private ReadOnly _printTani As Boolean
    Private _dtDHikidashiT As DataTable

    Public Sub New()
        MyBase.New(FrmNHT.IstFrmNHTension(FrmESPT.IstFrmESPTension.PrintTani))
        _printTani = FrmESPT.IstFrmESPTension.PrintTani
        _dtDHikidashiT = FrmNHT.IstFrmNHTension.DtDHikidashiT(_printTani)
        'ロープ名（"Td1 (kgf)" など）は FrmNHT の表示の単位なので、印字単位に書き換える
        For Each dr As DataRow In _dtDHikidashiT.Rows
            ' Keeps the text before the first space and appends the print unit. With _printTani
            ' True, "Td1 (kgf)" becomes "Td1 (kN)". A name with no space is kept whole before the
            ' unit.
            dr(0) = CStr(dr(0)).Split(" "c)(0) & ClsMy.MyIIF(_printTani, " (kN)", " (kgf)")
        Next
    End Sub

    Private Sub ARptET_Sub_NHT_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '見出しの行の下に、ロープごとの D場引出口張力
        For r As Integer = 0 To _dtDHikidashiT.Rows.Count
            For i As Integer = 0 To _dtDHikidashiT.Columns.Count - 1
                ' The outer loop runs Rows.Count + 1 times. At r = 0 it prints the column names,
                ' and at r ≥ 1 it prints data row r - 1 in row slot r.
                Me.GroupFooter1.Controls.Add(NewCell("txtDHikidashiT" & r & "_" & i, i, _
                    If(r = 0, _dtDHikidashiT.Columns(i).ColumnName, TextOf(_dtDHikidashiT.Rows(r - 1)(i))), r))
            Next
        Next
        ' Sized to fit the header row plus the data rows. Three rows give 4 × 0.1574803 =
        ' 0.6299212 in.
        Me.GroupFooter1.Height = (_dtDHikidashiT.Rows.Count + 1) * 0.1574803!
    End Sub

    ''' <summary>張力は FrmNHT の表示と同じく SI 4 桁、CGS 2 桁</summary>
    Protected Overrides Function TextOf(ByVal value As Object) As String
        ' Only Decimal values get the fixed format. 12.3456789 prints as "12.3457" in SI or
        ' "12.35" in CGS, and other types fall back to ToString.
        If TypeOf value Is Decimal Then Return CDec(value).ToString(ClsMy.MyIIF(_printTani, "0.0000", "0.00"))
        Return value.ToString
    End Function

End Class
