Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "デザイナーで設定したコントロール変数の宣言"
#End Region

End Class
