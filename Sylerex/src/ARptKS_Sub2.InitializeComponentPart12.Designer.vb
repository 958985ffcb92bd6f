Partial Public Class ARptKS_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Active Report デザイナで必要です。
    'Active Report デザイナを使用して変更することができます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.txtE37.Top = 4.819719!
        Me.txtE37.Width = 0.472441!
        Me.txtE38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE38.Border.RightColor = System.Drawing.Color.Black
        Me.txtE38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE38.Border.TopColor = System.Drawing.Color.Black
        Me.txtE38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE38.Height = 0.1496063!
        Me.txtE38.Left = 8.4375!
        Me.txtE38.Name = "txtE38"
        Me.txtE38.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE38.Text = Nothing
        Me.txtE38.Top = 4.819719!
        Me.txtE38.Width = 0.472441!
        '
        'txtE39
        '
        Me.txtE39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE39.Border.RightColor = System.Drawing.Color.Black
        Me.txtE39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE39.Border.TopColor = System.Drawing.Color.Black
        Me.txtE39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE39.Height = 0.1496063!
        Me.txtE39.Left = 8.927083!
        Me.txtE39.Name = "txtE39"
        Me.txtE39.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE39.Text = Nothing
        Me.txtE39.Top = 4.819719!
        Me.txtE39.Width = 0.472441!
        '
        'txtE40
        '
        Me.txtE40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE40.Border.RightColor = System.Drawing.Color.Black
        Me.txtE40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE40.Border.TopColor = System.Drawing.Color.Black
        Me.txtE40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE40.Height = 0.1496063!
        Me.txtE40.Left = 9.416667!
        Me.txtE40.Name = "txtE40"
        Me.txtE40.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE40.Text = Nothing
        Me.txtE40.Top = 4.819719!
        Me.txtE40.Width = 0.472441!
        '
        'txtE41
        '
        Me.txtE41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE41.Border.RightColor = System.Drawing.Color.Black
        Me.txtE41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE41.Border.TopColor = System.Drawing.Color.Black
        Me.txtE41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE41.Height = 0.1496063!
        Me.txtE41.Left = 9.906249!
        Me.txtE41.Name = "txtE41"
        Me.txtE41.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE41.Text = Nothing
        Me.txtE41.Top = 4.819719!
        Me.txtE41.Width = 0.472441!
        '
        'txtE42
        '
        Me.txtE42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Border.RightColor = System.Drawing.Color.Black
        Me.txtE42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Border.TopColor = System.Drawing.Color.Black
        Me.txtE42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE42.Height = 0.1496063!
        Me.txtE42.Left = 10.39583!
        Me.txtE42.Name = "txtE42"
        Me.txtE42.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE42.Text = Nothing
        Me.txtE42.Top = 4.819719!
        Me.txtE42.Width = 0.472441!
        '
        'TextBox141
        '
        Me.TextBox141.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox141.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox141.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox141.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox141.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox141.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox141.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox141.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox141.Height = 0.1496063!
        Me.TextBox141.Left = 0!
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox141.Text = "η"
        Me.TextBox141.Top = 4.819719!
        Me.TextBox141.Width = 0.472441!
        '
        'txtAd22
        '
        Me.txtAd22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd22.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd22.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd22.Height = 0.1496063!
        Me.txtAd22.Left = 0.6041667!
        Me.txtAd22.Name = "txtAd22"
        Me.txtAd22.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd22.Text = Nothing
        Me.txtAd22.Top = 5.073493!
        Me.txtAd22.Width = 0.472441!
        '
        'txtAd23
        '
        Me.txtAd23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd23.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd23.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd23.Height = 0.1496063!
        Me.txtAd23.Left = 1.09375!
        Me.txtAd23.Name = "txtAd23"
        Me.txtAd23.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd23.Text = Nothing
        Me.txtAd23.Top = 5.073493!
        Me.txtAd23.Width = 0.472441!
        '
        'txtAd24
        '
        Me.txtAd24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd24.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd24.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd24.Height = 0.1496063!
        Me.txtAd24.Left = 1.583333!
        Me.txtAd24.Name = "txtAd24"
        Me.txtAd24.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd24.Text = Nothing
        Me.txtAd24.Top = 5.073493!
        Me.txtAd24.Width = 0.472441!
        '
        'txtAd25
        '
        Me.txtAd25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd25.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd25.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd25.Height = 0.1496063!
        Me.txtAd25.Left = 2.072917!
        Me.txtAd25.Name = "txtAd25"
        Me.txtAd25.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd25.Text = Nothing
        Me.txtAd25.Top = 5.073493!
        Me.txtAd25.Width = 0.472441!
        '
        'txtAd26
        '
        Me.txtAd26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd26.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd26.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd26.Height = 0.1496063!
        Me.txtAd26.Left = 2.5625!
        Me.txtAd26.Name = "txtAd26"
        Me.txtAd26.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd26.Text = Nothing
        Me.txtAd26.Top = 5.073493!
        Me.txtAd26.Width = 0.472441!
        '
        'txtAd27
        '
        Me.txtAd27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd27.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd27.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd27.Height = 0.1496063!
        Me.txtAd27.Left = 3.052083!
        Me.txtAd27.Name = "txtAd27"
        Me.txtAd27.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd27.Text = Nothing
        Me.txtAd27.Top = 5.073493!
        Me.txtAd27.Width = 0.472441!
        '
        'txtAd28
        '
        Me.txtAd28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd28.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd28.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd28.Height = 0.1496063!
        Me.txtAd28.Left = 3.541667!
        Me.txtAd28.Name = "txtAd28"
        Me.txtAd28.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd28.Text = Nothing
        Me.txtAd28.Top = 5.073493!
        Me.txtAd28.Width = 0.472441!
        '
        'txtAd29
        '
        Me.txtAd29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd29.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd29.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd29.Height = 0.1496063!
        Me.txtAd29.Left = 4.03125!
        Me.txtAd29.Name = "txtAd29"
        Me.txtAd29.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd29.Text = Nothing
        Me.txtAd29.Top = 5.073493!
        Me.txtAd29.Width = 0.472441!
        '
        'txtAd30
        '
        Me.txtAd30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd30.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd30.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd30.Height = 0.1496063!
        Me.txtAd30.Left = 4.520833!
        Me.txtAd30.Name = "txtAd30"
        Me.txtAd30.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd30.Text = Nothing
        Me.txtAd30.Top = 5.073493!
        Me.txtAd30.Width = 0.472441!
        '
        'txtAd31
        '
        Me.txtAd31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd31.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd31.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd31.Height = 0.1496063!
        Me.txtAd31.Left = 5.010417!
        Me.txtAd31.Name = "txtAd31"
        Me.txtAd31.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd31.Text = Nothing
        Me.txtAd31.Top = 5.073493!
        Me.txtAd31.Width = 0.472441!
        '
        'txtAd32
        '
        Me.txtAd32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd32.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd32.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd32.Height = 0.1496063!
        Me.txtAd32.Left = 5.5!
        Me.txtAd32.Name = "txtAd32"
        Me.txtAd32.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd32.Text = Nothing
        Me.txtAd32.Top = 5.073493!
        Me.txtAd32.Width = 0.472441!
        '
        'txtAd33
        '
        Me.txtAd33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd33.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd33.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd33.Height = 0.1496063!
        Me.txtAd33.Left = 5.989583!
        Me.txtAd33.Name = "txtAd33"
        Me.txtAd33.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd33.Text = Nothing
        Me.txtAd33.Top = 5.073493!
        Me.txtAd33.Width = 0.472441!
        '
        'txtAd34
        '
        Me.txtAd34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd34.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd34.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd34.Height = 0.1496063!
        Me.txtAd34.Left = 6.479167!
        Me.txtAd34.Name = "txtAd34"
        Me.txtAd34.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd34.Text = Nothing
        Me.txtAd34.Top = 5.073493!
        Me.txtAd34.Width = 0.472441!
        '
        'txtAd35
        '
        Me.txtAd35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd35.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd35.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd35.Height = 0.1496063!
        Me.txtAd35.Left = 6.96875!
        Me.txtAd35.Name = "txtAd35"
        Me.txtAd35.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd35.Text = Nothing
        Me.txtAd35.Top = 5.073493!
        Me.txtAd35.Width = 0.472441!
        '
        'txtAd36
        '
        Me.txtAd36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd36.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd36.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd36.Height = 0.1496063!
        Me.txtAd36.Left = 7.458333!
        Me.txtAd36.Name = "txtAd36"
        Me.txtAd36.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd36.Text = Nothing
        Me.txtAd36.Top = 5.073493!
        Me.txtAd36.Width = 0.472441!
        '
        'txtAd37
        '
        Me.txtAd37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd37.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd37.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd37.Height = 0.1496063!
        Me.txtAd37.Left = 7.947917!
        Me.txtAd37.Name = "txtAd37"
        Me.txtAd37.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd37.Text = Nothing
        Me.txtAd37.Top = 5.073493!
        Me.txtAd37.Width = 0.472441!
        '
        'txtAd38
        '
        Me.txtAd38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd38.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd38.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd38.Height = 0.1496063!
        Me.txtAd38.Left = 8.4375!
        Me.txtAd38.Name = "txtAd38"
        Me.txtAd38.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd38.Text = Nothing
        Me.txtAd38.Top = 5.073493!
        Me.txtAd38.Width = 0.472441!
        '
        'txtAd39
        '
        Me.txtAd39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd39.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd39.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd39.Height = 0.1496063!
        Me.txtAd39.Left = 8.927083!
        Me.txtAd39.Name = "txtAd39"
        Me.txtAd39.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd39.Text = Nothing
        Me.txtAd39.Top = 5.073493!
        Me.txtAd39.Width = 0.472441!
        '
        'txtAd40
        '
        Me.txtAd40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd40.Height = 0.1496063!
        Me.txtAd40.Left = 9.416667!
        Me.txtAd40.Name = "txtAd40"
        Me.txtAd40.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd40.Text = Nothing
        Me.txtAd40.Top = 5.073493!
        Me.txtAd40.Width = 0.472441!
        '
        'txtAd41
        '
        Me.txtAd41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd41.Height = 0.1496063!
        Me.txtAd41.Left = 9.906249!
        Me.txtAd41.Name = "txtAd41"
        Me.txtAd41.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd41.Text = Nothing
        Me.txtAd41.Top = 5.073493!
        Me.txtAd41.Width = 0.472441!
        '
        'txtAd42
        '
        Me.txtAd42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd42.Height = 0.1496063!
        Me.txtAd42.Left = 10.39583!
        Me.txtAd42.Name = "txtAd42"
        Me.txtAd42.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd42.Text = Nothing
        Me.txtAd42.Top = 5.073493!
        Me.txtAd42.Width = 0.472441!
        '
        'TextBox164
        '
        Me.TextBox164.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox164.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox164.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox164.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox164.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox164.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox164.Height = 0.1496063!
        Me.TextBox164.Left = 0!
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox164.Text = "α(d)"
        Me.TextBox164.Top = 5.073493!
        Me.TextBox164.Width = 0.472441!
        '
        'txtAe22
        '
        Me.txtAe22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe22.Height = 0.1496063!
        Me.txtAe22.Left = 0.6041667!
        Me.txtAe22.Name = "txtAe22"
        Me.txtAe22.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe22.Text = Nothing
        Me.txtAe22.Top = 5.223098!
        Me.txtAe22.Width = 0.472441!
        '
        'txtAe23
        '
        Me.txtAe23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe23.Height = 0.1496063!
        Me.txtAe23.Left = 1.09375!
        Me.txtAe23.Name = "txtAe23"
        Me.txtAe23.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe23.Text = Nothing
        Me.txtAe23.Top = 5.223098!
        Me.txtAe23.Width = 0.472441!
        '
        'txtAe24
        '
        Me.txtAe24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe24.Height = 0.1496063!
        Me.txtAe24.Left = 1.583333!
        Me.txtAe24.Name = "txtAe24"
        Me.txtAe24.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe24.Text = Nothing
        Me.txtAe24.Top = 5.223098!
        Me.txtAe24.Width = 0.472441!
        '
        'txtAe25
        '
        Me.txtAe25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe25.Height = 0.1496063!
        Me.txtAe25.Left = 2.072917!
        Me.txtAe25.Name = "txtAe25"
        Me.txtAe25.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe25.Text = Nothing
        Me.txtAe25.Top = 5.223098!
        Me.txtAe25.Width = 0.472441!
        '
        'txtAe26
        '
        Me.txtAe26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe26.Height = 0.1496063!
        Me.txtAe26.Left = 2.5625!
        Me.txtAe26.Name = "txtAe26"
        Me.txtAe26.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe26.Text = Nothing
        Me.txtAe26.Top = 5.223098!
        Me.txtAe26.Width = 0.472441!
        '
        'txtAe27
        '
        Me.txtAe27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe27.Height = 0.1496063!
        Me.txtAe27.Left = 3.052083!
        Me.txtAe27.Name = "txtAe27"
        Me.txtAe27.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe27.Text = Nothing
        Me.txtAe27.Top = 5.223098!
        Me.txtAe27.Width = 0.472441!
        '
        'txtAe28
        '
        Me.txtAe28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe28.Height = 0.1496063!
        Me.txtAe28.Left = 3.541667!
        Me.txtAe28.Name = "txtAe28"
        Me.txtAe28.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe28.Text = Nothing
        Me.txtAe28.Top = 5.223098!
        Me.txtAe28.Width = 0.472441!
        '
        'txtAe29
        '
        Me.txtAe29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe29.Height = 0.1496063!
        Me.txtAe29.Left = 4.03125!
        Me.txtAe29.Name = "txtAe29"
        Me.txtAe29.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe29.Text = Nothing
        Me.txtAe29.Top = 5.223098!
        Me.txtAe29.Width = 0.472441!
        '
        'txtAe30
        '
        Me.txtAe30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe30.Height = 0.1496063!
        Me.txtAe30.Left = 4.520833!
        Me.txtAe30.Name = "txtAe30"
        Me.txtAe30.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe30.Text = Nothing
        Me.txtAe30.Top = 5.223098!
        Me.txtAe30.Width = 0.472441!
        '
        'txtAe31
        '
        Me.txtAe31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe31.Height = 0.1496063!
        Me.txtAe31.Left = 5.010417!
        Me.txtAe31.Name = "txtAe31"
        Me.txtAe31.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe31.Text = Nothing
        Me.txtAe31.Top = 5.223098!
        Me.txtAe31.Width = 0.472441!
        '
        'txtAe32
        '
        Me.txtAe32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Border.RightColor = System.Drawing.Color.Black
        Me.txtAe32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Border.TopColor = System.Drawing.Color.Black
        Me.txtAe32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe32.Height = 0.1496063!
        Me.txtAe32.Left = 5.5!
        Me.txtAe32.Name = "txtAe32"
        Me.txtAe32.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAe32.Text = Nothing
        Me.txtAe32.Top = 5.223098!
        Me.txtAe32.Width = 0.472441!
        '
        'txtAe33
        '
        Me.txtAe33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAe33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAe33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAe33.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
