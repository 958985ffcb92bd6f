Partial Public Class ARptKDRT_Aft
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
