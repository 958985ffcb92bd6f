Partial Public Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Friend WithEvents txtTNo23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd35 As DataDynamics.ActiveReports.TextBox
End Class
