Partial Public Class ARptKYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'ActiveReport はコンポーネント デザイナで編集できます。
    'コード エディタを使用しないでください。

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
