Partial Public Class ARptET_Sub_HRope_S2_1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.TextBox1037, Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.Line3, Me.Line5, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.TextBox346, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtT1Tsd22, Me.txtT1Tsd23, Me.txtT1Tsd24, Me.txtT1Tsd25, Me.txtT1Tsd26, Me.txtT1Tsd27, Me.txtT1Tsd28, Me.txtT1Tsd29, Me.txtT1Tsd30, Me.txtT1Tsd31, Me.txtT1Tsd32, Me.txtT1Tsd33, Me.txtT1Tsd34, Me.txtT1Tsd35, Me.txtT1Tsd36, Me.txtT1Tsd37, Me.txtT1Tsd38, Me.txtT1Tsd39, Me.txtT1Tsd40, Me.txtT1Tsd41, Me.txtT1Tsd42, Me.TextBox370, Me.txtT1Tse22, Me.txtT1Tse23, Me.txtT1Tse24, Me.txtT1Tse25, Me.txtT1Tse26, Me.txtT1Tse27, Me.txtT1Tse28, Me.txtT1Tse29, Me.txtT1Tse30, Me.txtT1Tse31, Me.txtT1Tse32, Me.txtT1Tse33, Me.txtT1Tse34, Me.txtT1Tse35, Me.txtT1Tse36, Me.txtT1Tse37, Me.txtT1Tse38, Me.txtT1Tse39, Me.txtT1Tse40, Me.txtT1Tse41, Me.txtT1Tse42, Me.TextBox392, Me.txtT1To21, Me.txtT1To22, Me.txtT1To23, Me.txtT1To24, Me.txtT1To25, Me.txtT1To26, Me.txtT1To27, Me.txtT1To28, Me.txtT1To29, Me.txtT1To30, Me.txtT1To31, Me.txtT1To32, Me.txtT1To33, Me.txtT1To34, Me.txtT1To35, Me.txtT1To36, Me.txtT1To37, Me.txtT1To38, Me.txtT1To39, Me.txtT1To40, Me.TextBox413, Me.txtT1Dip21, Me.txtT1Dip22, Me.txtT1Dip23, Me.txtT1Dip24, Me.txtT1Dip25, Me.txtT1Dip26, Me.txtT1Dip27, Me.txtT1Dip28, Me.txtT1Dip29, Me.txtT1Dip30, Me.txtT1Dip31, Me.txtT1Dip32, Me.txtT1Dip33, Me.txtT1Dip34, Me.txtT1Dip35, Me.txtT1Dip36, Me.txtT1Dip37, Me.txtT1Dip38, Me.txtT1Dip39, Me.txtT1Dip40, Me.TextBox434, Me.Line6})
        Me.Detail.Height = 1.794004!
        Me.Detail.Name = "Detail"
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
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.9089813!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.9089813!
        Me.Line3.Y2 = 0.9089813!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtT1Dip21.Text = Nothing
        Me.txtT1Dip21.Top = 1.644398!
        Me.txtT1Dip21.Width = 0.472441!
        '
        'txtT1Dip22
        '
        Me.txtT1Dip22.Height = 0.1496063!
        Me.txtT1Dip22.Left = 1.333333!
        Me.txtT1Dip22.Name = "txtT1Dip22"
        Me.txtT1Dip22.Text = Nothing
        Me.txtT1Dip22.Top = 1.644398!
        Me.txtT1Dip22.Width = 0.472441!
        '
        'txtT1Dip23
        '
        Me.txtT1Dip23.Height = 0.1496063!
        Me.txtT1Dip23.Left = 1.822917!
        Me.txtT1Dip23.Name = "txtT1Dip23"
        Me.txtT1Dip23.Text = Nothing
        Me.txtT1Dip23.Top = 1.644398!
        Me.txtT1Dip23.Width = 0.472441!
        '
        'txtT1Dip24
        '
        Me.txtT1Dip24.Height = 0.1496063!
        Me.txtT1Dip24.Left = 2.3125!
        Me.txtT1Dip24.Name = "txtT1Dip24"
        Me.txtT1Dip24.Text = Nothing
        Me.txtT1Dip24.Top = 1.644398!
        Me.txtT1Dip24.Width = 0.472441!
        '
        'txtT1Dip25
        '
        Me.txtT1Dip25.Height = 0.1496063!
        Me.txtT1Dip25.Left = 2.802083!
        Me.txtT1Dip25.Name = "txtT1Dip25"
        Me.txtT1Dip25.Text = Nothing
        Me.txtT1Dip25.Top = 1.644398!
        Me.txtT1Dip25.Width = 0.472441!
        '
        'txtT1Dip26
        '
        Me.txtT1Dip26.Height = 0.1496063!
        Me.txtT1Dip26.Left = 3.291666!
        Me.txtT1Dip26.Name = "txtT1Dip26"
        Me.txtT1Dip26.Text = Nothing
        Me.txtT1Dip26.Top = 1.644398!
        Me.txtT1Dip26.Width = 0.472441!
        '
        'txtT1Dip27
        '
        Me.txtT1Dip27.Height = 0.1496063!
        Me.txtT1Dip27.Left = 3.78125!
        Me.txtT1Dip27.Name = "txtT1Dip27"
        Me.txtT1Dip27.Text = Nothing
        Me.txtT1Dip27.Top = 1.644398!
        Me.txtT1Dip27.Width = 0.472441!
        '
        'txtT1Dip28
        '
        Me.txtT1Dip28.Height = 0.1496063!
        Me.txtT1Dip28.Left = 4.270833!
        Me.txtT1Dip28.Name = "txtT1Dip28"
        Me.txtT1Dip28.Text = Nothing
        Me.txtT1Dip28.Top = 1.644398!
        Me.txtT1Dip28.Width = 0.472441!
        '
        'txtT1Dip29
        '
        Me.txtT1Dip29.Height = 0.1496063!
        Me.txtT1Dip29.Left = 4.760416!
        Me.txtT1Dip29.Name = "txtT1Dip29"
        Me.txtT1Dip29.Text = Nothing
        Me.txtT1Dip29.Top = 1.644398!
        Me.txtT1Dip29.Width = 0.472441!
        '
        'txtT1Dip30
        '
        Me.txtT1Dip30.Height = 0.1496063!
        Me.txtT1Dip30.Left = 5.25!
        Me.txtT1Dip30.Name = "txtT1Dip30"
        Me.txtT1Dip30.Text = Nothing
        Me.txtT1Dip30.Top = 1.644398!
        Me.txtT1Dip30.Width = 0.472441!
        '
        'txtT1Dip31
        '
        Me.txtT1Dip31.Height = 0.1496063!
        Me.txtT1Dip31.Left = 5.739583!
        Me.txtT1Dip31.Name = "txtT1Dip31"
        Me.txtT1Dip31.Text = Nothing
        Me.txtT1Dip31.Top = 1.644398!
        Me.txtT1Dip31.Width = 0.472441!
        '
        'txtT1Dip32
        '
        Me.txtT1Dip32.Height = 0.1496063!
        Me.txtT1Dip32.Left = 6.229166!
        Me.txtT1Dip32.Name = "txtT1Dip32"
        Me.txtT1Dip32.Text = Nothing
        Me.txtT1Dip32.Top = 1.644398!
        Me.txtT1Dip32.Width = 0.472441!
        '
        'txtT1Dip33
        '
        Me.txtT1Dip33.Height = 0.1496063!
        Me.txtT1Dip33.Left = 6.71875!
        Me.txtT1Dip33.Name = "txtT1Dip33"
        Me.txtT1Dip33.Text = Nothing
        Me.txtT1Dip33.Top = 1.644398!
        Me.txtT1Dip33.Width = 0.472441!
        '
        'txtT1Dip34
        '
        Me.txtT1Dip34.Height = 0.1496063!
        Me.txtT1Dip34.Left = 7.208333!
        Me.txtT1Dip34.Name = "txtT1Dip34"
        Me.txtT1Dip34.Text = Nothing
        Me.txtT1Dip34.Top = 1.644398!
        Me.txtT1Dip34.Width = 0.472441!
        '
        'txtT1Dip35
        '
        Me.txtT1Dip35.Height = 0.1496063!
        Me.txtT1Dip35.Left = 7.697916!
        Me.txtT1Dip35.Name = "txtT1Dip35"
        Me.txtT1Dip35.Text = Nothing
        Me.txtT1Dip35.Top = 1.644398!
        Me.txtT1Dip35.Width = 0.472441!
        '
        'txtT1Dip36
        '
        Me.txtT1Dip36.Height = 0.1496063!
        Me.txtT1Dip36.Left = 8.1875!
        Me.txtT1Dip36.Name = "txtT1Dip36"
        Me.txtT1Dip36.Text = Nothing
        Me.txtT1Dip36.Top = 1.644398!
        Me.txtT1Dip36.Width = 0.472441!
        '
        'txtT1Dip37
        '
        Me.txtT1Dip37.Height = 0.1496063!
        Me.txtT1Dip37.Left = 8.677083!
        Me.txtT1Dip37.Name = "txtT1Dip37"
        Me.txtT1Dip37.Text = Nothing
        Me.txtT1Dip37.Top = 1.644398!
        Me.txtT1Dip37.Width = 0.472441!
        '
        'txtT1Dip38
        '
        Me.txtT1Dip38.Height = 0.1496063!
        Me.txtT1Dip38.Left = 9.166666!
        Me.txtT1Dip38.Name = "txtT1Dip38"
        Me.txtT1Dip38.Text = Nothing
        Me.txtT1Dip38.Top = 1.644398!
        Me.txtT1Dip38.Width = 0.472441!
        '
        'txtT1Dip39
        '
        Me.txtT1Dip39.Height = 0.1496063!
        Me.txtT1Dip39.Left = 9.656249!
        Me.txtT1Dip39.Name = "txtT1Dip39"
        Me.txtT1Dip39.Text = Nothing
        Me.txtT1Dip39.Top = 1.644398!
        Me.txtT1Dip39.Width = 0.472441!
        '
        'txtT1Dip40
        '
        Me.txtT1Dip40.Height = 0.1496063!
        Me.txtT1Dip40.Left = 10.14583!
        Me.txtT1Dip40.Name = "txtT1Dip40"
        Me.txtT1Dip40.Text = Nothing
        Me.txtT1Dip40.Top = 1.644398!
        Me.txtT1Dip40.Width = 0.472441!
        '
        'TextBox434
        '
        Me.TextBox434.Height = 0.1496063!
        Me.TextBox434.Left = 0.0!
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox434.Text = "DIP"
        Me.TextBox434.Top = 1.644398!
        Me.TextBox434.Width = 0.472441!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 1.667707!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 1.667707!
        Me.Line6.Y2 = 1.667707!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
