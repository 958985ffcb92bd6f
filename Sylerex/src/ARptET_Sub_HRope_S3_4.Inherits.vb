Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
