Partial Public Class ARptTUSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3
End Class
