Imports Cls

''' <summary>
''' 発生水平張力：鉄塔ごと（ARptET_Sub_EHT_S1）と径間ごと（ARptET_Sub_EHT_S2）のサブレポートを、
''' ARptET の延線データ、ClsCalc.DtTsxh と FrmEHT の延線時水平張力から作る元データで載せる
''' </summary>
Partial Public Class ARptET_Sub_EHT
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Both tables are filled once in the constructor and handed to the subreports at ReportStart,
    ''' so later changes to the input data do not reach them.
    ''' </summary>
    Private _dtSource1 As DataTable = New DataTable
    Private _dtSource2 As DataTable = New DataTable

    ''' <param name="dtSylerex">先頭に (D) 行を持つ延線データ（TdhHoseiH 付き）</param>
    Public Sub New(ByVal dtSylerex As DataTable)
        MyBase.New()
        InitializeComponent()
        ' One unit flag selects the unit for both the tension table and the horizontal-tension
        ' table, keeping the two sources consistent.
        Dim si As Boolean = FrmESPT.IstFrmESPTension.PrintTani
        MakeSourceDt(dtSylerex, ClsCalc.DtTsxh(si), FrmEHT.IstFrmEHTension(si))
    End Sub

    Private Sub ARptET_Sub_EHT_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Me.ARptS_EHT_S1.Report = New ARptET_Sub_EHT_S1(_dtSource1)
        Me.ARptS_EHT_S2.Report = New ARptET_Sub_EHT_S2(_dtSource2)
    End Sub

    ''' <summary>
    ''' _dtSource1：(D) と鉄塔ごとの行（延線データの行 i と DtTsxh の行 i）、
    ''' _dtSource2：径間ごとの行（延線データの行 i + 1 の S と延線時水平張力の行 i）。備考は空欄
    ''' </summary>
    Private Sub MakeSourceDt(ByVal dtSylerex As DataTable, ByVal dtTsxh As DataTable, ByVal dtSuiheiT As DataTable)
        _dtSource1.Columns.Add("鉄塔番号", GetType(String))
        _dtSource1.Columns.Add("TdhHoseiH", GetType(Decimal))
        _dtSource1.Columns.Add("Tsx0", GetType(Decimal))
        _dtSource1.Columns.Add("Tsh0", GetType(Decimal))
        _dtSource2.Columns.Add("S", GetType(Decimal))
        _dtSource2.Columns.Add("Toh0", GetType(Decimal))
        _dtSource2.Columns.Add("Toh", GetType(Decimal))
        _dtSource2.Columns.Add("備考", GetType(String))

        ' dtTsxh is read by the same index, so it needs at least as many rows as dtSylerex.
        For i As Integer = 0 To dtSylerex.Rows.Count - 1
            _dtSource1.Rows.Add(dtSylerex.Rows(i)("鉄塔番号"), dtSylerex.Rows(i)("TdhHoseiH"), dtTsxh.Rows(i)("Tsx0"), dtTsxh.Rows(i)("Tsh0"))
        Next
        For i As Integer = 0 To dtSuiheiT.Rows.Count - 1
            ' Span i takes S from row i + 1 because row 0 is (D). With 3 span rows, S comes from
            ' rows 1 to 3, so dtSylerex needs one more row than dtSuiheiT.
            _dtSource2.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(i + 1)("S")), dtSuiheiT.Rows(i)("Toh0"), dtSuiheiT.Rows(i)("Toh"))
        Next
    End Sub

End Class
