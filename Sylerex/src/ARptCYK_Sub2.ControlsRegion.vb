Option Strict Off
Option Explicit On

Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "デザイナで設定されたコントロール"
#End Region
End Class
