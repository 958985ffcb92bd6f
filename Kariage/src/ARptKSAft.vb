Imports Cls

''' <summary>
''' 仮上げ後検討一覧（検討した項目のみ）
''' </summary>
Public Class ARptKSAft
    Inherits ARptKariage

    Private _IstFrmMain As FrmKariageMain
    Private _IstFrmKSAft As FrmKSAft
    Private ReadOnly _printTani As Boolean

    Public Sub New()
        MyBase.New("仮上げ後検討一覧")

        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        _IstFrmKSAft = FrmKSAft.IstFrmAft
        _printTani = _IstFrmKSAft.PrintTani
    End Sub

    Private Sub ARptKSAft_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Rows stack downward in call order, so the assumed wind speed prints first, above the
        ' design conditions.
        AddRow("想定最大風速", _IstFrmKSAft.WindPre.ToString & " [m/sec]")
        AddConditions(_IstFrmMain, _printTani, "仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "電力線重量および種別", "同時仮上げ条数",
                      "使用金車重量", "作業員重量", "金車コードの安全率")

        ' 検討済み：0 腕金垂直荷重、1 金車台付けロープ張力
        Dim kentouEnd() As Boolean = _IstFrmKSAft.KentouEnd
        Dim dtKariage As DataTable = _IstFrmMain(_printTani)
        ' The table has one row per span plus one, matching the D場-to-E場 tower rows. V, H and G
        ' stay empty unless the rope study is copied in.
        Dim values As DataTable = ResultTable(dtKariage.Rows.Count + 1, "V", "H", "G")
        ' If evaluates only the branch it picks, so a form whose study is not done is never read
        ' and its row shows 未検討.
        AddRow("鉄塔腕金に加わる垂直荷重", If(kentouEnd(0), TUSKResult(_printTani), "未検討"))
        AddRow("金車台付けロープ張力", If(kentouEnd(1), KDRTResult(_IstFrmMain, _printTani), "未検討"))
        ' CopyColumns writes each source row into the same index of values, so the source table
        ' must not have more rows than values.
        If kentouEnd(1) Then CopyColumns(values, FrmK_KKDRT.IstFrmK_KKDRT(_printTani), "V", "H", "G")

        Dim tani As String = ClsMy.MyIIF(_printTani, "(kN)", "(kgf)")
        SetColumns({"No.", "鉄塔番号", "S(m)", "θ(°')", "h(m)", "Tko" & tani, "Tkf" & tani, "V" & tani, "H" & tani, "G" & tani},
                   {1.39F, 2.04F, 3.17F, 3.97F, 4.76F, 5.55F, 6.34F, 7.13F, 7.92F, 8.72F})

        ' TowerSource reads values at the report row index, so the copied loads land on their
        ' towers. The span table below then adds TF after Tko, and each column is read from its
        ' own table at the span index.
        SubReport1.Report = New ARptKSAft_Sub1(TowerSource(dtKariage, _IstFrmMain.DtShijitenHosei, values,
                                                           SameFormat(LoadFormat(_printTani), "V", "H", "G")))
        ' 仮上げ後の張力 TF はどちらの検討でも計算される
        SubReport2.Report = New ARptKSAft_Sub2(SpanSource(dtKariage, LoadFormat(_printTani),
                                                          dtKariage.Columns("Tko"), ClsCalc.dtTF(_printTani).Columns("TF")))
    End Sub

End Class
