Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
