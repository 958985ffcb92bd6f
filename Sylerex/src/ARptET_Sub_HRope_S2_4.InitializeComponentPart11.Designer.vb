Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txtT4Tsd03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd03.Height = 0.1496063!
        Me.txtT4Tsd03.Left = 1.583333!
        Me.txtT4Tsd03.Name = "txtT4Tsd03"
        Me.txtT4Tsd03.Style = "text-align: center; "
        Me.txtT4Tsd03.Text = Nothing
        Me.txtT4Tsd03.Top = 2.176124!
        Me.txtT4Tsd03.Width = 0.472441!
        '
        'txtT4Tsd04
        '
        Me.txtT4Tsd04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd04.Height = 0.1496063!
        Me.txtT4Tsd04.Left = 2.072917!
        Me.txtT4Tsd04.Name = "txtT4Tsd04"
        Me.txtT4Tsd04.Style = "text-align: center; "
        Me.txtT4Tsd04.Text = Nothing
        Me.txtT4Tsd04.Top = 2.176124!
        Me.txtT4Tsd04.Width = 0.472441!
        '
        'txtT4Tsd05
        '
        Me.txtT4Tsd05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd05.Height = 0.1496063!
        Me.txtT4Tsd05.Left = 2.5625!
        Me.txtT4Tsd05.Name = "txtT4Tsd05"
        Me.txtT4Tsd05.Style = "text-align: center; "
        Me.txtT4Tsd05.Text = Nothing
        Me.txtT4Tsd05.Top = 2.176124!
        Me.txtT4Tsd05.Width = 0.472441!
        '
        'txtT4Tsd06
        '
        Me.txtT4Tsd06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd06.Height = 0.1496063!
        Me.txtT4Tsd06.Left = 3.052083!
        Me.txtT4Tsd06.Name = "txtT4Tsd06"
        Me.txtT4Tsd06.Style = "text-align: center; "
        Me.txtT4Tsd06.Text = Nothing
        Me.txtT4Tsd06.Top = 2.176124!
        Me.txtT4Tsd06.Width = 0.472441!
        '
        'txtT4Tsd07
        '
        Me.txtT4Tsd07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd07.Height = 0.1496063!
        Me.txtT4Tsd07.Left = 3.541667!
        Me.txtT4Tsd07.Name = "txtT4Tsd07"
        Me.txtT4Tsd07.Style = "text-align: center; "
        Me.txtT4Tsd07.Text = Nothing
        Me.txtT4Tsd07.Top = 2.176124!
        Me.txtT4Tsd07.Width = 0.472441!
        '
        'txtT4Tsd08
        '
        Me.txtT4Tsd08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd08.Height = 0.1496063!
        Me.txtT4Tsd08.Left = 4.03125!
        Me.txtT4Tsd08.Name = "txtT4Tsd08"
        Me.txtT4Tsd08.Style = "text-align: center; "
        Me.txtT4Tsd08.Text = Nothing
        Me.txtT4Tsd08.Top = 2.176124!
        Me.txtT4Tsd08.Width = 0.472441!
        '
        'txtT4Tsd09
        '
        Me.txtT4Tsd09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd09.Height = 0.1496063!
        Me.txtT4Tsd09.Left = 4.520833!
        Me.txtT4Tsd09.Name = "txtT4Tsd09"
        Me.txtT4Tsd09.Style = "text-align: center; "
        Me.txtT4Tsd09.Text = Nothing
        Me.txtT4Tsd09.Top = 2.176124!
        Me.txtT4Tsd09.Width = 0.472441!
        '
        'txtT4Tsd10
        '
        Me.txtT4Tsd10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd10.Height = 0.1496063!
        Me.txtT4Tsd10.Left = 5.010417!
        Me.txtT4Tsd10.Name = "txtT4Tsd10"
        Me.txtT4Tsd10.Style = "text-align: center; "
        Me.txtT4Tsd10.Text = Nothing
        Me.txtT4Tsd10.Top = 2.176124!
        Me.txtT4Tsd10.Width = 0.472441!
        '
        'txtT4Tsd11
        '
        Me.txtT4Tsd11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd11.Height = 0.1496063!
        Me.txtT4Tsd11.Left = 5.5!
        Me.txtT4Tsd11.Name = "txtT4Tsd11"
        Me.txtT4Tsd11.Style = "text-align: center; "
        Me.txtT4Tsd11.Text = Nothing
        Me.txtT4Tsd11.Top = 2.176124!
        Me.txtT4Tsd11.Width = 0.472441!
        '
        'txtT4Tsd12
        '
        Me.txtT4Tsd12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd12.Height = 0.1496063!
        Me.txtT4Tsd12.Left = 5.989583!
        Me.txtT4Tsd12.Name = "txtT4Tsd12"
        Me.txtT4Tsd12.Style = "text-align: center; "
        Me.txtT4Tsd12.Text = Nothing
        Me.txtT4Tsd12.Top = 2.176124!
        Me.txtT4Tsd12.Width = 0.472441!
        '
        'txtT4Tsd13
        '
        Me.txtT4Tsd13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd13.Height = 0.1496063!
        Me.txtT4Tsd13.Left = 6.479167!
        Me.txtT4Tsd13.Name = "txtT4Tsd13"
        Me.txtT4Tsd13.Style = "text-align: center; "
        Me.txtT4Tsd13.Text = Nothing
        Me.txtT4Tsd13.Top = 2.176124!
        Me.txtT4Tsd13.Width = 0.472441!
        '
        'txtT4Tsd14
        '
        Me.txtT4Tsd14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd14.Height = 0.1496063!
        Me.txtT4Tsd14.Left = 6.96875!
        Me.txtT4Tsd14.Name = "txtT4Tsd14"
        Me.txtT4Tsd14.Style = "text-align: center; "
        Me.txtT4Tsd14.Text = Nothing
        Me.txtT4Tsd14.Top = 2.176124!
        Me.txtT4Tsd14.Width = 0.472441!
        '
        'txtT4Tsd15
        '
        Me.txtT4Tsd15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd15.Height = 0.1496063!
        Me.txtT4Tsd15.Left = 7.458333!
        Me.txtT4Tsd15.Name = "txtT4Tsd15"
        Me.txtT4Tsd15.Style = "text-align: center; "
        Me.txtT4Tsd15.Text = Nothing
        Me.txtT4Tsd15.Top = 2.176124!
        Me.txtT4Tsd15.Width = 0.472441!
        '
        'txtT4Tsd16
        '
        Me.txtT4Tsd16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd16.Height = 0.1496063!
        Me.txtT4Tsd16.Left = 7.947917!
        Me.txtT4Tsd16.Name = "txtT4Tsd16"
        Me.txtT4Tsd16.Style = "text-align: center; "
        Me.txtT4Tsd16.Text = Nothing
        Me.txtT4Tsd16.Top = 2.176124!
        Me.txtT4Tsd16.Width = 0.472441!
        '
        'txtT4Tsd17
        '
        Me.txtT4Tsd17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd17.Height = 0.1496063!
        Me.txtT4Tsd17.Left = 8.4375!
        Me.txtT4Tsd17.Name = "txtT4Tsd17"
        Me.txtT4Tsd17.Style = "text-align: center; "
        Me.txtT4Tsd17.Text = Nothing
        Me.txtT4Tsd17.Top = 2.176124!
        Me.txtT4Tsd17.Width = 0.472441!
        '
        'txtT4Tsd18
        '
        Me.txtT4Tsd18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd18.Height = 0.1496063!
        Me.txtT4Tsd18.Left = 8.927083!
        Me.txtT4Tsd18.Name = "txtT4Tsd18"
        Me.txtT4Tsd18.Style = "text-align: center; "
        Me.txtT4Tsd18.Text = Nothing
        Me.txtT4Tsd18.Top = 2.176124!
        Me.txtT4Tsd18.Width = 0.472441!
        '
        'txtT4Tsd19
        '
        Me.txtT4Tsd19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd19.Height = 0.1496063!
        Me.txtT4Tsd19.Left = 9.416667!
        Me.txtT4Tsd19.Name = "txtT4Tsd19"
        Me.txtT4Tsd19.Style = "text-align: center; "
        Me.txtT4Tsd19.Text = Nothing
        Me.txtT4Tsd19.Top = 2.176124!
        Me.txtT4Tsd19.Width = 0.472441!
        '
        'txtT4Tsd20
        '
        Me.txtT4Tsd20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd20.Height = 0.1496063!
        Me.txtT4Tsd20.Left = 9.90625!
        Me.txtT4Tsd20.Name = "txtT4Tsd20"
        Me.txtT4Tsd20.Style = "text-align: center; "
        Me.txtT4Tsd20.Text = Nothing
        Me.txtT4Tsd20.Top = 2.176124!
        Me.txtT4Tsd20.Width = 0.472441!
        '
        'txtT4Tsd21
        '
        Me.txtT4Tsd21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd21.Height = 0.1496063!
        Me.txtT4Tsd21.Left = 10.39583!
        Me.txtT4Tsd21.Name = "txtT4Tsd21"
        Me.txtT4Tsd21.Style = "text-align: center; "
        Me.txtT4Tsd21.Text = Nothing
        Me.txtT4Tsd21.Top = 2.176124!
        Me.txtT4Tsd21.Width = 0.472441!
        '
        'TextBox260
        '
        Me.TextBox260.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox260.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox260.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox260.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox260.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox260.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox260.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox260.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox260.Height = 0.1496063!
        Me.TextBox260.Left = 0!
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Style = "text-align: right; "
        Me.TextBox260.Text = "④ Tsd"
        Me.TextBox260.Top = 2.176124!
        Me.TextBox260.Width = 0.472441!
        '
        'txtT4Tse01
        '
        Me.txtT4Tse01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse01.Height = 0.1496063!
        Me.txtT4Tse01.Left = 0.6041667!
        Me.txtT4Tse01.Name = "txtT4Tse01"
        Me.txtT4Tse01.Style = "text-align: center; "
        Me.txtT4Tse01.Text = Nothing
        Me.txtT4Tse01.Top = 2.327813!
        Me.txtT4Tse01.Width = 0.472441!
        '
        'txtT4Tse02
        '
        Me.txtT4Tse02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse02.Height = 0.1496063!
        Me.txtT4Tse02.Left = 1.09375!
        Me.txtT4Tse02.Name = "txtT4Tse02"
        Me.txtT4Tse02.Style = "text-align: center; "
        Me.txtT4Tse02.Text = Nothing
        Me.txtT4Tse02.Top = 2.327813!
        Me.txtT4Tse02.Width = 0.472441!
        '
        'txtT4Tse03
        '
        Me.txtT4Tse03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse03.Height = 0.1496063!
        Me.txtT4Tse03.Left = 1.583333!
        Me.txtT4Tse03.Name = "txtT4Tse03"
        Me.txtT4Tse03.Style = "text-align: center; "
        Me.txtT4Tse03.Text = Nothing
        Me.txtT4Tse03.Top = 2.327813!
        Me.txtT4Tse03.Width = 0.472441!
        '
        'txtT4Tse04
        '
        Me.txtT4Tse04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse04.Height = 0.1496063!
        Me.txtT4Tse04.Left = 2.072917!
        Me.txtT4Tse04.Name = "txtT4Tse04"
        Me.txtT4Tse04.Style = "text-align: center; "
        Me.txtT4Tse04.Text = Nothing
        Me.txtT4Tse04.Top = 2.327813!
        Me.txtT4Tse04.Width = 0.472441!
        '
        'txtT4Tse05
        '
        Me.txtT4Tse05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse05.Height = 0.1496063!
        Me.txtT4Tse05.Left = 2.5625!
        Me.txtT4Tse05.Name = "txtT4Tse05"
        Me.txtT4Tse05.Style = "text-align: center; "
        Me.txtT4Tse05.Text = Nothing
        Me.txtT4Tse05.Top = 2.327813!
        Me.txtT4Tse05.Width = 0.472441!
        '
        'txtT4Tse06
        '
        Me.txtT4Tse06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse06.Height = 0.1496063!
        Me.txtT4Tse06.Left = 3.052083!
        Me.txtT4Tse06.Name = "txtT4Tse06"
        Me.txtT4Tse06.Style = "text-align: center; "
        Me.txtT4Tse06.Text = Nothing
        Me.txtT4Tse06.Top = 2.327813!
        Me.txtT4Tse06.Width = 0.472441!
        '
        'txtT4Tse07
        '
        Me.txtT4Tse07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse07.Height = 0.1496063!
        Me.txtT4Tse07.Left = 3.541667!
        Me.txtT4Tse07.Name = "txtT4Tse07"
        Me.txtT4Tse07.Style = "text-align: center; "
        Me.txtT4Tse07.Text = Nothing
        Me.txtT4Tse07.Top = 2.327813!
        Me.txtT4Tse07.Width = 0.472441!
        '
        'txtT4Tse08
        '
        Me.txtT4Tse08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse08.Height = 0.1496063!
        Me.txtT4Tse08.Left = 4.03125!
        Me.txtT4Tse08.Name = "txtT4Tse08"
        Me.txtT4Tse08.Style = "text-align: center; "
        Me.txtT4Tse08.Text = Nothing
        Me.txtT4Tse08.Top = 2.327813!
        Me.txtT4Tse08.Width = 0.472441!
        '
        'txtT4Tse09
        '
        Me.txtT4Tse09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse09.Height = 0.1496063!
        Me.txtT4Tse09.Left = 4.520833!
        Me.txtT4Tse09.Name = "txtT4Tse09"
        Me.txtT4Tse09.Style = "text-align: center; "
        Me.txtT4Tse09.Text = Nothing
        Me.txtT4Tse09.Top = 2.327813!
        Me.txtT4Tse09.Width = 0.472441!
        '
        'txtT4Tse10
        '
        Me.txtT4Tse10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse10.Height = 0.1496063!
        Me.txtT4Tse10.Left = 5.010417!
        Me.txtT4Tse10.Name = "txtT4Tse10"
        Me.txtT4Tse10.Style = "text-align: center; "
        Me.txtT4Tse10.Text = Nothing
        Me.txtT4Tse10.Top = 2.327813!
        Me.txtT4Tse10.Width = 0.472441!
        '
        'txtT4Tse11
        '
        Me.txtT4Tse11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse11.Height = 0.1496063!
        Me.txtT4Tse11.Left = 5.5!
        Me.txtT4Tse11.Name = "txtT4Tse11"
        Me.txtT4Tse11.Style = "text-align: center; "
        Me.txtT4Tse11.Text = Nothing
        Me.txtT4Tse11.Top = 2.327813!
        Me.txtT4Tse11.Width = 0.472441!
        '
        'txtT4Tse12
        '
        Me.txtT4Tse12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse12.Height = 0.1496063!
        Me.txtT4Tse12.Left = 5.989583!
        Me.txtT4Tse12.Name = "txtT4Tse12"
        Me.txtT4Tse12.Style = "text-align: center; "
        Me.txtT4Tse12.Text = Nothing
        Me.txtT4Tse12.Top = 2.327813!
        Me.txtT4Tse12.Width = 0.472441!
        '
        'txtT4Tse13
        '
        Me.txtT4Tse13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse13.Height = 0.1496063!
        Me.txtT4Tse13.Left = 6.479167!
        Me.txtT4Tse13.Name = "txtT4Tse13"
        Me.txtT4Tse13.Style = "text-align: center; "
        Me.txtT4Tse13.Text = Nothing
        Me.txtT4Tse13.Top = 2.327813!
        Me.txtT4Tse13.Width = 0.472441!
        '
        'txtT4Tse14
        '
        Me.txtT4Tse14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse14.Height = 0.1496063!
        Me.txtT4Tse14.Left = 6.96875!
        Me.txtT4Tse14.Name = "txtT4Tse14"
        Me.txtT4Tse14.Style = "text-align: center; "
        Me.txtT4Tse14.Text = Nothing
        Me.txtT4Tse14.Top = 2.327813!
        Me.txtT4Tse14.Width = 0.472441!
        '
        'txtT4Tse15
        '
        Me.txtT4Tse15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse15.Height = 0.1496063!
        Me.txtT4Tse15.Left = 7.458333!
        Me.txtT4Tse15.Name = "txtT4Tse15"
        Me.txtT4Tse15.Style = "text-align: center; "
        Me.txtT4Tse15.Text = Nothing
        Me.txtT4Tse15.Top = 2.327813!
        Me.txtT4Tse15.Width = 0.472441!
        '
        'txtT4Tse16
        '
        Me.txtT4Tse16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse16.Height = 0.1496063!
        Me.txtT4Tse16.Left = 7.947917!
        Me.txtT4Tse16.Name = "txtT4Tse16"
        Me.txtT4Tse16.Style = "text-align: center; "
        Me.txtT4Tse16.Text = Nothing
        Me.txtT4Tse16.Top = 2.327813!
        Me.txtT4Tse16.Width = 0.472441!
        '
        'txtT4Tse17
        '
        Me.txtT4Tse17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse17.Height = 0.1496063!
        Me.txtT4Tse17.Left = 8.4375!
        Me.txtT4Tse17.Name = "txtT4Tse17"
        Me.txtT4Tse17.Style = "text-align: center; "
        Me.txtT4Tse17.Text = Nothing
        Me.txtT4Tse17.Top = 2.327813!
        Me.txtT4Tse17.Width = 0.472441!
        '
        'txtT4Tse18
        '
        Me.txtT4Tse18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse18.Height = 0.1496063!
        Me.txtT4Tse18.Left = 8.927083!
        Me.txtT4Tse18.Name = "txtT4Tse18"
        Me.txtT4Tse18.Style = "text-align: center; "
        Me.txtT4Tse18.Text = Nothing
        Me.txtT4Tse18.Top = 2.327813!
        Me.txtT4Tse18.Width = 0.472441!
        '
        'txtT4Tse19
        '
        Me.txtT4Tse19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tse19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tse19.Height = 0.1496063!
        Me.txtT4Tse19.Left = 9.416667!
        Me.txtT4Tse19.Name = "txtT4Tse19"
        Me.txtT4Tse19.Style = "text-align: center; "
        Me.txtT4Tse19.Text = Nothing
    End Sub
End Class
