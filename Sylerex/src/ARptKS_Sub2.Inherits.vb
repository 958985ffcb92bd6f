Partial Public Class ARptKS_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
