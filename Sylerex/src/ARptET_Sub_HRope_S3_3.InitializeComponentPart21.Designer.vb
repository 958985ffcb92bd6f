Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports Designer で生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart21()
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
        Me.txtT1To59.Top = 6.226041!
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
        Me.txtT1To60.Top = 6.226041!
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
        Me.TextBox781.Top = 6.226041!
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
        Me.txtT1Dip41.Left = 0.8437502!
        Me.txtT1Dip41.Name = "txtT1Dip41"
        Me.txtT1Dip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip41.Text = Nothing
        Me.txtT1Dip41.Top = 6.369397!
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
        Me.txtT1Dip42.Top = 6.369397!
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
        Me.txtT1Dip43.Top = 6.369397!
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
        Me.txtT1Dip44.Top = 6.369397!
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
        Me.txtT1Dip45.Top = 6.369397!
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
        Me.txtT1Dip46.Top = 6.369397!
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
        Me.txtT1Dip47.Top = 6.369397!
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
        Me.txtT1Dip48.Top = 6.369397!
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
        Me.txtT1Dip49.Top = 6.369397!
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
        Me.txtT1Dip50.Top = 6.369397!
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
        Me.txtT1Dip51.Top = 6.369397!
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
        Me.txtT1Dip52.Top = 6.369397!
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
        Me.txtT1Dip53.Top = 6.369397!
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
        Me.txtT1Dip54.Top = 6.369397!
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
        Me.txtT1Dip55.Top = 6.369397!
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
        Me.txtT1Dip56.Top = 6.369397!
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
        Me.txtT1Dip57.Top = 6.369397!
        Me.txtT1Dip57.Width = 0.472441!
        '
        'txtT1Dip58
        '
        Me.txtT1Dip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip58.Height = 0.1496063!
        Me.txtT1Dip58.Left = 9.166668!
        Me.txtT1Dip58.Name = "txtT1Dip58"
        Me.txtT1Dip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip58.Text = Nothing
        Me.txtT1Dip58.Top = 6.369397!
        Me.txtT1Dip58.Width = 0.472441!
        '
        'txtT1Dip59
        '
        Me.txtT1Dip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip59.Height = 0.1496063!
        Me.txtT1Dip59.Left = 9.656251!
        Me.txtT1Dip59.Name = "txtT1Dip59"
        Me.txtT1Dip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip59.Text = Nothing
        Me.txtT1Dip59.Top = 6.369397!
        Me.txtT1Dip59.Width = 0.472441!
        '
        'txtT1Dip60
        '
        Me.txtT1Dip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip60.Height = 0.1496063!
        Me.txtT1Dip60.Left = 10.14583!
        Me.txtT1Dip60.Name = "txtT1Dip60"
        Me.txtT1Dip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip60.Text = Nothing
        Me.txtT1Dip60.Top = 6.369397!
        Me.txtT1Dip60.Width = 0.472441!
        '
        'TextBox802
        '
        Me.TextBox802.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox802.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox802.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox802.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox802.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox802.Height = 0.1496063!
        Me.TextBox802.Left = 0!
        Me.TextBox802.Name = "TextBox802"
        Me.TextBox802.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox802.Text = "DIP"
        Me.TextBox802.Top = 6.369397!
        Me.TextBox802.Width = 0.472441!
        '
        'txtT2Tsd43
        '
        Me.txtT2Tsd43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd43.Height = 0.1496063!
        Me.txtT2Tsd43.Left = 0.6041667!
        Me.txtT2Tsd43.Name = "txtT2Tsd43"
        Me.txtT2Tsd43.Style = "text-align: center; "
        Me.txtT2Tsd43.Text = Nothing
        Me.txtT2Tsd43.Top = 6.531504!
        Me.txtT2Tsd43.Width = 0.472441!
        '
        'txtT2Tsd44
        '
        Me.txtT2Tsd44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd44.Height = 0.1496063!
        Me.txtT2Tsd44.Left = 1.09375!
        Me.txtT2Tsd44.Name = "txtT2Tsd44"
        Me.txtT2Tsd44.Style = "text-align: center; "
        Me.txtT2Tsd44.Text = Nothing
        Me.txtT2Tsd44.Top = 6.531504!
        Me.txtT2Tsd44.Width = 0.472441!
        '
        'txtT2Tsd45
        '
        Me.txtT2Tsd45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd45.Height = 0.1496063!
        Me.txtT2Tsd45.Left = 1.583333!
        Me.txtT2Tsd45.Name = "txtT2Tsd45"
        Me.txtT2Tsd45.Style = "text-align: center; "
        Me.txtT2Tsd45.Text = Nothing
        Me.txtT2Tsd45.Top = 6.531504!
        Me.txtT2Tsd45.Width = 0.472441!
        '
        'txtT2Tsd46
        '
        Me.txtT2Tsd46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd46.Height = 0.1496063!
        Me.txtT2Tsd46.Left = 2.072917!
        Me.txtT2Tsd46.Name = "txtT2Tsd46"
        Me.txtT2Tsd46.Style = "text-align: center; "
        Me.txtT2Tsd46.Text = Nothing
        Me.txtT2Tsd46.Top = 6.531504!
        Me.txtT2Tsd46.Width = 0.472441!
        '
        'txtT2Tsd47
        '
        Me.txtT2Tsd47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd47.Height = 0.1496063!
        Me.txtT2Tsd47.Left = 2.5625!
        Me.txtT2Tsd47.Name = "txtT2Tsd47"
        Me.txtT2Tsd47.Style = "text-align: center; "
        Me.txtT2Tsd47.Text = Nothing
        Me.txtT2Tsd47.Top = 6.531504!
        Me.txtT2Tsd47.Width = 0.472441!
        '
        'txtT2Tsd48
        '
        Me.txtT2Tsd48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd48.Height = 0.1496063!
        Me.txtT2Tsd48.Left = 3.052083!
        Me.txtT2Tsd48.Name = "txtT2Tsd48"
        Me.txtT2Tsd48.Style = "text-align: center; "
        Me.txtT2Tsd48.Text = Nothing
        Me.txtT2Tsd48.Top = 6.531504!
        Me.txtT2Tsd48.Width = 0.472441!
        '
        'txtT2Tsd49
        '
        Me.txtT2Tsd49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd49.Height = 0.1496063!
        Me.txtT2Tsd49.Left = 3.541667!
        Me.txtT2Tsd49.Name = "txtT2Tsd49"
        Me.txtT2Tsd49.Style = "text-align: center; "
        Me.txtT2Tsd49.Text = Nothing
        Me.txtT2Tsd49.Top = 6.531504!
        Me.txtT2Tsd49.Width = 0.472441!
        '
        'txtT2Tsd50
        '
        Me.txtT2Tsd50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd50.Height = 0.1496063!
        Me.txtT2Tsd50.Left = 4.03125!
        Me.txtT2Tsd50.Name = "txtT2Tsd50"
        Me.txtT2Tsd50.Style = "text-align: center; "
        Me.txtT2Tsd50.Text = Nothing
        Me.txtT2Tsd50.Top = 6.531504!
        Me.txtT2Tsd50.Width = 0.472441!
        '
        'txtT2Tsd51
        '
        Me.txtT2Tsd51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd51.Height = 0.1496063!
        Me.txtT2Tsd51.Left = 4.520833!
        Me.txtT2Tsd51.Name = "txtT2Tsd51"
        Me.txtT2Tsd51.Style = "text-align: center; "
        Me.txtT2Tsd51.Text = Nothing
        Me.txtT2Tsd51.Top = 6.531504!
        Me.txtT2Tsd51.Width = 0.472441!
        '
        'txtT2Tsd52
        '
        Me.txtT2Tsd52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd52.Height = 0.1496063!
        Me.txtT2Tsd52.Left = 5.010417!
        Me.txtT2Tsd52.Name = "txtT2Tsd52"
        Me.txtT2Tsd52.Style = "text-align: center; "
        Me.txtT2Tsd52.Text = Nothing
        Me.txtT2Tsd52.Top = 6.531504!
        Me.txtT2Tsd52.Width = 0.472441!
        '
        'txtT2Tsd53
        '
        Me.txtT2Tsd53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd53.Height = 0.1496063!
        Me.txtT2Tsd53.Left = 5.5!
        Me.txtT2Tsd53.Name = "txtT2Tsd53"
        Me.txtT2Tsd53.Style = "text-align: center; "
        Me.txtT2Tsd53.Text = Nothing
        Me.txtT2Tsd53.Top = 6.531504!
        Me.txtT2Tsd53.Width = 0.472441!
        '
        'txtT2Tsd54
        '
        Me.txtT2Tsd54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd54.Height = 0.1496063!
        Me.txtT2Tsd54.Left = 5.989583!
        Me.txtT2Tsd54.Name = "txtT2Tsd54"
        Me.txtT2Tsd54.Style = "text-align: center; "
        Me.txtT2Tsd54.Text = Nothing
        Me.txtT2Tsd54.Top = 6.531504!
        Me.txtT2Tsd54.Width = 0.472441!
        '
        'txtT2Tsd55
        '
        Me.txtT2Tsd55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd55.Height = 0.1496063!
        Me.txtT2Tsd55.Left = 6.479167!
        Me.txtT2Tsd55.Name = "txtT2Tsd55"
        Me.txtT2Tsd55.Style = "text-align: center; "
        Me.txtT2Tsd55.Text = Nothing
        Me.txtT2Tsd55.Top = 6.531504!
        Me.txtT2Tsd55.Width = 0.472441!
        '
        'txtT2Tsd56
        '
        Me.txtT2Tsd56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tsd56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tsd56.Height = 0.1496063!
        Me.txtT2Tsd56.Left = 6.96875!
        Me.txtT2Tsd56.Name = "txtT2Tsd56"
        Me.txtT2Tsd56.Style = "text-align: center; "
        Me.txtT2Tsd56.Text = Nothing
        Me.txtT2Tsd56.Top = 6.531504!
    End Sub

#End Region

End Class
