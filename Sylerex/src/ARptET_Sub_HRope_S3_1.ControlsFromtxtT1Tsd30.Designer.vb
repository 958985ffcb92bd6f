Partial Public Class ARptET_Sub_HRope_S3_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '2016/01/19 油圧・情報収集配線 ADD START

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
    Friend WithEvents txtT1To23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox413 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip36 As DataDynamics.ActiveReports.TextBox

    '2016/01/19 油圧・情報収集配線 ADD END

End Class
