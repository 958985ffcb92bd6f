Partial Public Class ARptKS_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtDip15.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip15.Height = 0.1496063!
        Me.txtDip15.Left = 7.697917!
        Me.txtDip15.Name = "txtDip15"
        Me.txtDip15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip15.Text = Nothing
        Me.txtDip15.Top = 0.9242125!
        Me.txtDip15.Width = 0.472441!
        '
        'txtDip16
        '
        Me.txtDip16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip16.Height = 0.1496063!
        Me.txtDip16.Left = 8.1875!
        Me.txtDip16.Name = "txtDip16"
        Me.txtDip16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip16.Text = Nothing
        Me.txtDip16.Top = 0.9242125!
        Me.txtDip16.Width = 0.472441!
        '
        'txtDip17
        '
        Me.txtDip17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip17.Height = 0.1496063!
        Me.txtDip17.Left = 8.677085!
        Me.txtDip17.Name = "txtDip17"
        Me.txtDip17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip17.Text = Nothing
        Me.txtDip17.Top = 0.9242125!
        Me.txtDip17.Width = 0.472441!
        '
        'txtDip18
        '
        Me.txtDip18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip18.Height = 0.1496063!
        Me.txtDip18.Left = 9.166668!
        Me.txtDip18.Name = "txtDip18"
        Me.txtDip18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip18.Text = Nothing
        Me.txtDip18.Top = 0.9242125!
        Me.txtDip18.Width = 0.472441!
        '
        'txtDip19
        '
        Me.txtDip19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip19.Height = 0.1496063!
        Me.txtDip19.Left = 9.656251!
        Me.txtDip19.Name = "txtDip19"
        Me.txtDip19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip19.Text = Nothing
        Me.txtDip19.Top = 0.9242125!
        Me.txtDip19.Width = 0.472441!
        '
        'txtDip20
        '
        Me.txtDip20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip20.Height = 0.1496063!
        Me.txtDip20.Left = 10.14583!
        Me.txtDip20.Name = "txtDip20"
        Me.txtDip20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip20.Text = Nothing
        Me.txtDip20.Top = 0.9242125!
        Me.txtDip20.Width = 0.472441!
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
        Me.TextBox23.Height = 0.1496063!
        Me.TextBox23.Left = 0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox23.Text = "d"
        Me.TextBox23.Top = 0.9242125!
        Me.TextBox23.Width = 0.472441!
        '
        'txtV01
        '
        Me.txtV01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Border.RightColor = System.Drawing.Color.Black
        Me.txtV01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Border.TopColor = System.Drawing.Color.Black
        Me.txtV01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV01.Height = 0.1496063!
        Me.txtV01.Left = 0.6041667!
        Me.txtV01.Name = "txtV01"
        Me.txtV01.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV01.Text = Nothing
        Me.txtV01.Top = 1.177985!
        Me.txtV01.Width = 0.472441!
        '
        'txtV02
        '
        Me.txtV02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Border.RightColor = System.Drawing.Color.Black
        Me.txtV02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Border.TopColor = System.Drawing.Color.Black
        Me.txtV02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV02.Height = 0.1496063!
        Me.txtV02.Left = 1.09375!
        Me.txtV02.Name = "txtV02"
        Me.txtV02.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV02.Text = Nothing
        Me.txtV02.Top = 1.177985!
        Me.txtV02.Width = 0.472441!
        '
        'txtV03
        '
        Me.txtV03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Border.RightColor = System.Drawing.Color.Black
        Me.txtV03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Border.TopColor = System.Drawing.Color.Black
        Me.txtV03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV03.Height = 0.1496063!
        Me.txtV03.Left = 1.583333!
        Me.txtV03.Name = "txtV03"
        Me.txtV03.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV03.Text = Nothing
        Me.txtV03.Top = 1.177985!
        Me.txtV03.Width = 0.472441!
        '
        'txtV04
        '
        Me.txtV04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Border.RightColor = System.Drawing.Color.Black
        Me.txtV04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Border.TopColor = System.Drawing.Color.Black
        Me.txtV04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV04.Height = 0.1496063!
        Me.txtV04.Left = 2.072917!
        Me.txtV04.Name = "txtV04"
        Me.txtV04.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV04.Text = Nothing
        Me.txtV04.Top = 1.177985!
        Me.txtV04.Width = 0.472441!
        '
        'txtV05
        '
        Me.txtV05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Border.RightColor = System.Drawing.Color.Black
        Me.txtV05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Border.TopColor = System.Drawing.Color.Black
        Me.txtV05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV05.Height = 0.1496063!
        Me.txtV05.Left = 2.5625!
        Me.txtV05.Name = "txtV05"
        Me.txtV05.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV05.Text = Nothing
        Me.txtV05.Top = 1.177985!
        Me.txtV05.Width = 0.472441!
        '
        'txtV06
        '
        Me.txtV06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Border.RightColor = System.Drawing.Color.Black
        Me.txtV06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Border.TopColor = System.Drawing.Color.Black
        Me.txtV06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV06.Height = 0.1496063!
        Me.txtV06.Left = 3.052083!
        Me.txtV06.Name = "txtV06"
        Me.txtV06.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV06.Text = Nothing
        Me.txtV06.Top = 1.177985!
        Me.txtV06.Width = 0.472441!
        '
        'txtV07
        '
        Me.txtV07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Border.RightColor = System.Drawing.Color.Black
        Me.txtV07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Border.TopColor = System.Drawing.Color.Black
        Me.txtV07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV07.Height = 0.1496063!
        Me.txtV07.Left = 3.541667!
        Me.txtV07.Name = "txtV07"
        Me.txtV07.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV07.Text = Nothing
        Me.txtV07.Top = 1.177985!
        Me.txtV07.Width = 0.472441!
        '
        'txtV08
        '
        Me.txtV08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Border.RightColor = System.Drawing.Color.Black
        Me.txtV08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Border.TopColor = System.Drawing.Color.Black
        Me.txtV08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV08.Height = 0.1496063!
        Me.txtV08.Left = 4.03125!
        Me.txtV08.Name = "txtV08"
        Me.txtV08.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV08.Text = Nothing
        Me.txtV08.Top = 1.177985!
        Me.txtV08.Width = 0.472441!
        '
        'txtV09
        '
        Me.txtV09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Border.RightColor = System.Drawing.Color.Black
        Me.txtV09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Border.TopColor = System.Drawing.Color.Black
        Me.txtV09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV09.Height = 0.1496063!
        Me.txtV09.Left = 4.520833!
        Me.txtV09.Name = "txtV09"
        Me.txtV09.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV09.Text = Nothing
        Me.txtV09.Top = 1.177985!
        Me.txtV09.Width = 0.472441!
        '
        'txtV10
        '
        Me.txtV10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Border.RightColor = System.Drawing.Color.Black
        Me.txtV10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Border.TopColor = System.Drawing.Color.Black
        Me.txtV10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV10.Height = 0.1496063!
        Me.txtV10.Left = 5.010417!
        Me.txtV10.Name = "txtV10"
        Me.txtV10.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV10.Text = Nothing
        Me.txtV10.Top = 1.177985!
        Me.txtV10.Width = 0.472441!
        '
        'txtV11
        '
        Me.txtV11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Border.RightColor = System.Drawing.Color.Black
        Me.txtV11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Border.TopColor = System.Drawing.Color.Black
        Me.txtV11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV11.Height = 0.1496063!
        Me.txtV11.Left = 5.5!
        Me.txtV11.Name = "txtV11"
        Me.txtV11.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV11.Text = Nothing
        Me.txtV11.Top = 1.177985!
        Me.txtV11.Width = 0.472441!
        '
        'txtV12
        '
        Me.txtV12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Border.RightColor = System.Drawing.Color.Black
        Me.txtV12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Border.TopColor = System.Drawing.Color.Black
        Me.txtV12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV12.Height = 0.1496063!
        Me.txtV12.Left = 5.989583!
        Me.txtV12.Name = "txtV12"
        Me.txtV12.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV12.Text = Nothing
        Me.txtV12.Top = 1.177985!
        Me.txtV12.Width = 0.472441!
        '
        'txtV13
        '
        Me.txtV13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Border.RightColor = System.Drawing.Color.Black
        Me.txtV13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Border.TopColor = System.Drawing.Color.Black
        Me.txtV13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV13.Height = 0.1496063!
        Me.txtV13.Left = 6.479167!
        Me.txtV13.Name = "txtV13"
        Me.txtV13.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV13.Text = Nothing
        Me.txtV13.Top = 1.177985!
        Me.txtV13.Width = 0.472441!
        '
        'txtV14
        '
        Me.txtV14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Border.RightColor = System.Drawing.Color.Black
        Me.txtV14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Border.TopColor = System.Drawing.Color.Black
        Me.txtV14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV14.Height = 0.1496063!
        Me.txtV14.Left = 6.96875!
        Me.txtV14.Name = "txtV14"
        Me.txtV14.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV14.Text = Nothing
        Me.txtV14.Top = 1.177985!
        Me.txtV14.Width = 0.472441!
        '
        'txtV15
        '
        Me.txtV15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Border.RightColor = System.Drawing.Color.Black
        Me.txtV15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Border.TopColor = System.Drawing.Color.Black
        Me.txtV15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV15.Height = 0.1496063!
        Me.txtV15.Left = 7.458333!
        Me.txtV15.Name = "txtV15"
        Me.txtV15.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV15.Text = Nothing
        Me.txtV15.Top = 1.177985!
        Me.txtV15.Width = 0.472441!
        '
        'txtV16
        '
        Me.txtV16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Border.RightColor = System.Drawing.Color.Black
        Me.txtV16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Border.TopColor = System.Drawing.Color.Black
        Me.txtV16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV16.Height = 0.1496063!
        Me.txtV16.Left = 7.947917!
        Me.txtV16.Name = "txtV16"
        Me.txtV16.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV16.Text = Nothing
        Me.txtV16.Top = 1.177985!
        Me.txtV16.Width = 0.472441!
        '
        'txtV17
        '
        Me.txtV17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Border.RightColor = System.Drawing.Color.Black
        Me.txtV17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Border.TopColor = System.Drawing.Color.Black
        Me.txtV17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV17.Height = 0.1496063!
        Me.txtV17.Left = 8.4375!
        Me.txtV17.Name = "txtV17"
        Me.txtV17.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV17.Text = Nothing
        Me.txtV17.Top = 1.177985!
        Me.txtV17.Width = 0.472441!
        '
        'txtV18
        '
        Me.txtV18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV18.Border.RightColor = System.Drawing.Color.Black
        Me.txtV18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV18.Border.TopColor = System.Drawing.Color.Black
        Me.txtV18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV18.Height = 0.1496063!
        Me.txtV18.Left = 8.927083!
        Me.txtV18.Name = "txtV18"
        Me.txtV18.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV18.Text = Nothing
        Me.txtV18.Top = 1.177985!
        Me.txtV18.Width = 0.472441!
        '
        'txtV19
        '
        Me.txtV19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV19.Border.RightColor = System.Drawing.Color.Black
        Me.txtV19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV19.Border.TopColor = System.Drawing.Color.Black
        Me.txtV19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV19.Height = 0.1496063!
        Me.txtV19.Left = 9.416667!
        Me.txtV19.Name = "txtV19"
        Me.txtV19.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV19.Text = Nothing
        Me.txtV19.Top = 1.177985!
        Me.txtV19.Width = 0.472441!
        '
        'txtV20
        '
        Me.txtV20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV20.Border.RightColor = System.Drawing.Color.Black
        Me.txtV20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV20.Border.TopColor = System.Drawing.Color.Black
        Me.txtV20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV20.Height = 0.1496063!
        Me.txtV20.Left = 9.906249!
        Me.txtV20.Name = "txtV20"
        Me.txtV20.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV20.Text = Nothing
        Me.txtV20.Top = 1.177985!
        Me.txtV20.Width = 0.472441!
        '
        'txtV21
        '
        Me.txtV21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV21.Border.RightColor = System.Drawing.Color.Black
        Me.txtV21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV21.Border.TopColor = System.Drawing.Color.Black
        Me.txtV21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV21.Height = 0.1496063!
        Me.txtV21.Left = 10.39583!
        Me.txtV21.Name = "txtV21"
        Me.txtV21.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV21.Text = Nothing
        Me.txtV21.Top = 1.177985!
        Me.txtV21.Width = 0.472441!
        '
        'TextBox25
        '
        Me.TextBox25.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox25.Height = 0.1496063!
        Me.TextBox25.Left = 0!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox25.Text = "V"
        Me.TextBox25.Top = 1.177985!
        Me.TextBox25.Width = 0.472441!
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
        Me.txtG01.Height = 0.1496063!
        Me.txtG01.Left = 0.6041667!
        Me.txtG01.Name = "txtG01"
        Me.txtG01.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG01.Text = Nothing
        Me.txtG01.Top = 1.431759!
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
        Me.txtG02.Height = 0.1496063!
        Me.txtG02.Left = 1.09375!
        Me.txtG02.Name = "txtG02"
        Me.txtG02.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG02.Text = Nothing
        Me.txtG02.Top = 1.431759!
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
        Me.txtG03.Height = 0.1496063!
        Me.txtG03.Left = 1.583333!
        Me.txtG03.Name = "txtG03"
        Me.txtG03.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG03.Text = Nothing
        Me.txtG03.Top = 1.431759!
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
        Me.txtG04.Height = 0.1496063!
        Me.txtG04.Left = 2.072917!
        Me.txtG04.Name = "txtG04"
        Me.txtG04.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG04.Text = Nothing
        Me.txtG04.Top = 1.431759!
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
        Me.txtG05.Height = 0.1496063!
        Me.txtG05.Left = 2.5625!
        Me.txtG05.Name = "txtG05"
        Me.txtG05.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG05.Text = Nothing
        Me.txtG05.Top = 1.431759!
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
        Me.txtG06.Height = 0.1496063!
        Me.txtG06.Left = 3.052083!
        Me.txtG06.Name = "txtG06"
        Me.txtG06.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG06.Text = Nothing
        Me.txtG06.Top = 1.431759!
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
        Me.txtG07.Height = 0.1496063!
        Me.txtG07.Left = 3.541667!
        Me.txtG07.Name = "txtG07"
        Me.txtG07.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG07.Text = Nothing
        Me.txtG07.Top = 1.431759!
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
        Me.txtG08.Height = 0.1496063!
        Me.txtG08.Left = 4.03125!
        Me.txtG08.Name = "txtG08"
        Me.txtG08.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG08.Text = Nothing
        Me.txtG08.Top = 1.431759!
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
        Me.txtG09.Height = 0.1496063!
        Me.txtG09.Left = 4.520833!
        Me.txtG09.Name = "txtG09"
        Me.txtG09.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG09.Text = Nothing
        Me.txtG09.Top = 1.431759!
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
        Me.txtG10.Height = 0.1496063!
        Me.txtG10.Left = 5.010417!
        Me.txtG10.Name = "txtG10"
        Me.txtG10.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG10.Text = Nothing
        Me.txtG10.Top = 1.431759!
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
        Me.txtG11.Height = 0.1496063!
        Me.txtG11.Left = 5.5!
        Me.txtG11.Name = "txtG11"
        Me.txtG11.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtG11.Text = Nothing
        Me.txtG11.Top = 1.431759!
        Me.txtG11.Width = 0.472441!
        '
        'txtG12
        '
        Me.txtG12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG12.Border.LeftColor = System.Drawing.Color.Black
    End Sub
End Class
