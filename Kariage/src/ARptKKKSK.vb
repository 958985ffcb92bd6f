Imports Cls

''' <summary>
''' 仮上げ時のカテナリー角、金車接触角の検討
''' </summary>
Public Class ARptKKKSK
    Inherits ARptKariage

    Private _IstFrmMain As FrmKariageMain
    Private _IstFrmKKKKSK As FrmK_KKKKSK
    Private ReadOnly _printTani As Boolean

    Public Sub New()
        MyBase.New("仮上げ時のカテナリー角、金車接触角の検討")

        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        _IstFrmKKKKSK = FrmK_KKKKSK.IstFrmK_KKKKSK
        ' The unit comes from the catenary and contact-angle form, so this report can differ in
        ' unit from the other studies.
        _printTani = _IstFrmKKKKSK.PrintTani
    End Sub

    Private Sub ARptKKKSK_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        AddConditions(_IstFrmMain, _printTani, "仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "電力線重量および種別", "同時仮上げ条数",
                      "使用金車重量")

        ' 最小カテナリー角は画面と同じく仮上げする側の範囲から、最大金車接触角は全鉄塔から
        Dim dtKKKKSK As DataTable = _IstFrmKKKKSK.DtKatenaryKinsyaSKaku
        Dim startNo As Integer = Convert.ToInt32(_IstFrmMain.DtS02.Rows(0)("仮上げ開始径間番号"))
        Dim minIndex As Integer
        ' Direction 0 searches α from row startNo to the last row, and any other value searches
        ' rows 0 through startNo - 1. For example, startNo 3 in a 10-row table gives rows 3 to 9
        ' for direction 0 and rows 0 to 2 otherwise.
        If Convert.ToInt32(_IstFrmMain.DtS02.Rows(0)("仮上げ方向")) = 0 Then
            minIndex = ClsMy.ScopeMaxValueIndex(dtKKKKSK.Columns("α"), startNo, dtKKKKSK.Rows.Count - 1, False)
        Else
            minIndex = ClsMy.ScopeMaxValueIndex(dtKKKKSK.Columns("α"), 0, startNo - 1, False)
        End If
        AddRow("最小カテナリー角発生鉄塔", "No." & dtKKKKSK.Rows(minIndex)("鉄塔番号").ToString)
        ' φ is searched over every row, and its index and tower number come from the same table.
        AddRow("最大金車接触角発生鉄塔", "No." & dtKKKKSK.Rows(ClsMy.ScopeMaxValueIndex(dtKKKKSK.Columns("φ"), True))("鉄塔番号").ToString)
        SetColumns({"No.", "鉄塔番号", "S(m)", "θ(°')", "h(m)", "Tko(" & ClsMy.MyIIF(_printTani, "kN", "kgf") & ")", "αd(°)", "αe(°)", "α(°)", "φ(°)", "備考"},
                   {0.36F, 1.0F, 2.14F, 2.93F, 3.72F, 4.51F, 5.48F, 6.27F, 7.05F, 7.84F, 8.63F})

        Dim dtKariage As DataTable = _IstFrmMain(_printTani)
        ' The four angle columns get a fixed two-decimal format in either unit. Only the Tko span
        ' column below follows the load format.
        SubReport1.Report = New ARptKKKSK_Sub1(TowerSource(dtKariage, _IstFrmMain.DtShijitenHosei, dtKKKKSK,
                                                           SameFormat("{0,8:0.00}", "αd", "αe", "α", "φ")))
        SubReport2.Report = New ARptKKKSK_Sub2(SpanSource(dtKariage, LoadFormat(_printTani), dtKariage.Columns("Tko")))
    End Sub

End Class
