Partial Public Class ARptET_Sub_HRope_S1_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '/// <summary>
    '/// Required method for Designer support - do not modify
    '/// the contents of this method with the code editor.
    '/// </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET_Sub_HRope_S1_4))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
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
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.Line1 = New DataDynamics.ActiveReports.Line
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
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.TextBox1037 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo21 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.txtT1To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox324, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox1037, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!

        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
        Call Me.InitializeComponentPart12()

    End Sub

End Class
