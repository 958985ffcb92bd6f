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
        Select Case FrmSylerexMain.IstFrmSylerexMain.DtSylerex.Rows.Count
            Case Is <= 20
                Me.ARptS_Kentou.Report = New ARptKKKSK_Sub1()
            Case Is <= 40
                Me.ARptS_Kentou.Report = New ARptKKKSK_Sub2()
            Case Else
                Me.ARptS_Kentou.Report = New ARptKKKSK_Sub3()
        End Select
    End Sub

End Class
