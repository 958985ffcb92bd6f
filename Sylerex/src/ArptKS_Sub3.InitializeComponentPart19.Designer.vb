Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.txtE48.Border.TopColor = System.Drawing.Color.Black
        Me.txtE48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE48.Height = 0.1496063!
        Me.txtE48.Left = 3.052083!
        Me.txtE48.Name = "txtE48"
        Me.txtE48.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE48.Text = Nothing
        Me.txtE48.Top = 7.880991!
        Me.txtE48.Width = 0.472441!
        '
        'txtE49
        '
        Me.txtE49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Border.RightColor = System.Drawing.Color.Black
        Me.txtE49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Border.TopColor = System.Drawing.Color.Black
        Me.txtE49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE49.Height = 0.1496063!
        Me.txtE49.Left = 3.541667!
        Me.txtE49.Name = "txtE49"
        Me.txtE49.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE49.Text = Nothing
        Me.txtE49.Top = 7.880991!
        Me.txtE49.Width = 0.472441!
        '
        'txtE50
        '
        Me.txtE50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Border.RightColor = System.Drawing.Color.Black
        Me.txtE50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Border.TopColor = System.Drawing.Color.Black
        Me.txtE50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE50.Height = 0.1496063!
        Me.txtE50.Left = 4.03125!
        Me.txtE50.Name = "txtE50"
        Me.txtE50.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE50.Text = Nothing
        Me.txtE50.Top = 7.880991!
        Me.txtE50.Width = 0.472441!
        '
        'txtE51
        '
        Me.txtE51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Border.RightColor = System.Drawing.Color.Black
        Me.txtE51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Border.TopColor = System.Drawing.Color.Black
        Me.txtE51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE51.Height = 0.1496063!
        Me.txtE51.Left = 4.520833!
        Me.txtE51.Name = "txtE51"
        Me.txtE51.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE51.Text = Nothing
        Me.txtE51.Top = 7.880991!
        Me.txtE51.Width = 0.472441!
        '
        'txtE52
        '
        Me.txtE52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Border.RightColor = System.Drawing.Color.Black
        Me.txtE52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Border.TopColor = System.Drawing.Color.Black
        Me.txtE52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE52.Height = 0.1496063!
        Me.txtE52.Left = 5.010417!
        Me.txtE52.Name = "txtE52"
        Me.txtE52.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE52.Text = Nothing
        Me.txtE52.Top = 7.880991!
        Me.txtE52.Width = 0.472441!
        '
        'txtE53
        '
        Me.txtE53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Border.RightColor = System.Drawing.Color.Black
        Me.txtE53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Border.TopColor = System.Drawing.Color.Black
        Me.txtE53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE53.Height = 0.1496063!
        Me.txtE53.Left = 5.5!
        Me.txtE53.Name = "txtE53"
        Me.txtE53.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE53.Text = Nothing
        Me.txtE53.Top = 7.880991!
        Me.txtE53.Width = 0.472441!
        '
        'txtE54
        '
        Me.txtE54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Border.RightColor = System.Drawing.Color.Black
        Me.txtE54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Border.TopColor = System.Drawing.Color.Black
        Me.txtE54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE54.Height = 0.1496063!
        Me.txtE54.Left = 5.989583!
        Me.txtE54.Name = "txtE54"
        Me.txtE54.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE54.Text = Nothing
        Me.txtE54.Top = 7.880991!
        Me.txtE54.Width = 0.472441!
        '
        'txtE55
        '
        Me.txtE55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Border.RightColor = System.Drawing.Color.Black
        Me.txtE55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Border.TopColor = System.Drawing.Color.Black
        Me.txtE55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE55.Height = 0.1496063!
        Me.txtE55.Left = 6.479167!
        Me.txtE55.Name = "txtE55"
        Me.txtE55.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE55.Text = Nothing
        Me.txtE55.Top = 7.880991!
        Me.txtE55.Width = 0.472441!
        '
        'txtE56
        '
        Me.txtE56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Border.RightColor = System.Drawing.Color.Black
        Me.txtE56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Border.TopColor = System.Drawing.Color.Black
        Me.txtE56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE56.Height = 0.1496063!
        Me.txtE56.Left = 6.96875!
        Me.txtE56.Name = "txtE56"
        Me.txtE56.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE56.Text = Nothing
        Me.txtE56.Top = 7.880991!
        Me.txtE56.Width = 0.472441!
        '
        'txtE57
        '
        Me.txtE57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Border.RightColor = System.Drawing.Color.Black
        Me.txtE57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Border.TopColor = System.Drawing.Color.Black
        Me.txtE57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE57.Height = 0.1496063!
        Me.txtE57.Left = 7.458333!
        Me.txtE57.Name = "txtE57"
        Me.txtE57.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE57.Text = Nothing
        Me.txtE57.Top = 7.880991!
        Me.txtE57.Width = 0.472441!
        '
        'txtE58
        '
        Me.txtE58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Border.RightColor = System.Drawing.Color.Black
        Me.txtE58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Border.TopColor = System.Drawing.Color.Black
        Me.txtE58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE58.Height = 0.1496063!
        Me.txtE58.Left = 7.947917!
        Me.txtE58.Name = "txtE58"
        Me.txtE58.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE58.Text = Nothing
        Me.txtE58.Top = 7.880991!
        Me.txtE58.Width = 0.472441!
        '
        'txtE59
        '
        Me.txtE59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Border.RightColor = System.Drawing.Color.Black
        Me.txtE59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Border.TopColor = System.Drawing.Color.Black
        Me.txtE59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE59.Height = 0.1496063!
        Me.txtE59.Left = 8.4375!
        Me.txtE59.Name = "txtE59"
        Me.txtE59.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE59.Text = Nothing
        Me.txtE59.Top = 7.880991!
        Me.txtE59.Width = 0.472441!
        '
        'txtE60
        '
        Me.txtE60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Border.RightColor = System.Drawing.Color.Black
        Me.txtE60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Border.TopColor = System.Drawing.Color.Black
        Me.txtE60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE60.Height = 0.1496063!
        Me.txtE60.Left = 8.927083!
        Me.txtE60.Name = "txtE60"
        Me.txtE60.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE60.Text = Nothing
        Me.txtE60.Top = 7.880991!
        Me.txtE60.Width = 0.472441!
        '
        'txtE61
        '
        Me.txtE61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Border.RightColor = System.Drawing.Color.Black
        Me.txtE61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Border.TopColor = System.Drawing.Color.Black
        Me.txtE61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE61.Height = 0.1496063!
        Me.txtE61.Left = 9.416667!
        Me.txtE61.Name = "txtE61"
        Me.txtE61.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE61.Text = Nothing
        Me.txtE61.Top = 7.880991!
        Me.txtE61.Width = 0.472441!
        '
        'txtE62
        '
        Me.txtE62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Border.RightColor = System.Drawing.Color.Black
        Me.txtE62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Border.TopColor = System.Drawing.Color.Black
        Me.txtE62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE62.Height = 0.1496063!
        Me.txtE62.Left = 9.906249!
        Me.txtE62.Name = "txtE62"
        Me.txtE62.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE62.Text = Nothing
        Me.txtE62.Top = 7.880991!
        Me.txtE62.Width = 0.472441!
        '
        'txtE63
        '
        Me.txtE63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Border.RightColor = System.Drawing.Color.Black
        Me.txtE63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Border.TopColor = System.Drawing.Color.Black
        Me.txtE63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE63.Height = 0.1496063!
        Me.txtE63.Left = 10.39583!
        Me.txtE63.Name = "txtE63"
        Me.txtE63.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE63.Text = Nothing
        Me.txtE63.Top = 7.880991!
        Me.txtE63.Width = 0.472441!
        '
        'TextBox147
        '
        Me.TextBox147.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox147.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox147.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox147.Height = 0.1496063!
        Me.TextBox147.Left = 0!
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox147.Text = "η"
        Me.TextBox147.Top = 7.880991!
        Me.TextBox147.Width = 0.472441!
        '
        'txtAd43
        '
        Me.txtAd43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd43.Height = 0.1496063!
        Me.txtAd43.Left = 0.6041667!
        Me.txtAd43.Name = "txtAd43"
        Me.txtAd43.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd43.Text = Nothing
        Me.txtAd43.Top = 8.134765!
        Me.txtAd43.Width = 0.472441!
        '
        'txtAd44
        '
        Me.txtAd44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd44.Height = 0.1496063!
        Me.txtAd44.Left = 1.09375!
        Me.txtAd44.Name = "txtAd44"
        Me.txtAd44.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd44.Text = Nothing
        Me.txtAd44.Top = 8.134765!
        Me.txtAd44.Width = 0.472441!
        '
        'txtAd45
        '
        Me.txtAd45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd45.Height = 0.1496063!
        Me.txtAd45.Left = 1.583333!
        Me.txtAd45.Name = "txtAd45"
        Me.txtAd45.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd45.Text = Nothing
        Me.txtAd45.Top = 8.134765!
        Me.txtAd45.Width = 0.472441!
        '
        'txtAd46
        '
        Me.txtAd46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd46.Height = 0.1496063!
        Me.txtAd46.Left = 2.072917!
        Me.txtAd46.Name = "txtAd46"
        Me.txtAd46.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd46.Text = Nothing
        Me.txtAd46.Top = 8.134765!
        Me.txtAd46.Width = 0.472441!
        '
        'txtAd47
        '
        Me.txtAd47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd47.Height = 0.1496063!
        Me.txtAd47.Left = 2.5625!
        Me.txtAd47.Name = "txtAd47"
        Me.txtAd47.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd47.Text = Nothing
        Me.txtAd47.Top = 8.134765!
        Me.txtAd47.Width = 0.472441!
        '
        'txtAd48
        '
        Me.txtAd48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd48.Height = 0.1496063!
        Me.txtAd48.Left = 3.052083!
        Me.txtAd48.Name = "txtAd48"
        Me.txtAd48.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd48.Text = Nothing
        Me.txtAd48.Top = 8.134765!
        Me.txtAd48.Width = 0.472441!
        '
        'txtAd49
        '
        Me.txtAd49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd49.Height = 0.1496063!
        Me.txtAd49.Left = 3.541667!
        Me.txtAd49.Name = "txtAd49"
        Me.txtAd49.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd49.Text = Nothing
        Me.txtAd49.Top = 8.134765!
        Me.txtAd49.Width = 0.472441!
        '
        'txtAd50
        '
        Me.txtAd50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd50.Height = 0.1496063!
        Me.txtAd50.Left = 4.03125!
        Me.txtAd50.Name = "txtAd50"
        Me.txtAd50.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd50.Text = Nothing
        Me.txtAd50.Top = 8.134765!
        Me.txtAd50.Width = 0.472441!
        '
        'txtAd51
        '
        Me.txtAd51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd51.Height = 0.1496063!
        Me.txtAd51.Left = 4.520833!
        Me.txtAd51.Name = "txtAd51"
        Me.txtAd51.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd51.Text = Nothing
        Me.txtAd51.Top = 8.134765!
        Me.txtAd51.Width = 0.472441!
        '
        'txtAd52
        '
        Me.txtAd52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd52.Height = 0.1496063!
        Me.txtAd52.Left = 5.010417!
        Me.txtAd52.Name = "txtAd52"
        Me.txtAd52.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd52.Text = Nothing
        Me.txtAd52.Top = 8.134765!
        Me.txtAd52.Width = 0.472441!
        '
        'txtAd53
        '
        Me.txtAd53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd53.Height = 0.1496063!
        Me.txtAd53.Left = 5.5!
        Me.txtAd53.Name = "txtAd53"
        Me.txtAd53.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd53.Text = Nothing
        Me.txtAd53.Top = 8.134765!
        Me.txtAd53.Width = 0.472441!
        '
        'txtAd54
        '
        Me.txtAd54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd54.Height = 0.1496063!
        Me.txtAd54.Left = 5.989583!
        Me.txtAd54.Name = "txtAd54"
        Me.txtAd54.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd54.Text = Nothing
        Me.txtAd54.Top = 8.134765!
        Me.txtAd54.Width = 0.472441!
        '
        'txtAd55
        '
        Me.txtAd55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd55.Height = 0.1496063!
        Me.txtAd55.Left = 6.479167!
        Me.txtAd55.Name = "txtAd55"
        Me.txtAd55.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd55.Text = Nothing
        Me.txtAd55.Top = 8.134765!
        Me.txtAd55.Width = 0.472441!
        '
        'txtAd56
        '
        Me.txtAd56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd56.Height = 0.1496063!
        Me.txtAd56.Left = 6.96875!
        Me.txtAd56.Name = "txtAd56"
        Me.txtAd56.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd56.Text = Nothing
        Me.txtAd56.Top = 8.134765!
        Me.txtAd56.Width = 0.472441!
        '
        'txtAd57
        '
        Me.txtAd57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd57.Height = 0.1496063!
        Me.txtAd57.Left = 7.458333!
        Me.txtAd57.Name = "txtAd57"
        Me.txtAd57.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd57.Text = Nothing
        Me.txtAd57.Top = 8.134765!
        Me.txtAd57.Width = 0.472441!
        '
        'txtAd58
        '
        Me.txtAd58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd58.Height = 0.1496063!
        Me.txtAd58.Left = 7.947917!
        Me.txtAd58.Name = "txtAd58"
        Me.txtAd58.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd58.Text = Nothing
        Me.txtAd58.Top = 8.134765!
        Me.txtAd58.Width = 0.472441!
        '
        'txtAd59
        '
        Me.txtAd59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd59.Height = 0.1496063!
        Me.txtAd59.Left = 8.4375!
        Me.txtAd59.Name = "txtAd59"
        Me.txtAd59.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd59.Text = Nothing
        Me.txtAd59.Top = 8.134765!
        Me.txtAd59.Width = 0.472441!
        '
        'txtAd60
        '
        Me.txtAd60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd60.Height = 0.1496063!
        Me.txtAd60.Left = 8.927083!
        Me.txtAd60.Name = "txtAd60"
        Me.txtAd60.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd60.Text = Nothing
        Me.txtAd60.Top = 8.134765!
        Me.txtAd60.Width = 0.472441!
        '
        'txtAd61
        '
        Me.txtAd61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd61.Height = 0.1496063!
        Me.txtAd61.Left = 9.416667!
        Me.txtAd61.Name = "txtAd61"
        Me.txtAd61.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd61.Text = Nothing
        Me.txtAd61.Top = 8.134765!
        Me.txtAd61.Width = 0.472441!
        '
        'txtAd62
        '
        Me.txtAd62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd62.Height = 0.1496063!
        Me.txtAd62.Left = 9.906249!
        Me.txtAd62.Name = "txtAd62"
        Me.txtAd62.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd62.Text = Nothing
        Me.txtAd62.Top = 8.134765!
        Me.txtAd62.Width = 0.472441!
        '
        'txtAd63
        '
        Me.txtAd63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd63.Height = 0.1496063!
        Me.txtAd63.Left = 10.39583!
        Me.txtAd63.Name = "txtAd63"
        Me.txtAd63.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd63.Text = Nothing
        Me.txtAd63.Top = 8.134765!
        Me.txtAd63.Width = 0.472441!
        '
        'TextBox171
        '
        Me.TextBox171.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox171.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox171.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox171.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox171.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox171.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox171.Height = 0.1496063!
        Me.TextBox171.Left = 0!
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox171.Text = "α(d)"
        Me.TextBox171.Top = 8.134765!
        Me.TextBox171.Width = 0.472441!
        '
        'txtAe43
        '
        Me.txtAe43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe43.Height = 0.1496063!
        Me.txtAe43.Left = 0.6041667!
        Me.txtAe43.Name = "txtAe43"
        Me.txtAe43.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe43.Text = Nothing
        Me.txtAe43.Top = 8.284368!
        Me.txtAe43.Width = 0.472441!
        '
        'txtAe44
        '
        Me.txtAe44.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
