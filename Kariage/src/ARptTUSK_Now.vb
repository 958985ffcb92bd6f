Imports Cls

''' <summary>
''' 仮上げ時の鉄塔腕金に加わる垂直荷重（無風時）
''' </summary>
Public Class ARptTUSK_Now
    Inherits ARptKariage

    Private _IstFrmMain As FrmKariageMain
    Private _IstFrmKTUSK As FrmK_KTUSK
    Private ReadOnly _printTani As Boolean

    Public Sub New()
        MyBase.New("仮上げ時の鉄塔腕金に加わる垂直荷重（無風時）")

        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        _IstFrmKTUSK = FrmK_KTUSK.IstFrmK_KTUSK
        ' PrintTani is read once, so the report keeps the print unit chosen when it was built.
        _printTani = _IstFrmKTUSK.PrintTani
    End Sub

    ''' <summary>
    ''' Unlike the strong-wind report, no wind speed or elasticity rows are added. The conditions
    ''' list is the same.
    ''' </summary>
    Private Sub ARptTUSK_Now_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim tani As String = ClsMy.MyIIF(_printTani, "kN", "kgf")
        AddConditions(_IstFrmMain, _printTani, "仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "電力線重量および種別", "同時仮上げ条数",
                      "使用金車重量", "作業員重量")
        AddRow(Nothing, "Vw ： 電力線重量による垂直荷重、Vt ： 仮上げ時水平張力による垂直分力、V ： 全垂直荷重 [" & tani & "]")
        AddRow(Nothing, "V = Vw + Vt + KG + SG （KG ： 使用金車重量、SG ： 作業員重量）")
        AddRow("最大垂直荷重", TUSKResult(_printTani))
        ' Each header is placed at the left position with the same index, and both arrays hold ten
        ' entries.
        SetColumns({"No.", "鉄塔番号", "S(m)", "θ(°')", "h(m)", "Tko(" & tani & ")", "Vw(" & tani & ")", "Vt(" & tani & ")", "V(" & tani & ")", "備考"},
                   {0.34F, 0.99F, 2.12F, 2.91F, 3.7F, 4.5F, 5.51F, 6.52F, 7.53F, 8.54F})

        ' One copy of the table for the print unit feeds both sub-reports.
        Dim dtKariage As DataTable = _IstFrmMain(_printTani)
        SubReport1.Report = New ARptTUSK_Now_Sub1(TowerSource(dtKariage, _IstFrmMain.DtShijitenHosei, _IstFrmKTUSK(_printTani),
                                                              SameFormat(LoadFormat(_printTani), "Vw", "Vt", "V")))
        ' Span tension here is the Tko column of that same table copy.
        SubReport2.Report = New ARptTUSK_Now_Sub2(SpanSource(dtKariage, LoadFormat(_printTani), dtKariage.Columns("Tko")))
    End Sub

End Class
