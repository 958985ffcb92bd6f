''' <summary>
''' 弛度、横振れ角、横振れ巾の検討の帳票。FrmK_ECYK の印刷で FrmReport が開く。
''' </summary>
Partial Public Class ARptCYK
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 鉄塔数に合う列数（21、42、63）の本文サブレポートをセットする
    ''' </summary>
    Private Sub ARptCYK_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Select Case FrmSylerexMain.IstFrmSylerexMain.DtSylerex.Rows.Count
            Case Is <= 20
                Me.ARptS_Kentou.Report = New ARptCYK_Sub1()
            Case Is <= 40
                Me.ARptS_Kentou.Report = New ARptCYK_Sub2()
            Case Else
                Me.ARptS_Kentou.Report = New ARptCYK_Sub3()
        End Select
    End Sub

End Class
