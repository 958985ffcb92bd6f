Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET_Sub_HRope_S2_4))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.txtTNo01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1037 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox88 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox110 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox131 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox152 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox174 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox196 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox217 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox238 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.txtT4Tsd01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox260 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox282 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox303 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox324 = New DataDynamics.ActiveReports.TextBox
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.txtTNo22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo38 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo39 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox346 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition2 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox370 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox392 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox413 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox434 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox456 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox478 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox499 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox520 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox542 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox564 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox585 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox606 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.txtT4Tsd22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox628 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox650 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox671 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox692 = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1037, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
        Me.InitializeComponentPart21()
        Me.InitializeComponentPart22()
        Me.InitializeComponentPart23()
    End Sub

End Class
