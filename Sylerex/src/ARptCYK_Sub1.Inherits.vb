Partial Public Class ARptCYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
