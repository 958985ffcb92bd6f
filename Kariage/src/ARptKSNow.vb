Imports Cls

''' <summary>
''' 仮上げ時検討一覧（検討した項目のみ）
''' </summary>
Public Class ARptKSNow
    Inherits ARptKariage

    Private _IstFrmMain As FrmKariageMain
    Private _IstFrmKSNow As FrmKSNow
    Private ReadOnly _printTani As Boolean

    Public Sub New()
        MyBase.New("仮上げ時検討一覧")

        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        _IstFrmKSNow = FrmKSNow.IstFrmKSNow
        ' The unit comes from the summary form, and every study table below is fetched in that
        ' same unit.
        _printTani = _IstFrmKSNow.PrintTani
    End Sub

    Private Sub ARptKSNow_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        AddConditions(_IstFrmMain, _printTani, "仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "電力線重量および種別", "同時仮上げ条数",
                      "使用金車重量", "作業員重量", "金車コードの安全率")

        ' 検討済み：0 腕金垂直荷重、1 金車台付けロープ張力、2 金車横振れ角、3 カテナリー角・金車接触角
        Dim kentouEnd() As Boolean = _IstFrmKSNow.KentouEnd
        Dim dtKariage As DataTable = _IstFrmMain(_printTani)
        ' values carries every column that any of the four studies can fill, with one row per span
        ' plus one for the D場-to-E場 layout. Columns from studies that are not done keep empty
        ' cells.
        Dim values As DataTable = ResultTable(dtKariage.Rows.Count + 1, "V", "H", "G", "η", "αd", "αe", "α", "φ")

        AddRow("鉄塔腕金に加わる垂直荷重", If(kentouEnd(0), TUSKResult(_printTani), "未検討"))
        AddRow("金車台付けロープ張力", If(kentouEnd(1), KDRTResult(_IstFrmMain, _printTani), "未検討"))
        ' The rope table supplies V, H and G here. If the swing-angle study is also done, its copy
        ' below runs later and replaces V and H, while G stays from this table.
        If kentouEnd(1) Then CopyColumns(values, FrmK_KKDRT.IstFrmK_KKDRT(_printTani), "V", "H", "G")
        If kentouEnd(2) Then
            Dim dtKKYK As DataTable = FrmK_KKYK.IstFrmK_KKYK(_printTani)
            Dim i As Integer = ClsMy.ScopeMaxValueIndex(dtKKYK.Columns("η"), True)
            ' η and the tower number are read from the same row, at the index of the largest η.
            AddRow("金車横振れ角", String.Format("ηmax = {0:0.00} [°] （No.{1}）", dtKKYK.Rows(i)("η"), dtKKYK.Rows(i)("鉄塔番号")))
            CopyColumns(values, dtKKYK, "V", "H", "η")
        Else
            AddRow("金車横振れ角", "未検討")
        End If
        If kentouEnd(3) Then
            Dim dtKKKKSK As DataTable = FrmK_KKKKSK.IstFrmK_KKKKSK.DtKatenaryKinsyaSKaku
            ' Only the largest φ across all rows is summarized. The α columns are copied without a
            ' summary line.
            AddRow("カテナリー角、金車接触角", String.Format("φmax = {0:0.00} [°]", ClsMy.ScopeMaxValue(dtKKKKSK.Columns("φ"), True)))
            CopyColumns(values, dtKKKKSK, "αd", "αe", "α", "φ")
        Else
            AddRow("カテナリー角、金車接触角", "未検討")
        End If

        Dim tani As String = ClsMy.MyIIF(_printTani, "(kN)", "(kgf)")
        SetColumns({"No.", "鉄塔番号", "S(m)", "h(m)", "Tko" & tani, "V" & tani, "H" & tani, "G" & tani, "η(°)", "αd(°)", "αe(°)", "α(°)", "φ(°)"},
                   {0.21F, 0.85F, 1.99F, 2.78F, 3.57F, 4.36F, 5.15F, 5.95F, 6.74F, 7.53F, 8.32F, 9.11F, 9.9F})

        ' Angles get the fixed two-decimal format and loads get the unit format. Dictionary.Add
        ' throws on a repeated key, so the two name sets must stay distinct.
        Dim formats As Dictionary(Of String, String) = SameFormat("{0,8:0.00}", "η", "αd", "αe", "α", "φ")
        For Each col As String In {"V", "H", "G"}
            formats.Add(col, LoadFormat(_printTani))
        Next
        SubReport1.Report = New ARptKSNow_Sub1(TowerSource(dtKariage, _IstFrmMain.DtShijitenHosei, values, formats))
        SubReport2.Report = New ARptKSNow_Sub2(SpanSource(dtKariage, LoadFormat(_printTani), dtKariage.Columns("Tko")))
    End Sub

End Class
