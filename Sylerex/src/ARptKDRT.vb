''' <summary>
''' 延線金車台付けロープ張力の検討の帳票。FrmK_EKDRT の印刷で FrmReport が開く。
''' </summary>
Partial Public Class ARptKDRT
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 鉄塔数に合う列数（21、42、63）の本文サブレポートをセットする
    ''' </summary>
    Private Sub ARptKDRT_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The subreport is chosen when the report starts, so the tower count at run time decides
        ' the column layout.
        Me.ARptS_Kentou.Report = FrmReport.SubByTowerCount(Of ARptKDRT_Sub1, ARptKDRT_Sub2, ARptKDRT_Sub3)()
    End Sub

End Class
