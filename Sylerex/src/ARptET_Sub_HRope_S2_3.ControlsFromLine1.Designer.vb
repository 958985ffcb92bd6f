Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport デザイナで生成されたコード "

    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox1037 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To03 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
