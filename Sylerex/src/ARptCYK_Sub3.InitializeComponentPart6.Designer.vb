Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'これは ActiveReports デザイナを使用して変更できます。
    '注意 : コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtT28
        '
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
        Me.txtT28.Style = "text-align: center; "
        Me.txtT28.Text = Nothing
        Me.txtT28.Top = 1.43066!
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
        Me.txtT29.Style = "text-align: center; "
        Me.txtT29.Text = Nothing
        Me.txtT29.Top = 1.43066!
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
        Me.txtT30.Style = "text-align: center; "
        Me.txtT30.Text = Nothing
        Me.txtT30.Top = 1.43066!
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
        Me.txtT31.Style = "text-align: center; "
        Me.txtT31.Text = Nothing
        Me.txtT31.Top = 1.43066!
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
        Me.txtT32.Style = "text-align: center; "
        Me.txtT32.Text = Nothing
        Me.txtT32.Top = 1.43066!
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
        Me.txtT33.Style = "text-align: center; "
        Me.txtT33.Text = Nothing
        Me.txtT33.Top = 1.43066!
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
        Me.txtT34.Style = "text-align: center; "
        Me.txtT34.Text = Nothing
        Me.txtT34.Top = 1.43066!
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
        Me.txtT35.Style = "text-align: center; "
        Me.txtT35.Text = Nothing
        Me.txtT35.Top = 1.43066!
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
        Me.txtT36.Style = "text-align: center; "
        Me.txtT36.Text = Nothing
        Me.txtT36.Top = 1.43066!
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
        Me.txtT37.Style = "text-align: center; "
        Me.txtT37.Text = Nothing
        Me.txtT37.Top = 1.43066!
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
        Me.txtT38.Style = "text-align: center; "
        Me.txtT38.Text = Nothing
        Me.txtT38.Top = 1.43066!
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
        Me.txtT39.Style = "text-align: center; "
        Me.txtT39.Text = Nothing
        Me.txtT39.Top = 1.43066!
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
        Me.txtT40.Style = "text-align: center; "
        Me.txtT40.Text = Nothing
        Me.txtT40.Top = 1.43066!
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
        Me.TextBox48.Style = "text-align: center; "
        Me.TextBox48.Text = "T"
        Me.TextBox48.Top = 1.43066!
        Me.TextBox48.Width = 0.472441!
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
        Me.Line5.Height = 0!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.055661!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 2.055661!
        Me.Line5.Y2 = 2.055661!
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
        Me.txtPosition2.Height = 0.1574803!
        Me.txtPosition2.Left = 0.6041668!
        Me.txtPosition2.Name = "txtPosition2"
        Me.txtPosition2.Style = "text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition2.Text = Nothing
        Me.txtPosition2.Top = 1.246474!
        Me.txtPosition2.Width = 10.26411!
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
        Me.txtJyoutaiNo2.Height = 0.1574803!
        Me.txtJyoutaiNo2.Left = 0!
        Me.txtJyoutaiNo2.Name = "txtJyoutaiNo2"
        Me.txtJyoutaiNo2.Style = "text-align: center; "
        Me.txtJyoutaiNo2.Text = "(@)"
        Me.txtJyoutaiNo2.Top = 1.246474!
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
        Me.txtDip21.Style = "text-align: center; "
        Me.txtDip21.Text = Nothing
        Me.txtDip21.Top = 1.579807!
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
        Me.txtDip22.Style = "text-align: center; "
        Me.txtDip22.Text = Nothing
        Me.txtDip22.Top = 1.579807!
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
        Me.txtDip23.Style = "text-align: center; "
        Me.txtDip23.Text = Nothing
        Me.txtDip23.Top = 1.579807!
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
        Me.txtDip24.Style = "text-align: center; "
        Me.txtDip24.Text = Nothing
        Me.txtDip24.Top = 1.579807!
        Me.txtDip24.Width = 0.472441!
        '
        'txtDip25
        '
        Me.txtDip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Height = 0.1496063!
        Me.txtDip25.Left = 2.802083!
        Me.txtDip25.Name = "txtDip25"
        Me.txtDip25.Style = "text-align: center; "
        Me.txtDip25.Text = Nothing
        Me.txtDip25.Top = 1.579807!
        Me.txtDip25.Width = 0.472441!
        '
        'txtDip26
        '
        Me.txtDip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip26.Height = 0.1496063!
        Me.txtDip26.Left = 3.291666!
        Me.txtDip26.Name = "txtDip26"
        Me.txtDip26.Style = "text-align: center; "
        Me.txtDip26.Text = Nothing
        Me.txtDip26.Top = 1.579807!
        Me.txtDip26.Width = 0.472441!
        '
        'txtDip27
        '
        Me.txtDip27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip27.Height = 0.1496063!
        Me.txtDip27.Left = 3.78125!
        Me.txtDip27.Name = "txtDip27"
        Me.txtDip27.Style = "text-align: center; "
        Me.txtDip27.Text = Nothing
        Me.txtDip27.Top = 1.579807!
        Me.txtDip27.Width = 0.472441!
        '
        'txtDip28
        '
        Me.txtDip28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip28.Height = 0.1496063!
        Me.txtDip28.Left = 4.270833!
        Me.txtDip28.Name = "txtDip28"
        Me.txtDip28.Style = "text-align: center; "
        Me.txtDip28.Text = Nothing
        Me.txtDip28.Top = 1.579807!
        Me.txtDip28.Width = 0.472441!
        '
        'txtDip29
        '
        Me.txtDip29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip29.Height = 0.1496063!
        Me.txtDip29.Left = 4.760416!
        Me.txtDip29.Name = "txtDip29"
        Me.txtDip29.Style = "text-align: center; "
        Me.txtDip29.Text = Nothing
        Me.txtDip29.Top = 1.579807!
        Me.txtDip29.Width = 0.472441!
        '
        'txtDip30
        '
        Me.txtDip30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip30.Height = 0.1496063!
        Me.txtDip30.Left = 5.25!
        Me.txtDip30.Name = "txtDip30"
        Me.txtDip30.Style = "text-align: center; "
        Me.txtDip30.Text = Nothing
        Me.txtDip30.Top = 1.579807!
        Me.txtDip30.Width = 0.472441!
        '
        'txtDip31
        '
        Me.txtDip31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip31.Height = 0.1496063!
        Me.txtDip31.Left = 5.739583!
        Me.txtDip31.Name = "txtDip31"
        Me.txtDip31.Style = "text-align: center; "
        Me.txtDip31.Text = Nothing
        Me.txtDip31.Top = 1.579807!
        Me.txtDip31.Width = 0.472441!
        '
        'txtDip32
        '
        Me.txtDip32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip32.Height = 0.1496063!
        Me.txtDip32.Left = 6.229167!
        Me.txtDip32.Name = "txtDip32"
        Me.txtDip32.Style = "text-align: center; "
        Me.txtDip32.Text = Nothing
        Me.txtDip32.Top = 1.579807!
        Me.txtDip32.Width = 0.472441!
        '
        'txtDip33
        '
        Me.txtDip33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip33.Height = 0.1496063!
        Me.txtDip33.Left = 6.71875!
        Me.txtDip33.Name = "txtDip33"
        Me.txtDip33.Style = "text-align: center; "
        Me.txtDip33.Text = Nothing
        Me.txtDip33.Top = 1.579807!
        Me.txtDip33.Width = 0.472441!
        '
        'txtDip34
        '
        Me.txtDip34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip34.Height = 0.1496063!
        Me.txtDip34.Left = 7.208333!
        Me.txtDip34.Name = "txtDip34"
        Me.txtDip34.Style = "text-align: center; "
        Me.txtDip34.Text = Nothing
        Me.txtDip34.Top = 1.579807!
        Me.txtDip34.Width = 0.472441!
        '
        'txtDip35
        '
        Me.txtDip35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip35.Height = 0.1496063!
        Me.txtDip35.Left = 7.697917!
        Me.txtDip35.Name = "txtDip35"
        Me.txtDip35.Style = "text-align: center; "
        Me.txtDip35.Text = Nothing
        Me.txtDip35.Top = 1.579807!
        Me.txtDip35.Width = 0.472441!
        '
        'txtDip36
        '
        Me.txtDip36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip36.Height = 0.1496063!
        Me.txtDip36.Left = 8.1875!
        Me.txtDip36.Name = "txtDip36"
        Me.txtDip36.Style = "text-align: center; "
        Me.txtDip36.Text = Nothing
        Me.txtDip36.Top = 1.579807!
        Me.txtDip36.Width = 0.472441!
        '
        'txtDip37
        '
        Me.txtDip37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip37.Height = 0.1496063!
        Me.txtDip37.Left = 8.677085!
        Me.txtDip37.Name = "txtDip37"
        Me.txtDip37.Style = "text-align: center; "
        Me.txtDip37.Text = Nothing
        Me.txtDip37.Top = 1.579807!
        Me.txtDip37.Width = 0.472441!
        '
        'txtDip38
        '
        Me.txtDip38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip38.Height = 0.1496063!
        Me.txtDip38.Left = 9.166668!
        Me.txtDip38.Name = "txtDip38"
        Me.txtDip38.Style = "text-align: center; "
        Me.txtDip38.Text = Nothing
        Me.txtDip38.Top = 1.579807!
        Me.txtDip38.Width = 0.472441!
        '
        'txtDip39
        '
        Me.txtDip39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip39.Height = 0.1496063!
        Me.txtDip39.Left = 9.656251!
        Me.txtDip39.Name = "txtDip39"
        Me.txtDip39.Style = "text-align: center; "
        Me.txtDip39.Text = Nothing
        Me.txtDip39.Top = 1.579807!
        Me.txtDip39.Width = 0.472441!
        '
        'txtDip40
        '
        Me.txtDip40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip40.Height = 0.1496063!
        Me.txtDip40.Left = 10.14583!
        Me.txtDip40.Name = "txtDip40"
        Me.txtDip40.Style = "text-align: center; "
        Me.txtDip40.Text = Nothing
        Me.txtDip40.Top = 1.579807!
        Me.txtDip40.Width = 0.472441!
        '
        'TextBox71
        '
        Me.TextBox71.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox71.Height = 0.1496063!
        Me.TextBox71.Left = 0!
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Style = "text-align: center; "
        Me.TextBox71.Text = "d"
        Me.TextBox71.Top = 1.579807!
        Me.TextBox71.Width = 0.472441!
        '
        'txtSit21
        '
        Me.txtSit21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit21.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit21.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit21.Height = 0.1496063!
        Me.txtSit21.Left = 0.8437502!
        Me.txtSit21.Name = "txtSit21"
        Me.txtSit21.Style = "text-align: center; "
        Me.txtSit21.Text = Nothing
        Me.txtSit21.Top = 1.739371!
        Me.txtSit21.Width = 0.472441!
        '
        'txtSit22
        '
        Me.txtSit22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit22.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit22.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit22.Height = 0.1496063!
        Me.txtSit22.Left = 1.333333!
        Me.txtSit22.Name = "txtSit22"
        Me.txtSit22.Style = "text-align: center; "
        Me.txtSit22.Text = Nothing
        Me.txtSit22.Top = 1.739371!
        Me.txtSit22.Width = 0.472441!
        '
        'txtSit23
        '
        Me.txtSit23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit23.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
