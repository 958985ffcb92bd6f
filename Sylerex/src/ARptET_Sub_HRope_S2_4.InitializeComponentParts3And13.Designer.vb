Partial Public Class ARptET_Sub_HRope_S2_4

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.TextBox1037, Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.txtT2Tsd01, Me.txtT2Tsd02, Me.txtT2Tsd03, Me.txtT2Tsd04, Me.txtT2Tsd05, Me.txtT2Tsd06, Me.txtT2Tsd07, Me.txtT2Tsd08, Me.txtT2Tsd09, Me.txtT2Tsd10, Me.txtT2Tsd11, Me.txtT2Tsd12, Me.txtT2Tsd13, Me.txtT2Tsd14, Me.txtT2Tsd15, Me.txtT2Tsd16, Me.txtT2Tsd17, Me.txtT2Tsd18, Me.txtT2Tsd19, Me.txtT2Tsd20, Me.txtT2Tsd21, Me.TextBox88, Me.txtT2Tse01, Me.txtT2Tse02, Me.txtT2Tse03, Me.txtT2Tse04, Me.txtT2Tse05, Me.txtT2Tse06, Me.txtT2Tse07, Me.txtT2Tse08, Me.txtT2Tse09, Me.txtT2Tse10, Me.txtT2Tse11, Me.txtT2Tse12, Me.txtT2Tse13, Me.txtT2Tse14, Me.txtT2Tse15, Me.txtT2Tse16, Me.txtT2Tse17, Me.txtT2Tse18, Me.txtT2Tse19, Me.txtT2Tse20, Me.txtT2Tse21, Me.TextBox110, Me.txtT2To01, Me.txtT2To02, Me.txtT2To03, Me.txtT2To04, Me.txtT2To05, Me.txtT2To06, Me.txtT2To07, Me.txtT2To08, Me.txtT2To09, Me.txtT2To10, Me.txtT2To11, Me.txtT2To12, Me.txtT2To13, Me.txtT2To14, Me.txtT2To15, Me.txtT2To16, Me.txtT2To17, Me.txtT2To18, Me.txtT2To19, Me.txtT2To20, Me.TextBox131, Me.txtT2Dip01, Me.txtT2Dip02, Me.txtT2Dip03, Me.txtT2Dip04, Me.txtT2Dip05, Me.txtT2Dip06, Me.txtT2Dip07, Me.txtT2Dip08, Me.txtT2Dip09, Me.txtT2Dip10, Me.txtT2Dip11, Me.txtT2Dip12, Me.txtT2Dip13, Me.txtT2Dip14, Me.txtT2Dip15, Me.txtT2Dip16, Me.txtT2Dip17, Me.txtT2Dip18, Me.txtT2Dip19, Me.txtT2Dip20, Me.TextBox152, Me.txtT3Tsd01, Me.txtT3Tsd02, Me.txtT3Tsd03, Me.txtT3Tsd04, Me.txtT3Tsd05, Me.txtT3Tsd06, Me.txtT3Tsd07, Me.txtT3Tsd08, Me.txtT3Tsd09, Me.txtT3Tsd10, Me.txtT3Tsd11, Me.txtT3Tsd12, Me.txtT3Tsd13, Me.txtT3Tsd14, Me.txtT3Tsd15, Me.txtT3Tsd16, Me.txtT3Tsd17, Me.txtT3Tsd18, Me.txtT3Tsd19, Me.txtT3Tsd20, Me.txtT3Tsd21, Me.TextBox174, Me.txtT3Tse01, Me.txtT3Tse02, Me.txtT3Tse03, Me.txtT3Tse04, Me.txtT3Tse05, Me.txtT3Tse06, Me.txtT3Tse07, Me.txtT3Tse08, Me.txtT3Tse09, Me.txtT3Tse10, Me.txtT3Tse11, Me.txtT3Tse12, Me.txtT3Tse13, Me.txtT3Tse14, Me.txtT3Tse15, Me.txtT3Tse16, Me.txtT3Tse17, Me.txtT3Tse18, Me.txtT3Tse19, Me.txtT3Tse20, Me.txtT3Tse21, Me.TextBox196, Me.txtT3To01, Me.txtT3To02, Me.txtT3To03, Me.txtT3To04, Me.txtT3To05, Me.txtT3To06, Me.txtT3To07, Me.txtT3To08, Me.txtT3To09, Me.txtT3To10, Me.txtT3To11, Me.txtT3To12, Me.txtT3To13, Me.txtT3To14, Me.txtT3To15, Me.txtT3To16, Me.txtT3To17, Me.txtT3To18, Me.txtT3To19, Me.txtT3To20, Me.TextBox217, Me.txtT3Dip01, Me.txtT3Dip02, Me.txtT3Dip03, Me.txtT3Dip04, Me.txtT3Dip05, Me.txtT3Dip06, Me.txtT3Dip07, Me.txtT3Dip08, Me.txtT3Dip09, Me.txtT3Dip10, Me.txtT3Dip11, Me.txtT3Dip12, Me.txtT3Dip13, Me.txtT3Dip14, Me.txtT3Dip15, Me.txtT3Dip16, Me.txtT3Dip17, Me.txtT3Dip18, Me.txtT3Dip19, Me.txtT3Dip20, Me.TextBox238, Me.Line3, Me.txtT4Tsd01, Me.txtT4Tsd02, Me.txtT4Tsd03, Me.txtT4Tsd04, Me.txtT4Tsd05, Me.txtT4Tsd06, Me.txtT4Tsd07, Me.txtT4Tsd08, Me.txtT4Tsd09, Me.txtT4Tsd10, Me.txtT4Tsd11, Me.txtT4Tsd12, Me.txtT4Tsd13, Me.txtT4Tsd14, Me.txtT4Tsd15, Me.txtT4Tsd16, Me.txtT4Tsd17, Me.txtT4Tsd18, Me.txtT4Tsd19, Me.txtT4Tsd20, Me.txtT4Tsd21, Me.TextBox260, Me.txtT4Tse01, Me.txtT4Tse02, Me.txtT4Tse03, Me.txtT4Tse04, Me.txtT4Tse05, Me.txtT4Tse06, Me.txtT4Tse07, Me.txtT4Tse08, Me.txtT4Tse09, Me.txtT4Tse10, Me.txtT4Tse11, Me.txtT4Tse12, Me.txtT4Tse13, Me.txtT4Tse14, Me.txtT4Tse15, Me.txtT4Tse16, Me.txtT4Tse17, Me.txtT4Tse18, Me.txtT4Tse19, Me.txtT4Tse20, Me.txtT4Tse21, Me.TextBox282, Me.txtT4To01, Me.txtT4To02, Me.txtT4To03, Me.txtT4To04, Me.txtT4To05, Me.txtT4To06, Me.txtT4To07, Me.txtT4To08, Me.txtT4To09, Me.txtT4To10, Me.txtT4To11, Me.txtT4To12, Me.txtT4To13, Me.txtT4To14, Me.txtT4To15, Me.txtT4To16, Me.txtT4To17, Me.txtT4To18, Me.txtT4To19, Me.txtT4To20, Me.TextBox303, Me.txtT4Dip01, Me.txtT4Dip02, Me.txtT4Dip03, Me.txtT4Dip04, Me.txtT4Dip05, Me.txtT4Dip06, Me.txtT4Dip07, Me.txtT4Dip08, Me.txtT4Dip09, Me.txtT4Dip10, Me.txtT4Dip11, Me.txtT4Dip12, Me.txtT4Dip13, Me.txtT4Dip14, Me.txtT4Dip15, Me.txtT4Dip16, Me.txtT4Dip17, Me.txtT4Dip18, Me.txtT4Dip19, Me.txtT4Dip20, Me.TextBox324, Me.Line4, Me.Line5, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.TextBox346, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtT1Tsd22, Me.txtT1Tsd23, Me.txtT1Tsd24, Me.txtT1Tsd25, Me.txtT1Tsd26, Me.txtT1Tsd27, Me.txtT1Tsd28, Me.txtT1Tsd29, Me.txtT1Tsd30, Me.txtT1Tsd31, Me.txtT1Tsd32, Me.txtT1Tsd33, Me.txtT1Tsd34, Me.txtT1Tsd35, Me.txtT1Tsd36, Me.txtT1Tsd37, Me.txtT1Tsd38, Me.txtT1Tsd39, Me.txtT1Tsd40, Me.txtT1Tsd41, Me.txtT1Tsd42, Me.TextBox370, Me.txtT1Tse22, Me.txtT1Tse23, Me.txtT1Tse24, Me.txtT1Tse25, Me.txtT1Tse26, Me.txtT1Tse27, Me.txtT1Tse28, Me.txtT1Tse29, Me.txtT1Tse30, Me.txtT1Tse31, Me.txtT1Tse32, Me.txtT1Tse33, Me.txtT1Tse34, Me.txtT1Tse35, Me.txtT1Tse36, Me.txtT1Tse37, Me.txtT1Tse38, Me.txtT1Tse39, Me.txtT1Tse40, Me.txtT1Tse41, Me.txtT1Tse42, Me.TextBox392, Me.txtT1To21, Me.txtT1To22, Me.txtT1To23, Me.txtT1To24, Me.txtT1To25, Me.txtT1To26, Me.txtT1To27, Me.txtT1To28, Me.txtT1To29, Me.txtT1To30, Me.txtT1To31, Me.txtT1To32, Me.txtT1To33, Me.txtT1To34, Me.txtT1To35, Me.txtT1To36, Me.txtT1To37, Me.txtT1To38, Me.txtT1To39, Me.txtT1To40, Me.TextBox413, Me.txtT1Dip21, Me.txtT1Dip22, Me.txtT1Dip23, Me.txtT1Dip24, Me.txtT1Dip25, Me.txtT1Dip26, Me.txtT1Dip27, Me.txtT1Dip28, Me.txtT1Dip29, Me.txtT1Dip30, Me.txtT1Dip31, Me.txtT1Dip32, Me.txtT1Dip33, Me.txtT1Dip34, Me.txtT1Dip35, Me.txtT1Dip36, Me.txtT1Dip37, Me.txtT1Dip38, Me.txtT1Dip39, Me.txtT1Dip40, Me.TextBox434, Me.txtT2Tsd22, Me.txtT2Tsd23, Me.txtT2Tsd24, Me.txtT2Tsd25, Me.txtT2Tsd26, Me.txtT2Tsd27, Me.txtT2Tsd28, Me.txtT2Tsd29, Me.txtT2Tsd30, Me.txtT2Tsd31, Me.txtT2Tsd32, Me.txtT2Tsd33, Me.txtT2Tsd34, Me.txtT2Tsd35, Me.txtT2Tsd36, Me.txtT2Tsd37, Me.txtT2Tsd38, Me.txtT2Tsd39, Me.txtT2Tsd40, Me.txtT2Tsd41, Me.txtT2Tsd42, Me.TextBox456, Me.txtT2Tse22, Me.txtT2Tse23, Me.txtT2Tse24, Me.txtT2Tse25, Me.txtT2Tse26, Me.txtT2Tse27, Me.txtT2Tse28, Me.txtT2Tse29, Me.txtT2Tse30, Me.txtT2Tse31, Me.txtT2Tse32, Me.txtT2Tse33, Me.txtT2Tse34, Me.txtT2Tse35, Me.txtT2Tse36, Me.txtT2Tse37, Me.txtT2Tse38, Me.txtT2Tse39, Me.txtT2Tse40, Me.txtT2Tse41, Me.txtT2Tse42, Me.TextBox478, Me.txtT2To21, Me.txtT2To22, Me.txtT2To23, Me.txtT2To24, Me.txtT2To25, Me.txtT2To26, Me.txtT2To27, Me.txtT2To28, Me.txtT2To29, Me.txtT2To30, Me.txtT2To31, Me.txtT2To32, Me.txtT2To33, Me.txtT2To34, Me.txtT2To35, Me.txtT2To36, Me.txtT2To37, Me.txtT2To38, Me.txtT2To39, Me.txtT2To40, Me.TextBox499, Me.txtT2Dip21, Me.txtT2Dip22, Me.txtT2Dip23, Me.txtT2Dip24, Me.txtT2Dip25, Me.txtT2Dip26, Me.txtT2Dip27, Me.txtT2Dip28, Me.txtT2Dip29, Me.txtT2Dip30, Me.txtT2Dip31, Me.txtT2Dip32, Me.txtT2Dip33, Me.txtT2Dip34, Me.txtT2Dip35, Me.txtT2Dip36, Me.txtT2Dip37, Me.txtT2Dip38, Me.txtT2Dip39, Me.txtT2Dip40, Me.TextBox520, Me.txtT3Tsd22, Me.txtT3Tsd23, Me.txtT3Tsd24, Me.txtT3Tsd25, Me.txtT3Tsd26, Me.txtT3Tsd27, Me.txtT3Tsd28, Me.txtT3Tsd29, Me.txtT3Tsd30, Me.txtT3Tsd31, Me.txtT3Tsd32, Me.txtT3Tsd33, Me.txtT3Tsd34, Me.txtT3Tsd35, Me.txtT3Tsd36, Me.txtT3Tsd37, Me.txtT3Tsd38, Me.txtT3Tsd39, Me.txtT3Tsd40, Me.txtT3Tsd41, Me.txtT3Tsd42, Me.TextBox542, Me.txtT3Tse22, Me.txtT3Tse23, Me.txtT3Tse24, Me.txtT3Tse25, Me.txtT3Tse26, Me.txtT3Tse27, Me.txtT3Tse28, Me.txtT3Tse29, Me.txtT3Tse30, Me.txtT3Tse31, Me.txtT3Tse32, Me.txtT3Tse33, Me.txtT3Tse34, Me.txtT3Tse35, Me.txtT3Tse36, Me.txtT3Tse37, Me.txtT3Tse38, Me.txtT3Tse39, Me.txtT3Tse40, Me.txtT3Tse41, Me.txtT3Tse42, Me.TextBox564, Me.txtT3To21, Me.txtT3To22, Me.txtT3To23, Me.txtT3To24, Me.txtT3To25, Me.txtT3To26, Me.txtT3To27, Me.txtT3To28, Me.txtT3To29, Me.txtT3To30, Me.txtT3To31, Me.txtT3To32, Me.txtT3To33, Me.txtT3To34, Me.txtT3To35, Me.txtT3To36, Me.txtT3To37, Me.txtT3To38, Me.txtT3To39, Me.txtT3To40, Me.TextBox585, Me.txtT3Dip21, Me.txtT3Dip22, Me.txtT3Dip23, Me.txtT3Dip24, Me.txtT3Dip25, Me.txtT3Dip26, Me.txtT3Dip27, Me.txtT3Dip28, Me.txtT3Dip29, Me.txtT3Dip30, Me.txtT3Dip31, Me.txtT3Dip32, Me.txtT3Dip33, Me.txtT3Dip34, Me.txtT3Dip35, Me.txtT3Dip36, Me.txtT3Dip37, Me.txtT3Dip38, Me.txtT3Dip39, Me.txtT3Dip40, Me.TextBox606, Me.Line6, Me.txtT4Tsd22, Me.txtT4Tsd23, Me.txtT4Tsd24, Me.txtT4Tsd25, Me.txtT4Tsd26, Me.txtT4Tsd27, Me.txtT4Tsd28, Me.txtT4Tsd29, Me.txtT4Tsd30, Me.txtT4Tsd31, Me.txtT4Tsd32, Me.txtT4Tsd33, Me.txtT4Tsd34, Me.txtT4Tsd35, Me.txtT4Tsd36, Me.txtT4Tsd37, Me.txtT4Tsd38, Me.txtT4Tsd39, Me.txtT4Tsd40, Me.txtT4Tsd41, Me.txtT4Tsd42, Me.TextBox628, Me.txtT4Tse22, Me.txtT4Tse23, Me.txtT4Tse24, Me.txtT4Tse25, Me.txtT4Tse26, Me.txtT4Tse27, Me.txtT4Tse28, Me.txtT4Tse29, Me.txtT4Tse30, Me.txtT4Tse31, Me.txtT4Tse32, Me.txtT4Tse33, Me.txtT4Tse34, Me.txtT4Tse35, Me.txtT4Tse36, Me.txtT4Tse37, Me.txtT4Tse38, Me.txtT4Tse39, Me.txtT4Tse40, Me.txtT4Tse41, Me.txtT4Tse42, Me.TextBox650, Me.txtT4To21, Me.txtT4To22, Me.txtT4To23, Me.txtT4To24, Me.txtT4To25, Me.txtT4To26, Me.txtT4To27, Me.txtT4To28, Me.txtT4To29, Me.txtT4To30, Me.txtT4To31, Me.txtT4To32, Me.txtT4To33, Me.txtT4To34, Me.txtT4To35, Me.txtT4To36, Me.txtT4To37, Me.txtT4To38, Me.txtT4To39, Me.txtT4To40, Me.TextBox671, Me.txtT4Dip21, Me.txtT4Dip22, Me.txtT4Dip23, Me.txtT4Dip24, Me.txtT4Dip25, Me.txtT4Dip26, Me.txtT4Dip27, Me.txtT4Dip28, Me.txtT4Dip29, Me.txtT4Dip30, Me.txtT4Dip31, Me.txtT4Dip32, Me.txtT4Dip33, Me.txtT4Dip34, Me.txtT4Dip35, Me.txtT4Dip36, Me.txtT4Dip37, Me.txtT4Dip38, Me.txtT4Dip39, Me.txtT4Dip40, Me.TextBox692})
        Me.Detail.Height = 5.770833!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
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
        Me.txtTNo20.Height = 0.1496063!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Text = Nothing
        Me.txtTNo20.Top = 0.01271325!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.txtT4Dip14.Height = 0.1496063!
        Me.txtT4Dip14.Left = 7.208333!
        Me.txtT4Dip14.Name = "txtT4Dip14"
        Me.txtT4Dip14.Text = Nothing
        Me.txtT4Dip14.Top = 2.629036!
        Me.txtT4Dip14.Width = 0.472441!
        '
        'txtT4Dip15
        '
        Me.txtT4Dip15.Height = 0.1496063!
        Me.txtT4Dip15.Left = 7.697916!
        Me.txtT4Dip15.Name = "txtT4Dip15"
        Me.txtT4Dip15.Text = Nothing
        Me.txtT4Dip15.Top = 2.629036!
        Me.txtT4Dip15.Width = 0.472441!
        '
        'txtT4Dip16
        '
        Me.txtT4Dip16.Height = 0.1496063!
        Me.txtT4Dip16.Left = 8.1875!
        Me.txtT4Dip16.Name = "txtT4Dip16"
        Me.txtT4Dip16.Text = Nothing
        Me.txtT4Dip16.Top = 2.629036!
        Me.txtT4Dip16.Width = 0.472441!
        '
        'txtT4Dip17
        '
        Me.txtT4Dip17.Height = 0.1496063!
        Me.txtT4Dip17.Left = 8.677083!
        Me.txtT4Dip17.Name = "txtT4Dip17"
        Me.txtT4Dip17.Text = Nothing
        Me.txtT4Dip17.Top = 2.629036!
        Me.txtT4Dip17.Width = 0.472441!
        '
        'txtT4Dip18
        '
        Me.txtT4Dip18.Height = 0.1496063!
        Me.txtT4Dip18.Left = 9.166666!
        Me.txtT4Dip18.Name = "txtT4Dip18"
        Me.txtT4Dip18.Text = Nothing
        Me.txtT4Dip18.Top = 2.629036!
        Me.txtT4Dip18.Width = 0.472441!
        '
        'txtT4Dip19
        '
        Me.txtT4Dip19.Height = 0.1496063!
        Me.txtT4Dip19.Left = 9.656249!
        Me.txtT4Dip19.Name = "txtT4Dip19"
        Me.txtT4Dip19.Text = Nothing
        Me.txtT4Dip19.Top = 2.629036!
        Me.txtT4Dip19.Width = 0.472441!
        '
        'txtT4Dip20
        '
        Me.txtT4Dip20.Height = 0.1496063!
        Me.txtT4Dip20.Left = 10.14583!
        Me.txtT4Dip20.Name = "txtT4Dip20"
        Me.txtT4Dip20.Text = Nothing
        Me.txtT4Dip20.Top = 2.629036!
        Me.txtT4Dip20.Width = 0.472441!
        '
        'TextBox324
        '
        Me.TextBox324.Height = 0.1496063!
        Me.TextBox324.Left = 0!
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Text = "DIP"
        Me.TextBox324.Top = 2.629036!
        Me.TextBox324.Width = 0.472441!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.516668!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 1.516668!
        Me.Line4.Y2 = 1.516668!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.685417!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 1.685417!
        Me.Line5.Y2 = 1.685417!
        '
        'txtTNo22
        '
        Me.txtTNo22.Height = 0.1496063!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Text = Nothing
        Me.txtTNo22.Top = 1.529381!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Height = 0.1496063!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Text = Nothing
        Me.txtTNo23.Top = 1.529381!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Height = 0.1496063!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Text = Nothing
        Me.txtTNo24.Top = 1.529381!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Height = 0.1496063!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Text = Nothing
        Me.txtTNo25.Top = 1.529381!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Height = 0.1496063!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Text = Nothing
        Me.txtTNo26.Top = 1.529381!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Height = 0.1496063!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Text = Nothing
        Me.txtTNo27.Top = 1.529381!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Height = 0.1496063!
        Me.txtTNo28.Left = 3.541666!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Text = Nothing
        Me.txtTNo28.Top = 1.529381!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Height = 0.1496063!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Text = Nothing
        Me.txtTNo29.Top = 1.529381!
        Me.txtTNo29.Width = 0.472441!
        '
        'txtTNo30
        '
        Me.txtTNo30.Height = 0.1496063!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Text = Nothing
        Me.txtTNo30.Top = 1.529381!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Height = 0.1496063!
        Me.txtTNo31.Left = 5.010416!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Text = Nothing
        Me.txtTNo31.Top = 1.529381!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Height = 0.1496063!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Text = Nothing
        Me.txtTNo32.Top = 1.529381!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Height = 0.1496063!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Text = Nothing
        Me.txtTNo33.Top = 1.529381!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Height = 0.1496063!
        Me.txtTNo34.Left = 6.479166!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Text = Nothing
        Me.txtTNo34.Top = 1.529381!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Height = 0.1496063!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Text = Nothing
        Me.txtTNo35.Top = 1.529381!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Height = 0.1496063!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Text = Nothing
        Me.txtTNo36.Top = 1.529381!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Height = 0.1496063!
        Me.txtTNo37.Left = 7.947916!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Text = Nothing
        Me.txtTNo37.Top = 1.529381!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Height = 0.1496063!
        Me.txtTNo38.Left = 8.437499!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Text = Nothing
        Me.txtTNo38.Top = 1.529381!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Height = 0.1496063!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Text = Nothing
        Me.txtTNo39.Top = 1.529381!
        Me.txtTNo39.Width = 0.472441!
        '
        'txtTNo40
        '
        Me.txtTNo40.Height = 0.1496063!
        Me.txtTNo40.Left = 9.416666!
        Me.txtTNo40.Name = "txtTNo40"
        Me.txtTNo40.Text = Nothing
        Me.txtTNo40.Top = 1.529381!
        Me.txtTNo40.Width = 0.472441!
        '
        'txtTNo41
        '
        Me.txtTNo41.Height = 0.1496063!
        Me.txtTNo41.Left = 9.906249!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Text = Nothing
        Me.txtTNo41.Top = 1.529381!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Height = 0.1496063!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Text = Nothing
        Me.txtTNo42.Top = 1.529381!
        Me.txtTNo42.Width = 0.472441!
        '
        'TextBox346
        '
        Me.TextBox346.Height = 0.1496063!
        Me.TextBox346.Left = 0!
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Text = "No"
        Me.TextBox346.Top = 2.99813!
        Me.TextBox346.Width = 0.472441!
        '
        'txtJyoutaiNo2
        '
        Me.txtJyoutaiNo2.Height = 0.1496063!
        Me.txtJyoutaiNo2.Left = 0!
        Me.txtJyoutaiNo2.Name = "txtJyoutaiNo2"
        Me.txtJyoutaiNo2.Text = "(@)"
        Me.txtJyoutaiNo2.Top = 3.1625!
        Me.txtJyoutaiNo2.Width = 0.472441!
        '
        'txtPosition2
        '
        Me.txtPosition2.Height = 0.1496063!
        Me.txtPosition2.Left = 0.6041668!
        Me.txtPosition2.Name = "txtPosition2"
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 3.1625!
        Me.txtPosition2.Width = 10.26378!
        '
        'txtT1Tsd22
        '
        Me.txtT1Tsd22.Height = 0.1496063!
        Me.txtT1Tsd22.Left = 0.6041667!
        Me.txtT1Tsd22.Name = "txtT1Tsd22"
        Me.txtT1Tsd22.Text = Nothing
        Me.txtT1Tsd22.Top = 3.30607!
        Me.txtT1Tsd22.Width = 0.472441!
        '
        'txtT1Tsd23
        '
        Me.txtT1Tsd23.Height = 0.1496063!
        Me.txtT1Tsd23.Left = 1.09375!
        Me.txtT1Tsd23.Name = "txtT1Tsd23"
        Me.txtT1Tsd23.Text = Nothing
        Me.txtT1Tsd23.Top = 3.30607!
        Me.txtT1Tsd23.Width = 0.472441!
        '
        'txtT1Tsd24
        '
        Me.txtT1Tsd24.Height = 0.1496063!
        Me.txtT1Tsd24.Left = 1.583333!
        Me.txtT1Tsd24.Name = "txtT1Tsd24"
        Me.txtT1Tsd24.Text = Nothing
        Me.txtT1Tsd24.Top = 3.30607!
        Me.txtT1Tsd24.Width = 0.472441!
        '
        'txtT1Tsd25
        '
        Me.txtT1Tsd25.Height = 0.1496063!
        Me.txtT1Tsd25.Left = 2.072917!
        Me.txtT1Tsd25.Name = "txtT1Tsd25"
        Me.txtT1Tsd25.Text = Nothing
        Me.txtT1Tsd25.Top = 3.30607!
        Me.txtT1Tsd25.Width = 0.472441!
        '
        'txtT1Tsd26
        '
        Me.txtT1Tsd26.Height = 0.1496063!
        Me.txtT1Tsd26.Left = 2.5625!
        Me.txtT1Tsd26.Name = "txtT1Tsd26"
        Me.txtT1Tsd26.Text = Nothing
        Me.txtT1Tsd26.Top = 3.30607!
        Me.txtT1Tsd26.Width = 0.472441!
    End Sub
End Class
