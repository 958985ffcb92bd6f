Partial Class ARptET_Sub_HRope_S2_4
	Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Active Reports デザイナーとの接続またはコンポーネント変更のために必要です。
    'コードの変更は、デザイン ビューのコードエディタを使用して行ってください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
