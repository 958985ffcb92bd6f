Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtT1Dip14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip14.Height = 0.1496063!
        Me.txtT1Dip14.Left = 7.208333!
        Me.txtT1Dip14.Name = "txtT1Dip14"
        Me.txtT1Dip14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip14.Text = Nothing
        Me.txtT1Dip14.Top = 0.7527313!
        Me.txtT1Dip14.Width = 0.472441!
        '
        'txtT1Dip15
        '
        Me.txtT1Dip15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip15.Height = 0.1496063!
        Me.txtT1Dip15.Left = 7.697917!
        Me.txtT1Dip15.Name = "txtT1Dip15"
        Me.txtT1Dip15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip15.Text = Nothing
        Me.txtT1Dip15.Top = 0.7527313!
        Me.txtT1Dip15.Width = 0.472441!
        '
        'txtT1Dip16
        '
        Me.txtT1Dip16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip16.Height = 0.1496063!
        Me.txtT1Dip16.Left = 8.1875!
        Me.txtT1Dip16.Name = "txtT1Dip16"
        Me.txtT1Dip16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip16.Text = Nothing
        Me.txtT1Dip16.Top = 0.7527313!
        Me.txtT1Dip16.Width = 0.472441!
        '
        'txtT1Dip17
        '
        Me.txtT1Dip17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip17.Height = 0.1496063!
        Me.txtT1Dip17.Left = 8.677085!
        Me.txtT1Dip17.Name = "txtT1Dip17"
        Me.txtT1Dip17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip17.Text = Nothing
        Me.txtT1Dip17.Top = 0.7527313!
        Me.txtT1Dip17.Width = 0.472441!
        '
        'txtT1Dip18
        '
        Me.txtT1Dip18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip18.Height = 0.1496063!
        Me.txtT1Dip18.Left = 9.166668!
        Me.txtT1Dip18.Name = "txtT1Dip18"
        Me.txtT1Dip18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip18.Text = Nothing
        Me.txtT1Dip18.Top = 0.7527313!
        Me.txtT1Dip18.Width = 0.472441!
        '
        'txtT1Dip19
        '
        Me.txtT1Dip19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip19.Height = 0.1496063!
        Me.txtT1Dip19.Left = 9.656251!
        Me.txtT1Dip19.Name = "txtT1Dip19"
        Me.txtT1Dip19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip19.Text = Nothing
        Me.txtT1Dip19.Top = 0.7527313!
        Me.txtT1Dip19.Width = 0.472441!
        '
        'txtT1Dip20
        '
        Me.txtT1Dip20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip20.Height = 0.1496063!
        Me.txtT1Dip20.Left = 10.14583!
        Me.txtT1Dip20.Name = "txtT1Dip20"
        Me.txtT1Dip20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip20.Text = Nothing
        Me.txtT1Dip20.Top = 0.7527313!
        Me.txtT1Dip20.Width = 0.472441!
        '
        'TextBox66
        '
        Me.TextBox66.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox66.Height = 0.1496063!
        Me.TextBox66.Left = 0!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox66.Text = "DIP"
        Me.TextBox66.Top = 0.7527313!
        Me.TextBox66.Width = 0.472441!
        '
        'txtT2Tsd01
        '
        Me.txtT2Tsd01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd01.Height = 0.1496063!
        Me.txtT2Tsd01.Left = 0.6041667!
        Me.txtT2Tsd01.Name = "txtT2Tsd01"
        Me.txtT2Tsd01.Style = "text-align: center; "
        Me.txtT2Tsd01.Text = Nothing
        Me.txtT2Tsd01.Top = 0.9252543!
        Me.txtT2Tsd01.Width = 0.472441!
        '
        'txtT2Tsd02
        '
        Me.txtT2Tsd02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd02.Height = 0.1496063!
        Me.txtT2Tsd02.Left = 1.09375!
        Me.txtT2Tsd02.Name = "txtT2Tsd02"
        Me.txtT2Tsd02.Style = "text-align: center; "
        Me.txtT2Tsd02.Text = Nothing
        Me.txtT2Tsd02.Top = 0.9252543!
        Me.txtT2Tsd02.Width = 0.472441!
        '
        'txtT2Tsd03
        '
        Me.txtT2Tsd03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd03.Height = 0.1496063!
        Me.txtT2Tsd03.Left = 1.583333!
        Me.txtT2Tsd03.Name = "txtT2Tsd03"
        Me.txtT2Tsd03.Style = "text-align: center; "
        Me.txtT2Tsd03.Text = Nothing
        Me.txtT2Tsd03.Top = 0.9252543!
        Me.txtT2Tsd03.Width = 0.472441!
        '
        'txtT2Tsd04
        '
        Me.txtT2Tsd04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd04.Height = 0.1496063!
        Me.txtT2Tsd04.Left = 2.072917!
        Me.txtT2Tsd04.Name = "txtT2Tsd04"
        Me.txtT2Tsd04.Style = "text-align: center; "
        Me.txtT2Tsd04.Text = Nothing
        Me.txtT2Tsd04.Top = 0.9252543!
        Me.txtT2Tsd04.Width = 0.472441!
        '
        'txtT2Tsd05
        '
        Me.txtT2Tsd05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd05.Height = 0.1496063!
        Me.txtT2Tsd05.Left = 2.5625!
        Me.txtT2Tsd05.Name = "txtT2Tsd05"
        Me.txtT2Tsd05.Style = "text-align: center; "
        Me.txtT2Tsd05.Text = Nothing
        Me.txtT2Tsd05.Top = 0.9252543!
        Me.txtT2Tsd05.Width = 0.472441!
        '
        'txtT2Tsd06
        '
        Me.txtT2Tsd06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd06.Height = 0.1496063!
        Me.txtT2Tsd06.Left = 3.052083!
        Me.txtT2Tsd06.Name = "txtT2Tsd06"
        Me.txtT2Tsd06.Style = "text-align: center; "
        Me.txtT2Tsd06.Text = Nothing
        Me.txtT2Tsd06.Top = 0.9252543!
        Me.txtT2Tsd06.Width = 0.472441!
        '
        'txtT2Tsd07
        '
        Me.txtT2Tsd07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd07.Height = 0.1496063!
        Me.txtT2Tsd07.Left = 3.541667!
        Me.txtT2Tsd07.Name = "txtT2Tsd07"
        Me.txtT2Tsd07.Style = "text-align: center; "
        Me.txtT2Tsd07.Text = Nothing
        Me.txtT2Tsd07.Top = 0.9252543!
        Me.txtT2Tsd07.Width = 0.472441!
        '
        'txtT2Tsd08
        '
        Me.txtT2Tsd08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd08.Height = 0.1496063!
        Me.txtT2Tsd08.Left = 4.03125!
        Me.txtT2Tsd08.Name = "txtT2Tsd08"
        Me.txtT2Tsd08.Style = "text-align: center; "
        Me.txtT2Tsd08.Text = Nothing
        Me.txtT2Tsd08.Top = 0.9252543!
        Me.txtT2Tsd08.Width = 0.472441!
        '
        'txtT2Tsd09
        '
        Me.txtT2Tsd09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd09.Height = 0.1496063!
        Me.txtT2Tsd09.Left = 4.520833!
        Me.txtT2Tsd09.Name = "txtT2Tsd09"
        Me.txtT2Tsd09.Style = "text-align: center; "
        Me.txtT2Tsd09.Text = Nothing
        Me.txtT2Tsd09.Top = 0.9252543!
        Me.txtT2Tsd09.Width = 0.472441!
        '
        'txtT2Tsd10
        '
        Me.txtT2Tsd10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd10.Height = 0.1496063!
        Me.txtT2Tsd10.Left = 5.010417!
        Me.txtT2Tsd10.Name = "txtT2Tsd10"
        Me.txtT2Tsd10.Style = "text-align: center; "
        Me.txtT2Tsd10.Text = Nothing
        Me.txtT2Tsd10.Top = 0.9252543!
        Me.txtT2Tsd10.Width = 0.472441!
        '
        'txtT2Tsd11
        '
        Me.txtT2Tsd11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd11.Height = 0.1496063!
        Me.txtT2Tsd11.Left = 5.5!
        Me.txtT2Tsd11.Name = "txtT2Tsd11"
        Me.txtT2Tsd11.Style = "text-align: center; "
        Me.txtT2Tsd11.Text = Nothing
        Me.txtT2Tsd11.Top = 0.9252543!
        Me.txtT2Tsd11.Width = 0.472441!
        '
        'txtT2Tsd12
        '
        Me.txtT2Tsd12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd12.Height = 0.1496063!
        Me.txtT2Tsd12.Left = 5.989583!
        Me.txtT2Tsd12.Name = "txtT2Tsd12"
        Me.txtT2Tsd12.Style = "text-align: center; "
        Me.txtT2Tsd12.Text = Nothing
        Me.txtT2Tsd12.Top = 0.9252543!
        Me.txtT2Tsd12.Width = 0.472441!
        '
        'txtT2Tsd13
        '
        Me.txtT2Tsd13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd13.Height = 0.1496063!
        Me.txtT2Tsd13.Left = 6.479167!
        Me.txtT2Tsd13.Name = "txtT2Tsd13"
        Me.txtT2Tsd13.Style = "text-align: center; "
        Me.txtT2Tsd13.Text = Nothing
        Me.txtT2Tsd13.Top = 0.9252543!
        Me.txtT2Tsd13.Width = 0.472441!
        '
        'txtT2Tsd14
        '
        Me.txtT2Tsd14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd14.Height = 0.1496063!
        Me.txtT2Tsd14.Left = 6.96875!
        Me.txtT2Tsd14.Name = "txtT2Tsd14"
        Me.txtT2Tsd14.Style = "text-align: center; "
        Me.txtT2Tsd14.Text = Nothing
        Me.txtT2Tsd14.Top = 0.9252543!
        Me.txtT2Tsd14.Width = 0.472441!
        '
        'txtT2Tsd15
        '
        Me.txtT2Tsd15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd15.Height = 0.1496063!
        Me.txtT2Tsd15.Left = 7.458333!
        Me.txtT2Tsd15.Name = "txtT2Tsd15"
        Me.txtT2Tsd15.Style = "text-align: center; "
        Me.txtT2Tsd15.Text = Nothing
        Me.txtT2Tsd15.Top = 0.9252543!
        Me.txtT2Tsd15.Width = 0.472441!
        '
        'txtT2Tsd16
        '
        Me.txtT2Tsd16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd16.Height = 0.1496063!
        Me.txtT2Tsd16.Left = 7.947917!
        Me.txtT2Tsd16.Name = "txtT2Tsd16"
        Me.txtT2Tsd16.Style = "text-align: center; "
        Me.txtT2Tsd16.Text = Nothing
        Me.txtT2Tsd16.Top = 0.9252543!
        Me.txtT2Tsd16.Width = 0.472441!
        '
        'txtT2Tsd17
        '
        Me.txtT2Tsd17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd17.Height = 0.1496063!
        Me.txtT2Tsd17.Left = 8.4375!
        Me.txtT2Tsd17.Name = "txtT2Tsd17"
        Me.txtT2Tsd17.Style = "text-align: center; "
        Me.txtT2Tsd17.Text = Nothing
        Me.txtT2Tsd17.Top = 0.9252543!
        Me.txtT2Tsd17.Width = 0.472441!
        '
        'txtT2Tsd18
        '
        Me.txtT2Tsd18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd18.Height = 0.1496063!
        Me.txtT2Tsd18.Left = 8.927083!
        Me.txtT2Tsd18.Name = "txtT2Tsd18"
        Me.txtT2Tsd18.Style = "text-align: center; "
        Me.txtT2Tsd18.Text = Nothing
        Me.txtT2Tsd18.Top = 0.9252543!
        Me.txtT2Tsd18.Width = 0.472441!
        '
        'txtT2Tsd19
        '
        Me.txtT2Tsd19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd19.Height = 0.1496063!
        Me.txtT2Tsd19.Left = 9.416667!
        Me.txtT2Tsd19.Name = "txtT2Tsd19"
        Me.txtT2Tsd19.Style = "text-align: center; "
        Me.txtT2Tsd19.Text = Nothing
        Me.txtT2Tsd19.Top = 0.9252543!
        Me.txtT2Tsd19.Width = 0.472441!
        '
        'txtT2Tsd20
        '
        Me.txtT2Tsd20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd20.Height = 0.1496063!
        Me.txtT2Tsd20.Left = 9.90625!
        Me.txtT2Tsd20.Name = "txtT2Tsd20"
        Me.txtT2Tsd20.Style = "text-align: center; "
        Me.txtT2Tsd20.Text = Nothing
        Me.txtT2Tsd20.Top = 0.9252543!
        Me.txtT2Tsd20.Width = 0.472441!
        '
        'txtT2Tsd21
        '
        Me.txtT2Tsd21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd21.Height = 0.1496063!
        Me.txtT2Tsd21.Left = 10.39583!
        Me.txtT2Tsd21.Name = "txtT2Tsd21"
        Me.txtT2Tsd21.Style = "text-align: center; "
        Me.txtT2Tsd21.Text = Nothing
        Me.txtT2Tsd21.Top = 0.9252543!
        Me.txtT2Tsd21.Width = 0.472441!
        '
        'TextBox88
        '
        Me.TextBox88.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox88.Height = 0.1496063!
        Me.TextBox88.Left = 0!
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Style = "text-align: right; "
        Me.TextBox88.Text = "② Tsd"
        Me.TextBox88.Top = 0.9252543!
        Me.TextBox88.Width = 0.472441!
        '
        'txtT2Tse01
        '
        Me.txtT2Tse01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse01.Height = 0.1496063!
        Me.txtT2Tse01.Left = 0.6041667!
        Me.txtT2Tse01.Name = "txtT2Tse01"
        Me.txtT2Tse01.Style = "text-align: center; "
        Me.txtT2Tse01.Text = Nothing
        Me.txtT2Tse01.Top = 1.076944!
        Me.txtT2Tse01.Width = 0.472441!
        '
        'txtT2Tse02
        '
        Me.txtT2Tse02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse02.Height = 0.1496063!
        Me.txtT2Tse02.Left = 1.09375!
        Me.txtT2Tse02.Name = "txtT2Tse02"
        Me.txtT2Tse02.Style = "text-align: center; "
        Me.txtT2Tse02.Text = Nothing
        Me.txtT2Tse02.Top = 1.076944!
        Me.txtT2Tse02.Width = 0.472441!
        '
        'txtT2Tse03
        '
        Me.txtT2Tse03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse03.Height = 0.1496063!
        Me.txtT2Tse03.Left = 1.583333!
        Me.txtT2Tse03.Name = "txtT2Tse03"
        Me.txtT2Tse03.Style = "text-align: center; "
        Me.txtT2Tse03.Text = Nothing
        Me.txtT2Tse03.Top = 1.076944!
        Me.txtT2Tse03.Width = 0.472441!
        '
        'txtT2Tse04
        '
        Me.txtT2Tse04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse04.Height = 0.1496063!
        Me.txtT2Tse04.Left = 2.072917!
        Me.txtT2Tse04.Name = "txtT2Tse04"
        Me.txtT2Tse04.Style = "text-align: center; "
        Me.txtT2Tse04.Text = Nothing
        Me.txtT2Tse04.Top = 1.076944!
        Me.txtT2Tse04.Width = 0.472441!
        '
        'txtT2Tse05
        '
        Me.txtT2Tse05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse05.Height = 0.1496063!
        Me.txtT2Tse05.Left = 2.5625!
        Me.txtT2Tse05.Name = "txtT2Tse05"
        Me.txtT2Tse05.Style = "text-align: center; "
        Me.txtT2Tse05.Text = Nothing
        Me.txtT2Tse05.Top = 1.076944!
        Me.txtT2Tse05.Width = 0.472441!
        '
        'txtT2Tse06
        '
        Me.txtT2Tse06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse06.Height = 0.1496063!
        Me.txtT2Tse06.Left = 3.052083!
        Me.txtT2Tse06.Name = "txtT2Tse06"
        Me.txtT2Tse06.Style = "text-align: center; "
        Me.txtT2Tse06.Text = Nothing
        Me.txtT2Tse06.Top = 1.076944!
        Me.txtT2Tse06.Width = 0.472441!
        '
        'txtT2Tse07
        '
        Me.txtT2Tse07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse07.Height = 0.1496063!
        Me.txtT2Tse07.Left = 3.541667!
        Me.txtT2Tse07.Name = "txtT2Tse07"
        Me.txtT2Tse07.Style = "text-align: center; "
        Me.txtT2Tse07.Text = Nothing
        Me.txtT2Tse07.Top = 1.076944!
        Me.txtT2Tse07.Width = 0.472441!
        '
        'txtT2Tse08
        '
        Me.txtT2Tse08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse08.Height = 0.1496063!
        Me.txtT2Tse08.Left = 4.03125!
        Me.txtT2Tse08.Name = "txtT2Tse08"
        Me.txtT2Tse08.Style = "text-align: center; "
        Me.txtT2Tse08.Text = Nothing
        Me.txtT2Tse08.Top = 1.076944!
        Me.txtT2Tse08.Width = 0.472441!
        '
        'txtT2Tse09
        '
        Me.txtT2Tse09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse09.Height = 0.1496063!
        Me.txtT2Tse09.Left = 4.520833!
    End Sub

End Class
