Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.txtAe44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe44.Height = 0.1496063!
        Me.txtAe44.Left = 1.09375!
        Me.txtAe44.Name = "txtAe44"
        Me.txtAe44.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe44.Text = Nothing
        Me.txtAe44.Top = 8.284368!
        Me.txtAe44.Width = 0.472441!
        '
        'txtAe45
        '
        Me.txtAe45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe45.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe45.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe45.Height = 0.1496063!
        Me.txtAe45.Left = 1.583333!
        Me.txtAe45.Name = "txtAe45"
        Me.txtAe45.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe45.Text = Nothing
        Me.txtAe45.Top = 8.284368!
        Me.txtAe45.Width = 0.472441!
        '
        'txtAe46
        '
        Me.txtAe46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe46.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe46.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe46.Height = 0.1496063!
        Me.txtAe46.Left = 2.072917!
        Me.txtAe46.Name = "txtAe46"
        Me.txtAe46.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe46.Text = Nothing
        Me.txtAe46.Top = 8.284368!
        Me.txtAe46.Width = 0.472441!
        '
        'txtAe47
        '
        Me.txtAe47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe47.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe47.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe47.Height = 0.1496063!
        Me.txtAe47.Left = 2.5625!
        Me.txtAe47.Name = "txtAe47"
        Me.txtAe47.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe47.Text = Nothing
        Me.txtAe47.Top = 8.284368!
        Me.txtAe47.Width = 0.472441!
        '
        'txtAe48
        '
        Me.txtAe48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe48.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe48.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe48.Height = 0.1496063!
        Me.txtAe48.Left = 3.052083!
        Me.txtAe48.Name = "txtAe48"
        Me.txtAe48.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe48.Text = Nothing
        Me.txtAe48.Top = 8.284368!
        Me.txtAe48.Width = 0.472441!
        '
        'txtAe49
        '
        Me.txtAe49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe49.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe49.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe49.Height = 0.1496063!
        Me.txtAe49.Left = 3.541667!
        Me.txtAe49.Name = "txtAe49"
        Me.txtAe49.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe49.Text = Nothing
        Me.txtAe49.Top = 8.284368!
        Me.txtAe49.Width = 0.472441!
        '
        'txtAe50
        '
        Me.txtAe50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe50.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe50.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe50.Height = 0.1496063!
        Me.txtAe50.Left = 4.03125!
        Me.txtAe50.Name = "txtAe50"
        Me.txtAe50.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe50.Text = Nothing
        Me.txtAe50.Top = 8.284368!
        Me.txtAe50.Width = 0.472441!
        '
        'txtAe51
        '
        Me.txtAe51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe51.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe51.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe51.Height = 0.1496063!
        Me.txtAe51.Left = 4.520833!
        Me.txtAe51.Name = "txtAe51"
        Me.txtAe51.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe51.Text = Nothing
        Me.txtAe51.Top = 8.284368!
        Me.txtAe51.Width = 0.472441!
        '
        'txtAe52
        '
        Me.txtAe52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe52.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe52.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe52.Height = 0.1496063!
        Me.txtAe52.Left = 5.010417!
        Me.txtAe52.Name = "txtAe52"
        Me.txtAe52.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe52.Text = Nothing
        Me.txtAe52.Top = 8.284368!
        Me.txtAe52.Width = 0.472441!
        '
        'txtAe53
        '
        Me.txtAe53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe53.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe53.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe53.Height = 0.1496063!
        Me.txtAe53.Left = 5.5!
        Me.txtAe53.Name = "txtAe53"
        Me.txtAe53.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe53.Text = Nothing
        Me.txtAe53.Top = 8.284368!
        Me.txtAe53.Width = 0.472441!
        '
        'txtAe54
        '
        Me.txtAe54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe54.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe54.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe54.Height = 0.1496063!
        Me.txtAe54.Left = 5.989583!
        Me.txtAe54.Name = "txtAe54"
        Me.txtAe54.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe54.Text = Nothing
        Me.txtAe54.Top = 8.284368!
        Me.txtAe54.Width = 0.472441!
        '
        'txtAe55
        '
        Me.txtAe55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe55.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe55.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe55.Height = 0.1496063!
        Me.txtAe55.Left = 6.479167!
        Me.txtAe55.Name = "txtAe55"
        Me.txtAe55.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe55.Text = Nothing
        Me.txtAe55.Top = 8.284368!
        Me.txtAe55.Width = 0.472441!
        '
        'txtAe56
        '
        Me.txtAe56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe56.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe56.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe56.Height = 0.1496063!
        Me.txtAe56.Left = 6.96875!
        Me.txtAe56.Name = "txtAe56"
        Me.txtAe56.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe56.Text = Nothing
        Me.txtAe56.Top = 8.284368!
        Me.txtAe56.Width = 0.472441!
        '
        'txtAe57
        '
        Me.txtAe57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe57.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe57.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe57.Height = 0.1496063!
        Me.txtAe57.Left = 7.458333!
        Me.txtAe57.Name = "txtAe57"
        Me.txtAe57.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe57.Text = Nothing
        Me.txtAe57.Top = 8.284368!
        Me.txtAe57.Width = 0.472441!
        '
        'txtAe58
        '
        Me.txtAe58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe58.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe58.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe58.Height = 0.1496063!
        Me.txtAe58.Left = 7.947917!
        Me.txtAe58.Name = "txtAe58"
        Me.txtAe58.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe58.Text = Nothing
        Me.txtAe58.Top = 8.284368!
        Me.txtAe58.Width = 0.472441!
        '
        'txtAe59
        '
        Me.txtAe59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe59.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe59.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe59.Height = 0.1496063!
        Me.txtAe59.Left = 8.4375!
        Me.txtAe59.Name = "txtAe59"
        Me.txtAe59.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe59.Text = Nothing
        Me.txtAe59.Top = 8.284368!
        Me.txtAe59.Width = 0.472441!
        '
        'txtAe60
        '
        Me.txtAe60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe60.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe60.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe60.Height = 0.1496063!
        Me.txtAe60.Left = 8.927083!
        Me.txtAe60.Name = "txtAe60"
        Me.txtAe60.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe60.Text = Nothing
        Me.txtAe60.Top = 8.284368!
        Me.txtAe60.Width = 0.472441!
        '
        'txtAe61
        '
        Me.txtAe61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe61.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe61.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe61.Height = 0.1496063!
        Me.txtAe61.Left = 9.416667!
        Me.txtAe61.Name = "txtAe61"
        Me.txtAe61.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe61.Text = Nothing
        Me.txtAe61.Top = 8.284368!
        Me.txtAe61.Width = 0.472441!
        '
        'txtAe62
        '
        Me.txtAe62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe62.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe62.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe62.Height = 0.1496063!
        Me.txtAe62.Left = 9.906249!
        Me.txtAe62.Name = "txtAe62"
        Me.txtAe62.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe62.Text = Nothing
        Me.txtAe62.Top = 8.284368!
        Me.txtAe62.Width = 0.472441!
        '
        'txtAe63
        '
        Me.txtAe63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe63.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe63.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe63.Height = 0.1496063!
        Me.txtAe63.Left = 10.39583!
        Me.txtAe63.Name = "txtAe63"
        Me.txtAe63.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe63.Text = Nothing
        Me.txtAe63.Top = 8.284368!
        Me.txtAe63.Width = 0.472441!
        '
        'TextBox195
        '
        Me.TextBox195.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox195.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox195.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox195.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox195.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox195.Height = 0.1496063!
        Me.TextBox195.Left = 0!
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox195.Text = "α(e)"
        Me.TextBox195.Top = 8.284368!
        Me.TextBox195.Width = 0.472441!
        '
        'txtA43
        '
        Me.txtA43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA43.Border.RightColor = System.Drawing.Color.Black
        Me.txtA43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA43.Border.TopColor = System.Drawing.Color.Black
        Me.txtA43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA43.Height = 0.1496063!
        Me.txtA43.Left = 0.6041667!
        Me.txtA43.Name = "txtA43"
        Me.txtA43.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA43.Text = Nothing
        Me.txtA43.Top = 8.433976!
        Me.txtA43.Width = 0.472441!
        '
        'txtA44
        '
        Me.txtA44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA44.Border.RightColor = System.Drawing.Color.Black
        Me.txtA44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA44.Border.TopColor = System.Drawing.Color.Black
        Me.txtA44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA44.Height = 0.1496063!
        Me.txtA44.Left = 1.09375!
        Me.txtA44.Name = "txtA44"
        Me.txtA44.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA44.Text = Nothing
        Me.txtA44.Top = 8.433976!
        Me.txtA44.Width = 0.472441!
        '
        'txtA45
        '
        Me.txtA45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA45.Border.RightColor = System.Drawing.Color.Black
        Me.txtA45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA45.Border.TopColor = System.Drawing.Color.Black
        Me.txtA45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA45.Height = 0.1496063!
        Me.txtA45.Left = 1.583333!
        Me.txtA45.Name = "txtA45"
        Me.txtA45.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA45.Text = Nothing
        Me.txtA45.Top = 8.433976!
        Me.txtA45.Width = 0.472441!
        '
        'txtA46
        '
        Me.txtA46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA46.Border.RightColor = System.Drawing.Color.Black
        Me.txtA46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA46.Border.TopColor = System.Drawing.Color.Black
        Me.txtA46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA46.Height = 0.1496063!
        Me.txtA46.Left = 2.072917!
        Me.txtA46.Name = "txtA46"
        Me.txtA46.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA46.Text = Nothing
        Me.txtA46.Top = 8.433976!
        Me.txtA46.Width = 0.472441!
        '
        'txtA47
        '
        Me.txtA47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA47.Border.RightColor = System.Drawing.Color.Black
        Me.txtA47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA47.Border.TopColor = System.Drawing.Color.Black
        Me.txtA47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA47.Height = 0.1496063!
        Me.txtA47.Left = 2.5625!
        Me.txtA47.Name = "txtA47"
        Me.txtA47.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA47.Text = Nothing
        Me.txtA47.Top = 8.433976!
        Me.txtA47.Width = 0.472441!
        '
        'txtA48
        '
        Me.txtA48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA48.Border.RightColor = System.Drawing.Color.Black
        Me.txtA48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA48.Border.TopColor = System.Drawing.Color.Black
        Me.txtA48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA48.Height = 0.1496063!
        Me.txtA48.Left = 3.052083!
        Me.txtA48.Name = "txtA48"
        Me.txtA48.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA48.Text = Nothing
        Me.txtA48.Top = 8.433976!
        Me.txtA48.Width = 0.472441!
        '
        'txtA49
        '
        Me.txtA49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA49.Border.RightColor = System.Drawing.Color.Black
        Me.txtA49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA49.Border.TopColor = System.Drawing.Color.Black
        Me.txtA49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA49.Height = 0.1496063!
        Me.txtA49.Left = 3.541667!
        Me.txtA49.Name = "txtA49"
        Me.txtA49.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA49.Text = Nothing
        Me.txtA49.Top = 8.433976!
        Me.txtA49.Width = 0.472441!
        '
        'txtA50
        '
        Me.txtA50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA50.Border.RightColor = System.Drawing.Color.Black
        Me.txtA50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA50.Border.TopColor = System.Drawing.Color.Black
        Me.txtA50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA50.Height = 0.1496063!
        Me.txtA50.Left = 4.03125!
        Me.txtA50.Name = "txtA50"
        Me.txtA50.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA50.Text = Nothing
        Me.txtA50.Top = 8.433976!
        Me.txtA50.Width = 0.472441!
        '
        'txtA51
        '
        Me.txtA51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA51.Border.RightColor = System.Drawing.Color.Black
        Me.txtA51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA51.Border.TopColor = System.Drawing.Color.Black
        Me.txtA51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA51.Height = 0.1496063!
        Me.txtA51.Left = 4.520833!
        Me.txtA51.Name = "txtA51"
        Me.txtA51.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA51.Text = Nothing
        Me.txtA51.Top = 8.433976!
        Me.txtA51.Width = 0.472441!
        '
        'txtA52
        '
        Me.txtA52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA52.Border.RightColor = System.Drawing.Color.Black
        Me.txtA52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA52.Border.TopColor = System.Drawing.Color.Black
        Me.txtA52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA52.Height = 0.1496063!
        Me.txtA52.Left = 5.010417!
        Me.txtA52.Name = "txtA52"
        Me.txtA52.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA52.Text = Nothing
        Me.txtA52.Top = 8.433976!
        Me.txtA52.Width = 0.472441!
        '
        'txtA53
        '
        Me.txtA53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA53.Border.RightColor = System.Drawing.Color.Black
        Me.txtA53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA53.Border.TopColor = System.Drawing.Color.Black
        Me.txtA53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA53.Height = 0.1496063!
        Me.txtA53.Left = 5.5!
        Me.txtA53.Name = "txtA53"
        Me.txtA53.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA53.Text = Nothing
        Me.txtA53.Top = 8.433976!
        Me.txtA53.Width = 0.472441!
        '
        'txtA54
        '
        Me.txtA54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA54.Border.RightColor = System.Drawing.Color.Black
        Me.txtA54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA54.Border.TopColor = System.Drawing.Color.Black
        Me.txtA54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA54.Height = 0.1496063!
        Me.txtA54.Left = 5.989583!
        Me.txtA54.Name = "txtA54"
        Me.txtA54.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA54.Text = Nothing
        Me.txtA54.Top = 8.433976!
        Me.txtA54.Width = 0.472441!
        '
        'txtA55
        '
        Me.txtA55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA55.Border.RightColor = System.Drawing.Color.Black
        Me.txtA55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA55.Border.TopColor = System.Drawing.Color.Black
        Me.txtA55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA55.Height = 0.1496063!
        Me.txtA55.Left = 6.479167!
        Me.txtA55.Name = "txtA55"
        Me.txtA55.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA55.Text = Nothing
        Me.txtA55.Top = 8.433976!
        Me.txtA55.Width = 0.472441!
        '
        'txtA56
        '
        Me.txtA56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA56.Border.RightColor = System.Drawing.Color.Black
        Me.txtA56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA56.Border.TopColor = System.Drawing.Color.Black
        Me.txtA56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA56.Height = 0.1496063!
        Me.txtA56.Left = 6.96875!
        Me.txtA56.Name = "txtA56"
        Me.txtA56.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA56.Text = Nothing
        Me.txtA56.Top = 8.433976!
        Me.txtA56.Width = 0.472441!
        '
        'txtA57
        '
        Me.txtA57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA57.Border.RightColor = System.Drawing.Color.Black
        Me.txtA57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA57.Border.TopColor = System.Drawing.Color.Black
        Me.txtA57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA57.Height = 0.1496063!
        Me.txtA57.Left = 7.458333!
        Me.txtA57.Name = "txtA57"
        Me.txtA57.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA57.Text = Nothing
        Me.txtA57.Top = 8.433976!
        Me.txtA57.Width = 0.472441!
        '
        'txtA58
        '
        Me.txtA58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA58.Border.RightColor = System.Drawing.Color.Black
        Me.txtA58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA58.Border.TopColor = System.Drawing.Color.Black
        Me.txtA58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA58.Height = 0.1496063!
        Me.txtA58.Left = 7.947917!
        Me.txtA58.Name = "txtA58"
        Me.txtA58.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA58.Text = Nothing
        Me.txtA58.Top = 8.433976!
        Me.txtA58.Width = 0.472441!
        '
        'txtA59
        '
        Me.txtA59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA59.Border.RightColor = System.Drawing.Color.Black
        Me.txtA59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA59.Border.TopColor = System.Drawing.Color.Black
        Me.txtA59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA59.Height = 0.1496063!
        Me.txtA59.Left = 8.4375!
        Me.txtA59.Name = "txtA59"
        Me.txtA59.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA59.Text = Nothing
        Me.txtA59.Top = 8.433976!
        Me.txtA59.Width = 0.472441!
        '
        'txtA60
        '
        Me.txtA60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA60.Border.RightColor = System.Drawing.Color.Black
        Me.txtA60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA60.Border.TopColor = System.Drawing.Color.Black
        Me.txtA60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA60.Height = 0.1496063!
        Me.txtA60.Left = 8.927083!
        Me.txtA60.Name = "txtA60"
        Me.txtA60.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA60.Text = Nothing
        Me.txtA60.Top = 8.433976!
        Me.txtA60.Width = 0.472441!
        '
        'txtA61
        '
        Me.txtA61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA61.Border.RightColor = System.Drawing.Color.Black
        Me.txtA61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA61.Border.TopColor = System.Drawing.Color.Black
        Me.txtA61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA61.Height = 0.1496063!
    End Sub
End Class
