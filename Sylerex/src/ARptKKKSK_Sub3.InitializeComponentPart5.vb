Partial Public Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "デザイナで生成されたコード"

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtTNo22.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo22.Height = 0.1574803!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo22.Text = Nothing
        Me.txtTNo22.Top = 1.05315!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo23.Height = 0.1574803!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo23.Text = Nothing
        Me.txtTNo23.Top = 1.05315!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo24.Height = 0.1574803!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo24.Text = Nothing
        Me.txtTNo24.Top = 1.05315!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo25.Height = 0.1574803!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo25.Text = Nothing
        Me.txtTNo25.Top = 1.05315!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo26.Height = 0.1574803!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo26.Text = Nothing
        Me.txtTNo26.Top = 1.05315!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo27.Height = 0.1574803!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo27.Text = Nothing
        Me.txtTNo27.Top = 1.05315!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo28.Height = 0.1574803!
        Me.txtTNo28.Left = 3.541667!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo28.Text = Nothing
        Me.txtTNo28.Top = 1.05315!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo29.Height = 0.1574803!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo29.Text = Nothing
        Me.txtTNo29.Top = 1.05315!
        Me.txtTNo29.Width = 0.472441!
        '
        'txtTNo30
        '
        Me.txtTNo30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo30.Height = 0.1574803!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo30.Text = Nothing
        Me.txtTNo30.Top = 1.05315!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo31.Height = 0.1574803!
        Me.txtTNo31.Left = 5.010417!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Style = "text-align: center; font-size: 10pt; "
        Me.txtTNo31.Text = Nothing
        Me.txtTNo31.Top = 1.05315!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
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
        Me.txtTNo32.Top = 1.05315!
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
        Me.txtTNo33.Top = 1.05315!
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
        Me.txtTNo34.Top = 1.05315!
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
        Me.txtTNo35.Top = 1.05315!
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
        Me.txtTNo36.Top = 1.05315!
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
        Me.txtTNo37.Top = 1.05315!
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
        Me.txtTNo38.Top = 1.05315!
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
        Me.txtTNo39.Top = 1.05315!
        Me.txtTNo39.Width = 0.472441!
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
        Me.txtTNo40.Top = 1.05315!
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
        Me.txtTNo41.Top = 1.05315!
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
        Me.txtTNo42.Top = 1.05315!
        Me.txtTNo42.Width = 0.472441!
        '
        'Line5
        '
        Me.Line5.Border.BottomColor = System.Drawing.Color.Black
        Me.Line5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.LeftColor = System.Drawing.Color.Black
        Me.Line5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.RightColor = System.Drawing.Color.Black
        Me.Line5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Border.TopColor = System.Drawing.Color.Black
        Me.Line5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 1.23002!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 1.23002!
        Me.Line5.Y2 = 1.23002!
        '
        'TextBox26
        '
        Me.TextBox26.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox26.Height = 0.1574803!
        Me.TextBox26.Left = 0.0!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Style = "text-align: center; "
        Me.TextBox26.Text = "No."
        Me.TextBox26.Top = 1.05315!
        Me.TextBox26.Width = 0.472441!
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
        Me.txtAd22.Left = 0.6041668!
        Me.txtAd22.Name = "txtAd22"
        Me.txtAd22.Style = "text-align: center; "
        Me.txtAd22.Text = Nothing
        Me.txtAd22.Top = 1.42254!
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
        Me.txtAd23.Style = "text-align: center; "
        Me.txtAd23.Text = Nothing
        Me.txtAd23.Top = 1.42254!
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
        Me.txtAd24.Style = "text-align: center; "
        Me.txtAd24.Text = Nothing
        Me.txtAd24.Top = 1.42254!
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
        Me.txtAd25.Style = "text-align: center; "
        Me.txtAd25.Text = Nothing
        Me.txtAd25.Top = 1.42254!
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
        Me.txtAd26.Style = "text-align: center; "
        Me.txtAd26.Text = Nothing
        Me.txtAd26.Top = 1.42254!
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
        Me.txtAd27.Style = "text-align: center; "
        Me.txtAd27.Text = Nothing
        Me.txtAd27.Top = 1.42254!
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
        Me.txtAd28.Style = "text-align: center; "
        Me.txtAd28.Text = Nothing
        Me.txtAd28.Top = 1.42254!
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
        Me.txtAd29.Style = "text-align: center; "
        Me.txtAd29.Text = Nothing
        Me.txtAd29.Top = 1.42254!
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
        Me.txtAd30.Style = "text-align: center; "
        Me.txtAd30.Text = Nothing
        Me.txtAd30.Top = 1.42254!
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
        Me.txtAd31.Style = "text-align: center; "
        Me.txtAd31.Text = Nothing
        Me.txtAd31.Top = 1.42254!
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
        Me.txtAd32.Style = "text-align: center; "
        Me.txtAd32.Text = Nothing
        Me.txtAd32.Top = 1.42254!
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
        Me.txtAd33.Style = "text-align: center; "
        Me.txtAd33.Text = Nothing
        Me.txtAd33.Top = 1.42254!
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
        Me.txtAd34.Style = "text-align: center; "
        Me.txtAd34.Text = Nothing
        Me.txtAd34.Top = 1.42254!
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
        Me.txtAd35.Style = "text-align: center; "
        Me.txtAd35.Text = Nothing
        Me.txtAd35.Top = 1.42254!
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
        Me.txtAd36.Style = "text-align: center; "
        Me.txtAd36.Text = Nothing
        Me.txtAd36.Top = 1.42254!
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
        Me.txtAd37.Style = "text-align: center; "
        Me.txtAd37.Text = Nothing
        Me.txtAd37.Top = 1.42254!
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
        Me.txtAd38.Left = 8.437501!
        Me.txtAd38.Name = "txtAd38"
        Me.txtAd38.Style = "text-align: center; "
        Me.txtAd38.Text = Nothing
        Me.txtAd38.Top = 1.42254!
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
        Me.txtAd39.Left = 8.927084!
        Me.txtAd39.Name = "txtAd39"
        Me.txtAd39.Style = "text-align: center; "
        Me.txtAd39.Text = Nothing
        Me.txtAd39.Top = 1.42254!
        Me.txtAd39.Width = 0.472441!
        '
        'txtAd40
        '
        Me.txtAd40.Border.BottomColor = System.Drawing.Color.Black
    End Sub

#End Region

End Class
