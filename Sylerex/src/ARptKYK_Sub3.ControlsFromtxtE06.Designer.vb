Partial Public Class ARptKYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Friend WithEvents txtE06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH32 As DataDynamics.ActiveReports.TextBox
End Class
