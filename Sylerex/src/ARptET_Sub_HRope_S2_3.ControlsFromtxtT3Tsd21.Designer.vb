Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReport Designer generated code "

    Friend WithEvents txtT3Tsd21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox174 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox196 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox217 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox238 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTNo22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo25 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
