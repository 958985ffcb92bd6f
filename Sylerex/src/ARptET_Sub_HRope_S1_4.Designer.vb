Option Strict Off
Option Explicit On

Partial Public Class ARptET_Sub_HRope_S1_4
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    'Component は ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更してください。
    'コード エディタを使用して変更しないでください。
    
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        
        MyBase.Dispose(disposing)
        
    End Sub
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
