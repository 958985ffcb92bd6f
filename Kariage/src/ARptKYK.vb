Imports Cls

''' <summary>
''' 仮上げ時の延線金車横振れ角の検討
''' </summary>
Public Class ARptKYK
    Inherits ARptKariage

    Private _IstFrmMain As FrmKariageMain
    Private _IstFrmKKYK As FrmK_KKYK
    Private ReadOnly _printTani As Boolean

    Public Sub New()
        MyBase.New("仮上げ時の延線金車横振れ角の検討")

        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        _IstFrmKKYK = FrmK_KKYK.IstFrmK_KKYK
        ' The unit comes from the swing-angle form. It affects only V, H and Tko, not η.
        _printTani = _IstFrmKKYK.PrintTani
    End Sub

    Private Sub ARptKYK_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim tani As String = ClsMy.MyIIF(_printTani, "kN", "kgf")
        AddConditions(_IstFrmMain, _printTani, "仮上げアーム", "仮上げ方向", "仮上げ開始径間番号", "電力線重量および種別", "同時仮上げ条数",
                      "使用金車重量")
        ' This caption-less legend spans the full row width. The unit in brackets covers V and H,
        ' while η stays in degrees.
        AddRow(Nothing, "V ： 仮上げ時垂直荷重、H ： 仮上げ時水平横荷重 [" & tani & "]、η = tan⁻¹(H / V) ： 金車横振れ角 [°]")

        ' η は単位系によらない
        Dim dtKKYK As DataTable = _IstFrmKKYK(_printTani)
        ' The η value and the tower number printed in the summary both come from the row at this
        ' index in dtKKYK.
        Dim maxIndex As Integer = ClsMy.ScopeMaxValueIndex(dtKKYK.Columns("η"), True)
        AddRow("最大金車横振れ角", String.Format("ηmax = {0:0.00} [°] （No.{1}）", dtKKYK.Rows(maxIndex)("η"), dtKKYK.Rows(maxIndex)("鉄塔番号")))
        SetColumns({"No.", "鉄塔番号", "S(m)", "θ(°')", "h(m)", "Tko(" & tani & ")", "V(" & tani & ")", "H(" & tani & ")", "η(°)", "備考"},
                   {0.34F, 0.99F, 2.12F, 2.91F, 3.7F, 4.5F, 5.46F, 6.42F, 7.39F, 8.35F})

        ' V and H take the unit load format, and η always takes two decimals in an 8-wide field,
        ' so 35.271 prints as "   35.27".
        Dim formats As Dictionary(Of String, String) = SameFormat(LoadFormat(_printTani), "V", "H")
        formats.Add("η", "{0,8:0.00}")
        Dim dtKariage As DataTable = _IstFrmMain(_printTani)
        SubReport1.Report = New ARptKYK_Sub1(TowerSource(dtKariage, _IstFrmMain.DtShijitenHosei, dtKKYK, formats))
        SubReport2.Report = New ARptKYK_Sub2(SpanSource(dtKariage, LoadFormat(_printTani), dtKariage.Columns("Tko")))
    End Sub

End Class
