Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart31()
        Me.txtT3To59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Height = 0.1496063!
        Me.txtT3To59.Left = 9.656251!
        Me.txtT3To59.Name = "txtT3To59"
        Me.txtT3To59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To59.Text = Nothing
        Me.txtT3To59.Top = 7.820661!
        Me.txtT3To59.Width = 0.472441!
        '
        'txtT3To60
        '
        Me.txtT3To60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Height = 0.1496063!
        Me.txtT3To60.Left = 10.14583!
        Me.txtT3To60.Name = "txtT3To60"
        Me.txtT3To60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To60.Text = Nothing
        Me.txtT3To60.Top = 7.820661!
        Me.txtT3To60.Width = 0.472441!
        '
        'TextBox953
        '
        Me.TextBox953.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox953.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox953.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox953.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox953.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Height = 0.1496063!
        Me.TextBox953.Left = 0!
        Me.TextBox953.Name = "TextBox953"
        Me.TextBox953.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox953.Text = "To"
        Me.TextBox953.Top = 7.820661!
        Me.TextBox953.Width = 0.472441!
        '
        'txtT3Dip41
        '
        Me.txtT3Dip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Height = 0.1496063!
        Me.txtT3Dip41.Left = 0.8437502!
        Me.txtT3Dip41.Name = "txtT3Dip41"
        Me.txtT3Dip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip41.Text = Nothing
        Me.txtT3Dip41.Top = 7.974434!
        Me.txtT3Dip41.Width = 0.472441!
        '
        'txtT3Dip42
        '
        Me.txtT3Dip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Height = 0.1496063!
        Me.txtT3Dip42.Left = 1.333333!
        Me.txtT3Dip42.Name = "txtT3Dip42"
        Me.txtT3Dip42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip42.Text = Nothing
        Me.txtT3Dip42.Top = 7.974434!
        Me.txtT3Dip42.Width = 0.472441!
        '
        'txtT3Dip43
        '
        Me.txtT3Dip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Height = 0.1496063!
        Me.txtT3Dip43.Left = 1.822916!
        Me.txtT3Dip43.Name = "txtT3Dip43"
        Me.txtT3Dip43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip43.Text = Nothing
        Me.txtT3Dip43.Top = 7.974434!
        Me.txtT3Dip43.Width = 0.472441!
        '
        'txtT3Dip44
        '
        Me.txtT3Dip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Height = 0.1496063!
        Me.txtT3Dip44.Left = 2.3125!
        Me.txtT3Dip44.Name = "txtT3Dip44"
        Me.txtT3Dip44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip44.Text = Nothing
        Me.txtT3Dip44.Top = 7.974434!
        Me.txtT3Dip44.Width = 0.472441!
        '
        'txtT3Dip45
        '
        Me.txtT3Dip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Height = 0.1496063!
        Me.txtT3Dip45.Left = 2.802083!
        Me.txtT3Dip45.Name = "txtT3Dip45"
        Me.txtT3Dip45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip45.Text = Nothing
        Me.txtT3Dip45.Top = 7.974434!
        Me.txtT3Dip45.Width = 0.472441!
        '
        'txtT3Dip46
        '
        Me.txtT3Dip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Height = 0.1496063!
        Me.txtT3Dip46.Left = 3.291666!
        Me.txtT3Dip46.Name = "txtT3Dip46"
        Me.txtT3Dip46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip46.Text = Nothing
        Me.txtT3Dip46.Top = 7.974434!
        Me.txtT3Dip46.Width = 0.472441!
        '
        'txtT3Dip47
        '
        Me.txtT3Dip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Height = 0.1496063!
        Me.txtT3Dip47.Left = 3.78125!
        Me.txtT3Dip47.Name = "txtT3Dip47"
        Me.txtT3Dip47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip47.Text = Nothing
        Me.txtT3Dip47.Top = 7.974434!
        Me.txtT3Dip47.Width = 0.472441!
        '
        'txtT3Dip48
        '
        Me.txtT3Dip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Height = 0.1496063!
        Me.txtT3Dip48.Left = 4.270833!
        Me.txtT3Dip48.Name = "txtT3Dip48"
        Me.txtT3Dip48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip48.Text = Nothing
        Me.txtT3Dip48.Top = 7.974434!
        Me.txtT3Dip48.Width = 0.472441!
        '
        'txtT3Dip49
        '
        Me.txtT3Dip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Height = 0.1496063!
        Me.txtT3Dip49.Left = 4.760416!
        Me.txtT3Dip49.Name = "txtT3Dip49"
        Me.txtT3Dip49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip49.Text = Nothing
        Me.txtT3Dip49.Top = 7.974434!
        Me.txtT3Dip49.Width = 0.472441!
        '
        'txtT3Dip50
        '
        Me.txtT3Dip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Height = 0.1496063!
        Me.txtT3Dip50.Left = 5.25!
        Me.txtT3Dip50.Name = "txtT3Dip50"
        Me.txtT3Dip50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip50.Text = Nothing
        Me.txtT3Dip50.Top = 7.974434!
        Me.txtT3Dip50.Width = 0.472441!
        '
        'txtT3Dip51
        '
        Me.txtT3Dip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Height = 0.1496063!
        Me.txtT3Dip51.Left = 5.739583!
        Me.txtT3Dip51.Name = "txtT3Dip51"
        Me.txtT3Dip51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip51.Text = Nothing
        Me.txtT3Dip51.Top = 7.974434!
        Me.txtT3Dip51.Width = 0.472441!
        '
        'txtT3Dip52
        '
        Me.txtT3Dip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Height = 0.1496063!
        Me.txtT3Dip52.Left = 6.229167!
        Me.txtT3Dip52.Name = "txtT3Dip52"
        Me.txtT3Dip52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip52.Text = Nothing
        Me.txtT3Dip52.Top = 7.974434!
        Me.txtT3Dip52.Width = 0.472441!
        '
        'txtT3Dip53
        '
        Me.txtT3Dip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Height = 0.1496063!
        Me.txtT3Dip53.Left = 6.71875!
        Me.txtT3Dip53.Name = "txtT3Dip53"
        Me.txtT3Dip53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip53.Text = Nothing
        Me.txtT3Dip53.Top = 7.974434!
        Me.txtT3Dip53.Width = 0.472441!
        '
        'txtT3Dip54
        '
        Me.txtT3Dip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Height = 0.1496063!
        Me.txtT3Dip54.Left = 7.208334!
        Me.txtT3Dip54.Name = "txtT3Dip54"
        Me.txtT3Dip54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip54.Text = Nothing
        Me.txtT3Dip54.Top = 7.974434!
        Me.txtT3Dip54.Width = 0.472441!
        '
        'txtT3Dip55
        '
        Me.txtT3Dip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Height = 0.1496063!
        Me.txtT3Dip55.Left = 7.697917!
        Me.txtT3Dip55.Name = "txtT3Dip55"
        Me.txtT3Dip55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip55.Text = Nothing
        Me.txtT3Dip55.Top = 7.974434!
        Me.txtT3Dip55.Width = 0.472441!
        '
        'txtT3Dip56
        '
        Me.txtT3Dip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip56.Height = 0.1496063!
        Me.txtT3Dip56.Left = 8.1875!
        Me.txtT3Dip56.Name = "txtT3Dip56"
        Me.txtT3Dip56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip56.Text = Nothing
        Me.txtT3Dip56.Top = 7.974434!
        Me.txtT3Dip56.Width = 0.472441!
        '
        'txtT3Dip57
        '
        Me.txtT3Dip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip57.Height = 0.1496063!
        Me.txtT3Dip57.Left = 8.677085!
        Me.txtT3Dip57.Name = "txtT3Dip57"
        Me.txtT3Dip57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip57.Text = Nothing
        Me.txtT3Dip57.Top = 7.974434!
        Me.txtT3Dip57.Width = 0.472441!
        '
        'txtT3Dip58
        '
        Me.txtT3Dip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip58.Height = 0.1496063!
        Me.txtT3Dip58.Left = 9.166668!
        Me.txtT3Dip58.Name = "txtT3Dip58"
        Me.txtT3Dip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip58.Text = Nothing
        Me.txtT3Dip58.Top = 7.974434!
        Me.txtT3Dip58.Width = 0.472441!
        '
        'txtT3Dip59
        '
        Me.txtT3Dip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip59.Height = 0.1496063!
        Me.txtT3Dip59.Left = 9.656251!
        Me.txtT3Dip59.Name = "txtT3Dip59"
        Me.txtT3Dip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip59.Text = Nothing
        Me.txtT3Dip59.Top = 7.974434!
        Me.txtT3Dip59.Width = 0.472441!
        '
        'txtT3Dip60
        '
        Me.txtT3Dip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip60.Height = 0.1496063!
        Me.txtT3Dip60.Left = 10.14583!
        Me.txtT3Dip60.Name = "txtT3Dip60"
        Me.txtT3Dip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip60.Text = Nothing
        Me.txtT3Dip60.Top = 7.974434!
        Me.txtT3Dip60.Width = 0.472441!
        '
        'TextBox974
        '
        Me.TextBox974.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox974.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox974.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox974.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox974.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox974.Height = 0.1496063!
        Me.TextBox974.Left = 0!
        Me.TextBox974.Name = "TextBox974"
        Me.TextBox974.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox974.Text = "DIP"
        Me.TextBox974.Top = 7.974434!
        Me.TextBox974.Width = 0.472441!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 8.756249!
        Me.Line9.Width = 10.90158!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 10.90158!
        Me.Line9.Y1 = 8.756249!
        Me.Line9.Y2 = 8.756249!
        '
        'txtT4Tsd43
        '
        Me.txtT4Tsd43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd43.Height = 0.1496063!
        Me.txtT4Tsd43.Left = 0.6041667!
        Me.txtT4Tsd43.Name = "txtT4Tsd43"
        Me.txtT4Tsd43.Style = "text-align: center; "
        Me.txtT4Tsd43.Text = Nothing
        Me.txtT4Tsd43.Top = 8.146956!
        Me.txtT4Tsd43.Width = 0.472441!
        '
        'txtT4Tsd44
        '
        Me.txtT4Tsd44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd44.Height = 0.1496063!
        Me.txtT4Tsd44.Left = 1.09375!
        Me.txtT4Tsd44.Name = "txtT4Tsd44"
        Me.txtT4Tsd44.Style = "text-align: center; "
        Me.txtT4Tsd44.Text = Nothing
        Me.txtT4Tsd44.Top = 8.146956!
        Me.txtT4Tsd44.Width = 0.472441!
        '
        'txtT4Tsd45
        '
        Me.txtT4Tsd45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd45.Height = 0.1496063!
        Me.txtT4Tsd45.Left = 1.583333!
        Me.txtT4Tsd45.Name = "txtT4Tsd45"
        Me.txtT4Tsd45.Style = "text-align: center; "
        Me.txtT4Tsd45.Text = Nothing
        Me.txtT4Tsd45.Top = 8.146956!
        Me.txtT4Tsd45.Width = 0.472441!
        '
        'txtT4Tsd46
        '
        Me.txtT4Tsd46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd46.Height = 0.1496063!
        Me.txtT4Tsd46.Left = 2.072917!
        Me.txtT4Tsd46.Name = "txtT4Tsd46"
        Me.txtT4Tsd46.Style = "text-align: center; "
        Me.txtT4Tsd46.Text = Nothing
        Me.txtT4Tsd46.Top = 8.146956!
        Me.txtT4Tsd46.Width = 0.472441!
        '
        'txtT4Tsd47
        '
        Me.txtT4Tsd47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd47.Height = 0.1496063!
        Me.txtT4Tsd47.Left = 2.5625!
        Me.txtT4Tsd47.Name = "txtT4Tsd47"
        Me.txtT4Tsd47.Style = "text-align: center; "
        Me.txtT4Tsd47.Text = Nothing
        Me.txtT4Tsd47.Top = 8.146956!
        Me.txtT4Tsd47.Width = 0.472441!
        '
        'txtT4Tsd48
        '
        Me.txtT4Tsd48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd48.Height = 0.1496063!
        Me.txtT4Tsd48.Left = 3.052083!
        Me.txtT4Tsd48.Name = "txtT4Tsd48"
        Me.txtT4Tsd48.Style = "text-align: center; "
        Me.txtT4Tsd48.Text = Nothing
        Me.txtT4Tsd48.Top = 8.146956!
        Me.txtT4Tsd48.Width = 0.472441!
        '
        'txtT4Tsd49
        '
        Me.txtT4Tsd49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd49.Height = 0.1496063!
        Me.txtT4Tsd49.Left = 3.541667!
        Me.txtT4Tsd49.Name = "txtT4Tsd49"
        Me.txtT4Tsd49.Style = "text-align: center; "
        Me.txtT4Tsd49.Text = Nothing
        Me.txtT4Tsd49.Top = 8.146956!
        Me.txtT4Tsd49.Width = 0.472441!
        '
        'txtT4Tsd50
        '
        Me.txtT4Tsd50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd50.Height = 0.1496063!
        Me.txtT4Tsd50.Left = 4.03125!
        Me.txtT4Tsd50.Name = "txtT4Tsd50"
        Me.txtT4Tsd50.Style = "text-align: center; "
        Me.txtT4Tsd50.Text = Nothing
        Me.txtT4Tsd50.Top = 8.146956!
        Me.txtT4Tsd50.Width = 0.472441!
        '
        'txtT4Tsd51
        '
        Me.txtT4Tsd51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd51.Height = 0.1496063!
        Me.txtT4Tsd51.Left = 4.520833!
        Me.txtT4Tsd51.Name = "txtT4Tsd51"
        Me.txtT4Tsd51.Style = "text-align: center; "
        Me.txtT4Tsd51.Text = Nothing
        Me.txtT4Tsd51.Top = 8.146956!
        Me.txtT4Tsd51.Width = 0.472441!
        '
        'txtT4Tsd52
        '
        Me.txtT4Tsd52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd52.Height = 0.1496063!
        Me.txtT4Tsd52.Left = 5.010417!
        Me.txtT4Tsd52.Name = "txtT4Tsd52"
        Me.txtT4Tsd52.Style = "text-align: center; "
        Me.txtT4Tsd52.Text = Nothing
        Me.txtT4Tsd52.Top = 8.146956!
        Me.txtT4Tsd52.Width = 0.472441!
        '
        'txtT4Tsd53
        '
        Me.txtT4Tsd53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd53.Height = 0.1496063!
        Me.txtT4Tsd53.Left = 5.5!
        Me.txtT4Tsd53.Name = "txtT4Tsd53"
        Me.txtT4Tsd53.Style = "text-align: center; "
        Me.txtT4Tsd53.Text = Nothing
        Me.txtT4Tsd53.Top = 8.146956!
        Me.txtT4Tsd53.Width = 0.472441!
        '
        'txtT4Tsd54
        '
        Me.txtT4Tsd54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd54.Height = 0.1496063!
        Me.txtT4Tsd54.Left = 5.989583!
        Me.txtT4Tsd54.Name = "txtT4Tsd54"
        Me.txtT4Tsd54.Style = "text-align: center; "
        Me.txtT4Tsd54.Text = Nothing
        Me.txtT4Tsd54.Top = 8.146956!
        Me.txtT4Tsd54.Width = 0.472441!
        '
        'txtT4Tsd55
        '
        Me.txtT4Tsd55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd55.Height = 0.1496063!
        Me.txtT4Tsd55.Left = 6.479167!
        Me.txtT4Tsd55.Name = "txtT4Tsd55"
    End Sub
End Class
