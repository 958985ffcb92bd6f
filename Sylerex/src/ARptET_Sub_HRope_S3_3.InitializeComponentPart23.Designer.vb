Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Me.txtT2To49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To49.Height = 0.1496063!
        Me.txtT2To49.Left = 4.760416!
        Me.txtT2To49.Name = "txtT2To49"
        Me.txtT2To49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To49.Text = Nothing
        Me.txtT2To49.Top = 6.830643!
        Me.txtT2To49.Width = 0.472441!
        '
        'txtT2To50
        '
        Me.txtT2To50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Height = 0.1496063!
        Me.txtT2To50.Left = 5.25!
        Me.txtT2To50.Name = "txtT2To50"
        Me.txtT2To50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To50.Text = Nothing
        Me.txtT2To50.Top = 6.830643!
        Me.txtT2To50.Width = 0.472441!
        '
        'txtT2To51
        '
        Me.txtT2To51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Height = 0.1496063!
        Me.txtT2To51.Left = 5.739583!
        Me.txtT2To51.Name = "txtT2To51"
        Me.txtT2To51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To51.Text = Nothing
        Me.txtT2To51.Top = 6.830643!
        Me.txtT2To51.Width = 0.472441!
        '
        'txtT2To52
        '
        Me.txtT2To52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Height = 0.1496063!
        Me.txtT2To52.Left = 6.229167!
        Me.txtT2To52.Name = "txtT2To52"
        Me.txtT2To52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To52.Text = Nothing
        Me.txtT2To52.Top = 6.830643!
        Me.txtT2To52.Width = 0.472441!
        '
        'txtT2To53
        '
        Me.txtT2To53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Height = 0.1496063!
        Me.txtT2To53.Left = 6.71875!
        Me.txtT2To53.Name = "txtT2To53"
        Me.txtT2To53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To53.Text = Nothing
        Me.txtT2To53.Top = 6.830643!
        Me.txtT2To53.Width = 0.472441!
        '
        'txtT2To54
        '
        Me.txtT2To54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Height = 0.1496063!
        Me.txtT2To54.Left = 7.208333!
        Me.txtT2To54.Name = "txtT2To54"
        Me.txtT2To54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To54.Text = Nothing
        Me.txtT2To54.Top = 6.830643!
        Me.txtT2To54.Width = 0.472441!
        '
        'txtT2To55
        '
        Me.txtT2To55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Height = 0.1496063!
        Me.txtT2To55.Left = 7.697917!
        Me.txtT2To55.Name = "txtT2To55"
        Me.txtT2To55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To55.Text = Nothing
        Me.txtT2To55.Top = 6.830643!
        Me.txtT2To55.Width = 0.472441!
        '
        'txtT2To56
        '
        Me.txtT2To56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Height = 0.1496063!
        Me.txtT2To56.Left = 8.1875!
        Me.txtT2To56.Name = "txtT2To56"
        Me.txtT2To56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To56.Text = Nothing
        Me.txtT2To56.Top = 6.830643!
        Me.txtT2To56.Width = 0.472441!
        '
        'txtT2To57
        '
        Me.txtT2To57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Height = 0.1496063!
        Me.txtT2To57.Left = 8.677085!
        Me.txtT2To57.Name = "txtT2To57"
        Me.txtT2To57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To57.Text = Nothing
        Me.txtT2To57.Top = 6.830643!
        Me.txtT2To57.Width = 0.472441!
        '
        'txtT2To58
        '
        Me.txtT2To58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Height = 0.1496063!
        Me.txtT2To58.Left = 9.166668!
        Me.txtT2To58.Name = "txtT2To58"
        Me.txtT2To58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To58.Text = Nothing
        Me.txtT2To58.Top = 6.830643!
        Me.txtT2To58.Width = 0.472441!
        '
        'txtT2To59
        '
        Me.txtT2To59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Height = 0.1496063!
        Me.txtT2To59.Left = 9.656251!
        Me.txtT2To59.Name = "txtT2To59"
        Me.txtT2To59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To59.Text = Nothing
        Me.txtT2To59.Top = 6.830643!
        Me.txtT2To59.Width = 0.472441!
        '
        'txtT2To60
        '
        Me.txtT2To60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Height = 0.1496063!
        Me.txtT2To60.Left = 10.14583!
        Me.txtT2To60.Name = "txtT2To60"
        Me.txtT2To60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To60.Text = Nothing
        Me.txtT2To60.Top = 6.830643!
        Me.txtT2To60.Width = 0.472441!
        '
        'TextBox867
        '
        Me.TextBox867.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox867.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox867.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox867.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox867.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Height = 0.1496063!
        Me.TextBox867.Left = 0!
        Me.TextBox867.Name = "TextBox867"
        Me.TextBox867.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox867.Text = "To"
        Me.TextBox867.Top = 6.830643!
        Me.TextBox867.Width = 0.472441!
        '
        'txtT2Dip41
        '
        Me.txtT2Dip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Height = 0.1496063!
        Me.txtT2Dip41.Left = 0.8437502!
        Me.txtT2Dip41.Name = "txtT2Dip41"
        Me.txtT2Dip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip41.Text = Nothing
        Me.txtT2Dip41.Top = 6.984416!
        Me.txtT2Dip41.Width = 0.472441!
        '
        'txtT2Dip42
        '
        Me.txtT2Dip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Height = 0.1496063!
        Me.txtT2Dip42.Left = 1.333333!
        Me.txtT2Dip42.Name = "txtT2Dip42"
        Me.txtT2Dip42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip42.Text = Nothing
        Me.txtT2Dip42.Top = 6.984416!
        Me.txtT2Dip42.Width = 0.472441!
        '
        'txtT2Dip43
        '
        Me.txtT2Dip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Height = 0.1496063!
        Me.txtT2Dip43.Left = 1.822916!
        Me.txtT2Dip43.Name = "txtT2Dip43"
        Me.txtT2Dip43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip43.Text = Nothing
        Me.txtT2Dip43.Top = 6.984416!
        Me.txtT2Dip43.Width = 0.472441!
        '
        'txtT2Dip44
        '
        Me.txtT2Dip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Height = 0.1496063!
        Me.txtT2Dip44.Left = 2.3125!
        Me.txtT2Dip44.Name = "txtT2Dip44"
        Me.txtT2Dip44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip44.Text = Nothing
        Me.txtT2Dip44.Top = 6.984416!
        Me.txtT2Dip44.Width = 0.472441!
        '
        'txtT2Dip45
        '
        Me.txtT2Dip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Height = 0.1496063!
        Me.txtT2Dip45.Left = 2.802083!
        Me.txtT2Dip45.Name = "txtT2Dip45"
        Me.txtT2Dip45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip45.Text = Nothing
        Me.txtT2Dip45.Top = 6.984416!
        Me.txtT2Dip45.Width = 0.472441!
        '
        'txtT2Dip46
        '
        Me.txtT2Dip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Height = 0.1496063!
        Me.txtT2Dip46.Left = 3.291666!
        Me.txtT2Dip46.Name = "txtT2Dip46"
        Me.txtT2Dip46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip46.Text = Nothing
        Me.txtT2Dip46.Top = 6.984416!
        Me.txtT2Dip46.Width = 0.472441!
        '
        'txtT2Dip47
        '
        Me.txtT2Dip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Height = 0.1496063!
        Me.txtT2Dip47.Left = 3.78125!
        Me.txtT2Dip47.Name = "txtT2Dip47"
        Me.txtT2Dip47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip47.Text = Nothing
        Me.txtT2Dip47.Top = 6.984416!
        Me.txtT2Dip47.Width = 0.472441!
        '
        'txtT2Dip48
        '
        Me.txtT2Dip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Height = 0.1496063!
        Me.txtT2Dip48.Left = 4.270833!
        Me.txtT2Dip48.Name = "txtT2Dip48"
        Me.txtT2Dip48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip48.Text = Nothing
        Me.txtT2Dip48.Top = 6.984416!
        Me.txtT2Dip48.Width = 0.472441!
        '
        'txtT2Dip49
        '
        Me.txtT2Dip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Height = 0.1496063!
        Me.txtT2Dip49.Left = 4.760416!
        Me.txtT2Dip49.Name = "txtT2Dip49"
        Me.txtT2Dip49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip49.Text = Nothing
        Me.txtT2Dip49.Top = 6.984416!
        Me.txtT2Dip49.Width = 0.472441!
        '
        'txtT2Dip50
        '
        Me.txtT2Dip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Height = 0.1496063!
        Me.txtT2Dip50.Left = 5.25!
        Me.txtT2Dip50.Name = "txtT2Dip50"
        Me.txtT2Dip50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip50.Text = Nothing
        Me.txtT2Dip50.Top = 6.984416!
        Me.txtT2Dip50.Width = 0.472441!
        '
        'txtT2Dip51
        '
        Me.txtT2Dip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Height = 0.1496063!
        Me.txtT2Dip51.Left = 5.739583!
        Me.txtT2Dip51.Name = "txtT2Dip51"
        Me.txtT2Dip51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip51.Text = Nothing
        Me.txtT2Dip51.Top = 6.984416!
        Me.txtT2Dip51.Width = 0.472441!
        '
        'txtT2Dip52
        '
        Me.txtT2Dip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Height = 0.1496063!
        Me.txtT2Dip52.Left = 6.229167!
        Me.txtT2Dip52.Name = "txtT2Dip52"
        Me.txtT2Dip52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip52.Text = Nothing
        Me.txtT2Dip52.Top = 6.984416!
        Me.txtT2Dip52.Width = 0.472441!
        '
        'txtT2Dip53
        '
        Me.txtT2Dip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Height = 0.1496063!
        Me.txtT2Dip53.Left = 6.71875!
        Me.txtT2Dip53.Name = "txtT2Dip53"
        Me.txtT2Dip53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip53.Text = Nothing
        Me.txtT2Dip53.Top = 6.984416!
        Me.txtT2Dip53.Width = 0.472441!
        '
        'txtT2Dip54
        '
        Me.txtT2Dip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Height = 0.1496063!
        Me.txtT2Dip54.Left = 7.208334!
        Me.txtT2Dip54.Name = "txtT2Dip54"
        Me.txtT2Dip54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip54.Text = Nothing
        Me.txtT2Dip54.Top = 6.984416!
        Me.txtT2Dip54.Width = 0.472441!
        '
        'txtT2Dip55
        '
        Me.txtT2Dip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Height = 0.1496063!
        Me.txtT2Dip55.Left = 7.697917!
        Me.txtT2Dip55.Name = "txtT2Dip55"
        Me.txtT2Dip55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip55.Text = Nothing
        Me.txtT2Dip55.Top = 6.984416!
        Me.txtT2Dip55.Width = 0.472441!
        '
        'txtT2Dip56
        '
        Me.txtT2Dip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Height = 0.1496063!
        Me.txtT2Dip56.Left = 8.1875!
        Me.txtT2Dip56.Name = "txtT2Dip56"
        Me.txtT2Dip56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip56.Text = Nothing
        Me.txtT2Dip56.Top = 6.984416!
        Me.txtT2Dip56.Width = 0.472441!
        '
        'txtT2Dip57
        '
        Me.txtT2Dip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Height = 0.1496063!
        Me.txtT2Dip57.Left = 8.677085!
        Me.txtT2Dip57.Name = "txtT2Dip57"
        Me.txtT2Dip57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip57.Text = Nothing
        Me.txtT2Dip57.Top = 6.984416!
        Me.txtT2Dip57.Width = 0.472441!
        '
        'txtT2Dip58
        '
        Me.txtT2Dip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Height = 0.1496063!
        Me.txtT2Dip58.Left = 9.166668!
        Me.txtT2Dip58.Name = "txtT2Dip58"
        Me.txtT2Dip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip58.Text = Nothing
        Me.txtT2Dip58.Top = 6.984416!
        Me.txtT2Dip58.Width = 0.472441!
        '
        'txtT2Dip59
        '
        Me.txtT2Dip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Height = 0.1496063!
        Me.txtT2Dip59.Left = 9.656251!
        Me.txtT2Dip59.Name = "txtT2Dip59"
        Me.txtT2Dip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip59.Text = Nothing
        Me.txtT2Dip59.Top = 6.984416!
        Me.txtT2Dip59.Width = 0.472441!
        '
        'txtT2Dip60
        '
        Me.txtT2Dip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Height = 0.1496063!
        Me.txtT2Dip60.Left = 10.14583!
        Me.txtT2Dip60.Name = "txtT2Dip60"
        Me.txtT2Dip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip60.Text = Nothing
        Me.txtT2Dip60.Top = 6.984416!
        Me.txtT2Dip60.Width = 0.472441!
        '
        'TextBox888
        '
        Me.TextBox888.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox888.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox888.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox888.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox888.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Height = 0.1496063!
        Me.TextBox888.Left = 0!
        Me.TextBox888.Name = "TextBox888"
        Me.TextBox888.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox888.Text = "DIP"
        Me.TextBox888.Top = 6.984416!
        Me.TextBox888.Width = 0.472441!
        '
        'txtT3Tsd43
        '
        Me.txtT3Tsd43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd43.Height = 0.1496063!
        Me.txtT3Tsd43.Left = 0.6041667!
        Me.txtT3Tsd43.Name = "txtT3Tsd43"
        Me.txtT3Tsd43.Style = "text-align: center; "
        Me.txtT3Tsd43.Text = Nothing
        Me.txtT3Tsd43.Top = 7.156939!
        Me.txtT3Tsd43.Width = 0.472441!
        '
        'txtT3Tsd44
        '
        Me.txtT3Tsd44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd44.Height = 0.1496063!
        Me.txtT3Tsd44.Left = 1.09375!
        Me.txtT3Tsd44.Name = "txtT3Tsd44"
        Me.txtT3Tsd44.Style = "text-align: center; "
        Me.txtT3Tsd44.Text = Nothing
        Me.txtT3Tsd44.Top = 7.156939!
        Me.txtT3Tsd44.Width = 0.472441!
        '
        'txtT3Tsd45
        '
        Me.txtT3Tsd45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd45.Height = 0.1496063!
        Me.txtT3Tsd45.Left = 1.583333!
        Me.txtT3Tsd45.Name = "txtT3Tsd45"
        Me.txtT3Tsd45.Style = "text-align: center; "
        Me.txtT3Tsd45.Text = Nothing
        Me.txtT3Tsd45.Top = 7.156939!
        Me.txtT3Tsd45.Width = 0.472441!
        '
        'txtT3Tsd46
        '
        Me.txtT3Tsd46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd46.Height = 0.1496063!
        Me.txtT3Tsd46.Left = 2.072917!
    End Sub

End Class
