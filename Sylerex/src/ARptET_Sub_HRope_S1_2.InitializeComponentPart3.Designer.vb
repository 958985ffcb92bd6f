Partial Public Class ARptET_Sub_HRope_S1_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtT1To07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To07.Height = 0.1496063!
        Me.txtT1To07.Left = 3.78125!
        Me.txtT1To07.Name = "txtT1To07"
        Me.txtT1To07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To07.Text = Nothing
        Me.txtT1To07.Top = 0.484375!
        Me.txtT1To07.Width = 0.472441!
        '
        'txtT1To08
        '
        Me.txtT1To08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To08.Height = 0.1496063!
        Me.txtT1To08.Left = 4.270833!
        Me.txtT1To08.Name = "txtT1To08"
        Me.txtT1To08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To08.Text = Nothing
        Me.txtT1To08.Top = 0.484375!
        Me.txtT1To08.Width = 0.472441!
        '
        'txtT1To09
        '
        Me.txtT1To09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To09.Height = 0.1496063!
        Me.txtT1To09.Left = 4.760416!
        Me.txtT1To09.Name = "txtT1To09"
        Me.txtT1To09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To09.Text = Nothing
        Me.txtT1To09.Top = 0.484375!
        Me.txtT1To09.Width = 0.472441!
        '
        'txtT1To10
        '
        Me.txtT1To10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To10.Height = 0.1496063!
        Me.txtT1To10.Left = 5.25!
        Me.txtT1To10.Name = "txtT1To10"
        Me.txtT1To10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To10.Text = Nothing
        Me.txtT1To10.Top = 0.484375!
        Me.txtT1To10.Width = 0.472441!
        '
        'txtT1To11
        '
        Me.txtT1To11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To11.Height = 0.1496063!
        Me.txtT1To11.Left = 5.739583!
        Me.txtT1To11.Name = "txtT1To11"
        Me.txtT1To11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To11.Text = Nothing
        Me.txtT1To11.Top = 0.484375!
        Me.txtT1To11.Width = 0.472441!
        '
        'txtT1To12
        '
        Me.txtT1To12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To12.Height = 0.1496063!
        Me.txtT1To12.Left = 6.229167!
        Me.txtT1To12.Name = "txtT1To12"
        Me.txtT1To12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To12.Text = Nothing
        Me.txtT1To12.Top = 0.484375!
        Me.txtT1To12.Width = 0.472441!
        '
        'txtT1To13
        '
        Me.txtT1To13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To13.Height = 0.1496063!
        Me.txtT1To13.Left = 6.71875!
        Me.txtT1To13.Name = "txtT1To13"
        Me.txtT1To13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To13.Text = Nothing
        Me.txtT1To13.Top = 0.484375!
        Me.txtT1To13.Width = 0.472441!
        '
        'txtT1To14
        '
        Me.txtT1To14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To14.Height = 0.1496063!
        Me.txtT1To14.Left = 7.208333!
        Me.txtT1To14.Name = "txtT1To14"
        Me.txtT1To14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To14.Text = Nothing
        Me.txtT1To14.Top = 0.484375!
        Me.txtT1To14.Width = 0.472441!
        '
        'txtT1To15
        '
        Me.txtT1To15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To15.Height = 0.1496063!
        Me.txtT1To15.Left = 7.697917!
        Me.txtT1To15.Name = "txtT1To15"
        Me.txtT1To15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To15.Text = Nothing
        Me.txtT1To15.Top = 0.484375!
        Me.txtT1To15.Width = 0.472441!
        '
        'txtT1To16
        '
        Me.txtT1To16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To16.Height = 0.1496063!
        Me.txtT1To16.Left = 8.1875!
        Me.txtT1To16.Name = "txtT1To16"
        Me.txtT1To16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To16.Text = Nothing
        Me.txtT1To16.Top = 0.484375!
        Me.txtT1To16.Width = 0.472441!
        '
        'txtT1To17
        '
        Me.txtT1To17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To17.Height = 0.1496063!
        Me.txtT1To17.Left = 8.677085!
        Me.txtT1To17.Name = "txtT1To17"
        Me.txtT1To17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To17.Text = Nothing
        Me.txtT1To17.Top = 0.484375!
        Me.txtT1To17.Width = 0.472441!
        '
        'txtT1To18
        '
        Me.txtT1To18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To18.Height = 0.1496063!
        Me.txtT1To18.Left = 9.166668!
        Me.txtT1To18.Name = "txtT1To18"
        Me.txtT1To18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To18.Text = Nothing
        Me.txtT1To18.Top = 0.484375!
        Me.txtT1To18.Width = 0.472441!
        '
        'txtT1To19
        '
        Me.txtT1To19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To19.Height = 0.1496063!
        Me.txtT1To19.Left = 9.656251!
        Me.txtT1To19.Name = "txtT1To19"
        Me.txtT1To19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To19.Text = Nothing
        Me.txtT1To19.Top = 0.484375!
        Me.txtT1To19.Width = 0.472441!
        '
        'txtT1To20
        '
        Me.txtT1To20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To20.Height = 0.1496063!
        Me.txtT1To20.Left = 10.14583!
        Me.txtT1To20.Name = "txtT1To20"
        Me.txtT1To20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To20.Text = Nothing
        Me.txtT1To20.Top = 0.484375!
        Me.txtT1To20.Width = 0.472441!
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
        Me.TextBox45.Height = 0.1496063!
        Me.TextBox45.Left = 0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox45.Text = "To"
        Me.TextBox45.Top = 0.484375!
        Me.TextBox45.Width = 0.472441!
        '
        'txtT1Dip01
        '
        Me.txtT1Dip01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip01.Height = 0.1496063!
        Me.txtT1Dip01.Left = 0.8437502!
        Me.txtT1Dip01.Name = "txtT1Dip01"
        Me.txtT1Dip01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip01.Text = Nothing
        Me.txtT1Dip01.Top = 0.6173146!
        Me.txtT1Dip01.Width = 0.472441!
        '
        'txtT1Dip02
        '
        Me.txtT1Dip02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip02.Height = 0.1496063!
        Me.txtT1Dip02.Left = 1.333333!
        Me.txtT1Dip02.Name = "txtT1Dip02"
        Me.txtT1Dip02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip02.Text = Nothing
        Me.txtT1Dip02.Top = 0.6173146!
        Me.txtT1Dip02.Width = 0.472441!
        '
        'txtT1Dip03
        '
        Me.txtT1Dip03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip03.Height = 0.1496063!
        Me.txtT1Dip03.Left = 1.822916!
        Me.txtT1Dip03.Name = "txtT1Dip03"
        Me.txtT1Dip03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip03.Text = Nothing
        Me.txtT1Dip03.Top = 0.6173146!
        Me.txtT1Dip03.Width = 0.472441!
        '
        'txtT1Dip04
        '
        Me.txtT1Dip04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip04.Height = 0.1496063!
        Me.txtT1Dip04.Left = 2.3125!
        Me.txtT1Dip04.Name = "txtT1Dip04"
        Me.txtT1Dip04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip04.Text = Nothing
        Me.txtT1Dip04.Top = 0.6173146!
        Me.txtT1Dip04.Width = 0.472441!
        '
        'txtT1Dip05
        '
        Me.txtT1Dip05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip05.Height = 0.1496063!
        Me.txtT1Dip05.Left = 2.802083!
        Me.txtT1Dip05.Name = "txtT1Dip05"
        Me.txtT1Dip05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip05.Text = Nothing
        Me.txtT1Dip05.Top = 0.6173146!
        Me.txtT1Dip05.Width = 0.472441!
        '
        'txtT1Dip06
        '
        Me.txtT1Dip06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip06.Height = 0.1496063!
        Me.txtT1Dip06.Left = 3.291666!
        Me.txtT1Dip06.Name = "txtT1Dip06"
        Me.txtT1Dip06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip06.Text = Nothing
        Me.txtT1Dip06.Top = 0.6173146!
        Me.txtT1Dip06.Width = 0.472441!
        '
        'txtT1Dip07
        '
        Me.txtT1Dip07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip07.Height = 0.1496063!
        Me.txtT1Dip07.Left = 3.78125!
        Me.txtT1Dip07.Name = "txtT1Dip07"
        Me.txtT1Dip07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip07.Text = Nothing
        Me.txtT1Dip07.Top = 0.6173146!
        Me.txtT1Dip07.Width = 0.472441!
        '
        'txtT1Dip08
        '
        Me.txtT1Dip08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip08.Height = 0.1496063!
        Me.txtT1Dip08.Left = 4.270833!
        Me.txtT1Dip08.Name = "txtT1Dip08"
        Me.txtT1Dip08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip08.Text = Nothing
        Me.txtT1Dip08.Top = 0.6173146!
        Me.txtT1Dip08.Width = 0.472441!
        '
        'txtT1Dip09
        '
        Me.txtT1Dip09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip09.Height = 0.1496063!
        Me.txtT1Dip09.Left = 4.760416!
        Me.txtT1Dip09.Name = "txtT1Dip09"
        Me.txtT1Dip09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip09.Text = Nothing
        Me.txtT1Dip09.Top = 0.6173146!
        Me.txtT1Dip09.Width = 0.472441!
        '
        'txtT1Dip10
        '
        Me.txtT1Dip10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip10.Height = 0.1496063!
        Me.txtT1Dip10.Left = 5.25!
        Me.txtT1Dip10.Name = "txtT1Dip10"
        Me.txtT1Dip10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip10.Text = Nothing
        Me.txtT1Dip10.Top = 0.6173146!
        Me.txtT1Dip10.Width = 0.472441!
        '
        'txtT1Dip11
        '
        Me.txtT1Dip11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip11.Height = 0.1496063!
        Me.txtT1Dip11.Left = 5.739583!
        Me.txtT1Dip11.Name = "txtT1Dip11"
        Me.txtT1Dip11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip11.Text = Nothing
        Me.txtT1Dip11.Top = 0.6173146!
        Me.txtT1Dip11.Width = 0.472441!
        '
        'txtT1Dip12
        '
        Me.txtT1Dip12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip12.Height = 0.1496063!
        Me.txtT1Dip12.Left = 6.229167!
        Me.txtT1Dip12.Name = "txtT1Dip12"
        Me.txtT1Dip12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip12.Text = Nothing
        Me.txtT1Dip12.Top = 0.6173146!
        Me.txtT1Dip12.Width = 0.472441!
        '
        'txtT1Dip13
        '
        Me.txtT1Dip13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip13.Height = 0.1496063!
        Me.txtT1Dip13.Left = 6.71875!
        Me.txtT1Dip13.Name = "txtT1Dip13"
        Me.txtT1Dip13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip13.Text = Nothing
        Me.txtT1Dip13.Top = 0.6173146!
        Me.txtT1Dip13.Width = 0.472441!
        '
        'txtT1Dip14
        '
        Me.txtT1Dip14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip14.Height = 0.1496063!
        Me.txtT1Dip14.Left = 7.208333!
        Me.txtT1Dip14.Name = "txtT1Dip14"
        Me.txtT1Dip14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip14.Text = Nothing
        Me.txtT1Dip14.Top = 0.6173146!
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
        Me.txtT1Dip15.Top = 0.6173146!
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
        Me.txtT1Dip16.Top = 0.6173146!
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
        Me.txtT1Dip17.Top = 0.6173146!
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
        Me.txtT1Dip18.Top = 0.6173146!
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
        Me.txtT1Dip19.Top = 0.6173146!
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
        Me.txtT1Dip20.Top = 0.6173146!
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
        Me.TextBox66.Top = 0.6173146!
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
        Me.txtT2Tsd01.Top = 0.7898376!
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
    End Sub

End Class
