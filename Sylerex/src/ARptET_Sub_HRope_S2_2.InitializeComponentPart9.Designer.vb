Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtT1Tse33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse33.Height = 0.1496063!
        Me.txtT1Tse33.Left = 5.989583!
        Me.txtT1Tse33.Name = "txtT1Tse33"
        Me.txtT1Tse33.Style = "text-align: center; "
        Me.txtT1Tse33.Text = Nothing
        Me.txtT1Tse33.Top = 1.989009!
        Me.txtT1Tse33.Width = 0.472441!
        '
        'txtT1Tse34
        '
        Me.txtT1Tse34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse34.Height = 0.1496063!
        Me.txtT1Tse34.Left = 6.479167!
        Me.txtT1Tse34.Name = "txtT1Tse34"
        Me.txtT1Tse34.Style = "text-align: center; "
        Me.txtT1Tse34.Text = Nothing
        Me.txtT1Tse34.Top = 1.989009!
        Me.txtT1Tse34.Width = 0.472441!
        '
        'txtT1Tse35
        '
        Me.txtT1Tse35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse35.Height = 0.1496063!
        Me.txtT1Tse35.Left = 6.96875!
        Me.txtT1Tse35.Name = "txtT1Tse35"
        Me.txtT1Tse35.Style = "text-align: center; "
        Me.txtT1Tse35.Text = Nothing
        Me.txtT1Tse35.Top = 1.989009!
        Me.txtT1Tse35.Width = 0.472441!
        '
        'txtT1Tse36
        '
        Me.txtT1Tse36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse36.Height = 0.1496063!
        Me.txtT1Tse36.Left = 7.458333!
        Me.txtT1Tse36.Name = "txtT1Tse36"
        Me.txtT1Tse36.Style = "text-align: center; "
        Me.txtT1Tse36.Text = Nothing
        Me.txtT1Tse36.Top = 1.989009!
        Me.txtT1Tse36.Width = 0.472441!
        '
        'txtT1Tse37
        '
        Me.txtT1Tse37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse37.Height = 0.1496063!
        Me.txtT1Tse37.Left = 7.947917!
        Me.txtT1Tse37.Name = "txtT1Tse37"
        Me.txtT1Tse37.Style = "text-align: center; "
        Me.txtT1Tse37.Text = Nothing
        Me.txtT1Tse37.Top = 1.989009!
        Me.txtT1Tse37.Width = 0.472441!
        '
        'txtT1Tse38
        '
        Me.txtT1Tse38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse38.Height = 0.1496063!
        Me.txtT1Tse38.Left = 8.4375!
        Me.txtT1Tse38.Name = "txtT1Tse38"
        Me.txtT1Tse38.Style = "text-align: center; "
        Me.txtT1Tse38.Text = Nothing
        Me.txtT1Tse38.Top = 1.989009!
        Me.txtT1Tse38.Width = 0.472441!
        '
        'txtT1Tse39
        '
        Me.txtT1Tse39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse39.Height = 0.1496063!
        Me.txtT1Tse39.Left = 8.927083!
        Me.txtT1Tse39.Name = "txtT1Tse39"
        Me.txtT1Tse39.Style = "text-align: center; "
        Me.txtT1Tse39.Text = Nothing
        Me.txtT1Tse39.Top = 1.989009!
        Me.txtT1Tse39.Width = 0.472441!
        '
        'txtT1Tse40
        '
        Me.txtT1Tse40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse40.Height = 0.1496063!
        Me.txtT1Tse40.Left = 9.416667!
        Me.txtT1Tse40.Name = "txtT1Tse40"
        Me.txtT1Tse40.Style = "text-align: center; "
        Me.txtT1Tse40.Text = Nothing
        Me.txtT1Tse40.Top = 1.989009!
        Me.txtT1Tse40.Width = 0.472441!
        '
        'txtT1Tse41
        '
        Me.txtT1Tse41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse41.Height = 0.1496063!
        Me.txtT1Tse41.Left = 9.90625!
        Me.txtT1Tse41.Name = "txtT1Tse41"
        Me.txtT1Tse41.Style = "text-align: center; "
        Me.txtT1Tse41.Text = Nothing
        Me.txtT1Tse41.Top = 1.989009!
        Me.txtT1Tse41.Width = 0.472441!
        '
        'txtT1Tse42
        '
        Me.txtT1Tse42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tse42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tse42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tse42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tse42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tse42.Height = 0.1496063!
        Me.txtT1Tse42.Left = 10.39583!
        Me.txtT1Tse42.Name = "txtT1Tse42"
        Me.txtT1Tse42.Style = "text-align: center; "
        Me.txtT1Tse42.Text = Nothing
        Me.txtT1Tse42.Top = 1.989009!
        Me.txtT1Tse42.Width = 0.472441!
        '
        'TextBox392
        '
        Me.TextBox392.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox392.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox392.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox392.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox392.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox392.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox392.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox392.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox392.Height = 0.1496063!
        Me.TextBox392.Left = 0!
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.Style = "text-align: right; "
        Me.TextBox392.Text = "Tse"
        Me.TextBox392.Top = 1.989009!
        Me.TextBox392.Width = 0.472441!
        '
        'txtT1To21
        '
        Me.txtT1To21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To21.Height = 0.1496063!
        Me.txtT1To21.Left = 0.8437502!
        Me.txtT1To21.Name = "txtT1To21"
        Me.txtT1To21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To21.Text = Nothing
        Me.txtT1To21.Top = 2.136457!
        Me.txtT1To21.Width = 0.472441!
        '
        'txtT1To22
        '
        Me.txtT1To22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To22.Height = 0.1496063!
        Me.txtT1To22.Left = 1.333333!
        Me.txtT1To22.Name = "txtT1To22"
        Me.txtT1To22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To22.Text = Nothing
        Me.txtT1To22.Top = 2.136457!
        Me.txtT1To22.Width = 0.472441!
        '
        'txtT1To23
        '
        Me.txtT1To23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To23.Height = 0.1496063!
        Me.txtT1To23.Left = 1.822916!
        Me.txtT1To23.Name = "txtT1To23"
        Me.txtT1To23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To23.Text = Nothing
        Me.txtT1To23.Top = 2.136457!
        Me.txtT1To23.Width = 0.472441!
        '
        'txtT1To24
        '
        Me.txtT1To24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To24.Height = 0.1496063!
        Me.txtT1To24.Left = 2.3125!
        Me.txtT1To24.Name = "txtT1To24"
        Me.txtT1To24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To24.Text = Nothing
        Me.txtT1To24.Top = 2.136457!
        Me.txtT1To24.Width = 0.472441!
        '
        'txtT1To25
        '
        Me.txtT1To25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To25.Height = 0.1496063!
        Me.txtT1To25.Left = 2.802083!
        Me.txtT1To25.Name = "txtT1To25"
        Me.txtT1To25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To25.Text = Nothing
        Me.txtT1To25.Top = 2.136457!
        Me.txtT1To25.Width = 0.472441!
        '
        'txtT1To26
        '
        Me.txtT1To26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To26.Height = 0.1496063!
        Me.txtT1To26.Left = 3.291666!
        Me.txtT1To26.Name = "txtT1To26"
        Me.txtT1To26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To26.Text = Nothing
        Me.txtT1To26.Top = 2.136457!
        Me.txtT1To26.Width = 0.472441!
        '
        'txtT1To27
        '
        Me.txtT1To27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To27.Height = 0.1496063!
        Me.txtT1To27.Left = 3.78125!
        Me.txtT1To27.Name = "txtT1To27"
        Me.txtT1To27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To27.Text = Nothing
        Me.txtT1To27.Top = 2.136457!
        Me.txtT1To27.Width = 0.472441!
        '
        'txtT1To28
        '
        Me.txtT1To28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To28.Height = 0.1496063!
        Me.txtT1To28.Left = 4.270833!
        Me.txtT1To28.Name = "txtT1To28"
        Me.txtT1To28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To28.Text = Nothing
        Me.txtT1To28.Top = 2.136457!
        Me.txtT1To28.Width = 0.472441!
        '
        'txtT1To29
        '
        Me.txtT1To29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To29.Height = 0.1496063!
        Me.txtT1To29.Left = 4.760416!
        Me.txtT1To29.Name = "txtT1To29"
        Me.txtT1To29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To29.Text = Nothing
        Me.txtT1To29.Top = 2.136457!
        Me.txtT1To29.Width = 0.472441!
        '
        'txtT1To30
        '
        Me.txtT1To30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To30.Height = 0.1496063!
        Me.txtT1To30.Left = 5.25!
        Me.txtT1To30.Name = "txtT1To30"
        Me.txtT1To30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To30.Text = Nothing
        Me.txtT1To30.Top = 2.136457!
        Me.txtT1To30.Width = 0.472441!
        '
        'txtT1To31
        '
        Me.txtT1To31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To31.Height = 0.1496063!
        Me.txtT1To31.Left = 5.739583!
        Me.txtT1To31.Name = "txtT1To31"
        Me.txtT1To31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To31.Text = Nothing
        Me.txtT1To31.Top = 2.136457!
        Me.txtT1To31.Width = 0.472441!
        '
        'txtT1To32
        '
        Me.txtT1To32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To32.Height = 0.1496063!
        Me.txtT1To32.Left = 6.229167!
        Me.txtT1To32.Name = "txtT1To32"
        Me.txtT1To32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To32.Text = Nothing
        Me.txtT1To32.Top = 2.136457!
        Me.txtT1To32.Width = 0.472441!
        '
        'txtT1To33
        '
        Me.txtT1To33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To33.Height = 0.1496063!
        Me.txtT1To33.Left = 6.71875!
        Me.txtT1To33.Name = "txtT1To33"
        Me.txtT1To33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To33.Text = Nothing
        Me.txtT1To33.Top = 2.136457!
        Me.txtT1To33.Width = 0.472441!
        '
        'txtT1To34
        '
        Me.txtT1To34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To34.Height = 0.1496063!
        Me.txtT1To34.Left = 7.208333!
        Me.txtT1To34.Name = "txtT1To34"
        Me.txtT1To34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To34.Text = Nothing
        Me.txtT1To34.Top = 2.136457!
        Me.txtT1To34.Width = 0.472441!
        '
        'txtT1To35
        '
        Me.txtT1To35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To35.Height = 0.1496063!
        Me.txtT1To35.Left = 7.697917!
        Me.txtT1To35.Name = "txtT1To35"
        Me.txtT1To35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To35.Text = Nothing
        Me.txtT1To35.Top = 2.136457!
        Me.txtT1To35.Width = 0.472441!
        '
        'txtT1To36
        '
        Me.txtT1To36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To36.Height = 0.1496063!
        Me.txtT1To36.Left = 8.1875!
        Me.txtT1To36.Name = "txtT1To36"
        Me.txtT1To36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To36.Text = Nothing
        Me.txtT1To36.Top = 2.136457!
        Me.txtT1To36.Width = 0.472441!
        '
        'txtT1To37
        '
        Me.txtT1To37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To37.Height = 0.1496063!
        Me.txtT1To37.Left = 8.677085!
        Me.txtT1To37.Name = "txtT1To37"
        Me.txtT1To37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To37.Text = Nothing
        Me.txtT1To37.Top = 2.136457!
        Me.txtT1To37.Width = 0.472441!
        '
        'txtT1To38
        '
        Me.txtT1To38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To38.Height = 0.1496063!
        Me.txtT1To38.Left = 9.166668!
        Me.txtT1To38.Name = "txtT1To38"
        Me.txtT1To38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To38.Text = Nothing
        Me.txtT1To38.Top = 2.136457!
        Me.txtT1To38.Width = 0.472441!
        '
        'txtT1To39
        '
        Me.txtT1To39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To39.Height = 0.1496063!
        Me.txtT1To39.Left = 9.656251!
        Me.txtT1To39.Name = "txtT1To39"
        Me.txtT1To39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To39.Text = Nothing
        Me.txtT1To39.Top = 2.136457!
        Me.txtT1To39.Width = 0.472441!
        '
        'txtT1To40
        '
        Me.txtT1To40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1To40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1To40.Height = 0.1496063!
        Me.txtT1To40.Left = 10.14583!
        Me.txtT1To40.Name = "txtT1To40"
        Me.txtT1To40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1To40.Text = Nothing
        Me.txtT1To40.Top = 2.136457!
        Me.txtT1To40.Width = 0.472441!
        '
        'TextBox413
        '
        Me.TextBox413.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox413.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox413.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox413.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox413.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox413.Height = 0.1496063!
        Me.TextBox413.Left = 0!
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox413.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox413.Text = "To"
        Me.TextBox413.Top = 2.136457!
        Me.TextBox413.Width = 0.472441!
        '
        'txtT1Dip21
        '
        Me.txtT1Dip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip21.Height = 0.1496063!
        Me.txtT1Dip21.Left = 0.8437502!
        Me.txtT1Dip21.Name = "txtT1Dip21"
        Me.txtT1Dip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip21.Text = Nothing
        Me.txtT1Dip21.Top = 2.269398!
        Me.txtT1Dip21.Width = 0.472441!
        '
        'txtT1Dip22
        '
        Me.txtT1Dip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip22.Height = 0.1496063!
        Me.txtT1Dip22.Left = 1.333333!
        Me.txtT1Dip22.Name = "txtT1Dip22"
        Me.txtT1Dip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip22.Text = Nothing
        Me.txtT1Dip22.Top = 2.269398!
        Me.txtT1Dip22.Width = 0.472441!
        '
        'txtT1Dip23
        '
        Me.txtT1Dip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip23.Height = 0.1496063!
        Me.txtT1Dip23.Left = 1.822916!
        Me.txtT1Dip23.Name = "txtT1Dip23"
        Me.txtT1Dip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip23.Text = Nothing
        Me.txtT1Dip23.Top = 2.269398!
        Me.txtT1Dip23.Width = 0.472441!
        '
        'txtT1Dip24
        '
        Me.txtT1Dip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip24.Height = 0.1496063!
        Me.txtT1Dip24.Left = 2.3125!
        Me.txtT1Dip24.Name = "txtT1Dip24"
        Me.txtT1Dip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip24.Text = Nothing
        Me.txtT1Dip24.Top = 2.269398!
        Me.txtT1Dip24.Width = 0.472441!
        '
        'txtT1Dip25
        '
        Me.txtT1Dip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip25.Height = 0.1496063!
        Me.txtT1Dip25.Left = 2.802083!
        Me.txtT1Dip25.Name = "txtT1Dip25"
        Me.txtT1Dip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip25.Text = Nothing
        Me.txtT1Dip25.Top = 2.269398!
        Me.txtT1Dip25.Width = 0.472441!
        '
        'txtT1Dip26
        '
        Me.txtT1Dip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Dip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip26.Height = 0.1496063!
        Me.txtT1Dip26.Left = 3.291666!
        Me.txtT1Dip26.Name = "txtT1Dip26"
        Me.txtT1Dip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT1Dip26.Text = Nothing
        Me.txtT1Dip26.Top = 2.269398!
        Me.txtT1Dip26.Width = 0.472441!
        '
        'txtT1Dip27
        '
        Me.txtT1Dip27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Dip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Dip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Dip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub
End Class
