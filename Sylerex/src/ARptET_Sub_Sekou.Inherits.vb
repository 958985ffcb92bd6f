Partial Public Class ARptET_Sub_Sekou
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
