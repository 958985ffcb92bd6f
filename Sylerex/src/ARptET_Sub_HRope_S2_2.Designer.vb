Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET_Sub_HRope_S2_2))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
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
        Me.Line3 = New DataDynamics.ActiveReports.Line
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
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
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
        CType(Me.txtTNo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip22, System.ComponentModel.ISupportInitialize).BeginInit()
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
    End Sub
    
End Class
