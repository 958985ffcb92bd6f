Partial Public Class ARptET_Sub_HRope_S1_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.txtT3Tse12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse12.Height = 0.1496063!
        Me.txtT3Tse12.Left = 5.989583!
        Me.txtT3Tse12.Name = "txtT3Tse12"
        Me.txtT3Tse12.Style = "text-align: center; "
        Me.txtT3Tse12.Text = Nothing
        Me.txtT3Tse12.Top = 1.566963!
        Me.txtT3Tse12.Width = 0.472441!
        '
        'txtT3Tse13
        '
        Me.txtT3Tse13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse13.Height = 0.1496063!
        Me.txtT3Tse13.Left = 6.479167!
        Me.txtT3Tse13.Name = "txtT3Tse13"
        Me.txtT3Tse13.Style = "text-align: center; "
        Me.txtT3Tse13.Text = Nothing
        Me.txtT3Tse13.Top = 1.566963!
        Me.txtT3Tse13.Width = 0.472441!
        '
        'txtT3Tse14
        '
        Me.txtT3Tse14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse14.Height = 0.1496063!
        Me.txtT3Tse14.Left = 6.96875!
        Me.txtT3Tse14.Name = "txtT3Tse14"
        Me.txtT3Tse14.Style = "text-align: center; "
        Me.txtT3Tse14.Text = Nothing
        Me.txtT3Tse14.Top = 1.566963!
        Me.txtT3Tse14.Width = 0.472441!
        '
        'txtT3Tse15
        '
        Me.txtT3Tse15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse15.Height = 0.1496063!
        Me.txtT3Tse15.Left = 7.458333!
        Me.txtT3Tse15.Name = "txtT3Tse15"
        Me.txtT3Tse15.Style = "text-align: center; "
        Me.txtT3Tse15.Text = Nothing
        Me.txtT3Tse15.Top = 1.566963!
        Me.txtT3Tse15.Width = 0.472441!
        '
        'txtT3Tse16
        '
        Me.txtT3Tse16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse16.Height = 0.1496063!
        Me.txtT3Tse16.Left = 7.947917!
        Me.txtT3Tse16.Name = "txtT3Tse16"
        Me.txtT3Tse16.Style = "text-align: center; "
        Me.txtT3Tse16.Text = Nothing
        Me.txtT3Tse16.Top = 1.566963!
        Me.txtT3Tse16.Width = 0.472441!
        '
        'txtT3Tse17
        '
        Me.txtT3Tse17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse17.Height = 0.1496063!
        Me.txtT3Tse17.Left = 8.4375!
        Me.txtT3Tse17.Name = "txtT3Tse17"
        Me.txtT3Tse17.Style = "text-align: center; "
        Me.txtT3Tse17.Text = Nothing
        Me.txtT3Tse17.Top = 1.566963!
        Me.txtT3Tse17.Width = 0.472441!
        '
        'txtT3Tse18
        '
        Me.txtT3Tse18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse18.Height = 0.1496063!
        Me.txtT3Tse18.Left = 8.927083!
        Me.txtT3Tse18.Name = "txtT3Tse18"
        Me.txtT3Tse18.Style = "text-align: center; "
        Me.txtT3Tse18.Text = Nothing
        Me.txtT3Tse18.Top = 1.566963!
        Me.txtT3Tse18.Width = 0.472441!
        '
        'txtT3Tse19
        '
        Me.txtT3Tse19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse19.Height = 0.1496063!
        Me.txtT3Tse19.Left = 9.416667!
        Me.txtT3Tse19.Name = "txtT3Tse19"
        Me.txtT3Tse19.Style = "text-align: center; "
        Me.txtT3Tse19.Text = Nothing
        Me.txtT3Tse19.Top = 1.566963!
        Me.txtT3Tse19.Width = 0.472441!
        '
        'txtT3Tse20
        '
        Me.txtT3Tse20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse20.Height = 0.1496063!
        Me.txtT3Tse20.Left = 9.90625!
        Me.txtT3Tse20.Name = "txtT3Tse20"
        Me.txtT3Tse20.Style = "text-align: center; "
        Me.txtT3Tse20.Text = Nothing
        Me.txtT3Tse20.Top = 1.566963!
        Me.txtT3Tse20.Width = 0.472441!
        '
        'txtT3Tse21
        '
        Me.txtT3Tse21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse21.Height = 0.1496063!
        Me.txtT3Tse21.Left = 10.39583!
        Me.txtT3Tse21.Name = "txtT3Tse21"
        Me.txtT3Tse21.Style = "text-align: center; "
        Me.txtT3Tse21.Text = Nothing
        Me.txtT3Tse21.Top = 1.566963!
        Me.txtT3Tse21.Width = 0.472441!
        '
        'TextBox196
        '
        Me.TextBox196.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox196.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox196.Height = 0.1496063!
        Me.TextBox196.Left = 0!
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Style = "text-align: right; "
        Me.TextBox196.Text = "Tse"
        Me.TextBox196.Top = 1.566963!
        Me.TextBox196.Width = 0.472441!
        '
        'txtT3To01
        '
        Me.txtT3To01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To01.Height = 0.1496063!
        Me.txtT3To01.Left = 0.8437502!
        Me.txtT3To01.Name = "txtT3To01"
        Me.txtT3To01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To01.Text = Nothing
        Me.txtT3To01.Top = 1.714412!
        Me.txtT3To01.Width = 0.472441!
        '
        'txtT3To02
        '
        Me.txtT3To02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To02.Height = 0.1496063!
        Me.txtT3To02.Left = 1.333333!
        Me.txtT3To02.Name = "txtT3To02"
        Me.txtT3To02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To02.Text = Nothing
        Me.txtT3To02.Top = 1.714412!
        Me.txtT3To02.Width = 0.472441!
        '
        'txtT3To03
        '
        Me.txtT3To03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To03.Height = 0.1496063!
        Me.txtT3To03.Left = 1.822916!
        Me.txtT3To03.Name = "txtT3To03"
        Me.txtT3To03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To03.Text = Nothing
        Me.txtT3To03.Top = 1.714412!
        Me.txtT3To03.Width = 0.472441!
        '
        'txtT3To04
        '
        Me.txtT3To04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To04.Height = 0.1496063!
        Me.txtT3To04.Left = 2.3125!
        Me.txtT3To04.Name = "txtT3To04"
        Me.txtT3To04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To04.Text = Nothing
        Me.txtT3To04.Top = 1.714412!
        Me.txtT3To04.Width = 0.472441!
        '
        'txtT3To05
        '
        Me.txtT3To05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To05.Height = 0.1496063!
        Me.txtT3To05.Left = 2.802083!
        Me.txtT3To05.Name = "txtT3To05"
        Me.txtT3To05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To05.Text = Nothing
        Me.txtT3To05.Top = 1.714412!
        Me.txtT3To05.Width = 0.472441!
        '
        'txtT3To06
        '
        Me.txtT3To06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To06.Height = 0.1496063!
        Me.txtT3To06.Left = 3.291666!
        Me.txtT3To06.Name = "txtT3To06"
        Me.txtT3To06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To06.Text = Nothing
        Me.txtT3To06.Top = 1.714412!
        Me.txtT3To06.Width = 0.472441!
        '
        'txtT3To07
        '
        Me.txtT3To07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To07.Height = 0.1496063!
        Me.txtT3To07.Left = 3.78125!
        Me.txtT3To07.Name = "txtT3To07"
        Me.txtT3To07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To07.Text = Nothing
        Me.txtT3To07.Top = 1.714412!
        Me.txtT3To07.Width = 0.472441!
        '
        'txtT3To08
        '
        Me.txtT3To08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To08.Height = 0.1496063!
        Me.txtT3To08.Left = 4.270833!
        Me.txtT3To08.Name = "txtT3To08"
        Me.txtT3To08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To08.Text = Nothing
        Me.txtT3To08.Top = 1.714412!
        Me.txtT3To08.Width = 0.472441!
        '
        'txtT3To09
        '
        Me.txtT3To09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To09.Height = 0.1496063!
        Me.txtT3To09.Left = 4.760416!
        Me.txtT3To09.Name = "txtT3To09"
        Me.txtT3To09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To09.Text = Nothing
        Me.txtT3To09.Top = 1.714412!
        Me.txtT3To09.Width = 0.472441!
        '
        'txtT3To10
        '
        Me.txtT3To10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To10.Height = 0.1496063!
        Me.txtT3To10.Left = 5.25!
        Me.txtT3To10.Name = "txtT3To10"
        Me.txtT3To10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To10.Text = Nothing
        Me.txtT3To10.Top = 1.714412!
        Me.txtT3To10.Width = 0.472441!
        '
        'txtT3To11
        '
        Me.txtT3To11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To11.Height = 0.1496063!
        Me.txtT3To11.Left = 5.739583!
        Me.txtT3To11.Name = "txtT3To11"
        Me.txtT3To11.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To11.Text = Nothing
        Me.txtT3To11.Top = 1.714412!
        Me.txtT3To11.Width = 0.472441!
        '
        'txtT3To12
        '
        Me.txtT3To12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To12.Height = 0.1496063!
        Me.txtT3To12.Left = 6.229167!
        Me.txtT3To12.Name = "txtT3To12"
        Me.txtT3To12.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To12.Text = Nothing
        Me.txtT3To12.Top = 1.714412!
        Me.txtT3To12.Width = 0.472441!
        '
        'txtT3To13
        '
        Me.txtT3To13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To13.Height = 0.1496063!
        Me.txtT3To13.Left = 6.71875!
        Me.txtT3To13.Name = "txtT3To13"
        Me.txtT3To13.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To13.Text = Nothing
        Me.txtT3To13.Top = 1.714412!
        Me.txtT3To13.Width = 0.472441!
        '
        'txtT3To14
        '
        Me.txtT3To14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To14.Height = 0.1496063!
        Me.txtT3To14.Left = 7.208333!
        Me.txtT3To14.Name = "txtT3To14"
        Me.txtT3To14.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To14.Text = Nothing
        Me.txtT3To14.Top = 1.714412!
        Me.txtT3To14.Width = 0.472441!
        '
        'txtT3To15
        '
        Me.txtT3To15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To15.Height = 0.1496063!
        Me.txtT3To15.Left = 7.697917!
        Me.txtT3To15.Name = "txtT3To15"
        Me.txtT3To15.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To15.Text = Nothing
        Me.txtT3To15.Top = 1.714412!
        Me.txtT3To15.Width = 0.472441!
        '
        'txtT3To16
        '
        Me.txtT3To16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To16.Height = 0.1496063!
        Me.txtT3To16.Left = 8.1875!
        Me.txtT3To16.Name = "txtT3To16"
        Me.txtT3To16.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To16.Text = Nothing
        Me.txtT3To16.Top = 1.714412!
        Me.txtT3To16.Width = 0.472441!
        '
        'txtT3To17
        '
        Me.txtT3To17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To17.Height = 0.1496063!
        Me.txtT3To17.Left = 8.677085!
        Me.txtT3To17.Name = "txtT3To17"
        Me.txtT3To17.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To17.Text = Nothing
        Me.txtT3To17.Top = 1.714412!
        Me.txtT3To17.Width = 0.472441!
        '
        'txtT3To18
        '
        Me.txtT3To18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To18.Height = 0.1496063!
        Me.txtT3To18.Left = 9.166668!
        Me.txtT3To18.Name = "txtT3To18"
        Me.txtT3To18.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To18.Text = Nothing
        Me.txtT3To18.Top = 1.714412!
        Me.txtT3To18.Width = 0.472441!
        '
        'txtT3To19
        '
        Me.txtT3To19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To19.Height = 0.1496063!
        Me.txtT3To19.Left = 9.656251!
        Me.txtT3To19.Name = "txtT3To19"
        Me.txtT3To19.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To19.Text = Nothing
        Me.txtT3To19.Top = 1.714412!
        Me.txtT3To19.Width = 0.472441!
        '
        'txtT3To20
        '
        Me.txtT3To20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To20.Height = 0.1496063!
        Me.txtT3To20.Left = 10.14583!
        Me.txtT3To20.Name = "txtT3To20"
        Me.txtT3To20.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To20.Text = Nothing
        Me.txtT3To20.Top = 1.714412!
        Me.txtT3To20.Width = 0.472441!
        '
        'TextBox217
        '
        Me.TextBox217.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox217.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox217.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox217.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox217.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox217.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox217.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox217.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox217.Height = 0.1496063!
        Me.TextBox217.Left = 0!
        Me.TextBox217.Name = "TextBox217"
        Me.TextBox217.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox217.Text = "To"
        Me.TextBox217.Top = 1.714412!
        Me.TextBox217.Width = 0.472441!
        '
        'txtT3Dip01
        '
        Me.txtT3Dip01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip01.Height = 0.1496063!
        Me.txtT3Dip01.Left = 0.8437502!
        Me.txtT3Dip01.Name = "txtT3Dip01"
        Me.txtT3Dip01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip01.Text = Nothing
        Me.txtT3Dip01.Top = 1.868185!
        Me.txtT3Dip01.Width = 0.472441!
        '
        'txtT3Dip02
        '
        Me.txtT3Dip02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip02.Height = 0.1496063!
        Me.txtT3Dip02.Left = 1.333333!
        Me.txtT3Dip02.Name = "txtT3Dip02"
        Me.txtT3Dip02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip02.Text = Nothing
        Me.txtT3Dip02.Top = 1.868185!
        Me.txtT3Dip02.Width = 0.472441!
        '
        'txtT3Dip03
        '
        Me.txtT3Dip03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip03.Height = 0.1496063!
        Me.txtT3Dip03.Left = 1.822916!
        Me.txtT3Dip03.Name = "txtT3Dip03"
        Me.txtT3Dip03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip03.Text = Nothing
        Me.txtT3Dip03.Top = 1.868185!
        Me.txtT3Dip03.Width = 0.472441!
        '
        'txtT3Dip04
        '
        Me.txtT3Dip04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip04.Height = 0.1496063!
        Me.txtT3Dip04.Left = 2.3125!
        Me.txtT3Dip04.Name = "txtT3Dip04"
        Me.txtT3Dip04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip04.Text = Nothing
        Me.txtT3Dip04.Top = 1.868185!
        Me.txtT3Dip04.Width = 0.472441!
        '
        'txtT3Dip05
        '
        Me.txtT3Dip05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip05.Height = 0.1496063!
        Me.txtT3Dip05.Left = 2.802083!
        Me.txtT3Dip05.Name = "txtT3Dip05"
        Me.txtT3Dip05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip05.Text = Nothing
        Me.txtT3Dip05.Top = 1.868185!
        Me.txtT3Dip05.Width = 0.472441!
        '
        'txtT3Dip06
        '
        Me.txtT3Dip06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip06.Height = 0.1496063!
        Me.txtT3Dip06.Left = 3.291666!
        Me.txtT3Dip06.Name = "txtT3Dip06"
        Me.txtT3Dip06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip06.Text = Nothing
        Me.txtT3Dip06.Top = 1.868185!
    End Sub

End Class
