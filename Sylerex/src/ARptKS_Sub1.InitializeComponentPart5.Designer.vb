Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtAd19.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd19.Text = Nothing
        Me.txtAd19.Top = 1.678888!
        Me.txtAd19.Width = 0.472441!
        '
        'txtAd20
        '
        Me.txtAd20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd20.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd20.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd20.Height = 0.1496063!
        Me.txtAd20.Left = 9.906249!
        Me.txtAd20.Name = "txtAd20"
        Me.txtAd20.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd20.Text = Nothing
        Me.txtAd20.Top = 1.678888!
        Me.txtAd20.Width = 0.472441!
        '
        'txtAd21
        '
        Me.txtAd21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd21.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd21.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd21.Height = 0.1496063!
        Me.txtAd21.Left = 10.39583!
        Me.txtAd21.Name = "txtAd21"
        Me.txtAd21.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd21.Text = Nothing
        Me.txtAd21.Top = 1.678888!
        Me.txtAd21.Width = 0.472441!
        '
        'TextBox91
        '
        Me.TextBox91.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox91.Height = 0.1496063!
        Me.TextBox91.Left = 0!
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox91.Text = "α(d)"
        Me.TextBox91.Top = 1.678888!
        Me.TextBox91.Width = 0.472441!
        '
        'txtAe01
        '
        Me.txtAe01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe01.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe01.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe01.Height = 0.1496063!
        Me.txtAe01.Left = 0.6041667!
        Me.txtAe01.Name = "txtAe01"
        Me.txtAe01.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe01.Text = Nothing
        Me.txtAe01.Top = 1.828494!
        Me.txtAe01.Width = 0.472441!
        '
        'txtAe02
        '
        Me.txtAe02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe02.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe02.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe02.Height = 0.1496063!
        Me.txtAe02.Left = 1.09375!
        Me.txtAe02.Name = "txtAe02"
        Me.txtAe02.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe02.Text = Nothing
        Me.txtAe02.Top = 1.828494!
        Me.txtAe02.Width = 0.472441!
        '
        'txtAe03
        '
        Me.txtAe03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe03.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe03.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe03.Height = 0.1496063!
        Me.txtAe03.Left = 1.583333!
        Me.txtAe03.Name = "txtAe03"
        Me.txtAe03.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe03.Text = Nothing
        Me.txtAe03.Top = 1.828494!
        Me.txtAe03.Width = 0.472441!
        '
        'txtAe04
        '
        Me.txtAe04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe04.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe04.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe04.Height = 0.1496063!
        Me.txtAe04.Left = 2.072917!
        Me.txtAe04.Name = "txtAe04"
        Me.txtAe04.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe04.Text = Nothing
        Me.txtAe04.Top = 1.828494!
        Me.txtAe04.Width = 0.472441!
        '
        'txtAe05
        '
        Me.txtAe05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe05.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe05.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe05.Height = 0.1496063!
        Me.txtAe05.Left = 2.5625!
        Me.txtAe05.Name = "txtAe05"
        Me.txtAe05.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe05.Text = Nothing
        Me.txtAe05.Top = 1.828494!
        Me.txtAe05.Width = 0.472441!
        '
        'txtAe06
        '
        Me.txtAe06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe06.Height = 0.1496063!
        Me.txtAe06.Left = 3.052083!
        Me.txtAe06.Name = "txtAe06"
        Me.txtAe06.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe06.Text = Nothing
        Me.txtAe06.Top = 1.828494!
        Me.txtAe06.Width = 0.472441!
        '
        'txtAe07
        '
        Me.txtAe07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe07.Height = 0.1496063!
        Me.txtAe07.Left = 3.541667!
        Me.txtAe07.Name = "txtAe07"
        Me.txtAe07.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe07.Text = Nothing
        Me.txtAe07.Top = 1.828494!
        Me.txtAe07.Width = 0.472441!
        '
        'txtAe08
        '
        Me.txtAe08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe08.Height = 0.1496063!
        Me.txtAe08.Left = 4.03125!
        Me.txtAe08.Name = "txtAe08"
        Me.txtAe08.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe08.Text = Nothing
        Me.txtAe08.Top = 1.828494!
        Me.txtAe08.Width = 0.472441!
        '
        'txtAe09
        '
        Me.txtAe09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe09.Height = 0.1496063!
        Me.txtAe09.Left = 4.520833!
        Me.txtAe09.Name = "txtAe09"
        Me.txtAe09.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe09.Text = Nothing
        Me.txtAe09.Top = 1.828494!
        Me.txtAe09.Width = 0.472441!
        '
        'txtAe10
        '
        Me.txtAe10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe10.Height = 0.1496063!
        Me.txtAe10.Left = 5.010417!
        Me.txtAe10.Name = "txtAe10"
        Me.txtAe10.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe10.Text = Nothing
        Me.txtAe10.Top = 1.828494!
        Me.txtAe10.Width = 0.472441!
        '
        'txtAe11
        '
        Me.txtAe11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe11.Height = 0.1496063!
        Me.txtAe11.Left = 5.5!
        Me.txtAe11.Name = "txtAe11"
        Me.txtAe11.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe11.Text = Nothing
        Me.txtAe11.Top = 1.828494!
        Me.txtAe11.Width = 0.472441!
        '
        'txtAe12
        '
        Me.txtAe12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe12.Height = 0.1496063!
        Me.txtAe12.Left = 5.989583!
        Me.txtAe12.Name = "txtAe12"
        Me.txtAe12.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe12.Text = Nothing
        Me.txtAe12.Top = 1.828494!
        Me.txtAe12.Width = 0.472441!
        '
        'txtAe13
        '
        Me.txtAe13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe13.Height = 0.1496063!
        Me.txtAe13.Left = 6.479167!
        Me.txtAe13.Name = "txtAe13"
        Me.txtAe13.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe13.Text = Nothing
        Me.txtAe13.Top = 1.828494!
        Me.txtAe13.Width = 0.472441!
        '
        'txtAe14
        '
        Me.txtAe14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe14.Height = 0.1496063!
        Me.txtAe14.Left = 6.96875!
        Me.txtAe14.Name = "txtAe14"
        Me.txtAe14.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe14.Text = Nothing
        Me.txtAe14.Top = 1.828494!
        Me.txtAe14.Width = 0.472441!
        '
        'txtAe15
        '
        Me.txtAe15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe15.Height = 0.1496063!
        Me.txtAe15.Left = 7.458333!
        Me.txtAe15.Name = "txtAe15"
        Me.txtAe15.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe15.Text = Nothing
        Me.txtAe15.Top = 1.828494!
        Me.txtAe15.Width = 0.472441!
        '
        'txtAe16
        '
        Me.txtAe16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe16.Height = 0.1496063!
        Me.txtAe16.Left = 7.947917!
        Me.txtAe16.Name = "txtAe16"
        Me.txtAe16.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe16.Text = Nothing
        Me.txtAe16.Top = 1.828494!
        Me.txtAe16.Width = 0.472441!
        '
        'txtAe17
        '
        Me.txtAe17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe17.Height = 0.1496063!
        Me.txtAe17.Left = 8.4375!
        Me.txtAe17.Name = "txtAe17"
        Me.txtAe17.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe17.Text = Nothing
        Me.txtAe17.Top = 1.828494!
        Me.txtAe17.Width = 0.472441!
        '
        'txtAe18
        '
        Me.txtAe18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe18.Height = 0.1496063!
        Me.txtAe18.Left = 8.927083!
        Me.txtAe18.Name = "txtAe18"
        Me.txtAe18.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe18.Text = Nothing
        Me.txtAe18.Top = 1.828494!
        Me.txtAe18.Width = 0.472441!
        '
        'txtAe19
        '
        Me.txtAe19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe19.Height = 0.1496063!
        Me.txtAe19.Left = 9.416667!
        Me.txtAe19.Name = "txtAe19"
        Me.txtAe19.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe19.Text = Nothing
        Me.txtAe19.Top = 1.828494!
        Me.txtAe19.Width = 0.472441!
        '
        'txtAe20
        '
        Me.txtAe20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe20.Height = 0.1496063!
        Me.txtAe20.Left = 9.906249!
        Me.txtAe20.Name = "txtAe20"
        Me.txtAe20.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe20.Text = Nothing
        Me.txtAe20.Top = 1.828494!
        Me.txtAe20.Width = 0.472441!
        '
        'txtAe21
        '
        Me.txtAe21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe21.Height = 0.1496063!
        Me.txtAe21.Left = 10.39583!
        Me.txtAe21.Name = "txtAe21"
        Me.txtAe21.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe21.Text = Nothing
        Me.txtAe21.Top = 1.828494!
        Me.txtAe21.Width = 0.472441!
        '
        'TextBox113
        '
        Me.TextBox113.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox113.Height = 0.1496063!
        Me.TextBox113.Left = 0!
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox113.Text = "α(e)"
        Me.TextBox113.Top = 1.828494!
        Me.TextBox113.Width = 0.472441!
        '
        'txtA01
        '
        Me.txtA01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Border.RightColor = System.Drawing.Color.Black
        Me.txtA01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Border.TopColor = System.Drawing.Color.Black
        Me.txtA01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA01.Height = 0.1496063!
        Me.txtA01.Left = 0.6041667!
        Me.txtA01.Name = "txtA01"
        Me.txtA01.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA01.Text = Nothing
        Me.txtA01.Top = 1.9781!
        Me.txtA01.Width = 0.472441!
        '
        'txtA02
        '
        Me.txtA02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Border.RightColor = System.Drawing.Color.Black
        Me.txtA02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Border.TopColor = System.Drawing.Color.Black
        Me.txtA02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA02.Height = 0.1496063!
        Me.txtA02.Left = 1.09375!
        Me.txtA02.Name = "txtA02"
        Me.txtA02.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA02.Text = Nothing
        Me.txtA02.Top = 1.9781!
        Me.txtA02.Width = 0.472441!
        '
        'txtA03
        '
        Me.txtA03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Border.RightColor = System.Drawing.Color.Black
        Me.txtA03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Border.TopColor = System.Drawing.Color.Black
        Me.txtA03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA03.Height = 0.1496063!
        Me.txtA03.Left = 1.583333!
        Me.txtA03.Name = "txtA03"
        Me.txtA03.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA03.Text = Nothing
        Me.txtA03.Top = 1.9781!
        Me.txtA03.Width = 0.472441!
        '
        'txtA04
        '
        Me.txtA04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Border.RightColor = System.Drawing.Color.Black
        Me.txtA04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Border.TopColor = System.Drawing.Color.Black
        Me.txtA04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA04.Height = 0.1496063!
        Me.txtA04.Left = 2.072917!
        Me.txtA04.Name = "txtA04"
        Me.txtA04.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA04.Text = Nothing
        Me.txtA04.Top = 1.9781!
        Me.txtA04.Width = 0.472441!
        '
        'txtA05
        '
        Me.txtA05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Border.RightColor = System.Drawing.Color.Black
        Me.txtA05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Border.TopColor = System.Drawing.Color.Black
        Me.txtA05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA05.Height = 0.1496063!
        Me.txtA05.Left = 2.5625!
        Me.txtA05.Name = "txtA05"
        Me.txtA05.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA05.Text = Nothing
        Me.txtA05.Top = 1.9781!
        Me.txtA05.Width = 0.472441!
        '
        'txtA06
        '
        Me.txtA06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Border.RightColor = System.Drawing.Color.Black
        Me.txtA06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Border.TopColor = System.Drawing.Color.Black
        Me.txtA06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA06.Height = 0.1496063!
        Me.txtA06.Left = 3.052083!
        Me.txtA06.Name = "txtA06"
        Me.txtA06.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA06.Text = Nothing
        Me.txtA06.Top = 1.9781!
        Me.txtA06.Width = 0.472441!
        '
        'txtA07
        '
        Me.txtA07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Border.RightColor = System.Drawing.Color.Black
        Me.txtA07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Border.TopColor = System.Drawing.Color.Black
        Me.txtA07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA07.Height = 0.1496063!
        Me.txtA07.Left = 3.541667!
        Me.txtA07.Name = "txtA07"
        Me.txtA07.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA07.Text = Nothing
        Me.txtA07.Top = 1.9781!
        Me.txtA07.Width = 0.472441!
        '
        'txtA08
        '
        Me.txtA08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Border.RightColor = System.Drawing.Color.Black
        Me.txtA08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Border.TopColor = System.Drawing.Color.Black
        Me.txtA08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA08.Height = 0.1496063!
        Me.txtA08.Left = 4.03125!
        Me.txtA08.Name = "txtA08"
        Me.txtA08.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA08.Text = Nothing
        Me.txtA08.Top = 1.9781!
        Me.txtA08.Width = 0.472441!
        '
        'txtA09
        '
        Me.txtA09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Border.RightColor = System.Drawing.Color.Black
        Me.txtA09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Border.TopColor = System.Drawing.Color.Black
        Me.txtA09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA09.Height = 0.1496063!
        Me.txtA09.Left = 4.520833!
        Me.txtA09.Name = "txtA09"
        Me.txtA09.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA09.Text = Nothing
        Me.txtA09.Top = 1.9781!
        Me.txtA09.Width = 0.472441!
        '
        'txtA10
        '
        Me.txtA10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Border.RightColor = System.Drawing.Color.Black
        Me.txtA10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Border.TopColor = System.Drawing.Color.Black
        Me.txtA10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA10.Height = 0.1496063!
        Me.txtA10.Left = 5.010417!
        Me.txtA10.Name = "txtA10"
        Me.txtA10.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA10.Text = Nothing
        Me.txtA10.Top = 1.9781!
        Me.txtA10.Width = 0.472441!
        '
        'txtA11
        '
        Me.txtA11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Border.RightColor = System.Drawing.Color.Black
        Me.txtA11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Border.TopColor = System.Drawing.Color.Black
        Me.txtA11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA11.Height = 0.1496063!
        Me.txtA11.Left = 5.5!
        Me.txtA11.Name = "txtA11"
        Me.txtA11.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA11.Text = Nothing
        Me.txtA11.Top = 1.9781!
        Me.txtA11.Width = 0.472441!
        '
        'txtA12
        '
        Me.txtA12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Border.RightColor = System.Drawing.Color.Black
        Me.txtA12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Border.TopColor = System.Drawing.Color.Black
        Me.txtA12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA12.Height = 0.1496063!
        Me.txtA12.Left = 5.989583!
        Me.txtA12.Name = "txtA12"
        Me.txtA12.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA12.Text = Nothing
        Me.txtA12.Top = 1.9781!
        Me.txtA12.Width = 0.472441!
        '
        'txtA13
        '
        Me.txtA13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Border.RightColor = System.Drawing.Color.Black
        Me.txtA13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Border.TopColor = System.Drawing.Color.Black
        Me.txtA13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA13.Height = 0.1496063!
        Me.txtA13.Left = 6.479167!
        Me.txtA13.Name = "txtA13"
        Me.txtA13.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA13.Text = Nothing
        Me.txtA13.Top = 1.9781!
        Me.txtA13.Width = 0.472441!
        '
        'txtA14
        '
        Me.txtA14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Border.RightColor = System.Drawing.Color.Black
        Me.txtA14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Border.TopColor = System.Drawing.Color.Black
        Me.txtA14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA14.Height = 0.1496063!
        Me.txtA14.Left = 6.96875!
        Me.txtA14.Name = "txtA14"
        Me.txtA14.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtA14.Text = Nothing
        Me.txtA14.Top = 1.9781!
        Me.txtA14.Width = 0.472441!
        '
        'txtA15
        '
        Me.txtA15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtA15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtA15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtA15.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
