Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
