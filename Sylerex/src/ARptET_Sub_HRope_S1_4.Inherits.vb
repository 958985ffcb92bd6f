Partial Public Class ARptET_Sub_HRope_S1_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
