''' <summary>
''' 弛度、横振れ角、横振れ巾の検討の帳票。FrmK_ECYK の印刷で FrmReport が開く。
''' </summary>
Partial Public Class ARptCYK
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' InitializeComponent builds the designer controls, including ARptS_Kentou, which ReportStart
    ''' later fills, so it must run before the report starts.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 鉄塔数に合う列数（21、42、63）の本文サブレポートをセットする
    ''' </summary>
    Private Sub ARptCYK_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Set at ReportStart so the sub-report is chosen before any section renders.
        Me.ARptS_Kentou.Report = FrmReport.SubByTowerCount(Of ARptCYK_Sub1, ARptCYK_Sub2, ARptCYK_Sub3)()
    End Sub

End Class
