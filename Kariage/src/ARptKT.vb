Imports Cls

''' <summary>
''' 仮上げ時(後)発生支持点張力、水平張力、弛度
''' </summary>
Public Class ARptKT
    Inherits ARptKariage

    Private _IstFrmMain As FrmKariageMain
    Private ReadOnly _printTani As Boolean

    Public Sub New()
        ' The title is fixed at construction from KariageJi: True gives 仮上げ時 and False gives 仮上げ後.
        MyBase.New(ClsMy.MyIIF(FrmKariageMain.IstFrmKariageMain.KariageJi, "仮上げ時", "仮上げ後") & "発生支持点張力、水平張力、弛度")

        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        ' The unit comes from the main form itself, not from a study form as in the other reports.
        _printTani = _IstFrmMain.PrintTani
    End Sub

    Private Sub ARptKT_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        AddConditions(_IstFrmMain, _printTani, "使用金車重量", "作業員重量", "電力線重量および種別", "同時仮上げ条数", "金車コードの安全率",
                      "仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "観測径間番号", "観測径間緊線張力", "観測温度",
                      "仮上げ張力/緊線張力", "金車抵抗係数")
        Dim tani As String = ClsMy.MyIIF(_printTani, "(kN)", "(kgf)")
        SetColumns({"No.", "鉄塔番号", "S(m)", "h(m)", "Tks'" & tani, "Tks" & tani, "Tko" & tani, "dk(m)", "備考"},
                   {0.35F, 0.99F, 2.13F, 2.92F, 3.71F, 4.72F, 5.73F, 6.74F, 7.75F})

        SubReport1.Report = New ARptKT_Sub1(MakeSource1())
        ' 径間の表に備考の列（空欄）を足す
        Dim dtSource2 As DataTable = _IstFrmMain(_printTani)
        ' Nothing fills 備考, so every span row prints an empty remark.
        dtSource2.Columns.Add("備考", GetType(String))
        SubReport2.Report = New ARptKT_Sub2(dtSource2)
    End Sub

    ''' <summary>
    ''' 鉄塔行（D場、各鉄塔、E場）の発生支持点張力 Ts1(Tks')、Ts2(Tks)
    ''' </summary>
    Private Function MakeSource1() As DataTable
        Dim dtKariage As DataTable = _IstFrmMain(_printTani)
        Dim dtShijiten_H As DataTable = _IstFrmMain.DtShijitenHosei
        Dim dtTs As DataTable = ClsCalc.dtTs(_printTani)

        Dim dtSource As New DataTable
        dtSource.Columns.Add("鉄塔番号", GetType(String))
        dtSource.Columns.Add("TdhHoseiH", GetType(String))
        dtSource.Columns.Add("Ts1", GetType(Decimal))
        dtSource.Columns.Add("Ts2", GetType(Decimal))

        ' The loop builds Count + 1 rows: D場, one per tower, then E場. The support and tower tables
        ' are read at i - 1, but dtTs is read at i, so dtTs needs Count + 1 rows in the same
        ' order.
        For i As Integer = 0 To dtShijiten_H.Rows.Count
            Dim dr As DataRow = dtSource.Rows.Add()
            If i = 0 Then
                dr("鉄塔番号") = "D場"
                dr("TdhHoseiH") = "0.0"
            Else
                ' MyIIF is an ordinary call, so its tower-number argument is evaluated even on the
                ' E場 row. dtKariage therefore needs at least as many rows as the support table.
                dr("鉄塔番号") = ClsMy.MyIIF(i = dtShijiten_H.Rows.Count, "E場", dtKariage.Rows(i - 1)("鉄塔番号").ToString)
                dr("TdhHoseiH") = ClsMy.StringSignPlus(dtShijiten_H.Rows(i - 1)("TdhHoseiH").ToString)
            End If
            ' Ts1 and Ts2 are copied unformatted into Decimal columns, including the D場 and E場
            ' rows, which other reports fill with dashes.
            dr("Ts1") = dtTs.Rows(i)("Ts1")
            dr("Ts2") = dtTs.Rows(i)("Ts2")
        Next
        Return dtSource
    End Function

End Class
