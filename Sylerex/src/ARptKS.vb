''' <summary>
''' 検討結果一覧の帳票。FrmKS の印刷で FrmReport が開く。
''' </summary>
Partial Public Class ARptKS
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The constructor only builds the layout; the body subreport is attached later, at report
    ''' start.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 鉄塔数に合う列数（21、42、63）の本文サブレポートをセットする
    ''' </summary>
    Private Sub ARptKS_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The body subreport is chosen at report start, not at construction, so the layout follows
        ' the data in effect when printing begins.
        Me.ARptS_Kentou.Report = FrmReport.SubByTowerCount(Of ARptKS_Sub1, ARptKS_Sub2, ArptKS_Sub3)()
    End Sub

End Class
