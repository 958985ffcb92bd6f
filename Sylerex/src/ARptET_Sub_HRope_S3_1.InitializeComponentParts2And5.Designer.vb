Partial Public Class ARptET_Sub_HRope_S3_1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.TextBox1037, Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.Line3, Me.Line4, Me.Line5, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.TextBox346, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtT1Tsd22, Me.txtT1Tsd23, Me.txtT1Tsd24, Me.txtT1Tsd25, Me.txtT1Tsd26, Me.txtT1Tsd27, Me.txtT1Tsd28, Me.txtT1Tsd29, Me.txtT1Tsd30, Me.txtT1Tsd31, Me.txtT1Tsd32, Me.txtT1Tsd33, Me.txtT1Tsd34, Me.txtT1Tsd35, Me.txtT1Tsd36, Me.txtT1Tsd37, Me.txtT1Tsd38, Me.txtT1Tsd39, Me.txtT1Tsd40, Me.txtT1Tsd41, Me.txtT1Tsd42, Me.TextBox370, Me.txtT1Tse22, Me.txtT1Tse23, Me.txtT1Tse24, Me.txtT1Tse25, Me.txtT1Tse26, Me.txtT1Tse27, Me.txtT1Tse28, Me.txtT1Tse29, Me.txtT1Tse30, Me.txtT1Tse31, Me.txtT1Tse32, Me.txtT1Tse33, Me.txtT1Tse34, Me.txtT1Tse35, Me.txtT1Tse36, Me.txtT1Tse37, Me.txtT1Tse38, Me.txtT1Tse39, Me.txtT1Tse40, Me.txtT1Tse41, Me.txtT1Tse42, Me.TextBox392, Me.txtT1To21, Me.txtT1To22, Me.txtT1To23, Me.txtT1To24, Me.txtT1To25, Me.txtT1To26, Me.txtT1To27, Me.txtT1To28, Me.txtT1To29, Me.txtT1To30, Me.txtT1To31, Me.txtT1To32, Me.txtT1To33, Me.txtT1To34, Me.txtT1To35, Me.txtT1To36, Me.txtT1To37, Me.txtT1To38, Me.txtT1To39, Me.txtT1To40, Me.TextBox413, Me.txtT1Dip21, Me.txtT1Dip22, Me.txtT1Dip23, Me.txtT1Dip24, Me.txtT1Dip25, Me.txtT1Dip26, Me.txtT1Dip27, Me.txtT1Dip28, Me.txtT1Dip29, Me.txtT1Dip30, Me.txtT1Dip31, Me.txtT1Dip32, Me.txtT1Dip33, Me.txtT1Dip34, Me.txtT1Dip35, Me.txtT1Dip36, Me.txtT1Dip37, Me.txtT1Dip38, Me.txtT1Dip39, Me.txtT1Dip40, Me.TextBox434, Me.Line6, Me.Line7, Me.Line8, Me.txtTNo43, Me.txtTNo44, Me.txtTNo45, Me.txtTNo46, Me.txtTNo47, Me.txtTNo48, Me.txtTNo49, Me.txtTNo50, Me.txtTNo51, Me.txtTNo52, Me.txtTNo53, Me.txtTNo54, Me.txtTNo55, Me.txtTNo56, Me.txtTNo57, Me.txtTNo58, Me.txtTNo59, Me.txtTNo60, Me.txtTNo61, Me.txtTNo62, Me.txtTNo63, Me.TextBox714, Me.txtJyoutaiNo3, Me.txtPosition3, Me.txtT1Tsd43, Me.txtT1Tsd44, Me.txtT1Tsd45, Me.txtT1Tsd46, Me.txtT1Tsd47, Me.txtT1Tsd48, Me.txtT1Tsd49, Me.txtT1Tsd50, Me.txtT1Tsd51, Me.txtT1Tsd52, Me.txtT1Tsd53, Me.txtT1Tsd54, Me.txtT1Tsd55, Me.txtT1Tsd56, Me.txtT1Tsd57, Me.txtT1Tsd58, Me.txtT1Tsd59, Me.txtT1Tsd60, Me.txtT1Tsd61, Me.txtT1Tsd62, Me.txtT1Tsd63, Me.TextBox738, Me.txtT1Tse43, Me.txtT1Tse44, Me.txtT1Tse45, Me.txtT1Tse46, Me.txtT1Tse47, Me.txtT1Tse48, Me.txtT1Tse49, Me.txtT1Tse50, Me.txtT1Tse51, Me.txtT1Tse52, Me.txtT1Tse53, Me.txtT1Tse54, Me.txtT1Tse55, Me.txtT1Tse56, Me.txtT1Tse57, Me.txtT1Tse58, Me.txtT1Tse59, Me.txtT1Tse60, Me.txtT1Tse61, Me.txtT1Tse62, Me.txtT1Tse63, Me.TextBox760, Me.txtT1To41, Me.txtT1To42, Me.txtT1To43, Me.txtT1To44, Me.txtT1To45, Me.txtT1To46, Me.txtT1To47, Me.txtT1To48, Me.txtT1To49, Me.txtT1To50, Me.txtT1To51, Me.txtT1To52, Me.txtT1To53, Me.txtT1To54, Me.txtT1To55, Me.txtT1To56, Me.txtT1To57, Me.txtT1To58, Me.txtT1To59, Me.txtT1To60, Me.TextBox781, Me.txtT1Dip41, Me.txtT1Dip42, Me.txtT1Dip43, Me.txtT1Dip44, Me.txtT1Dip45, Me.txtT1Dip46, Me.txtT1Dip47, Me.txtT1Dip48, Me.txtT1Dip49, Me.txtT1Dip50, Me.txtT1Dip51, Me.txtT1Dip52, Me.txtT1Dip53, Me.txtT1Dip54, Me.txtT1Dip55, Me.txtT1Dip56, Me.txtT1Dip57, Me.txtT1Dip58, Me.txtT1Dip59, Me.txtT1Dip60, Me.TextBox802, Me.Line9})
        Me.Detail.Height = 2.946087!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0000000!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.0000000!
        Me.Line1.Y2 = 0.0000000!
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
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Text = "(@)"
        Me.txtJyoutaiNo.Top = 0.1770833!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041668!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Text = Nothing
        Me.txtPosition.Top = 0.1770833!
        Me.txtPosition.Width = 10.26378!
        '
        'txtT1Tsd01
        '
        Me.txtT1Tsd01.Height = 0.1496063!
        Me.txtT1Tsd01.Left = 0.6041667!
        Me.txtT1Tsd01.Name = "txtT1Tsd01"
        Me.txtT1Tsd01.Text = Nothing
        Me.txtT1Tsd01.Top = 0.3206529!
        Me.txtT1Tsd01.Width = 0.472441!
        '
        'txtT1Tsd02
        '
        Me.txtT1Tsd02.Height = 0.1496063!
        Me.txtT1Tsd02.Left = 1.09375!
        Me.txtT1Tsd02.Name = "txtT1Tsd02"
        Me.txtT1Tsd02.Text = Nothing
        Me.txtT1Tsd02.Top = 0.3206529!
        Me.txtT1Tsd02.Width = 0.472441!
        '
        'txtT1Tsd03
        '
        Me.txtT1Tsd03.Height = 0.1496063!
        Me.txtT1Tsd03.Left = 1.583333!
        Me.txtT1Tsd03.Name = "txtT1Tsd03"
        Me.txtT1Tsd03.Text = Nothing
        Me.txtT1Tsd03.Top = 0.3206529!
        Me.txtT1Tsd03.Width = 0.472441!
        '
        'txtT1Tsd04
        '
        Me.txtT1Tsd04.Height = 0.1496063!
        Me.txtT1Tsd04.Left = 2.072917!
        Me.txtT1Tsd04.Name = "txtT1Tsd04"
        Me.txtT1Tsd04.Text = Nothing
        Me.txtT1Tsd04.Top = 0.3206529!
        Me.txtT1Tsd04.Width = 0.472441!
        '
        'txtT1Tsd05
        '
        Me.txtT1Tsd05.Height = 0.1496063!
        Me.txtT1Tsd05.Left = 2.5625!
        Me.txtT1Tsd05.Name = "txtT1Tsd05"
        Me.txtT1Tsd05.Text = Nothing
        Me.txtT1Tsd05.Top = 0.3206529!
        Me.txtT1Tsd05.Width = 0.472441!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtT1Dip17.Height = 0.1496063!
        Me.txtT1Dip17.Left = 8.677083!
        Me.txtT1Dip17.Name = "txtT1Dip17"
        Me.txtT1Dip17.Text = Nothing
        Me.txtT1Dip17.Top = 0.7527313!
        Me.txtT1Dip17.Width = 0.472441!
        '
        'txtT1Dip18
        '
        Me.txtT1Dip18.Height = 0.1496063!
        Me.txtT1Dip18.Left = 9.166666!
        Me.txtT1Dip18.Name = "txtT1Dip18"
        Me.txtT1Dip18.Text = Nothing
        Me.txtT1Dip18.Top = 0.7527313!
        Me.txtT1Dip18.Width = 0.472441!
        '
        'txtT1Dip19
        '
        Me.txtT1Dip19.Height = 0.1496063!
        Me.txtT1Dip19.Left = 9.656249!
        Me.txtT1Dip19.Name = "txtT1Dip19"
        Me.txtT1Dip19.Text = Nothing
        Me.txtT1Dip19.Top = 0.7527313!
        Me.txtT1Dip19.Width = 0.472441!
        '
        'txtT1Dip20
        '
        Me.txtT1Dip20.Height = 0.1496063!
        Me.txtT1Dip20.Left = 10.14583!
        Me.txtT1Dip20.Name = "txtT1Dip20"
        Me.txtT1Dip20.Text = Nothing
        Me.txtT1Dip20.Top = 0.7527313!
        Me.txtT1Dip20.Width = 0.472441!
        '
        'TextBox66
        '
        Me.TextBox66.Height = 0.1496063!
        Me.TextBox66.Left = 0!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Text = "DIP"
        Me.TextBox66.Top = 0.7527313!
        Me.TextBox66.Width = 0.472441!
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
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.8916678!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 0.8916678!
        Me.Line4.Y2 = 0.8916678!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.060417!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 1.060417!
        Me.Line5.Y2 = 1.060417!
        '
        'txtTNo22
        '
        Me.txtTNo22.Height = 0.1496063!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Text = Nothing
        Me.txtTNo22.Top = 0.904381!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Height = 0.1496063!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Text = Nothing
        Me.txtTNo23.Top = 0.904381!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Height = 0.1496063!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Text = Nothing
        Me.txtTNo24.Top = 0.904381!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Height = 0.1496063!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Text = Nothing
        Me.txtTNo25.Top = 0.904381!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Height = 0.1496063!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Text = Nothing
        Me.txtTNo26.Top = 0.904381!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Height = 0.1496063!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Text = Nothing
        Me.txtTNo27.Top = 0.904381!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Height = 0.1496063!
        Me.txtTNo28.Left = 3.541666!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Text = Nothing
        Me.txtTNo28.Top = 0.904381!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Height = 0.1496063!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Text = Nothing
        Me.txtTNo29.Top = 0.904381!
        Me.txtTNo29.Width = 0.472441!
        '
        'txtTNo30
        '
        Me.txtTNo30.Height = 0.1496063!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Text = Nothing
        Me.txtTNo30.Top = 0.904381!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Height = 0.1496063!
        Me.txtTNo31.Left = 5.010416!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Text = Nothing
        Me.txtTNo31.Top = 0.904381!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Height = 0.1496063!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Text = Nothing
        Me.txtTNo32.Top = 0.904381!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Height = 0.1496063!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Text = Nothing
        Me.txtTNo33.Top = 0.904381!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Height = 0.1496063!
        Me.txtTNo34.Left = 6.479166!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Text = Nothing
        Me.txtTNo34.Top = 0.904381!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Height = 0.1496063!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Text = Nothing
        Me.txtTNo35.Top = 0.904381!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Height = 0.1496063!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Text = Nothing
        Me.txtTNo36.Top = 0.904381!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Height = 0.1496063!
        Me.txtTNo37.Left = 7.947916!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Text = Nothing
        Me.txtTNo37.Top = 0.904381!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Height = 0.1496063!
        Me.txtTNo38.Left = 8.437499!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Text = Nothing
        Me.txtTNo38.Top = 0.904381!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Height = 0.1496063!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Text = Nothing
        Me.txtTNo39.Top = 0.904381!
        Me.txtTNo39.Width = 0.472441!
        '
        'txtTNo40
        '
        Me.txtTNo40.Height = 0.1496063!
        Me.txtTNo40.Left = 9.416666!
        Me.txtTNo40.Name = "txtTNo40"
        Me.txtTNo40.Text = Nothing
        Me.txtTNo40.Top = 0.904381!
        Me.txtTNo40.Width = 0.472441!
        '
        'txtTNo41
        '
        Me.txtTNo41.Height = 0.1496063!
        Me.txtTNo41.Left = 9.906249!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Text = Nothing
        Me.txtTNo41.Top = 0.904381!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Height = 0.1496063!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Text = Nothing
        Me.txtTNo42.Top = 0.904381!
        Me.txtTNo42.Width = 0.472441!
        '
        'TextBox346
        '
        Me.TextBox346.Height = 0.1496063!
        Me.TextBox346.Left = 0!
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Text = "No"
        Me.TextBox346.Top = 0.904381!
        Me.TextBox346.Width = 0.472441!
        '
        'txtJyoutaiNo2
        '
        Me.txtJyoutaiNo2.Height = 0.1496063!
        Me.txtJyoutaiNo2.Left = 0!
        Me.txtJyoutaiNo2.Name = "txtJyoutaiNo2"
        Me.txtJyoutaiNo2.Text = "(@)"
        Me.txtJyoutaiNo2.Top = 1.19375!
        Me.txtJyoutaiNo2.Width = 0.472441!
        '
        'txtPosition2
        '
        Me.txtPosition2.Height = 0.1496063!
        Me.txtPosition2.Left = 0.6041668!
        Me.txtPosition2.Name = "txtPosition2"
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 1.19375!
        Me.txtPosition2.Width = 10.26378!
        '
        'txtT1Tsd22
        '
        Me.txtT1Tsd22.Height = 0.1496063!
        Me.txtT1Tsd22.Left = 0.6041667!
        Me.txtT1Tsd22.Name = "txtT1Tsd22"
        Me.txtT1Tsd22.Text = Nothing
        Me.txtT1Tsd22.Top = 1.33732!
        Me.txtT1Tsd22.Width = 0.472441!
        '
        'txtT1Tsd23
        '
        Me.txtT1Tsd23.Height = 0.1496063!
        Me.txtT1Tsd23.Left = 1.09375!
        Me.txtT1Tsd23.Name = "txtT1Tsd23"
        Me.txtT1Tsd23.Text = Nothing
        Me.txtT1Tsd23.Top = 1.33732!
        Me.txtT1Tsd23.Width = 0.472441!
        '
        'txtT1Tsd24
        '
        Me.txtT1Tsd24.Height = 0.1496063!
        Me.txtT1Tsd24.Left = 1.583333!
        Me.txtT1Tsd24.Name = "txtT1Tsd24"
        Me.txtT1Tsd24.Text = Nothing
        Me.txtT1Tsd24.Top = 1.33732!
        Me.txtT1Tsd24.Width = 0.472441!
        '
        'txtT1Tsd25
        '
        Me.txtT1Tsd25.Height = 0.1496063!
        Me.txtT1Tsd25.Left = 2.072917!
        Me.txtT1Tsd25.Name = "txtT1Tsd25"
        Me.txtT1Tsd25.Text = Nothing
        Me.txtT1Tsd25.Top = 1.33732!
        Me.txtT1Tsd25.Width = 0.472441!
        '
        'txtT1Tsd26
        '
        Me.txtT1Tsd26.Height = 0.1496063!
        Me.txtT1Tsd26.Left = 2.5625!
        Me.txtT1Tsd26.Name = "txtT1Tsd26"
        Me.txtT1Tsd26.Text = Nothing
        Me.txtT1Tsd26.Top = 1.33732!
        Me.txtT1Tsd26.Width = 0.472441!
        '
        'txtT1Tsd27
        '
        Me.txtT1Tsd27.Height = 0.1496063!
        Me.txtT1Tsd27.Left = 3.052083!
        Me.txtT1Tsd27.Name = "txtT1Tsd27"
        Me.txtT1Tsd27.Text = Nothing
        Me.txtT1Tsd27.Top = 1.33732!
        Me.txtT1Tsd27.Width = 0.472441!
        '
        'txtT1Tsd28
        '
        Me.txtT1Tsd28.Height = 0.1496063!
        Me.txtT1Tsd28.Left = 3.541666!
        Me.txtT1Tsd28.Name = "txtT1Tsd28"
        Me.txtT1Tsd28.Text = Nothing
        Me.txtT1Tsd28.Top = 1.33732!
        Me.txtT1Tsd28.Width = 0.472441!
    End Sub
End Class
