Partial Public Class ARptET_Sub_HRope_S1_3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.txtT2Tsd01, Me.txtT2Tsd02, Me.txtT2Tsd03, Me.txtT2Tsd04, Me.txtT2Tsd05, Me.txtT2Tsd06, Me.txtT2Tsd07, Me.txtT2Tsd08, Me.txtT2Tsd09, Me.txtT2Tsd10, Me.txtT2Tsd11, Me.txtT2Tsd12, Me.txtT2Tsd13, Me.txtT2Tsd14, Me.txtT2Tsd15, Me.txtT2Tsd16, Me.txtT2Tsd17, Me.txtT2Tsd18, Me.txtT2Tsd19, Me.txtT2Tsd20, Me.txtT2Tsd21, Me.TextBox88, Me.txtT2Tse01, Me.txtT2Tse02, Me.txtT2Tse03, Me.txtT2Tse04, Me.txtT2Tse05, Me.txtT2Tse06, Me.txtT2Tse07, Me.txtT2Tse08, Me.txtT2Tse09, Me.txtT2Tse10, Me.txtT2Tse11, Me.txtT2Tse12, Me.txtT2Tse13, Me.txtT2Tse14, Me.txtT2Tse15, Me.txtT2Tse16, Me.txtT2Tse17, Me.txtT2Tse18, Me.txtT2Tse19, Me.txtT2Tse20, Me.txtT2Tse21, Me.TextBox110, Me.txtT2To01, Me.txtT2To02, Me.txtT2To03, Me.txtT2To04, Me.txtT2To05, Me.txtT2To06, Me.txtT2To07, Me.txtT2To08, Me.txtT2To09, Me.txtT2To10, Me.txtT2To11, Me.txtT2To12, Me.txtT2To13, Me.txtT2To14, Me.txtT2To15, Me.txtT2To16, Me.txtT2To17, Me.txtT2To18, Me.txtT2To19, Me.txtT2To20, Me.TextBox131, Me.txtT2Dip01, Me.txtT2Dip02, Me.txtT2Dip03, Me.txtT2Dip04, Me.txtT2Dip05, Me.txtT2Dip06, Me.txtT2Dip07, Me.txtT2Dip08, Me.txtT2Dip09, Me.txtT2Dip10, Me.txtT2Dip11, Me.txtT2Dip12, Me.txtT2Dip13, Me.txtT2Dip14, Me.txtT2Dip15, Me.txtT2Dip16, Me.txtT2Dip17, Me.txtT2Dip18, Me.txtT2Dip19, Me.txtT2Dip20, Me.TextBox152, Me.txtT3Tsd01, Me.txtT3Tsd02, Me.txtT3Tsd03, Me.txtT3Tsd04, Me.txtT3Tsd05, Me.txtT3Tsd06, Me.txtT3Tsd07, Me.txtT3Tsd08, Me.txtT3Tsd09, Me.txtT3Tsd10, Me.txtT3Tsd11, Me.txtT3Tsd12, Me.txtT3Tsd13, Me.txtT3Tsd14, Me.txtT3Tsd15, Me.txtT3Tsd16, Me.txtT3Tsd17, Me.txtT3Tsd18, Me.txtT3Tsd19, Me.txtT3Tsd20, Me.txtT3Tsd21, Me.TextBox174, Me.txtT3Tse01, Me.txtT3Tse02, Me.txtT3Tse03, Me.txtT3Tse04, Me.txtT3Tse05, Me.txtT3Tse06, Me.txtT3Tse07, Me.txtT3Tse08, Me.txtT3Tse09, Me.txtT3Tse10, Me.txtT3Tse11, Me.txtT3Tse12, Me.txtT3Tse13, Me.txtT3Tse14, Me.txtT3Tse15, Me.txtT3Tse16, Me.txtT3Tse17, Me.txtT3Tse18, Me.txtT3Tse19, Me.txtT3Tse20, Me.txtT3Tse21, Me.TextBox196, Me.txtT3To01, Me.txtT3To02, Me.txtT3To03, Me.txtT3To04, Me.txtT3To05, Me.txtT3To06, Me.txtT3To07, Me.txtT3To08, Me.txtT3To09, Me.txtT3To10, Me.txtT3To11, Me.txtT3To12, Me.txtT3To13, Me.txtT3To14, Me.txtT3To15, Me.txtT3To16, Me.txtT3To17, Me.txtT3To18, Me.txtT3To19, Me.txtT3To20, Me.TextBox217, Me.txtT3Dip01, Me.txtT3Dip02, Me.txtT3Dip03, Me.txtT3Dip04, Me.txtT3Dip05, Me.txtT3Dip06, Me.txtT3Dip07, Me.txtT3Dip08, Me.txtT3Dip09, Me.txtT3Dip10, Me.txtT3Dip11, Me.txtT3Dip12, Me.txtT3Dip13, Me.txtT3Dip14, Me.txtT3Dip15, Me.txtT3Dip16, Me.txtT3Dip17, Me.txtT3Dip18, Me.txtT3Dip19, Me.txtT3Dip20, Me.TextBox238, Me.Line3})
        Me.Detail.Height = 2.025001!
        Me.Detail.Name = "Detail"
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Text = "(@)"
        Me.txtJyoutaiNo.Top = 0.04166667!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041668!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Text = Nothing
        Me.txtPosition.Top = 0.04166667!
        Me.txtPosition.Width = 10.26378!
        '
        'txtT1Tsd01
        '
        Me.txtT1Tsd01.Height = 0.1496063!
        Me.txtT1Tsd01.Left = 0.6041667!
        Me.txtT1Tsd01.Name = "txtT1Tsd01"
        Me.txtT1Tsd01.Text = Nothing
        Me.txtT1Tsd01.Top = 0.1852363!
        Me.txtT1Tsd01.Width = 0.472441!
        '
        'txtT1Tsd02
        '
        Me.txtT1Tsd02.Height = 0.1496063!
        Me.txtT1Tsd02.Left = 1.09375!
        Me.txtT1Tsd02.Name = "txtT1Tsd02"
        Me.txtT1Tsd02.Text = Nothing
        Me.txtT1Tsd02.Top = 0.1852363!
        Me.txtT1Tsd02.Width = 0.472441!
        '
        'txtT1Tsd03
        '
        Me.txtT1Tsd03.Height = 0.1496063!
        Me.txtT1Tsd03.Left = 1.583333!
        Me.txtT1Tsd03.Name = "txtT1Tsd03"
        Me.txtT1Tsd03.Text = Nothing
        Me.txtT1Tsd03.Top = 0.1852363!
        Me.txtT1Tsd03.Width = 0.472441!
        '
        'txtT1Tsd04
        '
        Me.txtT1Tsd04.Height = 0.1496063!
        Me.txtT1Tsd04.Left = 2.072917!
        Me.txtT1Tsd04.Name = "txtT1Tsd04"
        Me.txtT1Tsd04.Text = Nothing
        Me.txtT1Tsd04.Top = 0.1852363!
        Me.txtT1Tsd04.Width = 0.472441!
        '
        'txtT1Tsd05
        '
        Me.txtT1Tsd05.Height = 0.1496063!
        Me.txtT1Tsd05.Left = 2.5625!
        Me.txtT1Tsd05.Name = "txtT1Tsd05"
        Me.txtT1Tsd05.Text = Nothing
        Me.txtT1Tsd05.Top = 0.1852363!
        Me.txtT1Tsd05.Width = 0.472441!
        '
        'txtT1Tsd06
        '
        Me.txtT1Tsd06.Height = 0.1496063!
        Me.txtT1Tsd06.Left = 3.052083!
        Me.txtT1Tsd06.Name = "txtT1Tsd06"
        Me.txtT1Tsd06.Text = Nothing
        Me.txtT1Tsd06.Top = 0.1852363!
        Me.txtT1Tsd06.Width = 0.472441!
        '
        'txtT1Tsd07
        '
        Me.txtT1Tsd07.Height = 0.1496063!
        Me.txtT1Tsd07.Left = 3.541666!
        Me.txtT1Tsd07.Name = "txtT1Tsd07"
        Me.txtT1Tsd07.Text = Nothing
        Me.txtT1Tsd07.Top = 0.1852363!
        Me.txtT1Tsd07.Width = 0.472441!
        '
        'txtT1Tsd08
        '
        Me.txtT1Tsd08.Height = 0.1496063!
        Me.txtT1Tsd08.Left = 4.03125!
        Me.txtT1Tsd08.Name = "txtT1Tsd08"
        Me.txtT1Tsd08.Text = Nothing
        Me.txtT1Tsd08.Top = 0.1852363!
        Me.txtT1Tsd08.Width = 0.472441!
        '
        'txtT1Tsd09
        '
        Me.txtT1Tsd09.Height = 0.1496063!
        Me.txtT1Tsd09.Left = 4.520833!
        Me.txtT1Tsd09.Name = "txtT1Tsd09"
        Me.txtT1Tsd09.Text = Nothing
        Me.txtT1Tsd09.Top = 0.1852363!
        Me.txtT1Tsd09.Width = 0.472441!
        '
        'txtT1Tsd10
        '
        Me.txtT1Tsd10.Height = 0.1496063!
        Me.txtT1Tsd10.Left = 5.010416!
        Me.txtT1Tsd10.Name = "txtT1Tsd10"
        Me.txtT1Tsd10.Text = Nothing
        Me.txtT1Tsd10.Top = 0.1852363!
        Me.txtT1Tsd10.Width = 0.472441!
        '
        'txtT1Tsd11
        '
        Me.txtT1Tsd11.Height = 0.1496063!
        Me.txtT1Tsd11.Left = 5.5!
        Me.txtT1Tsd11.Name = "txtT1Tsd11"
        Me.txtT1Tsd11.Text = Nothing
        Me.txtT1Tsd11.Top = 0.1852363!
        Me.txtT1Tsd11.Width = 0.472441!
        '
        'txtT1Tsd12
        '
        Me.txtT1Tsd12.Height = 0.1496063!
        Me.txtT1Tsd12.Left = 5.989583!
        Me.txtT1Tsd12.Name = "txtT1Tsd12"
        Me.txtT1Tsd12.Text = Nothing
        Me.txtT1Tsd12.Top = 0.1852363!
        Me.txtT1Tsd12.Width = 0.472441!
        '
        'txtT1Tsd13
        '
        Me.txtT1Tsd13.Height = 0.1496063!
        Me.txtT1Tsd13.Left = 6.479166!
        Me.txtT1Tsd13.Name = "txtT1Tsd13"
        Me.txtT1Tsd13.Text = Nothing
        Me.txtT1Tsd13.Top = 0.1852363!
        Me.txtT1Tsd13.Width = 0.472441!
        '
        'txtT1Tsd14
        '
        Me.txtT1Tsd14.Height = 0.1496063!
        Me.txtT1Tsd14.Left = 6.96875!
        Me.txtT1Tsd14.Name = "txtT1Tsd14"
        Me.txtT1Tsd14.Text = Nothing
        Me.txtT1Tsd14.Top = 0.1852363!
        Me.txtT1Tsd14.Width = 0.472441!
        '
        'txtT1Tsd15
        '
        Me.txtT1Tsd15.Height = 0.1496063!
        Me.txtT1Tsd15.Left = 7.458333!
        Me.txtT1Tsd15.Name = "txtT1Tsd15"
        Me.txtT1Tsd15.Text = Nothing
        Me.txtT1Tsd15.Top = 0.1852363!
        Me.txtT1Tsd15.Width = 0.472441!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.Line2, Me.TextBox1037, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21})
        Me.GroupHeader1.Height = 0.1687495!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1496063!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Text = Nothing
        Me.txtTNo01.Top = 0.01271325!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1496063!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Text = Nothing
        Me.txtTNo02.Top = 0.01271325!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1496063!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Text = Nothing
        Me.txtTNo03.Top = 0.01271325!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1496063!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Text = Nothing
        Me.txtTNo04.Top = 0.01271325!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1496063!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Text = Nothing
        Me.txtTNo05.Top = 0.01271325!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1496063!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Text = Nothing
        Me.txtTNo06.Top = 0.01271325!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1496063!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Text = Nothing
        Me.txtTNo07.Top = 0.01271325!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1496063!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Text = Nothing
        Me.txtTNo08.Top = 0.01271325!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1496063!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Text = Nothing
        Me.txtTNo09.Top = 0.01271325!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1496063!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Text = Nothing
        Me.txtTNo10.Top = 0.01271325!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1496063!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Text = Nothing
        Me.txtTNo11.Top = 0.01271325!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1496063!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Text = Nothing
        Me.txtTNo12.Top = 0.01271325!
        Me.txtTNo12.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.1687495!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.1687495!
        Me.Line2.Y2 = 0.1687495!
        '
        'TextBox1037
        '
        Me.TextBox1037.Height = 0.1496063!
        Me.TextBox1037.Left = 0!
        Me.TextBox1037.Name = "TextBox1037"
        Me.TextBox1037.Text = "No"
        Me.TextBox1037.Top = 0.01271325!
        Me.TextBox1037.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1496063!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Text = Nothing
        Me.txtTNo13.Top = 0.01271325!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1496063!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Text = Nothing
        Me.txtTNo14.Top = 0.01271325!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1496063!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Text = Nothing
        Me.txtTNo15.Top = 0.01271325!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1496063!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Text = Nothing
        Me.txtTNo16.Top = 0.01271325!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1496063!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Text = Nothing
        Me.txtTNo17.Top = 0.01271325!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1496063!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Text = Nothing
        Me.txtTNo18.Top = 0.01271325!
        Me.txtTNo18.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1496063!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Text = Nothing
        Me.txtTNo19.Top = 0.01271325!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1496063!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Text = Nothing
        Me.txtTNo20.Top = 0.01271325!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1496063!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Text = Nothing
        Me.txtTNo21.Top = 0.01271325!
        Me.txtTNo21.Width = 0.472441!
    End Sub
End Class
