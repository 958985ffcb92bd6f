Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Me.txtT1To41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To41.Height = 0.1496063!
        Me.txtT1To41.Left = 0.8437502!
        Me.txtT1To41.Name = "txtT1To41"
        Me.txtT1To41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To41.Text = Nothing
        Me.txtT1To41.Top = 6.590625!
        Me.txtT1To41.Width = 0.472441!
        '
        'txtT1To42
        '
        Me.txtT1To42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To42.Height = 0.1496063!
        Me.txtT1To42.Left = 1.333333!
        Me.txtT1To42.Name = "txtT1To42"
        Me.txtT1To42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To42.Text = Nothing
        Me.txtT1To42.Top = 6.590625!
        Me.txtT1To42.Width = 0.472441!
        '
        'txtT1To43
        '
        Me.txtT1To43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To43.Height = 0.1496063!
        Me.txtT1To43.Left = 1.822916!
        Me.txtT1To43.Name = "txtT1To43"
        Me.txtT1To43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To43.Text = Nothing
        Me.txtT1To43.Top = 6.590625!
        Me.txtT1To43.Width = 0.472441!
        '
        'txtT1To44
        '
        Me.txtT1To44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To44.Height = 0.1496063!
        Me.txtT1To44.Left = 2.3125!
        Me.txtT1To44.Name = "txtT1To44"
        Me.txtT1To44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To44.Text = Nothing
        Me.txtT1To44.Top = 6.590625!
        Me.txtT1To44.Width = 0.472441!
        '
        'txtT1To45
        '
        Me.txtT1To45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To45.Height = 0.1496063!
        Me.txtT1To45.Left = 2.802083!
        Me.txtT1To45.Name = "txtT1To45"
        Me.txtT1To45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To45.Text = Nothing
        Me.txtT1To45.Top = 6.590625!
        Me.txtT1To45.Width = 0.472441!
        '
        'txtT1To46
        '
        Me.txtT1To46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To46.Height = 0.1496063!
        Me.txtT1To46.Left = 3.291666!
        Me.txtT1To46.Name = "txtT1To46"
        Me.txtT1To46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To46.Text = Nothing
        Me.txtT1To46.Top = 6.590625!
        Me.txtT1To46.Width = 0.472441!
        '
        'txtT1To47
        '
        Me.txtT1To47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To47.Height = 0.1496063!
        Me.txtT1To47.Left = 3.78125!
        Me.txtT1To47.Name = "txtT1To47"
        Me.txtT1To47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To47.Text = Nothing
        Me.txtT1To47.Top = 6.590625!
        Me.txtT1To47.Width = 0.472441!
        '
        'txtT1To48
        '
        Me.txtT1To48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To48.Height = 0.1496063!
        Me.txtT1To48.Left = 4.270833!
        Me.txtT1To48.Name = "txtT1To48"
        Me.txtT1To48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To48.Text = Nothing
        Me.txtT1To48.Top = 6.590625!
        Me.txtT1To48.Width = 0.472441!
        '
        'txtT1To49
        '
        Me.txtT1To49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To49.Height = 0.1496063!
        Me.txtT1To49.Left = 4.760416!
        Me.txtT1To49.Name = "txtT1To49"
        Me.txtT1To49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To49.Text = Nothing
        Me.txtT1To49.Top = 6.590625!
        Me.txtT1To49.Width = 0.472441!
        '
        'txtT1To50
        '
        Me.txtT1To50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To50.Height = 0.1496063!
        Me.txtT1To50.Left = 5.25!
        Me.txtT1To50.Name = "txtT1To50"
        Me.txtT1To50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To50.Text = Nothing
        Me.txtT1To50.Top = 6.590625!
        Me.txtT1To50.Width = 0.472441!
        '
        'txtT1To51
        '
        Me.txtT1To51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To51.Height = 0.1496063!
        Me.txtT1To51.Left = 5.739583!
        Me.txtT1To51.Name = "txtT1To51"
        Me.txtT1To51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To51.Text = Nothing
        Me.txtT1To51.Top = 6.590625!
        Me.txtT1To51.Width = 0.472441!
        '
        'txtT1To52
        '
        Me.txtT1To52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To52.Height = 0.1496063!
        Me.txtT1To52.Left = 6.229167!
        Me.txtT1To52.Name = "txtT1To52"
        Me.txtT1To52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To52.Text = Nothing
        Me.txtT1To52.Top = 6.590625!
        Me.txtT1To52.Width = 0.472441!
        '
        'txtT1To53
        '
        Me.txtT1To53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To53.Height = 0.1496063!
        Me.txtT1To53.Left = 6.71875!
        Me.txtT1To53.Name = "txtT1To53"
        Me.txtT1To53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To53.Text = Nothing
        Me.txtT1To53.Top = 6.590625!
        Me.txtT1To53.Width = 0.472441!
        '
        'txtT1To54
        '
        Me.txtT1To54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To54.Height = 0.1496063!
        Me.txtT1To54.Left = 7.208333!
        Me.txtT1To54.Name = "txtT1To54"
        Me.txtT1To54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To54.Text = Nothing
        Me.txtT1To54.Top = 6.590625!
        Me.txtT1To54.Width = 0.472441!
        '
        'txtT1To55
        '
        Me.txtT1To55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To55.Height = 0.1496063!
        Me.txtT1To55.Left = 7.697917!
        Me.txtT1To55.Name = "txtT1To55"
        Me.txtT1To55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To55.Text = Nothing
        Me.txtT1To55.Top = 6.590625!
        Me.txtT1To55.Width = 0.472441!
        '
        'txtT1To56
        '
        Me.txtT1To56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To56.Height = 0.1496063!
        Me.txtT1To56.Left = 8.1875!
        Me.txtT1To56.Name = "txtT1To56"
        Me.txtT1To56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To56.Text = Nothing
        Me.txtT1To56.Top = 6.590625!
        Me.txtT1To56.Width = 0.472441!
        '
        'txtT1To57
        '
        Me.txtT1To57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To57.Height = 0.1496063!
        Me.txtT1To57.Left = 8.677085!
        Me.txtT1To57.Name = "txtT1To57"
        Me.txtT1To57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To57.Text = Nothing
        Me.txtT1To57.Top = 6.590625!
        Me.txtT1To57.Width = 0.472441!
        '
        'txtT1To58
        '
        Me.txtT1To58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To58.Height = 0.1496063!
        Me.txtT1To58.Left = 9.166668!
        Me.txtT1To58.Name = "txtT1To58"
        Me.txtT1To58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To58.Text = Nothing
        Me.txtT1To58.Top = 6.590625!
        Me.txtT1To58.Width = 0.472441!
        '
        'txtT1To59
        '
        Me.txtT1To59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To59.Height = 0.1496063!
        Me.txtT1To59.Left = 9.656251!
        Me.txtT1To59.Name = "txtT1To59"
        Me.txtT1To59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To59.Text = Nothing
        Me.txtT1To59.Top = 6.590625!
        Me.txtT1To59.Width = 0.472441!
        '
        'txtT1To60
        '
        Me.txtT1To60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To60.Height = 0.1496063!
        Me.txtT1To60.Left = 10.14583!
        Me.txtT1To60.Name = "txtT1To60"
        Me.txtT1To60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To60.Text = Nothing
        Me.txtT1To60.Top = 6.590625!
        Me.txtT1To60.Width = 0.472441!
        '
        'TextBox781
        '
        Me.TextBox781.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox781.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox781.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox781.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox781.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox781.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox781.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox781.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox781.Height = 0.1496063!
        Me.TextBox781.Left = 0!
        Me.TextBox781.Name = "TextBox781"
        Me.TextBox781.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox781.Text = "To"
        Me.TextBox781.Top = 6.590625!
        Me.TextBox781.Width = 0.472441!
        '
        'txtT1Dip41
        '
        Me.txtT1Dip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip41.Height = 0.1496063!
        Me.txtT1Dip41.Left = 0.8437501!
        Me.txtT1Dip41.Name = "txtT1Dip41"
        Me.txtT1Dip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip41.Text = Nothing
        Me.txtT1Dip41.Top = 6.73398!
        Me.txtT1Dip41.Width = 0.472441!
        '
        'txtT1Dip42
        '
        Me.txtT1Dip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip42.Height = 0.1496063!
        Me.txtT1Dip42.Left = 1.333333!
        Me.txtT1Dip42.Name = "txtT1Dip42"
        Me.txtT1Dip42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip42.Text = Nothing
        Me.txtT1Dip42.Top = 6.73398!
        Me.txtT1Dip42.Width = 0.472441!
        '
        'txtT1Dip43
        '
        Me.txtT1Dip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip43.Height = 0.1496063!
        Me.txtT1Dip43.Left = 1.822916!
        Me.txtT1Dip43.Name = "txtT1Dip43"
        Me.txtT1Dip43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip43.Text = Nothing
        Me.txtT1Dip43.Top = 6.73398!
        Me.txtT1Dip43.Width = 0.472441!
        '
        'txtT1Dip44
        '
        Me.txtT1Dip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip44.Height = 0.1496063!
        Me.txtT1Dip44.Left = 2.3125!
        Me.txtT1Dip44.Name = "txtT1Dip44"
        Me.txtT1Dip44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip44.Text = Nothing
        Me.txtT1Dip44.Top = 6.73398!
        Me.txtT1Dip44.Width = 0.472441!
        '
        'txtT1Dip45
        '
        Me.txtT1Dip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip45.Height = 0.1496063!
        Me.txtT1Dip45.Left = 2.802083!
        Me.txtT1Dip45.Name = "txtT1Dip45"
        Me.txtT1Dip45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip45.Text = Nothing
        Me.txtT1Dip45.Top = 6.73398!
        Me.txtT1Dip45.Width = 0.472441!
        '
        'txtT1Dip46
        '
        Me.txtT1Dip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip46.Height = 0.1496063!
        Me.txtT1Dip46.Left = 3.291666!
        Me.txtT1Dip46.Name = "txtT1Dip46"
        Me.txtT1Dip46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip46.Text = Nothing
        Me.txtT1Dip46.Top = 6.73398!
        Me.txtT1Dip46.Width = 0.472441!
        '
        'txtT1Dip47
        '
        Me.txtT1Dip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip47.Height = 0.1496063!
        Me.txtT1Dip47.Left = 3.78125!
        Me.txtT1Dip47.Name = "txtT1Dip47"
        Me.txtT1Dip47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip47.Text = Nothing
        Me.txtT1Dip47.Top = 6.73398!
        Me.txtT1Dip47.Width = 0.472441!
        '
        'txtT1Dip48
        '
        Me.txtT1Dip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip48.Height = 0.1496063!
        Me.txtT1Dip48.Left = 4.270833!
        Me.txtT1Dip48.Name = "txtT1Dip48"
        Me.txtT1Dip48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip48.Text = Nothing
        Me.txtT1Dip48.Top = 6.73398!
        Me.txtT1Dip48.Width = 0.472441!
        '
        'txtT1Dip49
        '
        Me.txtT1Dip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip49.Height = 0.1496063!
        Me.txtT1Dip49.Left = 4.760416!
        Me.txtT1Dip49.Name = "txtT1Dip49"
        Me.txtT1Dip49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip49.Text = Nothing
        Me.txtT1Dip49.Top = 6.73398!
        Me.txtT1Dip49.Width = 0.472441!
        '
        'txtT1Dip50
        '
        Me.txtT1Dip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip50.Height = 0.1496063!
        Me.txtT1Dip50.Left = 5.25!
        Me.txtT1Dip50.Name = "txtT1Dip50"
        Me.txtT1Dip50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip50.Text = Nothing
        Me.txtT1Dip50.Top = 6.73398!
        Me.txtT1Dip50.Width = 0.472441!
        '
        'txtT1Dip51
        '
        Me.txtT1Dip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip51.Height = 0.1496063!
        Me.txtT1Dip51.Left = 5.739583!
        Me.txtT1Dip51.Name = "txtT1Dip51"
        Me.txtT1Dip51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip51.Text = Nothing
        Me.txtT1Dip51.Top = 6.73398!
        Me.txtT1Dip51.Width = 0.472441!
        '
        'txtT1Dip52
        '
        Me.txtT1Dip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip52.Height = 0.1496063!
        Me.txtT1Dip52.Left = 6.229167!
        Me.txtT1Dip52.Name = "txtT1Dip52"
        Me.txtT1Dip52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip52.Text = Nothing
        Me.txtT1Dip52.Top = 6.73398!
        Me.txtT1Dip52.Width = 0.472441!
        '
        'txtT1Dip53
        '
        Me.txtT1Dip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip53.Height = 0.1496063!
        Me.txtT1Dip53.Left = 6.71875!
        Me.txtT1Dip53.Name = "txtT1Dip53"
        Me.txtT1Dip53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip53.Text = Nothing
        Me.txtT1Dip53.Top = 6.73398!
        Me.txtT1Dip53.Width = 0.472441!
        '
        'txtT1Dip54
        '
        Me.txtT1Dip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip54.Height = 0.1496063!
        Me.txtT1Dip54.Left = 7.208334!
        Me.txtT1Dip54.Name = "txtT1Dip54"
        Me.txtT1Dip54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip54.Text = Nothing
        Me.txtT1Dip54.Top = 6.73398!
        Me.txtT1Dip54.Width = 0.472441!
        '
        'txtT1Dip55
        '
        Me.txtT1Dip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip55.Height = 0.1496063!
        Me.txtT1Dip55.Left = 7.697917!
        Me.txtT1Dip55.Name = "txtT1Dip55"
        Me.txtT1Dip55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip55.Text = Nothing
        Me.txtT1Dip55.Top = 6.73398!
        Me.txtT1Dip55.Width = 0.472441!
        '
        'txtT1Dip56
        '
        Me.txtT1Dip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip56.Height = 0.1496063!
        Me.txtT1Dip56.Left = 8.1875!
        Me.txtT1Dip56.Name = "txtT1Dip56"
        Me.txtT1Dip56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip56.Text = Nothing
        Me.txtT1Dip56.Top = 6.73398!
        Me.txtT1Dip56.Width = 0.472441!
        '
        'txtT1Dip57
        '
        Me.txtT1Dip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip57.Height = 0.1496063!
        Me.txtT1Dip57.Left = 8.677085!
        Me.txtT1Dip57.Name = "txtT1Dip57"
        Me.txtT1Dip57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip57.Text = Nothing
        Me.txtT1Dip57.Top = 6.73398!
    End Sub

End Class
