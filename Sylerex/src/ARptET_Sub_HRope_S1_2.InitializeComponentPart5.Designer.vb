Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptET_Sub_HRope_S1_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtT2Tse19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse19.Height = 0.1496063!
        Me.txtT2Tse19.Left = 9.416667!
        Me.txtT2Tse19.Name = "txtT2Tse19"
        Me.txtT2Tse19.Style = "text-align: center; "
        Me.txtT2Tse19.Text = Nothing
        Me.txtT2Tse19.Top = 0.9415274!
        Me.txtT2Tse19.Width = 0.472441!
        '
        'txtT2Tse20
        '
        Me.txtT2Tse20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse20.Height = 0.1496063!
        Me.txtT2Tse20.Left = 9.90625!
        Me.txtT2Tse20.Name = "txtT2Tse20"
        Me.txtT2Tse20.Style = "text-align: center; "
        Me.txtT2Tse20.Text = Nothing
        Me.txtT2Tse20.Top = 0.9415274!
        Me.txtT2Tse20.Width = 0.472441!
        '
        'txtT2Tse21
        '
        Me.txtT2Tse21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse21.Height = 0.1496063!
        Me.txtT2Tse21.Left = 10.39583!
        Me.txtT2Tse21.Name = "txtT2Tse21"
        Me.txtT2Tse21.Style = "text-align: center; "
        Me.txtT2Tse21.Text = Nothing
        Me.txtT2Tse21.Top = 0.9415274!
        Me.txtT2Tse21.Width = 0.472441!
        '
        'TextBox110
        '
        Me.TextBox110.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox110.Height = 0.1496063!
        Me.TextBox110.Left = 0!
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Style = "text-align: right; "
        Me.TextBox110.Text = "Tse"
        Me.TextBox110.Top = 0.9415274!
        Me.TextBox110.Width = 0.472441!
        '
        'txtT2To01
        '
        Me.txtT2To01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To01.Height = 0.1496063!
        Me.txtT2To01.Left = 0.8437502!
        Me.txtT2To01.Name = "txtT2To01"
        Me.txtT2To01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To01.Text = Nothing
        Me.txtT2To01.Top = 1.088977!
        Me.txtT2To01.Width = 0.472441!
        '
        'txtT2To02
        '
        Me.txtT2To02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To02.Height = 0.1496063!
        Me.txtT2To02.Left = 1.333333!
        Me.txtT2To02.Name = "txtT2To02"
        Me.txtT2To02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To02.Text = Nothing
        Me.txtT2To02.Top = 1.088977!
        Me.txtT2To02.Width = 0.472441!
        '
        'txtT2To03
        '
        Me.txtT2To03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To03.Height = 0.1496063!
        Me.txtT2To03.Left = 1.822916!
        Me.txtT2To03.Name = "txtT2To03"
        Me.txtT2To03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To03.Text = Nothing
        Me.txtT2To03.Top = 1.088977!
        Me.txtT2To03.Width = 0.472441!
        '
        'txtT2To04
        '
        Me.txtT2To04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To04.Height = 0.1496063!
        Me.txtT2To04.Left = 2.3125!
        Me.txtT2To04.Name = "txtT2To04"
        Me.txtT2To04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To04.Text = Nothing
        Me.txtT2To04.Top = 1.088977!
        Me.txtT2To04.Width = 0.472441!
        '
        'txtT2To05
        '
        Me.txtT2To05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To05.Height = 0.1496063!
        Me.txtT2To05.Left = 2.802083!
        Me.txtT2To05.Name = "txtT2To05"
        Me.txtT2To05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To05.Text = Nothing
        Me.txtT2To05.Top = 1.088977!
        Me.txtT2To05.Width = 0.472441!
        '
        'txtT2To06
        '
        Me.txtT2To06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To06.Height = 0.1496063!
        Me.txtT2To06.Left = 3.291666!
        Me.txtT2To06.Name = "txtT2To06"
        Me.txtT2To06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To06.Text = Nothing
        Me.txtT2To06.Top = 1.088977!
        Me.txtT2To06.Width = 0.472441!
        '
        'txtT2To07
        '
        Me.txtT2To07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To07.Height = 0.1496063!
        Me.txtT2To07.Left = 3.78125!
        Me.txtT2To07.Name = "txtT2To07"
        Me.txtT2To07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To07.Text = Nothing
        Me.txtT2To07.Top = 1.088977!
        Me.txtT2To07.Width = 0.472441!
        '
        'txtT2To08
        '
        Me.txtT2To08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To08.Height = 0.1496063!
        Me.txtT2To08.Left = 4.270833!
        Me.txtT2To08.Name = "txtT2To08"
        Me.txtT2To08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To08.Text = Nothing
        Me.txtT2To08.Top = 1.088977!
        Me.txtT2To08.Width = 0.472441!
        '
        'txtT2To09
        '
        Me.txtT2To09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To09.Height = 0.1496063!
        Me.txtT2To09.Left = 4.760416!
        Me.txtT2To09.Name = "txtT2To09"
        Me.txtT2To09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To09.Text = Nothing
        Me.txtT2To09.Top = 1.088977!
        Me.txtT2To09.Width = 0.472441!
        '
        'txtT2To10
        '
        Me.txtT2To10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To10.Height = 0.1496063!
        Me.txtT2To10.Left = 5.25!
        Me.txtT2To10.Name = "txtT2To10"
        Me.txtT2To10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To10.Text = Nothing
        Me.txtT2To10.Top = 1.088977!
        Me.txtT2To10.Width = 0.472441!
        '
        'txtT2To11
        '
        Me.txtT2To11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To11.Height = 0.1496063!
        Me.txtT2To11.Left = 5.739583!
        Me.txtT2To11.Name = "txtT2To11"
        Me.txtT2To11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To11.Text = Nothing
        Me.txtT2To11.Top = 1.088977!
        Me.txtT2To11.Width = 0.472441!
        '
        'txtT2To12
        '
        Me.txtT2To12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To12.Height = 0.1496063!
        Me.txtT2To12.Left = 6.229167!
        Me.txtT2To12.Name = "txtT2To12"
        Me.txtT2To12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To12.Text = Nothing
        Me.txtT2To12.Top = 1.088977!
        Me.txtT2To12.Width = 0.472441!
        '
        'txtT2To13
        '
        Me.txtT2To13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To13.Height = 0.1496063!
        Me.txtT2To13.Left = 6.71875!
        Me.txtT2To13.Name = "txtT2To13"
        Me.txtT2To13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To13.Text = Nothing
        Me.txtT2To13.Top = 1.088977!
        Me.txtT2To13.Width = 0.472441!
        '
        'txtT2To14
        '
        Me.txtT2To14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To14.Height = 0.1496063!
        Me.txtT2To14.Left = 7.208333!
        Me.txtT2To14.Name = "txtT2To14"
        Me.txtT2To14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To14.Text = Nothing
        Me.txtT2To14.Top = 1.088977!
        Me.txtT2To14.Width = 0.472441!
        '
        'txtT2To15
        '
        Me.txtT2To15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To15.Height = 0.1496063!
        Me.txtT2To15.Left = 7.697917!
        Me.txtT2To15.Name = "txtT2To15"
        Me.txtT2To15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To15.Text = Nothing
        Me.txtT2To15.Top = 1.088977!
        Me.txtT2To15.Width = 0.472441!
        '
        'txtT2To16
        '
        Me.txtT2To16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To16.Height = 0.1496063!
        Me.txtT2To16.Left = 8.1875!
        Me.txtT2To16.Name = "txtT2To16"
        Me.txtT2To16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To16.Text = Nothing
        Me.txtT2To16.Top = 1.088977!
        Me.txtT2To16.Width = 0.472441!
        '
        'txtT2To17
        '
        Me.txtT2To17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To17.Height = 0.1496063!
        Me.txtT2To17.Left = 8.677085!
        Me.txtT2To17.Name = "txtT2To17"
        Me.txtT2To17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To17.Text = Nothing
        Me.txtT2To17.Top = 1.088977!
        Me.txtT2To17.Width = 0.472441!
        '
        'txtT2To18
        '
        Me.txtT2To18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To18.Height = 0.1496063!
        Me.txtT2To18.Left = 9.166668!
        Me.txtT2To18.Name = "txtT2To18"
        Me.txtT2To18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To18.Text = Nothing
        Me.txtT2To18.Top = 1.088977!
        Me.txtT2To18.Width = 0.472441!
        '
        'txtT2To19
        '
        Me.txtT2To19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To19.Height = 0.1496063!
        Me.txtT2To19.Left = 9.656251!
        Me.txtT2To19.Name = "txtT2To19"
        Me.txtT2To19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To19.Text = Nothing
        Me.txtT2To19.Top = 1.088977!
        Me.txtT2To19.Width = 0.472441!
        '
        'txtT2To20
        '
        Me.txtT2To20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To20.Height = 0.1496063!
        Me.txtT2To20.Left = 10.14583!
        Me.txtT2To20.Name = "txtT2To20"
        Me.txtT2To20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To20.Text = Nothing
        Me.txtT2To20.Top = 1.088977!
        Me.txtT2To20.Width = 0.472441!
        '
        'TextBox131
        '
        Me.TextBox131.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox131.Height = 0.1496063!
        Me.TextBox131.Left = 0!
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox131.Text = "To"
        Me.TextBox131.Top = 1.088977!
        Me.TextBox131.Width = 0.472441!
        '
        'txtT2Dip01
        '
        Me.txtT2Dip01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip01.Height = 0.1496063!
        Me.txtT2Dip01.Left = 0.8437502!
        Me.txtT2Dip01.Name = "txtT2Dip01"
        Me.txtT2Dip01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip01.Text = Nothing
        Me.txtT2Dip01.Top = 1.24275!
        Me.txtT2Dip01.Width = 0.472441!
        '
        'txtT2Dip02
        '
        Me.txtT2Dip02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip02.Height = 0.1496063!
        Me.txtT2Dip02.Left = 1.333333!
        Me.txtT2Dip02.Name = "txtT2Dip02"
        Me.txtT2Dip02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip02.Text = Nothing
        Me.txtT2Dip02.Top = 1.24275!
        Me.txtT2Dip02.Width = 0.472441!
        '
        'txtT2Dip03
        '
        Me.txtT2Dip03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip03.Height = 0.1496063!
        Me.txtT2Dip03.Left = 1.822916!
        Me.txtT2Dip03.Name = "txtT2Dip03"
        Me.txtT2Dip03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip03.Text = Nothing
        Me.txtT2Dip03.Top = 1.24275!
        Me.txtT2Dip03.Width = 0.472441!
        '
        'txtT2Dip04
        '
        Me.txtT2Dip04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip04.Height = 0.1496063!
        Me.txtT2Dip04.Left = 2.3125!
        Me.txtT2Dip04.Name = "txtT2Dip04"
        Me.txtT2Dip04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip04.Text = Nothing
        Me.txtT2Dip04.Top = 1.24275!
        Me.txtT2Dip04.Width = 0.472441!
        '
        'txtT2Dip05
        '
        Me.txtT2Dip05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip05.Height = 0.1496063!
        Me.txtT2Dip05.Left = 2.802083!
        Me.txtT2Dip05.Name = "txtT2Dip05"
        Me.txtT2Dip05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip05.Text = Nothing
        Me.txtT2Dip05.Top = 1.24275!
        Me.txtT2Dip05.Width = 0.472441!
        '
        'txtT2Dip06
        '
        Me.txtT2Dip06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip06.Height = 0.1496063!
        Me.txtT2Dip06.Left = 3.291666!
        Me.txtT2Dip06.Name = "txtT2Dip06"
        Me.txtT2Dip06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip06.Text = Nothing
        Me.txtT2Dip06.Top = 1.24275!
        Me.txtT2Dip06.Width = 0.472441!
        '
        'txtT2Dip07
        '
        Me.txtT2Dip07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip07.Height = 0.1496063!
        Me.txtT2Dip07.Left = 3.78125!
        Me.txtT2Dip07.Name = "txtT2Dip07"
        Me.txtT2Dip07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip07.Text = Nothing
        Me.txtT2Dip07.Top = 1.24275!
        Me.txtT2Dip07.Width = 0.472441!
        '
        'txtT2Dip08
        '
        Me.txtT2Dip08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip08.Height = 0.1496063!
        Me.txtT2Dip08.Left = 4.270833!
        Me.txtT2Dip08.Name = "txtT2Dip08"
        Me.txtT2Dip08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip08.Text = Nothing
        Me.txtT2Dip08.Top = 1.24275!
        Me.txtT2Dip08.Width = 0.472441!
        '
        'txtT2Dip09
        '
        Me.txtT2Dip09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip09.Height = 0.1496063!
        Me.txtT2Dip09.Left = 4.760416!
        Me.txtT2Dip09.Name = "txtT2Dip09"
        Me.txtT2Dip09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip09.Text = Nothing
        Me.txtT2Dip09.Top = 1.24275!
        Me.txtT2Dip09.Width = 0.472441!
        '
        'txtT2Dip10
        '
        Me.txtT2Dip10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip10.Height = 0.1496063!
        Me.txtT2Dip10.Left = 5.25!
        Me.txtT2Dip10.Name = "txtT2Dip10"
        Me.txtT2Dip10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip10.Text = Nothing
        Me.txtT2Dip10.Top = 1.24275!
        Me.txtT2Dip10.Width = 0.472441!
        '
        'txtT2Dip11
        '
        Me.txtT2Dip11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip11.Height = 0.1496063!
        Me.txtT2Dip11.Left = 5.739583!
        Me.txtT2Dip11.Name = "txtT2Dip11"
        Me.txtT2Dip11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip11.Text = Nothing
        Me.txtT2Dip11.Top = 1.24275!
        Me.txtT2Dip11.Width = 0.472441!
        '
        'txtT2Dip12
        '
        Me.txtT2Dip12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip12.Height = 0.1496063!
        Me.txtT2Dip12.Left = 6.229167!
        Me.txtT2Dip12.Name = "txtT2Dip12"
        Me.txtT2Dip12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip12.Text = Nothing
        Me.txtT2Dip12.Top = 1.24275!
        Me.txtT2Dip12.Width = 0.472441!
        '
        'txtT2Dip13
        '
        Me.txtT2Dip13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip13.Height = 0.1496063!
        Me.txtT2Dip13.Left = 6.71875!
        Me.txtT2Dip13.Name = "txtT2Dip13"
        Me.txtT2Dip13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip13.Text = Nothing
        Me.txtT2Dip13.Top = 1.24275!
        Me.txtT2Dip13.Width = 0.472441!
    End Sub

End Class
