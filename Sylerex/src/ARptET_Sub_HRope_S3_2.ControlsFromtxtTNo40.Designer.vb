Partial Public Class ARptET_Sub_HRope_S3_2

    Inherits DataDynamics.ActiveReports.ActiveReport3


    Friend WithEvents txtTNo40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox346 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox370 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox392 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To22 As DataDynamics.ActiveReports.TextBox
End Class
