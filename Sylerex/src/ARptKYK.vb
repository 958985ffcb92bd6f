''' <summary>
''' 延線金車横振れ角の検討の帳票。FrmK_EKYK の印刷で FrmReport が開く。
''' </summary>
Partial Public Class ARptKYK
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
    Private Sub ARptKYK_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' The body subreport is chosen at report start, not at construction, so the layout follows
        ' the data in effect when printing begins.
        Me.ARptS_Kentou.Report = FrmReport.SubByTowerCount(Of ARptKYK_Sub1, ARptKYK_Sub2, ARptKYK_Sub3)()
    End Sub

End Class
