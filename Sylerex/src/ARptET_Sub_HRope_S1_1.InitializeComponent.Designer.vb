Partial Public Class ARptET_Sub_HRope_S1_1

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
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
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
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.Line3})
        Me.Detail.Height = 0.7735646!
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
        'txtT1Tsd16
        '
        Me.txtT1Tsd16.Height = 0.1496063!
        Me.txtT1Tsd16.Left = 7.947916!
        Me.txtT1Tsd16.Name = "txtT1Tsd16"
        Me.txtT1Tsd16.Text = Nothing
        Me.txtT1Tsd16.Top = 0.1852363!
        Me.txtT1Tsd16.Width = 0.472441!
        '
        'txtT1Tsd17
        '
        Me.txtT1Tsd17.Height = 0.1496063!
        Me.txtT1Tsd17.Left = 8.437499!
        Me.txtT1Tsd17.Name = "txtT1Tsd17"
        Me.txtT1Tsd17.Text = Nothing
        Me.txtT1Tsd17.Top = 0.1852363!
        Me.txtT1Tsd17.Width = 0.472441!
        '
        'txtT1Tsd18
        '
        Me.txtT1Tsd18.Height = 0.1496063!
        Me.txtT1Tsd18.Left = 8.927083!
        Me.txtT1Tsd18.Name = "txtT1Tsd18"
        Me.txtT1Tsd18.Text = Nothing
        Me.txtT1Tsd18.Top = 0.1852363!
        Me.txtT1Tsd18.Width = 0.472441!
        '
        'txtT1Tsd19
        '
        Me.txtT1Tsd19.Height = 0.1496063!
        Me.txtT1Tsd19.Left = 9.416666!
        Me.txtT1Tsd19.Name = "txtT1Tsd19"
        Me.txtT1Tsd19.Text = Nothing
        Me.txtT1Tsd19.Top = 0.1852363!
        Me.txtT1Tsd19.Width = 0.472441!
        '
        'txtT1Tsd20
        '
        Me.txtT1Tsd20.Height = 0.1496063!
        Me.txtT1Tsd20.Left = 9.906249!
        Me.txtT1Tsd20.Name = "txtT1Tsd20"
        Me.txtT1Tsd20.Text = Nothing
        Me.txtT1Tsd20.Top = 0.1852363!
        Me.txtT1Tsd20.Width = 0.472441!
        '
        'txtT1Tsd21
        '
        Me.txtT1Tsd21.Height = 0.1496063!
        Me.txtT1Tsd21.Left = 10.39583!
        Me.txtT1Tsd21.Name = "txtT1Tsd21"
        Me.txtT1Tsd21.Text = Nothing
        Me.txtT1Tsd21.Top = 0.1852363!
        Me.txtT1Tsd21.Width = 0.472441!
        '
        'TextBox22
        '
        Me.TextBox22.Height = 0.1496063!
        Me.TextBox22.Left = 0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Text = "① Tsd"
        Me.TextBox22.Top = 0.1852363!
        Me.TextBox22.Width = 0.472441!
        '
        'txtT1Tse01
        '
        Me.txtT1Tse01.Height = 0.1496063!
        Me.txtT1Tse01.Left = 0.6041667!
        Me.txtT1Tse01.Name = "txtT1Tse01"
        Me.txtT1Tse01.Text = Nothing
        Me.txtT1Tse01.Top = 0.3369257!
        Me.txtT1Tse01.Width = 0.472441!
        '
        'txtT1Tse02
        '
        Me.txtT1Tse02.Height = 0.1496063!
        Me.txtT1Tse02.Left = 1.09375!
        Me.txtT1Tse02.Name = "txtT1Tse02"
        Me.txtT1Tse02.Text = Nothing
        Me.txtT1Tse02.Top = 0.3369257!
        Me.txtT1Tse02.Width = 0.472441!
        '
        'txtT1Tse03
        '
        Me.txtT1Tse03.Height = 0.1496063!
        Me.txtT1Tse03.Left = 1.583333!
        Me.txtT1Tse03.Name = "txtT1Tse03"
        Me.txtT1Tse03.Text = Nothing
        Me.txtT1Tse03.Top = 0.3369257!
        Me.txtT1Tse03.Width = 0.472441!
        '
        'txtT1Tse04
        '
        Me.txtT1Tse04.Height = 0.1496063!
        Me.txtT1Tse04.Left = 2.072917!
        Me.txtT1Tse04.Name = "txtT1Tse04"
        Me.txtT1Tse04.Text = Nothing
        Me.txtT1Tse04.Top = 0.3369257!
        Me.txtT1Tse04.Width = 0.472441!
        '
        'txtT1Tse05
        '
        Me.txtT1Tse05.Height = 0.1496063!
        Me.txtT1Tse05.Left = 2.5625!
        Me.txtT1Tse05.Name = "txtT1Tse05"
        Me.txtT1Tse05.Text = Nothing
        Me.txtT1Tse05.Top = 0.3369257!
        Me.txtT1Tse05.Width = 0.472441!
        '
        'txtT1Tse06
        '
        Me.txtT1Tse06.Height = 0.1496063!
        Me.txtT1Tse06.Left = 3.052083!
        Me.txtT1Tse06.Name = "txtT1Tse06"
        Me.txtT1Tse06.Text = Nothing
        Me.txtT1Tse06.Top = 0.3369257!
        Me.txtT1Tse06.Width = 0.472441!
        '
        'txtT1Tse07
        '
        Me.txtT1Tse07.Height = 0.1496063!
        Me.txtT1Tse07.Left = 3.541666!
        Me.txtT1Tse07.Name = "txtT1Tse07"
        Me.txtT1Tse07.Text = Nothing
        Me.txtT1Tse07.Top = 0.3369257!
        Me.txtT1Tse07.Width = 0.472441!
        '
        'txtT1Tse08
        '
        Me.txtT1Tse08.Height = 0.1496063!
        Me.txtT1Tse08.Left = 4.03125!
        Me.txtT1Tse08.Name = "txtT1Tse08"
        Me.txtT1Tse08.Text = Nothing
        Me.txtT1Tse08.Top = 0.3369257!
        Me.txtT1Tse08.Width = 0.472441!
        '
        'txtT1Tse09
        '
        Me.txtT1Tse09.Height = 0.1496063!
        Me.txtT1Tse09.Left = 4.520833!
        Me.txtT1Tse09.Name = "txtT1Tse09"
        Me.txtT1Tse09.Text = Nothing
        Me.txtT1Tse09.Top = 0.3369257!
        Me.txtT1Tse09.Width = 0.472441!
        '
        'txtT1Tse10
        '
        Me.txtT1Tse10.Height = 0.1496063!
        Me.txtT1Tse10.Left = 5.010416!
        Me.txtT1Tse10.Name = "txtT1Tse10"
        Me.txtT1Tse10.Text = Nothing
        Me.txtT1Tse10.Top = 0.3369257!
        Me.txtT1Tse10.Width = 0.472441!
        '
        'txtT1Tse11
        '
        Me.txtT1Tse11.Height = 0.1496063!
        Me.txtT1Tse11.Left = 5.5!
        Me.txtT1Tse11.Name = "txtT1Tse11"
        Me.txtT1Tse11.Text = Nothing
        Me.txtT1Tse11.Top = 0.3369257!
        Me.txtT1Tse11.Width = 0.472441!
        '
        'txtT1Tse12
        '
        Me.txtT1Tse12.Height = 0.1496063!
        Me.txtT1Tse12.Left = 5.989583!
        Me.txtT1Tse12.Name = "txtT1Tse12"
        Me.txtT1Tse12.Text = Nothing
        Me.txtT1Tse12.Top = 0.3369257!
        Me.txtT1Tse12.Width = 0.472441!
        '
        'txtT1Tse13
        '
        Me.txtT1Tse13.Height = 0.1496063!
        Me.txtT1Tse13.Left = 6.479166!
        Me.txtT1Tse13.Name = "txtT1Tse13"
        Me.txtT1Tse13.Text = Nothing
        Me.txtT1Tse13.Top = 0.3369257!
        Me.txtT1Tse13.Width = 0.472441!
        '
        'txtT1Tse14
        '
        Me.txtT1Tse14.Height = 0.1496063!
        Me.txtT1Tse14.Left = 6.96875!
        Me.txtT1Tse14.Name = "txtT1Tse14"
        Me.txtT1Tse14.Text = Nothing
        Me.txtT1Tse14.Top = 0.3369257!
        Me.txtT1Tse14.Width = 0.472441!
        '
        'txtT1Tse15
        '
        Me.txtT1Tse15.Height = 0.1496063!
        Me.txtT1Tse15.Left = 7.458333!
        Me.txtT1Tse15.Name = "txtT1Tse15"
        Me.txtT1Tse15.Text = Nothing
        Me.txtT1Tse15.Top = 0.3369257!
        Me.txtT1Tse15.Width = 0.472441!
        '
        'txtT1Tse16
        '
        Me.txtT1Tse16.Height = 0.1496063!
        Me.txtT1Tse16.Left = 7.947916!
        Me.txtT1Tse16.Name = "txtT1Tse16"
        Me.txtT1Tse16.Text = Nothing
        Me.txtT1Tse16.Top = 0.3369257!
        Me.txtT1Tse16.Width = 0.472441!
        '
        'txtT1Tse17
        '
        Me.txtT1Tse17.Height = 0.1496063!
        Me.txtT1Tse17.Left = 8.437499!
        Me.txtT1Tse17.Name = "txtT1Tse17"
        Me.txtT1Tse17.Text = Nothing
        Me.txtT1Tse17.Top = 0.3369257!
        Me.txtT1Tse17.Width = 0.472441!
        '
        'txtT1Tse18
        '
        Me.txtT1Tse18.Height = 0.1496063!
        Me.txtT1Tse18.Left = 8.927083!
        Me.txtT1Tse18.Name = "txtT1Tse18"
        Me.txtT1Tse18.Text = Nothing
        Me.txtT1Tse18.Top = 0.3369257!
        Me.txtT1Tse18.Width = 0.472441!
        '
        'txtT1Tse19
        '
        Me.txtT1Tse19.Height = 0.1496063!
        Me.txtT1Tse19.Left = 9.416666!
        Me.txtT1Tse19.Name = "txtT1Tse19"
        Me.txtT1Tse19.Text = Nothing
        Me.txtT1Tse19.Top = 0.3369257!
        Me.txtT1Tse19.Width = 0.472441!
        '
        'txtT1Tse20
        '
        Me.txtT1Tse20.Height = 0.1496063!
        Me.txtT1Tse20.Left = 9.906249!
        Me.txtT1Tse20.Name = "txtT1Tse20"
        Me.txtT1Tse20.Text = Nothing
        Me.txtT1Tse20.Top = 0.3369257!
        Me.txtT1Tse20.Width = 0.472441!
        '
        'txtT1Tse21
        '
        Me.txtT1Tse21.Height = 0.1496063!
        Me.txtT1Tse21.Left = 10.39583!
        Me.txtT1Tse21.Name = "txtT1Tse21"
        Me.txtT1Tse21.Text = Nothing
        Me.txtT1Tse21.Top = 0.3369257!
        Me.txtT1Tse21.Width = 0.472441!
        '
        'TextBox44
        '
        Me.TextBox44.Height = 0.1496063!
        Me.TextBox44.Left = 0!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Text = "Tse"
        Me.TextBox44.Top = 0.3369257!
        Me.TextBox44.Width = 0.472441!
        '
        'txtT1To01
        '
        Me.txtT1To01.Height = 0.1496063!
        Me.txtT1To01.Left = 0.84375!
        Me.txtT1To01.Name = "txtT1To01"
        Me.txtT1To01.Text = Nothing
        Me.txtT1To01.Top = 0.484375!
        Me.txtT1To01.Width = 0.472441!
        '
        'txtT1To02
        '
        Me.txtT1To02.Height = 0.1496063!
        Me.txtT1To02.Left = 1.333333!
        Me.txtT1To02.Name = "txtT1To02"
        Me.txtT1To02.Text = Nothing
        Me.txtT1To02.Top = 0.484375!
        Me.txtT1To02.Width = 0.472441!
        '
        'txtT1To03
        '
        Me.txtT1To03.Height = 0.1496063!
        Me.txtT1To03.Left = 1.822917!
        Me.txtT1To03.Name = "txtT1To03"
        Me.txtT1To03.Text = Nothing
        Me.txtT1To03.Top = 0.484375!
        Me.txtT1To03.Width = 0.472441!
        '
        'txtT1To04
        '
        Me.txtT1To04.Height = 0.1496063!
        Me.txtT1To04.Left = 2.3125!
        Me.txtT1To04.Name = "txtT1To04"
        Me.txtT1To04.Text = Nothing
        Me.txtT1To04.Top = 0.484375!
        Me.txtT1To04.Width = 0.472441!
        '
        'txtT1To05
        '
        Me.txtT1To05.Height = 0.1496063!
        Me.txtT1To05.Left = 2.802083!
        Me.txtT1To05.Name = "txtT1To05"
        Me.txtT1To05.Text = Nothing
        Me.txtT1To05.Top = 0.484375!
        Me.txtT1To05.Width = 0.472441!
        '
        'txtT1To06
        '
        Me.txtT1To06.Height = 0.1496063!
        Me.txtT1To06.Left = 3.291666!
        Me.txtT1To06.Name = "txtT1To06"
        Me.txtT1To06.Text = Nothing
        Me.txtT1To06.Top = 0.484375!
        Me.txtT1To06.Width = 0.472441!
        '
        'txtT1To07
        '
        Me.txtT1To07.Height = 0.1496063!
        Me.txtT1To07.Left = 3.78125!
        Me.txtT1To07.Name = "txtT1To07"
        Me.txtT1To07.Text = Nothing
        Me.txtT1To07.Top = 0.484375!
        Me.txtT1To07.Width = 0.472441!
        '
        'txtT1To08
        '
        Me.txtT1To08.Height = 0.1496063!
        Me.txtT1To08.Left = 4.270833!
        Me.txtT1To08.Name = "txtT1To08"
        Me.txtT1To08.Text = Nothing
        Me.txtT1To08.Top = 0.484375!
        Me.txtT1To08.Width = 0.472441!
        '
        'txtT1To09
        '
        Me.txtT1To09.Height = 0.1496063!
        Me.txtT1To09.Left = 4.760416!
        Me.txtT1To09.Name = "txtT1To09"
        Me.txtT1To09.Text = Nothing
        Me.txtT1To09.Top = 0.484375!
        Me.txtT1To09.Width = 0.472441!
        '
        'txtT1To10
        '
        Me.txtT1To10.Height = 0.1496063!
        Me.txtT1To10.Left = 5.25!
        Me.txtT1To10.Name = "txtT1To10"
        Me.txtT1To10.Text = Nothing
        Me.txtT1To10.Top = 0.484375!
        Me.txtT1To10.Width = 0.472441!
        '
        'txtT1To11
        '
        Me.txtT1To11.Height = 0.1496063!
        Me.txtT1To11.Left = 5.739583!
        Me.txtT1To11.Name = "txtT1To11"
        Me.txtT1To11.Text = Nothing
        Me.txtT1To11.Top = 0.484375!
        Me.txtT1To11.Width = 0.472441!
        '
        'txtT1To12
        '
        Me.txtT1To12.Height = 0.1496063!
        Me.txtT1To12.Left = 6.229166!
        Me.txtT1To12.Name = "txtT1To12"
        Me.txtT1To12.Text = Nothing
        Me.txtT1To12.Top = 0.484375!
        Me.txtT1To12.Width = 0.472441!
        '
        'txtT1To13
        '
        Me.txtT1To13.Height = 0.1496063!
        Me.txtT1To13.Left = 6.71875!
        Me.txtT1To13.Name = "txtT1To13"
        Me.txtT1To13.Text = Nothing
        Me.txtT1To13.Top = 0.484375!
        Me.txtT1To13.Width = 0.472441!
        '
        'txtT1To14
        '
        Me.txtT1To14.Height = 0.1496063!
        Me.txtT1To14.Left = 7.208333!
        Me.txtT1To14.Name = "txtT1To14"
        Me.txtT1To14.Text = Nothing
        Me.txtT1To14.Top = 0.484375!
        Me.txtT1To14.Width = 0.472441!
        '
        'txtT1To15
        '
        Me.txtT1To15.Height = 0.1496063!
        Me.txtT1To15.Left = 7.697916!
        Me.txtT1To15.Name = "txtT1To15"
        Me.txtT1To15.Text = Nothing
        Me.txtT1To15.Top = 0.484375!
        Me.txtT1To15.Width = 0.472441!
        '
        'txtT1To16
        '
        Me.txtT1To16.Height = 0.1496063!
        Me.txtT1To16.Left = 8.1875!
        Me.txtT1To16.Name = "txtT1To16"
        Me.txtT1To16.Text = Nothing
        Me.txtT1To16.Top = 0.484375!
        Me.txtT1To16.Width = 0.472441!
        '
        'txtT1To17
        '
        Me.txtT1To17.Height = 0.1496063!
        Me.txtT1To17.Left = 8.677083!
        Me.txtT1To17.Name = "txtT1To17"
        Me.txtT1To17.Text = Nothing
        Me.txtT1To17.Top = 0.484375!
        Me.txtT1To17.Width = 0.472441!
        '
        'txtT1To18
        '
        Me.txtT1To18.Height = 0.1496063!
        Me.txtT1To18.Left = 9.166666!
        Me.txtT1To18.Name = "txtT1To18"
        Me.txtT1To18.Text = Nothing
        Me.txtT1To18.Top = 0.484375!
        Me.txtT1To18.Width = 0.472441!
        '
        'txtT1To19
        '
        Me.txtT1To19.Height = 0.1496063!
        Me.txtT1To19.Left = 9.656249!
        Me.txtT1To19.Name = "txtT1To19"
        Me.txtT1To19.Text = Nothing
        Me.txtT1To19.Top = 0.484375!
        Me.txtT1To19.Width = 0.472441!
        '
        'txtT1To20
        '
        Me.txtT1To20.Height = 0.1496063!
        Me.txtT1To20.Left = 10.14583!
        Me.txtT1To20.Name = "txtT1To20"
        Me.txtT1To20.Text = Nothing
        Me.txtT1To20.Top = 0.484375!
        Me.txtT1To20.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.1496063!
        Me.TextBox45.Left = 0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Text = "To"
        Me.TextBox45.Top = 0.484375!
        Me.TextBox45.Width = 0.472441!
        '
        'txtT1Dip01
        '
        Me.txtT1Dip01.Height = 0.1496063!
        Me.txtT1Dip01.Left = 0.84375!
        Me.txtT1Dip01.Name = "txtT1Dip01"
        Me.txtT1Dip01.Text = Nothing
        Me.txtT1Dip01.Top = 0.6173146!
        Me.txtT1Dip01.Width = 0.472441!
        '
        'txtT1Dip02
        '
        Me.txtT1Dip02.Height = 0.1496063!
        Me.txtT1Dip02.Left = 1.333333!
        Me.txtT1Dip02.Name = "txtT1Dip02"
        Me.txtT1Dip02.Text = Nothing
        Me.txtT1Dip02.Top = 0.6173146!
        Me.txtT1Dip02.Width = 0.472441!
        '
        'txtT1Dip03
        '
        Me.txtT1Dip03.Height = 0.1496063!
        Me.txtT1Dip03.Left = 1.822917!
        Me.txtT1Dip03.Name = "txtT1Dip03"
        Me.txtT1Dip03.Text = Nothing
        Me.txtT1Dip03.Top = 0.6173146!
        Me.txtT1Dip03.Width = 0.472441!
        '
        'txtT1Dip04
        '
        Me.txtT1Dip04.Height = 0.1496063!
        Me.txtT1Dip04.Left = 2.3125!
        Me.txtT1Dip04.Name = "txtT1Dip04"
        Me.txtT1Dip04.Text = Nothing
        Me.txtT1Dip04.Top = 0.6173146!
        Me.txtT1Dip04.Width = 0.472441!
        '
        'txtT1Dip05
        '
        Me.txtT1Dip05.Height = 0.1496063!
        Me.txtT1Dip05.Left = 2.802083!
        Me.txtT1Dip05.Name = "txtT1Dip05"
        Me.txtT1Dip05.Text = Nothing
        Me.txtT1Dip05.Top = 0.6173146!
        Me.txtT1Dip05.Width = 0.472441!
        '
        'txtT1Dip06
        '
        Me.txtT1Dip06.Height = 0.1496063!
        Me.txtT1Dip06.Left = 3.291666!
        Me.txtT1Dip06.Name = "txtT1Dip06"
        Me.txtT1Dip06.Text = Nothing
        Me.txtT1Dip06.Top = 0.6173146!
        Me.txtT1Dip06.Width = 0.472441!
        '
        'txtT1Dip07
        '
        Me.txtT1Dip07.Height = 0.1496063!
        Me.txtT1Dip07.Left = 3.78125!
        Me.txtT1Dip07.Name = "txtT1Dip07"
        Me.txtT1Dip07.Text = Nothing
        Me.txtT1Dip07.Top = 0.6173146!
        Me.txtT1Dip07.Width = 0.472441!
        '
        'txtT1Dip08
        '
        Me.txtT1Dip08.Height = 0.1496063!
        Me.txtT1Dip08.Left = 4.270833!
        Me.txtT1Dip08.Name = "txtT1Dip08"
        Me.txtT1Dip08.Text = Nothing
        Me.txtT1Dip08.Top = 0.6173146!
        Me.txtT1Dip08.Width = 0.472441!
        '
        'txtT1Dip09
        '
        Me.txtT1Dip09.Height = 0.1496063!
        Me.txtT1Dip09.Left = 4.760416!
        Me.txtT1Dip09.Name = "txtT1Dip09"
        Me.txtT1Dip09.Text = Nothing
        Me.txtT1Dip09.Top = 0.6173146!
        Me.txtT1Dip09.Width = 0.472441!
        '
        'txtT1Dip10
        '
        Me.txtT1Dip10.Height = 0.1496063!
        Me.txtT1Dip10.Left = 5.25!
        Me.txtT1Dip10.Name = "txtT1Dip10"
        Me.txtT1Dip10.Text = Nothing
        Me.txtT1Dip10.Top = 0.6173146!
        Me.txtT1Dip10.Width = 0.472441!
        '
        'txtT1Dip11
        '
        Me.txtT1Dip11.Height = 0.1496063!
        Me.txtT1Dip11.Left = 5.739583!
        Me.txtT1Dip11.Name = "txtT1Dip11"
        Me.txtT1Dip11.Text = Nothing
        Me.txtT1Dip11.Top = 0.6173146!
        Me.txtT1Dip11.Width = 0.472441!
        '
        'txtT1Dip12
        '
        Me.txtT1Dip12.Height = 0.1496063!
        Me.txtT1Dip12.Left = 6.229166!
        Me.txtT1Dip12.Name = "txtT1Dip12"
        Me.txtT1Dip12.Text = Nothing
        Me.txtT1Dip12.Top = 0.6173146!
        Me.txtT1Dip12.Width = 0.472441!
        '
        'txtT1Dip13
        '
        Me.txtT1Dip13.Height = 0.1496063!
        Me.txtT1Dip13.Left = 6.71875!
        Me.txtT1Dip13.Name = "txtT1Dip13"
        Me.txtT1Dip13.Text = Nothing
        Me.txtT1Dip13.Top = 0.6173146!
        Me.txtT1Dip13.Width = 0.472441!
        '
        'txtT1Dip14
        '
        Me.txtT1Dip14.Height = 0.1496063!
        Me.txtT1Dip14.Left = 7.208333!
        Me.txtT1Dip14.Name = "txtT1Dip14"
        Me.txtT1Dip14.Text = Nothing
        Me.txtT1Dip14.Top = 0.6173146!
        Me.txtT1Dip14.Width = 0.472441!
        '
        'txtT1Dip15
        '
        Me.txtT1Dip15.Height = 0.1496063!
        Me.txtT1Dip15.Left = 7.697916!
        Me.txtT1Dip15.Name = "txtT1Dip15"
        Me.txtT1Dip15.Text = Nothing
        Me.txtT1Dip15.Top = 0.6173146!
        Me.txtT1Dip15.Width = 0.472441!
        '
        'txtT1Dip16
        '
        Me.txtT1Dip16.Height = 0.1496063!
        Me.txtT1Dip16.Left = 8.1875!
        Me.txtT1Dip16.Name = "txtT1Dip16"
        Me.txtT1Dip16.Text = Nothing
        Me.txtT1Dip16.Top = 0.6173146!
        Me.txtT1Dip16.Width = 0.472441!
        '
        'txtT1Dip17
        '
        Me.txtT1Dip17.Height = 0.1496063!
        Me.txtT1Dip17.Left = 8.677083!
        Me.txtT1Dip17.Name = "txtT1Dip17"
        Me.txtT1Dip17.Text = Nothing
        Me.txtT1Dip17.Top = 0.6173146!
        Me.txtT1Dip17.Width = 0.472441!
        '
        'txtT1Dip18
        '
        Me.txtT1Dip18.Height = 0.1496063!
        Me.txtT1Dip18.Left = 9.166666!
        Me.txtT1Dip18.Name = "txtT1Dip18"
        Me.txtT1Dip18.Text = Nothing
        Me.txtT1Dip18.Top = 0.6173146!
        Me.txtT1Dip18.Width = 0.472441!
        '
        'txtT1Dip19
        '
        Me.txtT1Dip19.Height = 0.1496063!
        Me.txtT1Dip19.Left = 9.656249!
        Me.txtT1Dip19.Name = "txtT1Dip19"
        Me.txtT1Dip19.Text = Nothing
        Me.txtT1Dip19.Top = 0.6173146!
        Me.txtT1Dip19.Width = 0.472441!
        '
        'txtT1Dip20
        '
        Me.txtT1Dip20.Height = 0.1496063!
        Me.txtT1Dip20.Left = 10.14583!
        Me.txtT1Dip20.Name = "txtT1Dip20"
        Me.txtT1Dip20.Text = Nothing
        Me.txtT1Dip20.Top = 0.6173146!
        Me.txtT1Dip20.Width = 0.472441!
        '
        'TextBox66
        '
        Me.TextBox66.Height = 0.1496063!
        Me.TextBox66.Left = 0!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Text = "DIP"
        Me.TextBox66.Top = 0.6173146!
        Me.TextBox66.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.7735646!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.7735646!
        Me.Line3.Y2 = 0.7735646!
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
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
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
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
