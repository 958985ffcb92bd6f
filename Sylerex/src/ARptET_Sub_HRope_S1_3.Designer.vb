Partial Public Class ARptET_Sub_HRope_S1_3
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    'DesignerControl を使ってレポートを変更する場合は、次のプロシージャ 
    'を分離しないでください。コード編集を使用して変更すると、エラーが発生することがあります。 
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
