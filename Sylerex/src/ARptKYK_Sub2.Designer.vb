Partial Public Class ARptKYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtH11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH11.Height = 0.1574803!
        Me.txtH11.Left = 5.5!
        Me.txtH11.Name = "txtH11"
        Me.txtH11.Style = "text-align: center; "
        Me.txtH11.Text = Nothing
        Me.txtH11.Top = 0.5729167!
        Me.txtH11.Width = 0.472441!
        '
        'txtH12
        '
        Me.txtH12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Border.RightColor = System.Drawing.Color.Black
        Me.txtH12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Border.TopColor = System.Drawing.Color.Black
        Me.txtH12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH12.Height = 0.1574803!
        Me.txtH12.Left = 5.989583!
        Me.txtH12.Name = "txtH12"
        Me.txtH12.Style = "text-align: center; "
        Me.txtH12.Text = Nothing
        Me.txtH12.Top = 0.5729167!
        Me.txtH12.Width = 0.472441!
        '
        'txtH13
        '
        Me.txtH13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Border.RightColor = System.Drawing.Color.Black
        Me.txtH13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Border.TopColor = System.Drawing.Color.Black
        Me.txtH13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH13.Height = 0.1574803!
        Me.txtH13.Left = 6.479167!
        Me.txtH13.Name = "txtH13"
        Me.txtH13.Style = "text-align: center; "
        Me.txtH13.Text = Nothing
        Me.txtH13.Top = 0.5729167!
        Me.txtH13.Width = 0.472441!
        '
        'txtH14
        '
        Me.txtH14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Border.RightColor = System.Drawing.Color.Black
        Me.txtH14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Border.TopColor = System.Drawing.Color.Black
        Me.txtH14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH14.Height = 0.1574803!
        Me.txtH14.Left = 6.96875!
        Me.txtH14.Name = "txtH14"
        Me.txtH14.Style = "text-align: center; "
        Me.txtH14.Text = Nothing
        Me.txtH14.Top = 0.5729167!
        Me.txtH14.Width = 0.472441!
        '
        'txtH15
        '
        Me.txtH15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Border.RightColor = System.Drawing.Color.Black
        Me.txtH15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Border.TopColor = System.Drawing.Color.Black
        Me.txtH15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH15.Height = 0.1574803!
        Me.txtH15.Left = 7.458333!
        Me.txtH15.Name = "txtH15"
        Me.txtH15.Style = "text-align: center; "
        Me.txtH15.Text = Nothing
        Me.txtH15.Top = 0.5729167!
        Me.txtH15.Width = 0.472441!
        '
        'txtH16
        '
        Me.txtH16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Border.RightColor = System.Drawing.Color.Black
        Me.txtH16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Border.TopColor = System.Drawing.Color.Black
        Me.txtH16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH16.Height = 0.1574803!
        Me.txtH16.Left = 7.947917!
        Me.txtH16.Name = "txtH16"
        Me.txtH16.Style = "text-align: center; "
        Me.txtH16.Text = Nothing
        Me.txtH16.Top = 0.5729167!
        Me.txtH16.Width = 0.472441!
        '
        'txtH17
        '
        Me.txtH17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Border.RightColor = System.Drawing.Color.Black
        Me.txtH17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Border.TopColor = System.Drawing.Color.Black
        Me.txtH17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH17.Height = 0.1574803!
        Me.txtH17.Left = 8.437501!
        Me.txtH17.Name = "txtH17"
        Me.txtH17.Style = "text-align: center; "
        Me.txtH17.Text = Nothing
        Me.txtH17.Top = 0.5729167!
        Me.txtH17.Width = 0.472441!
        '
        'txtH18
        '
        Me.txtH18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Border.RightColor = System.Drawing.Color.Black
        Me.txtH18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Border.TopColor = System.Drawing.Color.Black
        Me.txtH18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH18.Height = 0.1574803!
        Me.txtH18.Left = 8.927084!
        Me.txtH18.Name = "txtH18"
        Me.txtH18.Style = "text-align: center; "
        Me.txtH18.Text = Nothing
        Me.txtH18.Top = 0.5729167!
        Me.txtH18.Width = 0.472441!
        '
        'txtH19
        '
        Me.txtH19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Border.RightColor = System.Drawing.Color.Black
        Me.txtH19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Border.TopColor = System.Drawing.Color.Black
        Me.txtH19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH19.Height = 0.1574803!
        Me.txtH19.Left = 9.416668!
        Me.txtH19.Name = "txtH19"
        Me.txtH19.Style = "text-align: center; "
        Me.txtH19.Text = Nothing
        Me.txtH19.Top = 0.5729167!
        Me.txtH19.Width = 0.472441!
        '
        'txtH20
        '
        Me.txtH20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Border.RightColor = System.Drawing.Color.Black
        Me.txtH20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Border.TopColor = System.Drawing.Color.Black
        Me.txtH20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH20.Height = 0.1574803!
        Me.txtH20.Left = 9.906249!
        Me.txtH20.Name = "txtH20"
        Me.txtH20.Style = "text-align: center; "
        Me.txtH20.Text = Nothing
        Me.txtH20.Top = 0.5729167!
        Me.txtH20.Width = 0.472441!
        '
        'TextBox23
        '
        Me.TextBox23.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox23.Height = 0.1574803!
        Me.TextBox23.Left = 0.0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "text-align: center; "
        Me.TextBox23.Text = "H"
        Me.TextBox23.Top = 0.5729167!
        Me.TextBox23.Width = 0.472441!
        '
        'txtH21
        '
        Me.txtH21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtH21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtH21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Border.RightColor = System.Drawing.Color.Black
        Me.txtH21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Border.TopColor = System.Drawing.Color.Black
        Me.txtH21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtH21.Height = 0.1574803!
        Me.txtH21.Left = 10.39583!
        Me.txtH21.Name = "txtH21"
        Me.txtH21.Style = "text-align: center; "
        Me.txtH21.Text = Nothing
        Me.txtH21.Top = 0.5729167!
        Me.txtH21.Width = 0.472441!
        '
        'txtE01
        '
        Me.txtE01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE01.Border.RightColor = System.Drawing.Color.Black
        Me.txtE01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE01.Border.TopColor = System.Drawing.Color.Black
        Me.txtE01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE01.Height = 0.1574803!
        Me.txtE01.Left = 0.6041668!
        Me.txtE01.Name = "txtE01"
        Me.txtE01.Style = "text-align: center; "
        Me.txtE01.Text = Nothing
        Me.txtE01.Top = 0.7533136!
        Me.txtE01.Width = 0.472441!
        '
        'txtE02
        '
        Me.txtE02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE02.Border.RightColor = System.Drawing.Color.Black
        Me.txtE02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE02.Border.TopColor = System.Drawing.Color.Black
        Me.txtE02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE02.Height = 0.1574803!
        Me.txtE02.Left = 1.09375!
        Me.txtE02.Name = "txtE02"
        Me.txtE02.Style = "text-align: center; "
        Me.txtE02.Text = Nothing
        Me.txtE02.Top = 0.7533136!
        Me.txtE02.Width = 0.472441!
        '
        'txtE03
        '
        Me.txtE03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Border.RightColor = System.Drawing.Color.Black
        Me.txtE03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Border.TopColor = System.Drawing.Color.Black
        Me.txtE03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Height = 0.1574803!
        Me.txtE03.Left = 1.583333!
        Me.txtE03.Name = "txtE03"
        Me.txtE03.Style = "text-align: center; "
        Me.txtE03.Text = Nothing
        Me.txtE03.Top = 0.7533136!
        Me.txtE03.Width = 0.472441!
        '
        'txtE04
        '
        Me.txtE04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Border.RightColor = System.Drawing.Color.Black
        Me.txtE04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Border.TopColor = System.Drawing.Color.Black
        Me.txtE04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Height = 0.1574803!
        Me.txtE04.Left = 2.072917!
        Me.txtE04.Name = "txtE04"
        Me.txtE04.Style = "text-align: center; "
        Me.txtE04.Text = Nothing
        Me.txtE04.Top = 0.7533136!
        Me.txtE04.Width = 0.472441!
        '
        'txtE05
        '
        Me.txtE05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Border.RightColor = System.Drawing.Color.Black
        Me.txtE05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Border.TopColor = System.Drawing.Color.Black
        Me.txtE05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Height = 0.1574803!
        Me.txtE05.Left = 2.5625!
        Me.txtE05.Name = "txtE05"
        Me.txtE05.Style = "text-align: center; "
        Me.txtE05.Text = Nothing
        Me.txtE05.Top = 0.7533136!
        Me.txtE05.Width = 0.472441!
        '
        'txtE06
        '
        Me.txtE06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Border.RightColor = System.Drawing.Color.Black
        Me.txtE06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Border.TopColor = System.Drawing.Color.Black
        Me.txtE06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Height = 0.1574803!
        Me.txtE06.Left = 3.052083!
        Me.txtE06.Name = "txtE06"
        Me.txtE06.Style = "text-align: center; "
        Me.txtE06.Text = Nothing
        Me.txtE06.Top = 0.7533136!
        Me.txtE06.Width = 0.472441!
        '
        'txtE07
        '
        Me.txtE07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Border.RightColor = System.Drawing.Color.Black
        Me.txtE07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Border.TopColor = System.Drawing.Color.Black
        Me.txtE07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Height = 0.1574803!
        Me.txtE07.Left = 3.541667!
        Me.txtE07.Name = "txtE07"
        Me.txtE07.Style = "text-align: center; "
        Me.txtE07.Text = Nothing
        Me.txtE07.Top = 0.7533136!
        Me.txtE07.Width = 0.472441!
        '
        'txtE08
        '
        Me.txtE08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Border.RightColor = System.Drawing.Color.Black
        Me.txtE08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Border.TopColor = System.Drawing.Color.Black
        Me.txtE08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Height = 0.1574803!
        Me.txtE08.Left = 4.03125!
        Me.txtE08.Name = "txtE08"
        Me.txtE08.Style = "text-align: center; "
        Me.txtE08.Text = Nothing
        Me.txtE08.Top = 0.7533136!
        Me.txtE08.Width = 0.472441!
        '
        'txtE09
        '
        Me.txtE09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Border.RightColor = System.Drawing.Color.Black
        Me.txtE09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Border.TopColor = System.Drawing.Color.Black
        Me.txtE09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Height = 0.1574803!
        Me.txtE09.Left = 4.520833!
        Me.txtE09.Name = "txtE09"
        Me.txtE09.Style = "text-align: center; "
        Me.txtE09.Text = Nothing
        Me.txtE09.Top = 0.7533136!
        Me.txtE09.Width = 0.472441!
        '
        'txtE10
        '
        Me.txtE10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Border.RightColor = System.Drawing.Color.Black
        Me.txtE10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Border.TopColor = System.Drawing.Color.Black
        Me.txtE10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Height = 0.1574803!
        Me.txtE10.Left = 5.010417!
        Me.txtE10.Name = "txtE10"
        Me.txtE10.Style = "text-align: center; "
        Me.txtE10.Text = Nothing
        Me.txtE10.Top = 0.7533136!
        Me.txtE10.Width = 0.472441!
        '
        'txtE11
        '
        Me.txtE11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Border.RightColor = System.Drawing.Color.Black
        Me.txtE11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Border.TopColor = System.Drawing.Color.Black
        Me.txtE11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Height = 0.1574803!
        Me.txtE11.Left = 5.5!
        Me.txtE11.Name = "txtE11"
        Me.txtE11.Style = "text-align: center; "
        Me.txtE11.Text = Nothing
        Me.txtE11.Top = 0.7533136!
        Me.txtE11.Width = 0.472441!
        '
        'txtE12
        '
        Me.txtE12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Border.RightColor = System.Drawing.Color.Black
        Me.txtE12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Border.TopColor = System.Drawing.Color.Black
        Me.txtE12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Height = 0.1574803!
        Me.txtE12.Left = 5.989583!
        Me.txtE12.Name = "txtE12"
        Me.txtE12.Style = "text-align: center; "
        Me.txtE12.Text = Nothing
        Me.txtE12.Top = 0.7533136!
        Me.txtE12.Width = 0.472441!
        '
        'txtE13
        '
        Me.txtE13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Border.RightColor = System.Drawing.Color.Black
        Me.txtE13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Border.TopColor = System.Drawing.Color.Black
        Me.txtE13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Height = 0.1574803!
        Me.txtE13.Left = 6.479167!
        Me.txtE13.Name = "txtE13"
        Me.txtE13.Style = "text-align: center; "
        Me.txtE13.Text = Nothing
        Me.txtE13.Top = 0.7533136!
        Me.txtE13.Width = 0.472441!
        '
        'txtE14
        '
        Me.txtE14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Border.RightColor = System.Drawing.Color.Black
        Me.txtE14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Border.TopColor = System.Drawing.Color.Black
        Me.txtE14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Height = 0.1574803!
        Me.txtE14.Left = 6.96875!
        Me.txtE14.Name = "txtE14"
        Me.txtE14.Style = "text-align: center; "
        Me.txtE14.Text = Nothing
        Me.txtE14.Top = 0.7533136!
        Me.txtE14.Width = 0.472441!
        '
        'txtE15
        '
        Me.txtE15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Border.RightColor = System.Drawing.Color.Black
        Me.txtE15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Border.TopColor = System.Drawing.Color.Black
        Me.txtE15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Height = 0.1574803!
        Me.txtE15.Left = 7.458333!
        Me.txtE15.Name = "txtE15"
        Me.txtE15.Style = "text-align: center; "
        Me.txtE15.Text = Nothing
        Me.txtE15.Top = 0.7533136!
        Me.txtE15.Width = 0.472441!
        '
        'txtE16
        '
        Me.txtE16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Border.RightColor = System.Drawing.Color.Black
        Me.txtE16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Border.TopColor = System.Drawing.Color.Black
        Me.txtE16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Height = 0.1574803!
        Me.txtE16.Left = 7.947917!
        Me.txtE16.Name = "txtE16"
        Me.txtE16.Style = "text-align: center; "
        Me.txtE16.Text = Nothing
        Me.txtE16.Top = 0.7533136!
        Me.txtE16.Width = 0.472441!
        '
        'txtE17
        '
        Me.txtE17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Border.RightColor = System.Drawing.Color.Black
        Me.txtE17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Border.TopColor = System.Drawing.Color.Black
        Me.txtE17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Height = 0.1574803!
        Me.txtE17.Left = 8.437501!
        Me.txtE17.Name = "txtE17"
        Me.txtE17.Style = "text-align: center; "
        Me.txtE17.Text = Nothing
        Me.txtE17.Top = 0.7533136!
        Me.txtE17.Width = 0.472441!
        '
        'txtE18
        '
        Me.txtE18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Border.RightColor = System.Drawing.Color.Black
        Me.txtE18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Border.TopColor = System.Drawing.Color.Black
        Me.txtE18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Height = 0.1574803!
        Me.txtE18.Left = 8.927084!
        Me.txtE18.Name = "txtE18"
        Me.txtE18.Style = "text-align: center; "
        Me.txtE18.Text = Nothing
        Me.txtE18.Top = 0.7533136!
        Me.txtE18.Width = 0.472441!
        '
        'txtE19
        '
        Me.txtE19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Border.RightColor = System.Drawing.Color.Black
        Me.txtE19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Border.TopColor = System.Drawing.Color.Black
        Me.txtE19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Height = 0.1574803!
        Me.txtE19.Left = 9.416668!
        Me.txtE19.Name = "txtE19"
        Me.txtE19.Style = "text-align: center; "
        Me.txtE19.Text = Nothing
        Me.txtE19.Top = 0.7533136!
        Me.txtE19.Width = 0.472441!
        '
        'txtE20
        '
        Me.txtE20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.RightColor = System.Drawing.Color.Black
        Me.txtE20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.TopColor = System.Drawing.Color.Black
        Me.txtE20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Height = 0.1574803!
        Me.txtE20.Left = 9.906249!
        Me.txtE20.Name = "txtE20"
        Me.txtE20.Style = "text-align: center; "
        Me.txtE20.Text = Nothing
        Me.txtE20.Top = 0.7533136!
        Me.txtE20.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox45.Height = 0.1574803!
        Me.TextBox45.Left = 0.0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; "
        Me.TextBox45.Text = "η"
        Me.TextBox45.Top = 0.7533136!
        Me.TextBox45.Width = 0.472441!
        '
        'txtE21
        '
        Me.txtE21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.RightColor = System.Drawing.Color.Black
        Me.txtE21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.TopColor = System.Drawing.Color.Black
        Me.txtE21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Height = 0.1574803!
        Me.txtE21.Left = 10.39583!
        Me.txtE21.Name = "txtE21"
        Me.txtE21.Style = "text-align: center; "
        Me.txtE21.Text = Nothing
        Me.txtE21.Top = 0.7533136!
        Me.txtE21.Width = 0.472441!
        '
        'txtTNo22
        '
        Me.txtTNo22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Height = 0.1574803!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Style = "text-align: center; "
        Me.txtTNo22.Text = Nothing
        Me.txtTNo22.Top = 0.9698165!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Height = 0.1574803!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Style = "text-align: center; "
        Me.txtTNo23.Text = Nothing
        Me.txtTNo23.Top = 0.9698165!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Height = 0.1574803!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Style = "text-align: center; "
        Me.txtTNo24.Text = Nothing
        Me.txtTNo24.Top = 0.9698165!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Height = 0.1574803!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Style = "text-align: center; "
        Me.txtTNo25.Text = Nothing
        Me.txtTNo25.Top = 0.9698165!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Height = 0.1574803!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Style = "text-align: center; "
        Me.txtTNo26.Text = Nothing
        Me.txtTNo26.Top = 0.9698165!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Height = 0.1574803!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Style = "text-align: center; "
        Me.txtTNo27.Text = Nothing
        Me.txtTNo27.Top = 0.9698165!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Height = 0.1574803!
        Me.txtTNo28.Left = 3.541667!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Style = "text-align: center; "
        Me.txtTNo28.Text = Nothing
        Me.txtTNo28.Top = 0.9698165!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Height = 0.1574803!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Style = "text-align: center; "
        Me.txtTNo29.Text = Nothing
        Me.txtTNo29.Top = 0.9698165!
        Me.txtTNo29.Width = 0.472441!
    End Sub

End Class
