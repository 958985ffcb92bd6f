Partial Public Class ARptET_Sub_HRope_S1_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.txtT2Tsd01, Me.txtT2Tsd02, Me.txtT2Tsd03, Me.txtT2Tsd04, Me.txtT2Tsd05, Me.txtT2Tsd06, Me.txtT2Tsd07, Me.txtT2Tsd08, Me.txtT2Tsd09, Me.txtT2Tsd10, Me.txtT2Tsd11, Me.txtT2Tsd12, Me.txtT2Tsd13, Me.txtT2Tsd14, Me.txtT2Tsd15, Me.txtT2Tsd16, Me.txtT2Tsd17, Me.txtT2Tsd18, Me.txtT2Tsd19, Me.txtT2Tsd20, Me.txtT2Tsd21, Me.TextBox88, Me.txtT2Tse01, Me.txtT2Tse02, Me.txtT2Tse03, Me.txtT2Tse04, Me.txtT2Tse05, Me.txtT2Tse06, Me.txtT2Tse07, Me.txtT2Tse08, Me.txtT2Tse09, Me.txtT2Tse10, Me.txtT2Tse11, Me.txtT2Tse12, Me.txtT2Tse13, Me.txtT2Tse14, Me.txtT2Tse15, Me.txtT2Tse16, Me.txtT2Tse17, Me.txtT2Tse18, Me.txtT2Tse19, Me.txtT2Tse20, Me.txtT2Tse21, Me.TextBox110, Me.txtT2To01, Me.txtT2To02, Me.txtT2To03, Me.txtT2To04, Me.txtT2To05, Me.txtT2To06, Me.txtT2To07, Me.txtT2To08, Me.txtT2To09, Me.txtT2To10, Me.txtT2To11, Me.txtT2To12, Me.txtT2To13, Me.txtT2To14, Me.txtT2To15, Me.txtT2To16, Me.txtT2To17, Me.txtT2To18, Me.txtT2To19, Me.txtT2To20, Me.TextBox131, Me.txtT2Dip01, Me.txtT2Dip02, Me.txtT2Dip03, Me.txtT2Dip04, Me.txtT2Dip05, Me.txtT2Dip06, Me.txtT2Dip07, Me.txtT2Dip08, Me.txtT2Dip09, Me.txtT2Dip10, Me.txtT2Dip11, Me.txtT2Dip12, Me.txtT2Dip13, Me.txtT2Dip14, Me.txtT2Dip15, Me.txtT2Dip16, Me.txtT2Dip17, Me.txtT2Dip18, Me.txtT2Dip19, Me.txtT2Dip20, Me.TextBox152, Me.txtT3Tsd01, Me.txtT3Tsd02, Me.txtT3Tsd03, Me.txtT3Tsd04, Me.txtT3Tsd05, Me.txtT3Tsd06, Me.txtT3Tsd07, Me.txtT3Tsd08, Me.txtT3Tsd09, Me.txtT3Tsd10, Me.txtT3Tsd11, Me.txtT3Tsd12, Me.txtT3Tsd13, Me.txtT3Tsd14, Me.txtT3Tsd15, Me.txtT3Tsd16, Me.txtT3Tsd17, Me.txtT3Tsd18, Me.txtT3Tsd19, Me.txtT3Tsd20, Me.txtT3Tsd21, Me.TextBox174, Me.txtT3Tse01, Me.txtT3Tse02, Me.txtT3Tse03, Me.txtT3Tse04, Me.txtT3Tse05, Me.txtT3Tse06, Me.txtT3Tse07, Me.txtT3Tse08, Me.txtT3Tse09, Me.txtT3Tse10, Me.txtT3Tse11, Me.txtT3Tse12, Me.txtT3Tse13, Me.txtT3Tse14, Me.txtT3Tse15, Me.txtT3Tse16, Me.txtT3Tse17, Me.txtT3Tse18, Me.txtT3Tse19, Me.txtT3Tse20, Me.txtT3Tse21, Me.TextBox196, Me.txtT3To01, Me.txtT3To02, Me.txtT3To03, Me.txtT3To04, Me.txtT3To05, Me.txtT3To06, Me.txtT3To07, Me.txtT3To08, Me.txtT3To09, Me.txtT3To10, Me.txtT3To11, Me.txtT3To12, Me.txtT3To13, Me.txtT3To14, Me.txtT3To15, Me.txtT3To16, Me.txtT3To17, Me.txtT3To18, Me.txtT3To19, Me.txtT3To20, Me.TextBox217, Me.txtT3Dip01, Me.txtT3Dip02, Me.txtT3Dip03, Me.txtT3Dip04, Me.txtT3Dip05, Me.txtT3Dip06, Me.txtT3Dip07, Me.txtT3Dip08, Me.txtT3Dip09, Me.txtT3Dip10, Me.txtT3Dip11, Me.txtT3Dip12, Me.txtT3Dip13, Me.txtT3Dip14, Me.txtT3Dip15, Me.txtT3Dip16, Me.txtT3Dip17, Me.txtT3Dip18, Me.txtT3Dip19, Me.txtT3Dip20, Me.TextBox238, Me.Line3, Me.txtT4Tsd01, Me.txtT4Tsd02, Me.txtT4Tsd03, Me.txtT4Tsd04, Me.txtT4Tsd05, Me.txtT4Tsd06, Me.txtT4Tsd07, Me.txtT4Tsd08, Me.txtT4Tsd09, Me.txtT4Tsd10, Me.txtT4Tsd11, Me.txtT4Tsd12, Me.txtT4Tsd13, Me.txtT4Tsd14, Me.txtT4Tsd15, Me.txtT4Tsd16, Me.txtT4Tsd17, Me.txtT4Tsd18, Me.txtT4Tsd19, Me.txtT4Tsd20, Me.txtT4Tsd21, Me.TextBox260, Me.txtT4Tse01, Me.txtT4Tse02, Me.txtT4Tse03, Me.txtT4Tse04, Me.txtT4Tse05, Me.txtT4Tse06, Me.txtT4Tse07, Me.txtT4Tse08, Me.txtT4Tse09, Me.txtT4Tse10, Me.txtT4Tse11, Me.txtT4Tse12, Me.txtT4Tse13, Me.txtT4Tse14, Me.txtT4Tse15, Me.txtT4Tse16, Me.txtT4Tse17, Me.txtT4Tse18, Me.txtT4Tse19, Me.txtT4Tse20, Me.txtT4Tse21, Me.TextBox282, Me.txtT4To01, Me.txtT4To02, Me.txtT4To03, Me.txtT4To04, Me.txtT4To05, Me.txtT4To06, Me.txtT4To07, Me.txtT4To08, Me.txtT4To09, Me.txtT4To10, Me.txtT4To11, Me.txtT4To12, Me.txtT4To13, Me.txtT4To14, Me.txtT4To15, Me.txtT4To16, Me.txtT4To17, Me.txtT4To18, Me.txtT4To19, Me.txtT4To20, Me.TextBox303, Me.txtT4Dip01, Me.txtT4Dip02, Me.txtT4Dip03, Me.txtT4Dip04, Me.txtT4Dip05, Me.txtT4Dip06, Me.txtT4Dip07, Me.txtT4Dip08, Me.txtT4Dip09, Me.txtT4Dip10, Me.txtT4Dip11, Me.txtT4Dip12, Me.txtT4Dip13, Me.txtT4Dip14, Me.txtT4Dip15, Me.txtT4Dip16, Me.txtT4Dip17, Me.txtT4Dip18, Me.txtT4Dip19, Me.txtT4Dip20, Me.TextBox324})
        Me.Detail.Height = 2.792361!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Style = "text-align: center; "
        Me.txtJyoutaiNo.Text = "(@)"
        Me.txtJyoutaiNo.Top = 4.166667E-02!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtPosition
        '
        Me.txtPosition.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.CanGrow = False
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041668!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition.Text = Nothing
        Me.txtPosition.Top = 4.166667E-02!
        Me.txtPosition.Width = 10.26378!
        '
        'txtT1Tsd01
        '
        Me.txtT1Tsd01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Height = 0.1496063!
        Me.txtT1Tsd01.Left = 0.6041667!
        Me.txtT1Tsd01.Name = "txtT1Tsd01"
        Me.txtT1Tsd01.Style = "text-align: center; "
        Me.txtT1Tsd01.Text = Nothing
        Me.txtT1Tsd01.Top = 0.1852363!
        Me.txtT1Tsd01.Width = 0.472441!
        '
        'txtT1Tsd02
        '
        Me.txtT1Tsd02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Height = 0.1496063!
        Me.txtT1Tsd02.Left = 1.09375!
        Me.txtT1Tsd02.Name = "txtT1Tsd02"
        Me.txtT1Tsd02.Style = "text-align: center; "
        Me.txtT1Tsd02.Text = Nothing
        Me.txtT1Tsd02.Top = 0.1852363!
        Me.txtT1Tsd02.Width = 0.472441!
        '
        'txtT1Tsd03
        '
        Me.txtT1Tsd03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Height = 0.1496063!
        Me.txtT1Tsd03.Left = 1.583333!
        Me.txtT1Tsd03.Name = "txtT1Tsd03"
        Me.txtT1Tsd03.Style = "text-align: center; "
        Me.txtT1Tsd03.Text = Nothing
        Me.txtT1Tsd03.Top = 0.1852363!
        Me.txtT1Tsd03.Width = 0.472441!
        '
        'txtT1Tsd04
        '
        Me.txtT1Tsd04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Height = 0.1496063!
        Me.txtT1Tsd04.Left = 2.072917!
        Me.txtT1Tsd04.Name = "txtT1Tsd04"
        Me.txtT1Tsd04.Style = "text-align: center; "
        Me.txtT1Tsd04.Text = Nothing
        Me.txtT1Tsd04.Top = 0.1852363!
        Me.txtT1Tsd04.Width = 0.472441!
        '
        'txtT1Tsd05
        '
        Me.txtT1Tsd05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Height = 0.1496063!
        Me.txtT1Tsd05.Left = 2.5625!
        Me.txtT1Tsd05.Name = "txtT1Tsd05"
        Me.txtT1Tsd05.Style = "text-align: center; "
        Me.txtT1Tsd05.Text = Nothing
        Me.txtT1Tsd05.Top = 0.1852363!
        Me.txtT1Tsd05.Width = 0.472441!
        '
        'txtT1Tsd06
        '
        Me.txtT1Tsd06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Height = 0.1496063!
        Me.txtT1Tsd06.Left = 3.052083!
        Me.txtT1Tsd06.Name = "txtT1Tsd06"
        Me.txtT1Tsd06.Style = "text-align: center; "
        Me.txtT1Tsd06.Text = Nothing
        Me.txtT1Tsd06.Top = 0.1852363!
        Me.txtT1Tsd06.Width = 0.472441!
        '
        'txtT1Tsd07
        '
        Me.txtT1Tsd07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Height = 0.1496063!
        Me.txtT1Tsd07.Left = 3.541667!
        Me.txtT1Tsd07.Name = "txtT1Tsd07"
        Me.txtT1Tsd07.Style = "text-align: center; "
        Me.txtT1Tsd07.Text = Nothing
        Me.txtT1Tsd07.Top = 0.1852363!
        Me.txtT1Tsd07.Width = 0.472441!
        '
        'txtT1Tsd08
        '
        Me.txtT1Tsd08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Height = 0.1496063!
        Me.txtT1Tsd08.Left = 4.03125!
        Me.txtT1Tsd08.Name = "txtT1Tsd08"
        Me.txtT1Tsd08.Style = "text-align: center; "
        Me.txtT1Tsd08.Text = Nothing
        Me.txtT1Tsd08.Top = 0.1852363!
        Me.txtT1Tsd08.Width = 0.472441!
        '
        'txtT1Tsd09
        '
        Me.txtT1Tsd09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Height = 0.1496063!
        Me.txtT1Tsd09.Left = 4.520833!
        Me.txtT1Tsd09.Name = "txtT1Tsd09"
        Me.txtT1Tsd09.Style = "text-align: center; "
        Me.txtT1Tsd09.Text = Nothing
        Me.txtT1Tsd09.Top = 0.1852363!
        Me.txtT1Tsd09.Width = 0.472441!
        '
        'txtT1Tsd10
        '
        Me.txtT1Tsd10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Height = 0.1496063!
        Me.txtT1Tsd10.Left = 5.010417!
        Me.txtT1Tsd10.Name = "txtT1Tsd10"
        Me.txtT1Tsd10.Style = "text-align: center; "
        Me.txtT1Tsd10.Text = Nothing
        Me.txtT1Tsd10.Top = 0.1852363!
        Me.txtT1Tsd10.Width = 0.472441!
        '
        'txtT1Tsd11
        '
        Me.txtT1Tsd11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Height = 0.1496063!
        Me.txtT1Tsd11.Left = 5.5!
        Me.txtT1Tsd11.Name = "txtT1Tsd11"
        Me.txtT1Tsd11.Style = "text-align: center; "
        Me.txtT1Tsd11.Text = Nothing
        Me.txtT1Tsd11.Top = 0.1852363!
        Me.txtT1Tsd11.Width = 0.472441!
        '
        'txtT1Tsd12
        '
        Me.txtT1Tsd12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Height = 0.1496063!
        Me.txtT1Tsd12.Left = 5.989583!
        Me.txtT1Tsd12.Name = "txtT1Tsd12"
        Me.txtT1Tsd12.Style = "text-align: center; "
        Me.txtT1Tsd12.Text = Nothing
        Me.txtT1Tsd12.Top = 0.1852363!
        Me.txtT1Tsd12.Width = 0.472441!
        '
        'txtT1Tsd13
        '
        Me.txtT1Tsd13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd13.Height = 0.1496063!
        Me.txtT1Tsd13.Left = 6.479167!
        Me.txtT1Tsd13.Name = "txtT1Tsd13"
        Me.txtT1Tsd13.Style = "text-align: center; "
        Me.txtT1Tsd13.Text = Nothing
        Me.txtT1Tsd13.Top = 0.1852363!
        Me.txtT1Tsd13.Width = 0.472441!
        '
        'txtT1Tsd14
        '
        Me.txtT1Tsd14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd14.Height = 0.1496063!
        Me.txtT1Tsd14.Left = 6.96875!
        Me.txtT1Tsd14.Name = "txtT1Tsd14"
        Me.txtT1Tsd14.Style = "text-align: center; "
        Me.txtT1Tsd14.Text = Nothing
        Me.txtT1Tsd14.Top = 0.1852363!
        Me.txtT1Tsd14.Width = 0.472441!
        '
        'txtT1Tsd15
        '
        Me.txtT1Tsd15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd15.Height = 0.1496063!
        Me.txtT1Tsd15.Left = 7.458333!
        Me.txtT1Tsd15.Name = "txtT1Tsd15"
        Me.txtT1Tsd15.Style = "text-align: center; "
        Me.txtT1Tsd15.Text = Nothing
        Me.txtT1Tsd15.Top = 0.1852363!
        Me.txtT1Tsd15.Width = 0.472441!
        '
        'txtT1Tsd16
        '
        Me.txtT1Tsd16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd16.Height = 0.1496063!
        Me.txtT1Tsd16.Left = 7.947917!
        Me.txtT1Tsd16.Name = "txtT1Tsd16"
        Me.txtT1Tsd16.Style = "text-align: center; "
        Me.txtT1Tsd16.Text = Nothing
        Me.txtT1Tsd16.Top = 0.1852363!
        Me.txtT1Tsd16.Width = 0.472441!
        '
        'txtT1Tsd17
        '
        Me.txtT1Tsd17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd17.Height = 0.1496063!
        Me.txtT1Tsd17.Left = 8.4375!
        Me.txtT1Tsd17.Name = "txtT1Tsd17"
        Me.txtT1Tsd17.Style = "text-align: center; "
        Me.txtT1Tsd17.Text = Nothing
        Me.txtT1Tsd17.Top = 0.1852363!
        Me.txtT1Tsd17.Width = 0.472441!
        '
        'txtT1Tsd18
        '
        Me.txtT1Tsd18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd18.Height = 0.1496063!
        Me.txtT1Tsd18.Left = 8.927083!
        Me.txtT1Tsd18.Name = "txtT1Tsd18"
        Me.txtT1Tsd18.Style = "text-align: center; "
        Me.txtT1Tsd18.Text = Nothing
        Me.txtT1Tsd18.Top = 0.1852363!
        Me.txtT1Tsd18.Width = 0.472441!
        '
        'txtT1Tsd19
        '
        Me.txtT1Tsd19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd19.Height = 0.1496063!
        Me.txtT1Tsd19.Left = 9.416667!
        Me.txtT1Tsd19.Name = "txtT1Tsd19"
        Me.txtT1Tsd19.Style = "text-align: center; "
        Me.txtT1Tsd19.Text = Nothing
        Me.txtT1Tsd19.Top = 0.1852363!
        Me.txtT1Tsd19.Width = 0.472441!
        '
        'txtT1Tsd20
        '
        Me.txtT1Tsd20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd20.Height = 0.1496063!
        Me.txtT1Tsd20.Left = 9.90625!
        Me.txtT1Tsd20.Name = "txtT1Tsd20"
        Me.txtT1Tsd20.Style = "text-align: center; "
        Me.txtT1Tsd20.Text = Nothing
        Me.txtT1Tsd20.Top = 0.1852363!
        Me.txtT1Tsd20.Width = 0.472441!
        '
        'txtT1Tsd21
        '
        Me.txtT1Tsd21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd21.Height = 0.1496063!
        Me.txtT1Tsd21.Left = 10.39583!
        Me.txtT1Tsd21.Name = "txtT1Tsd21"
        Me.txtT1Tsd21.Style = "text-align: center; "
        Me.txtT1Tsd21.Text = Nothing
        Me.txtT1Tsd21.Top = 0.1852363!
        Me.txtT1Tsd21.Width = 0.472441!
        '
        'TextBox22
        '
        Me.TextBox22.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox22.Height = 0.1496063!
        Me.TextBox22.Left = 0!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Style = "text-align: right; "
        Me.TextBox22.Text = "① Tsd"
        Me.TextBox22.Top = 0.1852363!
        Me.TextBox22.Width = 0.472441!
        '
        'txtT1Tse01
        '
        Me.txtT1Tse01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse01.Height = 0.1496063!
        Me.txtT1Tse01.Left = 0.6041667!
        Me.txtT1Tse01.Name = "txtT1Tse01"
        Me.txtT1Tse01.Style = "text-align: center; "
        Me.txtT1Tse01.Text = Nothing
        Me.txtT1Tse01.Top = 0.3369257!
        Me.txtT1Tse01.Width = 0.472441!
        '
        'txtT1Tse02
        '
        Me.txtT1Tse02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse02.Height = 0.1496063!
        Me.txtT1Tse02.Left = 1.09375!
        Me.txtT1Tse02.Name = "txtT1Tse02"
        Me.txtT1Tse02.Style = "text-align: center; "
        Me.txtT1Tse02.Text = Nothing
        Me.txtT1Tse02.Top = 0.3369257!
        Me.txtT1Tse02.Width = 0.472441!
        '
        'txtT1Tse03
        '
        Me.txtT1Tse03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse03.Height = 0.1496063!
        Me.txtT1Tse03.Left = 1.583333!
        Me.txtT1Tse03.Name = "txtT1Tse03"
        Me.txtT1Tse03.Style = "text-align: center; "
        Me.txtT1Tse03.Text = Nothing
        Me.txtT1Tse03.Top = 0.3369257!
        Me.txtT1Tse03.Width = 0.472441!
        '
        'txtT1Tse04
        '
        Me.txtT1Tse04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse04.Height = 0.1496063!
        Me.txtT1Tse04.Left = 2.072917!
        Me.txtT1Tse04.Name = "txtT1Tse04"
        Me.txtT1Tse04.Style = "text-align: center; "
        Me.txtT1Tse04.Text = Nothing
        Me.txtT1Tse04.Top = 0.3369257!
        Me.txtT1Tse04.Width = 0.472441!
        '
        'txtT1Tse05
        '
        Me.txtT1Tse05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse05.Height = 0.1496063!
        Me.txtT1Tse05.Left = 2.5625!
        Me.txtT1Tse05.Name = "txtT1Tse05"
        Me.txtT1Tse05.Style = "text-align: center; "
        Me.txtT1Tse05.Text = Nothing
        Me.txtT1Tse05.Top = 0.3369257!
        Me.txtT1Tse05.Width = 0.472441!
        '
        'txtT1Tse06
        '
        Me.txtT1Tse06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse06.Height = 0.1496063!
        Me.txtT1Tse06.Left = 3.052083!
        Me.txtT1Tse06.Name = "txtT1Tse06"
        Me.txtT1Tse06.Style = "text-align: center; "
        Me.txtT1Tse06.Text = Nothing
        Me.txtT1Tse06.Top = 0.3369257!
        Me.txtT1Tse06.Width = 0.472441!
        '
        'txtT1Tse07
        '
        Me.txtT1Tse07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse07.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
