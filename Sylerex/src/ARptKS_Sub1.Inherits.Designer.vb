Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
