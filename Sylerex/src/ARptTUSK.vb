''' <summary>
''' 腕金垂直荷重の検討の帳票。FrmK_ETUSK の印刷で FrmReport が開く。
''' </summary>
Partial Public Class ARptTUSK
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 鉄塔数に合う列数（42、63）の本文サブレポートをセットする
    ''' </summary>
    Private Sub ARptTUSK_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Sub2 is passed twice, so there are two layouts: Sub2 labels two position blocks of 21
        ' load cases, Sub3 labels three.
        Me.ARptS_Kentou.Report = FrmReport.SubByTowerCount(Of ARptTUSK_Sub2, ARptTUSK_Sub2, ARptTUSK_Sub3)()
    End Sub

End Class
