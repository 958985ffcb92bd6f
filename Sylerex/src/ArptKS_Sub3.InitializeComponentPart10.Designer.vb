Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.txtTNo32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo32.Height = 0.1574803!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo32.Text = Nothing
        Me.txtTNo32.Top = 3.037568!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo33.Height = 0.1574803!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo33.Text = Nothing
        Me.txtTNo33.Top = 3.037568!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo34.Height = 0.1574803!
        Me.txtTNo34.Left = 6.479167!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo34.Text = Nothing
        Me.txtTNo34.Top = 3.037568!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo35.Height = 0.1574803!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo35.Text = Nothing
        Me.txtTNo35.Top = 3.037568!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo36.Height = 0.1574803!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo36.Text = Nothing
        Me.txtTNo36.Top = 3.037568!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo37.Height = 0.1574803!
        Me.txtTNo37.Left = 7.947917!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo37.Text = Nothing
        Me.txtTNo37.Top = 3.037568!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo38.Height = 0.1574803!
        Me.txtTNo38.Left = 8.4375!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo38.Text = Nothing
        Me.txtTNo38.Top = 3.037568!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo39.Height = 0.1574803!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo39.Text = Nothing
        Me.txtTNo39.Top = 3.037568!
        Me.txtTNo39.Width = 0.472441!
        '
        'TextBox21
        '
        Me.TextBox21.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox21.Height = 0.1574803!
        Me.TextBox21.Left = 0!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; "
        Me.TextBox21.Text = "No."
        Me.TextBox21.Top = 3.037568!
        Me.TextBox21.Width = 0.472441!
        '
        'txtTNo40
        '
        Me.txtTNo40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo40.Height = 0.1574803!
        Me.txtTNo40.Left = 9.416667!
        Me.txtTNo40.Name = "txtTNo40"
        Me.txtTNo40.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo40.Text = Nothing
        Me.txtTNo40.Top = 3.037568!
        Me.txtTNo40.Width = 0.472441!
        '
        'txtTNo41
        '
        Me.txtTNo41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo41.Height = 0.1574803!
        Me.txtTNo41.Left = 9.90625!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo41.Text = Nothing
        Me.txtTNo41.Top = 3.037568!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo42.Height = 0.1574803!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo42.Text = Nothing
        Me.txtTNo42.Top = 3.037568!
        Me.txtTNo42.Width = 0.472441!
        '
        'txtT21
        '
        Me.txtT21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT21.Height = 0.1496063!
        Me.txtT21.Left = 0.8437502!
        Me.txtT21.Name = "txtT21"
        Me.txtT21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT21.Text = Nothing
        Me.txtT21.Top = 3.66921!
        Me.txtT21.Width = 0.472441!
        '
        'txtT22
        '
        Me.txtT22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT22.Height = 0.1496063!
        Me.txtT22.Left = 1.333333!
        Me.txtT22.Name = "txtT22"
        Me.txtT22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT22.Text = Nothing
        Me.txtT22.Top = 3.66921!
        Me.txtT22.Width = 0.472441!
        '
        'txtT23
        '
        Me.txtT23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT23.Height = 0.1496063!
        Me.txtT23.Left = 1.822916!
        Me.txtT23.Name = "txtT23"
        Me.txtT23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT23.Text = Nothing
        Me.txtT23.Top = 3.66921!
        Me.txtT23.Width = 0.472441!
        '
        'txtT24
        '
        Me.txtT24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT24.Height = 0.1496063!
        Me.txtT24.Left = 2.3125!
        Me.txtT24.Name = "txtT24"
        Me.txtT24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT24.Text = Nothing
        Me.txtT24.Top = 3.66921!
        Me.txtT24.Width = 0.472441!
        '
        'txtT25
        '
        Me.txtT25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT25.Height = 0.1496063!
        Me.txtT25.Left = 2.802083!
        Me.txtT25.Name = "txtT25"
        Me.txtT25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT25.Text = Nothing
        Me.txtT25.Top = 3.66921!
        Me.txtT25.Width = 0.472441!
        '
        'txtT26
        '
        Me.txtT26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT26.Height = 0.1496063!
        Me.txtT26.Left = 3.291666!
        Me.txtT26.Name = "txtT26"
        Me.txtT26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT26.Text = Nothing
        Me.txtT26.Top = 3.66921!
        Me.txtT26.Width = 0.472441!
        '
        'txtT27
        '
        Me.txtT27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT27.Height = 0.1496063!
        Me.txtT27.Left = 3.78125!
        Me.txtT27.Name = "txtT27"
        Me.txtT27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT27.Text = Nothing
        Me.txtT27.Top = 3.66921!
        Me.txtT27.Width = 0.472441!
        '
        'txtT28
        '
        Me.txtT28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT28.Height = 0.1496063!
        Me.txtT28.Left = 4.270833!
        Me.txtT28.Name = "txtT28"
        Me.txtT28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT28.Text = Nothing
        Me.txtT28.Top = 3.66921!
        Me.txtT28.Width = 0.472441!
        '
        'txtT29
        '
        Me.txtT29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT29.Height = 0.1496063!
        Me.txtT29.Left = 4.760416!
        Me.txtT29.Name = "txtT29"
        Me.txtT29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT29.Text = Nothing
        Me.txtT29.Top = 3.66921!
        Me.txtT29.Width = 0.472441!
        '
        'txtT30
        '
        Me.txtT30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT30.Height = 0.1496063!
        Me.txtT30.Left = 5.25!
        Me.txtT30.Name = "txtT30"
        Me.txtT30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT30.Text = Nothing
        Me.txtT30.Top = 3.66921!
        Me.txtT30.Width = 0.472441!
        '
        'txtT31
        '
        Me.txtT31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT31.Height = 0.1496063!
        Me.txtT31.Left = 5.739583!
        Me.txtT31.Name = "txtT31"
        Me.txtT31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT31.Text = Nothing
        Me.txtT31.Top = 3.66921!
        Me.txtT31.Width = 0.472441!
        '
        'txtT32
        '
        Me.txtT32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT32.Height = 0.1496063!
        Me.txtT32.Left = 6.229167!
        Me.txtT32.Name = "txtT32"
        Me.txtT32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT32.Text = Nothing
        Me.txtT32.Top = 3.66921!
        Me.txtT32.Width = 0.472441!
        '
        'txtT33
        '
        Me.txtT33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT33.Height = 0.1496063!
        Me.txtT33.Left = 6.71875!
        Me.txtT33.Name = "txtT33"
        Me.txtT33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT33.Text = Nothing
        Me.txtT33.Top = 3.66921!
        Me.txtT33.Width = 0.472441!
        '
        'txtT34
        '
        Me.txtT34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT34.Height = 0.1496063!
        Me.txtT34.Left = 7.208333!
        Me.txtT34.Name = "txtT34"
        Me.txtT34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT34.Text = Nothing
        Me.txtT34.Top = 3.66921!
        Me.txtT34.Width = 0.472441!
        '
        'txtT35
        '
        Me.txtT35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT35.Height = 0.1496063!
        Me.txtT35.Left = 7.697917!
        Me.txtT35.Name = "txtT35"
        Me.txtT35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT35.Text = Nothing
        Me.txtT35.Top = 3.66921!
        Me.txtT35.Width = 0.472441!
        '
        'txtT36
        '
        Me.txtT36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT36.Height = 0.1496063!
        Me.txtT36.Left = 8.1875!
        Me.txtT36.Name = "txtT36"
        Me.txtT36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT36.Text = Nothing
        Me.txtT36.Top = 3.66921!
        Me.txtT36.Width = 0.472441!
        '
        'txtT37
        '
        Me.txtT37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT37.Height = 0.1496063!
        Me.txtT37.Left = 8.677085!
        Me.txtT37.Name = "txtT37"
        Me.txtT37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT37.Text = Nothing
        Me.txtT37.Top = 3.66921!
        Me.txtT37.Width = 0.472441!
        '
        'txtT38
        '
        Me.txtT38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT38.Height = 0.1496063!
        Me.txtT38.Left = 9.166668!
        Me.txtT38.Name = "txtT38"
        Me.txtT38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT38.Text = Nothing
        Me.txtT38.Top = 3.66921!
        Me.txtT38.Width = 0.472441!
        '
        'txtT39
        '
        Me.txtT39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT39.Height = 0.1496063!
        Me.txtT39.Left = 9.656251!
        Me.txtT39.Name = "txtT39"
        Me.txtT39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT39.Text = Nothing
        Me.txtT39.Top = 3.66921!
        Me.txtT39.Width = 0.472441!
        '
        'txtT40
        '
        Me.txtT40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT40.Height = 0.1496063!
        Me.txtT40.Left = 10.14583!
        Me.txtT40.Name = "txtT40"
        Me.txtT40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT40.Text = Nothing
        Me.txtT40.Top = 3.66921!
        Me.txtT40.Width = 0.472441!
        '
        'TextBox48
        '
        Me.TextBox48.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox48.Height = 0.1496063!
        Me.TextBox48.Left = 0!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox48.Text = "T"
        Me.TextBox48.Top = 3.66921!
        Me.TextBox48.Width = 0.472441!
        '
        'Line13
        '
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0!
        Me.Line13.Left = 0!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 5.922543!
        Me.Line13.Width = 10.90158!
        Me.Line13.X1 = 0!
        Me.Line13.X2 = 10.90158!
        Me.Line13.Y1 = 5.922543!
        Me.Line13.Y2 = 5.922543!
        '
        'txtPosition2
        '
        Me.txtPosition2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition2.CanGrow = False
        Me.txtPosition2.Height = 0.1496063!
        Me.txtPosition2.Left = 0.6041668!
        Me.txtPosition2.Name = "txtPosition2"
        Me.txtPosition2.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 3.352938!
        Me.txtPosition2.Width = 10.26378!
        '
        'txtJyoutaiNo2
        '
        Me.txtJyoutaiNo2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo2.Height = 0.1496063!
        Me.txtJyoutaiNo2.Left = 0!
        Me.txtJyoutaiNo2.Name = "txtJyoutaiNo2"
        Me.txtJyoutaiNo2.Style = "text-align: center; "
        Me.txtJyoutaiNo2.Text = "(@)"
        Me.txtJyoutaiNo2.Top = 3.352938!
        Me.txtJyoutaiNo2.Width = 0.472441!
        '
        'txtDip21
        '
        Me.txtDip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip21.Height = 0.1496063!
        Me.txtDip21.Left = 0.8437502!
        Me.txtDip21.Name = "txtDip21"
        Me.txtDip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip21.Text = Nothing
        Me.txtDip21.Top = 3.912568!
        Me.txtDip21.Width = 0.472441!
        '
        'txtDip22
        '
        Me.txtDip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip22.Height = 0.1496063!
        Me.txtDip22.Left = 1.333333!
        Me.txtDip22.Name = "txtDip22"
        Me.txtDip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip22.Text = Nothing
        Me.txtDip22.Top = 3.912568!
        Me.txtDip22.Width = 0.472441!
        '
        'txtDip23
        '
        Me.txtDip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip23.Height = 0.1496063!
        Me.txtDip23.Left = 1.822916!
        Me.txtDip23.Name = "txtDip23"
        Me.txtDip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip23.Text = Nothing
        Me.txtDip23.Top = 3.912568!
        Me.txtDip23.Width = 0.472441!
        '
        'txtDip24
        '
        Me.txtDip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip24.Height = 0.1496063!
        Me.txtDip24.Left = 2.3125!
        Me.txtDip24.Name = "txtDip24"
        Me.txtDip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip24.Text = Nothing
        Me.txtDip24.Top = 3.912568!
        Me.txtDip24.Width = 0.472441!
        '
        'txtDip25
        '
        Me.txtDip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
