Partial Public Class ARptKDRT_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Me.TextBox23.Left = 0!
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
        'txtG01
        '
        Me.txtG01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG01.Border.RightColor = System.Drawing.Color.Black
        Me.txtG01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG01.Border.TopColor = System.Drawing.Color.Black
        Me.txtG01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG01.Height = 0.1574803!
        Me.txtG01.Left = 0.6041668!
        Me.txtG01.Name = "txtG01"
        Me.txtG01.Style = "text-align: center; "
        Me.txtG01.Text = Nothing
        Me.txtG01.Top = 0.7533136!
        Me.txtG01.Width = 0.472441!
        '
        'txtG02
        '
        Me.txtG02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG02.Border.RightColor = System.Drawing.Color.Black
        Me.txtG02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG02.Border.TopColor = System.Drawing.Color.Black
        Me.txtG02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG02.Height = 0.1574803!
        Me.txtG02.Left = 1.09375!
        Me.txtG02.Name = "txtG02"
        Me.txtG02.Style = "text-align: center; "
        Me.txtG02.Text = Nothing
        Me.txtG02.Top = 0.7533136!
        Me.txtG02.Width = 0.472441!
        '
        'txtG03
        '
        Me.txtG03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG03.Border.RightColor = System.Drawing.Color.Black
        Me.txtG03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG03.Border.TopColor = System.Drawing.Color.Black
        Me.txtG03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG03.Height = 0.1574803!
        Me.txtG03.Left = 1.583333!
        Me.txtG03.Name = "txtG03"
        Me.txtG03.Style = "text-align: center; "
        Me.txtG03.Text = Nothing
        Me.txtG03.Top = 0.7533136!
        Me.txtG03.Width = 0.472441!
        '
        'txtG04
        '
        Me.txtG04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG04.Border.RightColor = System.Drawing.Color.Black
        Me.txtG04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG04.Border.TopColor = System.Drawing.Color.Black
        Me.txtG04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG04.Height = 0.1574803!
        Me.txtG04.Left = 2.072917!
        Me.txtG04.Name = "txtG04"
        Me.txtG04.Style = "text-align: center; "
        Me.txtG04.Text = Nothing
        Me.txtG04.Top = 0.7533136!
        Me.txtG04.Width = 0.472441!
        '
        'txtG05
        '
        Me.txtG05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG05.Border.RightColor = System.Drawing.Color.Black
        Me.txtG05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG05.Border.TopColor = System.Drawing.Color.Black
        Me.txtG05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG05.Height = 0.1574803!
        Me.txtG05.Left = 2.5625!
        Me.txtG05.Name = "txtG05"
        Me.txtG05.Style = "text-align: center; "
        Me.txtG05.Text = Nothing
        Me.txtG05.Top = 0.7533136!
        Me.txtG05.Width = 0.472441!
        '
        'txtG06
        '
        Me.txtG06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG06.Border.RightColor = System.Drawing.Color.Black
        Me.txtG06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG06.Border.TopColor = System.Drawing.Color.Black
        Me.txtG06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG06.Height = 0.1574803!
        Me.txtG06.Left = 3.052083!
        Me.txtG06.Name = "txtG06"
        Me.txtG06.Style = "text-align: center; "
        Me.txtG06.Text = Nothing
        Me.txtG06.Top = 0.7533136!
        Me.txtG06.Width = 0.472441!
        '
        'txtG07
        '
        Me.txtG07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG07.Border.RightColor = System.Drawing.Color.Black
        Me.txtG07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG07.Border.TopColor = System.Drawing.Color.Black
        Me.txtG07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG07.Height = 0.1574803!
        Me.txtG07.Left = 3.541667!
        Me.txtG07.Name = "txtG07"
        Me.txtG07.Style = "text-align: center; "
        Me.txtG07.Text = Nothing
        Me.txtG07.Top = 0.7533136!
        Me.txtG07.Width = 0.472441!
        '
        'txtG08
        '
        Me.txtG08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG08.Border.RightColor = System.Drawing.Color.Black
        Me.txtG08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG08.Border.TopColor = System.Drawing.Color.Black
        Me.txtG08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG08.Height = 0.1574803!
        Me.txtG08.Left = 4.03125!
        Me.txtG08.Name = "txtG08"
        Me.txtG08.Style = "text-align: center; "
        Me.txtG08.Text = Nothing
        Me.txtG08.Top = 0.7533136!
        Me.txtG08.Width = 0.472441!
        '
        'txtG09
        '
        Me.txtG09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG09.Border.RightColor = System.Drawing.Color.Black
        Me.txtG09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG09.Border.TopColor = System.Drawing.Color.Black
        Me.txtG09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG09.Height = 0.1574803!
        Me.txtG09.Left = 4.520833!
        Me.txtG09.Name = "txtG09"
        Me.txtG09.Style = "text-align: center; "
        Me.txtG09.Text = Nothing
        Me.txtG09.Top = 0.7533136!
        Me.txtG09.Width = 0.472441!
        '
        'txtG10
        '
        Me.txtG10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG10.Border.RightColor = System.Drawing.Color.Black
        Me.txtG10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG10.Border.TopColor = System.Drawing.Color.Black
        Me.txtG10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG10.Height = 0.1574803!
        Me.txtG10.Left = 5.010417!
        Me.txtG10.Name = "txtG10"
        Me.txtG10.Style = "text-align: center; "
        Me.txtG10.Text = Nothing
        Me.txtG10.Top = 0.7533136!
        Me.txtG10.Width = 0.472441!
        '
        'txtG11
        '
        Me.txtG11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG11.Border.RightColor = System.Drawing.Color.Black
        Me.txtG11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG11.Border.TopColor = System.Drawing.Color.Black
        Me.txtG11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG11.Height = 0.1574803!
        Me.txtG11.Left = 5.5!
        Me.txtG11.Name = "txtG11"
        Me.txtG11.Style = "text-align: center; "
        Me.txtG11.Text = Nothing
        Me.txtG11.Top = 0.7533136!
        Me.txtG11.Width = 0.472441!
        '
        'txtG12
        '
        Me.txtG12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG12.Border.RightColor = System.Drawing.Color.Black
        Me.txtG12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG12.Border.TopColor = System.Drawing.Color.Black
        Me.txtG12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG12.Height = 0.1574803!
        Me.txtG12.Left = 5.989583!
        Me.txtG12.Name = "txtG12"
        Me.txtG12.Style = "text-align: center; "
        Me.txtG12.Text = Nothing
        Me.txtG12.Top = 0.7533136!
        Me.txtG12.Width = 0.472441!
        '
        'txtG13
        '
        Me.txtG13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG13.Border.RightColor = System.Drawing.Color.Black
        Me.txtG13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG13.Border.TopColor = System.Drawing.Color.Black
        Me.txtG13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG13.Height = 0.1574803!
        Me.txtG13.Left = 6.479167!
        Me.txtG13.Name = "txtG13"
        Me.txtG13.Style = "text-align: center; "
        Me.txtG13.Text = Nothing
        Me.txtG13.Top = 0.7533136!
        Me.txtG13.Width = 0.472441!
        '
        'txtG14
        '
        Me.txtG14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG14.Border.RightColor = System.Drawing.Color.Black
        Me.txtG14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG14.Border.TopColor = System.Drawing.Color.Black
        Me.txtG14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG14.Height = 0.1574803!
        Me.txtG14.Left = 6.96875!
        Me.txtG14.Name = "txtG14"
        Me.txtG14.Style = "text-align: center; "
        Me.txtG14.Text = Nothing
        Me.txtG14.Top = 0.7533136!
        Me.txtG14.Width = 0.472441!
        '
        'txtG15
        '
        Me.txtG15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG15.Border.RightColor = System.Drawing.Color.Black
        Me.txtG15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG15.Border.TopColor = System.Drawing.Color.Black
        Me.txtG15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG15.Height = 0.1574803!
        Me.txtG15.Left = 7.458333!
        Me.txtG15.Name = "txtG15"
        Me.txtG15.Style = "text-align: center; "
        Me.txtG15.Text = Nothing
        Me.txtG15.Top = 0.7533136!
        Me.txtG15.Width = 0.472441!
        '
        'txtG16
        '
        Me.txtG16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG16.Border.RightColor = System.Drawing.Color.Black
        Me.txtG16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG16.Border.TopColor = System.Drawing.Color.Black
        Me.txtG16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG16.Height = 0.1574803!
        Me.txtG16.Left = 7.947917!
        Me.txtG16.Name = "txtG16"
        Me.txtG16.Style = "text-align: center; "
        Me.txtG16.Text = Nothing
        Me.txtG16.Top = 0.7533136!
        Me.txtG16.Width = 0.472441!
        '
        'txtG17
        '
        Me.txtG17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG17.Border.RightColor = System.Drawing.Color.Black
        Me.txtG17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG17.Border.TopColor = System.Drawing.Color.Black
        Me.txtG17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG17.Height = 0.1574803!
        Me.txtG17.Left = 8.437501!
        Me.txtG17.Name = "txtG17"
        Me.txtG17.Style = "text-align: center; "
        Me.txtG17.Text = Nothing
        Me.txtG17.Top = 0.7533136!
        Me.txtG17.Width = 0.472441!
        '
        'txtG18
        '
        Me.txtG18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG18.Border.RightColor = System.Drawing.Color.Black
        Me.txtG18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG18.Border.TopColor = System.Drawing.Color.Black
        Me.txtG18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG18.Height = 0.1574803!
        Me.txtG18.Left = 8.927084!
        Me.txtG18.Name = "txtG18"
        Me.txtG18.Style = "text-align: center; "
        Me.txtG18.Text = Nothing
        Me.txtG18.Top = 0.7533136!
        Me.txtG18.Width = 0.472441!
        '
        'txtG19
        '
        Me.txtG19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG19.Border.RightColor = System.Drawing.Color.Black
        Me.txtG19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG19.Border.TopColor = System.Drawing.Color.Black
        Me.txtG19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG19.Height = 0.1574803!
        Me.txtG19.Left = 9.416668!
        Me.txtG19.Name = "txtG19"
        Me.txtG19.Style = "text-align: center; "
        Me.txtG19.Text = Nothing
        Me.txtG19.Top = 0.7533136!
        Me.txtG19.Width = 0.472441!
        '
        'txtG20
        '
        Me.txtG20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG20.Border.RightColor = System.Drawing.Color.Black
        Me.txtG20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG20.Border.TopColor = System.Drawing.Color.Black
        Me.txtG20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG20.Height = 0.1574803!
        Me.txtG20.Left = 9.906249!
        Me.txtG20.Name = "txtG20"
        Me.txtG20.Style = "text-align: center; "
        Me.txtG20.Text = Nothing
        Me.txtG20.Top = 0.7533136!
        Me.txtG20.Width = 0.472441!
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
        Me.TextBox45.Left = 0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "text-align: center; "
        Me.TextBox45.Text = "G"
        Me.TextBox45.Top = 0.7533136!
        Me.TextBox45.Width = 0.472441!
        '
        'txtG21
        '
        Me.txtG21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG21.Border.RightColor = System.Drawing.Color.Black
        Me.txtG21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG21.Border.TopColor = System.Drawing.Color.Black
        Me.txtG21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG21.Height = 0.1574803!
        Me.txtG21.Left = 10.39583!
        Me.txtG21.Name = "txtG21"
        Me.txtG21.Style = "text-align: center; "
        Me.txtG21.Text = Nothing
        Me.txtG21.Top = 0.7533136!
        Me.txtG21.Width = 0.472441!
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
        '
        'txtTNo30
        '
        Me.txtTNo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
