Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region "デザイナによるコントロール"

#End Region

End Class
