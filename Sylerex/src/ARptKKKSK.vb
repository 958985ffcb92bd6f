''' <summary>
''' カテナリー角、金車接触角(抱き角)の検討の帳票。FrmK_EKKKSK の印刷で FrmReport が開く。
''' </summary>
Partial Public Class ARptKKKSK
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 鉄塔数に合う列数（21、42、63）の本文サブレポートをセットする
    ''' </summary>
    Private Sub ARptKKKSK_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The body sub-report comes from SubByTowerCount over three variants, which fill one, two
        ' and three position labels respectively.
        Me.ARptS_Kentou.Report = FrmReport.SubByTowerCount(Of ARptKKKSK_Sub1, ARptKKKSK_Sub2, ARptKKKSK_Sub3)()
    End Sub

End Class
