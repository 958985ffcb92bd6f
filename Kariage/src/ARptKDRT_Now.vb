Imports Cls

''' <summary>
''' 仮上げ時金車台付けロープ張力の検討（無風時）
''' </summary>
Public Class ARptKDRT_Now
    Inherits ARptKariage

    Private _IstFrmMain As FrmKariageMain
    Private _IstFrmKKDRT As FrmK_KKDRT
    Private ReadOnly _printTani As Boolean

    Public Sub New()
        MyBase.New("仮上げ時金車台付けロープ張力の検討（無風時）")

        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        _IstFrmKKDRT = FrmK_KKDRT.IstFrmK_KKDRT
        ' The unit is read once, from the rope-tension form, when the report is built. True prints
        ' kN and False prints kgf, and every label, table and format below follows it.
        _printTani = _IstFrmKKDRT.PrintTani
    End Sub

    Private Sub ARptKDRT_Now_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim tani As String = ClsMy.MyIIF(_printTani, "kN", "kgf")
        AddConditions(_IstFrmMain, _printTani, "仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "電力線重量および種別", "同時仮上げ条数",
                      "使用金車重量", "金車コードの安全率")
        ' A row without a caption spans the full width, so this legend sits as one line between
        ' the conditions and the result rows.
        AddRow(Nothing, "V ： 仮上げ時垂直荷重、H ： 仮上げ時水平横荷重、G ： 仮上げ時金車台付けロープ張力 [" & tani & "]")
        AddRow("金車台付けロープ", KDRTResult(_IstFrmMain, _printTani))

        Dim dtKKDRT As DataTable = _IstFrmKKDRT(_printTani)
        ' The index of the largest G and the row that supplies the tower number both come from
        ' dtKKDRT, so they refer to the same unit table.
        AddRow("最大金車台付けロープ張力発生鉄塔", "No." & dtKKDRT.Rows(ClsMy.ScopeMaxValueIndex(dtKKDRT.Columns("G"), True))("鉄塔番号").ToString)
        SetColumns({"No.", "鉄塔番号", "S(m)", "θ(°')", "h(m)", "Tko(" & tani & ")", "V(" & tani & ")", "H(" & tani & ")", "G(" & tani & ")", "備考"},
                   {0.34F, 0.99F, 2.12F, 2.91F, 3.7F, 4.5F, 5.46F, 6.42F, 7.39F, 8.35F})

        Dim dtKariage As DataTable = _IstFrmMain(_printTani)
        ' TowerSource reads dtKKDRT at the report row index, so its rows must line up with the
        ' D場-to-E場 layout, with tower k at row k.
        SubReport1.Report = New ARptKDRT_Now_Sub1(TowerSource(dtKariage, _IstFrmMain.DtShijitenHosei, dtKKDRT,
                                                              SameFormat(LoadFormat(_printTani), "V", "H", "G")))
        SubReport2.Report = New ARptKDRT_Now_Sub2(SpanSource(dtKariage, LoadFormat(_printTani), dtKariage.Columns("Tko")))
    End Sub

End Class
