Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "コントロール宣言"
#End Region
End Class
