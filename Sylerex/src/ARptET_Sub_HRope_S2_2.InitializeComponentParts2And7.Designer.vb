Partial Public Class ARptET_Sub_HRope_S2_2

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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.Line2, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.TextBox1037, Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.txtT2Tsd01, Me.txtT2Tsd02, Me.txtT2Tsd03, Me.txtT2Tsd04, Me.txtT2Tsd05, Me.txtT2Tsd06, Me.txtT2Tsd07, Me.txtT2Tsd08, Me.txtT2Tsd09, Me.txtT2Tsd10, Me.txtT2Tsd11, Me.txtT2Tsd12, Me.txtT2Tsd13, Me.txtT2Tsd14, Me.txtT2Tsd15, Me.txtT2Tsd16, Me.txtT2Tsd17, Me.txtT2Tsd18, Me.txtT2Tsd19, Me.txtT2Tsd20, Me.txtT2Tsd21, Me.TextBox88, Me.txtT2Tse01, Me.txtT2Tse02, Me.txtT2Tse03, Me.txtT2Tse04, Me.txtT2Tse05, Me.txtT2Tse06, Me.txtT2Tse07, Me.txtT2Tse08, Me.txtT2Tse09, Me.txtT2Tse10, Me.txtT2Tse11, Me.txtT2Tse12, Me.txtT2Tse13, Me.txtT2Tse14, Me.txtT2Tse15, Me.txtT2Tse16, Me.txtT2Tse17, Me.txtT2Tse18, Me.txtT2Tse19, Me.txtT2Tse20, Me.txtT2Tse21, Me.TextBox110, Me.txtT2To01, Me.txtT2To02, Me.txtT2To03, Me.txtT2To04, Me.txtT2To05, Me.txtT2To06, Me.txtT2To07, Me.txtT2To08, Me.txtT2To09, Me.txtT2To10, Me.txtT2To11, Me.txtT2To12, Me.txtT2To13, Me.txtT2To14, Me.txtT2To15, Me.txtT2To16, Me.txtT2To17, Me.txtT2To18, Me.txtT2To19, Me.txtT2To20, Me.TextBox131, Me.txtT2Dip01, Me.txtT2Dip02, Me.txtT2Dip03, Me.txtT2Dip04, Me.txtT2Dip05, Me.txtT2Dip06, Me.txtT2Dip07, Me.txtT2Dip08, Me.txtT2Dip09, Me.txtT2Dip10, Me.txtT2Dip11, Me.txtT2Dip12, Me.txtT2Dip13, Me.txtT2Dip14, Me.txtT2Dip15, Me.txtT2Dip16, Me.txtT2Dip17, Me.txtT2Dip18, Me.txtT2Dip19, Me.txtT2Dip20, Me.TextBox152, Me.Line3, Me.Line5, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.TextBox346, Me.txtJyoutaiNo2, Me.txtPosition2, Me.txtT1Tsd22, Me.txtT1Tsd23, Me.txtT1Tsd24, Me.txtT1Tsd25, Me.txtT1Tsd26, Me.txtT1Tsd27, Me.txtT1Tsd28, Me.txtT1Tsd29, Me.txtT1Tsd30, Me.txtT1Tsd31, Me.txtT1Tsd32, Me.txtT1Tsd33, Me.txtT1Tsd34, Me.txtT1Tsd35, Me.txtT1Tsd36, Me.txtT1Tsd37, Me.txtT1Tsd38, Me.txtT1Tsd39, Me.txtT1Tsd40, Me.txtT1Tsd41, Me.txtT1Tsd42, Me.TextBox370, Me.txtT1Tse22, Me.txtT1Tse23, Me.txtT1Tse24, Me.txtT1Tse25, Me.txtT1Tse26, Me.txtT1Tse27, Me.txtT1Tse28, Me.txtT1Tse29, Me.txtT1Tse30, Me.txtT1Tse31, Me.txtT1Tse32, Me.txtT1Tse33, Me.txtT1Tse34, Me.txtT1Tse35, Me.txtT1Tse36, Me.txtT1Tse37, Me.txtT1Tse38, Me.txtT1Tse39, Me.txtT1Tse40, Me.txtT1Tse41, Me.txtT1Tse42, Me.TextBox392, Me.txtT1To21, Me.txtT1To22, Me.txtT1To23, Me.txtT1To24, Me.txtT1To25, Me.txtT1To26, Me.txtT1To27, Me.txtT1To28, Me.txtT1To29, Me.txtT1To30, Me.txtT1To31, Me.txtT1To32, Me.txtT1To33, Me.txtT1To34, Me.txtT1To35, Me.txtT1To36, Me.txtT1To37, Me.txtT1To38, Me.txtT1To39, Me.txtT1To40, Me.TextBox413, Me.txtT1Dip21, Me.txtT1Dip22, Me.txtT1Dip23, Me.txtT1Dip24, Me.txtT1Dip25, Me.txtT1Dip26, Me.txtT1Dip27, Me.txtT1Dip28, Me.txtT1Dip29, Me.txtT1Dip30, Me.txtT1Dip31, Me.txtT1Dip32, Me.txtT1Dip33, Me.txtT1Dip34, Me.txtT1Dip35, Me.txtT1Dip36, Me.txtT1Dip37, Me.txtT1Dip38, Me.txtT1Dip39, Me.txtT1Dip40, Me.TextBox434, Me.txtT2Tsd22, Me.txtT2Tsd23, Me.txtT2Tsd24, Me.txtT2Tsd25, Me.txtT2Tsd26, Me.txtT2Tsd27, Me.txtT2Tsd28, Me.txtT2Tsd29, Me.txtT2Tsd30, Me.txtT2Tsd31, Me.txtT2Tsd32, Me.txtT2Tsd33, Me.txtT2Tsd34, Me.txtT2Tsd35, Me.txtT2Tsd36, Me.txtT2Tsd37, Me.txtT2Tsd38, Me.txtT2Tsd39, Me.txtT2Tsd40, Me.txtT2Tsd41, Me.txtT2Tsd42, Me.TextBox456, Me.txtT2Tse22, Me.txtT2Tse23, Me.txtT2Tse24, Me.txtT2Tse25, Me.txtT2Tse26, Me.txtT2Tse27, Me.txtT2Tse28, Me.txtT2Tse29, Me.txtT2Tse30, Me.txtT2Tse31, Me.txtT2Tse32, Me.txtT2Tse33, Me.txtT2Tse34, Me.txtT2Tse35, Me.txtT2Tse36, Me.txtT2Tse37, Me.txtT2Tse38, Me.txtT2Tse39, Me.txtT2Tse40, Me.txtT2Tse41, Me.txtT2Tse42, Me.TextBox478, Me.txtT2To21, Me.txtT2To22, Me.txtT2To23, Me.txtT2To24, Me.txtT2To25, Me.txtT2To26, Me.txtT2To27, Me.txtT2To28, Me.txtT2To29, Me.txtT2To30, Me.txtT2To31, Me.txtT2To32, Me.txtT2To33, Me.txtT2To34, Me.txtT2To35, Me.txtT2To36, Me.txtT2To37, Me.txtT2To38, Me.txtT2To39, Me.txtT2To40, Me.TextBox499, Me.txtT2Dip21, Me.txtT2Dip22, Me.txtT2Dip23, Me.txtT2Dip24, Me.txtT2Dip25, Me.txtT2Dip26, Me.txtT2Dip27, Me.txtT2Dip28, Me.txtT2Dip29, Me.txtT2Dip30, Me.txtT2Dip31, Me.txtT2Dip32, Me.txtT2Dip33, Me.txtT2Dip34, Me.txtT2Dip35, Me.txtT2Dip36, Me.txtT2Dip37, Me.txtT2Dip38, Me.txtT2Dip39, Me.txtT2Dip40, Me.TextBox520, Me.Line6})
        Me.Detail.Height = 3.04444!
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
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtT2Dip04.Name = "txtT2Dip04"
        Me.txtT2Dip04.Text = Nothing
        Me.txtT2Dip04.Top = 1.378166!
        Me.txtT2Dip04.Width = 0.472441!
        '
        'txtT2Dip05
        '
        Me.txtT2Dip05.Height = 0.1496063!
        Me.txtT2Dip05.Left = 2.802083!
        Me.txtT2Dip05.Name = "txtT2Dip05"
        Me.txtT2Dip05.Text = Nothing
        Me.txtT2Dip05.Top = 1.378166!
        Me.txtT2Dip05.Width = 0.472441!
        '
        'txtT2Dip06
        '
        Me.txtT2Dip06.Height = 0.1496063!
        Me.txtT2Dip06.Left = 3.291666!
        Me.txtT2Dip06.Name = "txtT2Dip06"
        Me.txtT2Dip06.Text = Nothing
        Me.txtT2Dip06.Top = 1.378166!
        Me.txtT2Dip06.Width = 0.472441!
        '
        'txtT2Dip07
        '
        Me.txtT2Dip07.Height = 0.1496063!
        Me.txtT2Dip07.Left = 3.78125!
        Me.txtT2Dip07.Name = "txtT2Dip07"
        Me.txtT2Dip07.Text = Nothing
        Me.txtT2Dip07.Top = 1.378166!
        Me.txtT2Dip07.Width = 0.472441!
        '
        'txtT2Dip08
        '
        Me.txtT2Dip08.Height = 0.1496063!
        Me.txtT2Dip08.Left = 4.270833!
        Me.txtT2Dip08.Name = "txtT2Dip08"
        Me.txtT2Dip08.Text = Nothing
        Me.txtT2Dip08.Top = 1.378166!
        Me.txtT2Dip08.Width = 0.472441!
        '
        'txtT2Dip09
        '
        Me.txtT2Dip09.Height = 0.1496063!
        Me.txtT2Dip09.Left = 4.760416!
        Me.txtT2Dip09.Name = "txtT2Dip09"
        Me.txtT2Dip09.Text = Nothing
        Me.txtT2Dip09.Top = 1.378166!
        Me.txtT2Dip09.Width = 0.472441!
        '
        'txtT2Dip10
        '
        Me.txtT2Dip10.Height = 0.1496063!
        Me.txtT2Dip10.Left = 5.25!
        Me.txtT2Dip10.Name = "txtT2Dip10"
        Me.txtT2Dip10.Text = Nothing
        Me.txtT2Dip10.Top = 1.378166!
        Me.txtT2Dip10.Width = 0.472441!
        '
        'txtT2Dip11
        '
        Me.txtT2Dip11.Height = 0.1496063!
        Me.txtT2Dip11.Left = 5.739583!
        Me.txtT2Dip11.Name = "txtT2Dip11"
        Me.txtT2Dip11.Text = Nothing
        Me.txtT2Dip11.Top = 1.378166!
        Me.txtT2Dip11.Width = 0.472441!
        '
        'txtT2Dip12
        '
        Me.txtT2Dip12.Height = 0.1496063!
        Me.txtT2Dip12.Left = 6.229166!
        Me.txtT2Dip12.Name = "txtT2Dip12"
        Me.txtT2Dip12.Text = Nothing
        Me.txtT2Dip12.Top = 1.378166!
        Me.txtT2Dip12.Width = 0.472441!
        '
        'txtT2Dip13
        '
        Me.txtT2Dip13.Height = 0.1496063!
        Me.txtT2Dip13.Left = 6.71875!
        Me.txtT2Dip13.Name = "txtT2Dip13"
        Me.txtT2Dip13.Text = Nothing
        Me.txtT2Dip13.Top = 1.378166!
        Me.txtT2Dip13.Width = 0.472441!
        '
        'txtT2Dip14
        '
        Me.txtT2Dip14.Height = 0.1496063!
        Me.txtT2Dip14.Left = 7.208333!
        Me.txtT2Dip14.Name = "txtT2Dip14"
        Me.txtT2Dip14.Text = Nothing
        Me.txtT2Dip14.Top = 1.378166!
        Me.txtT2Dip14.Width = 0.472441!
        '
        'txtT2Dip15
        '
        Me.txtT2Dip15.Height = 0.1496063!
        Me.txtT2Dip15.Left = 7.697916!
        Me.txtT2Dip15.Name = "txtT2Dip15"
        Me.txtT2Dip15.Text = Nothing
        Me.txtT2Dip15.Top = 1.378166!
        Me.txtT2Dip15.Width = 0.472441!
        '
        'txtT2Dip16
        '
        Me.txtT2Dip16.Height = 0.1496063!
        Me.txtT2Dip16.Left = 8.1875!
        Me.txtT2Dip16.Name = "txtT2Dip16"
        Me.txtT2Dip16.Text = Nothing
        Me.txtT2Dip16.Top = 1.378166!
        Me.txtT2Dip16.Width = 0.472441!
        '
        'txtT2Dip17
        '
        Me.txtT2Dip17.Height = 0.1496063!
        Me.txtT2Dip17.Left = 8.677083!
        Me.txtT2Dip17.Name = "txtT2Dip17"
        Me.txtT2Dip17.Text = Nothing
        Me.txtT2Dip17.Top = 1.378166!
        Me.txtT2Dip17.Width = 0.472441!
        '
        'txtT2Dip18
        '
        Me.txtT2Dip18.Height = 0.1496063!
        Me.txtT2Dip18.Left = 9.166666!
        Me.txtT2Dip18.Name = "txtT2Dip18"
        Me.txtT2Dip18.Text = Nothing
        Me.txtT2Dip18.Top = 1.378166!
        Me.txtT2Dip18.Width = 0.472441!
        '
        'txtT2Dip19
        '
        Me.txtT2Dip19.Height = 0.1496063!
        Me.txtT2Dip19.Left = 9.656249!
        Me.txtT2Dip19.Name = "txtT2Dip19"
        Me.txtT2Dip19.Text = Nothing
        Me.txtT2Dip19.Top = 1.378166!
        Me.txtT2Dip19.Width = 0.472441!
        '
        'txtT2Dip20
        '
        Me.txtT2Dip20.Height = 0.1496063!
        Me.txtT2Dip20.Left = 10.14583!
        Me.txtT2Dip20.Name = "txtT2Dip20"
        Me.txtT2Dip20.Text = Nothing
        Me.txtT2Dip20.Top = 1.378166!
        Me.txtT2Dip20.Width = 0.472441!
        '
        'TextBox152
        '
        Me.TextBox152.Height = 0.1496063!
        Me.TextBox152.Left = 0!
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Text = "DIP"
        Me.TextBox152.Top = 1.378166!
        Me.TextBox152.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 1.534416!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 1.534416!
        Me.Line3.Y2 = 1.534416!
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
    End Sub
End Class
