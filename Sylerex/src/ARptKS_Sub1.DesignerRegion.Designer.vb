Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region "Windows フォーム デザイナによって生成されたコード "
#End Region
End Class
