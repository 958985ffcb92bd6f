Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'コード変更には ActiveReports のデザイナを使用して下さい。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Me.txtSit23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit23.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit23.Height = 0.1496063!
        Me.txtSit23.Left = 1.822916!
        Me.txtSit23.Name = "txtSit23"
        Me.txtSit23.Style = "text-align: center; "
        Me.txtSit23.Text = Nothing
        Me.txtSit23.Top = 1.739371!
        Me.txtSit23.Width = 0.472441!
        '
        'txtSit24
        '
        Me.txtSit24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit24.Height = 0.1496063!
        Me.txtSit24.Left = 2.3125!
        Me.txtSit24.Name = "txtSit24"
        Me.txtSit24.Style = "text-align: center; "
        Me.txtSit24.Text = Nothing
        Me.txtSit24.Top = 1.739371!
        Me.txtSit24.Width = 0.472441!
        '
        'txtSit25
        '
        Me.txtSit25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit25.Height = 0.1496063!
        Me.txtSit25.Left = 2.802083!
        Me.txtSit25.Name = "txtSit25"
        Me.txtSit25.Style = "text-align: center; "
        Me.txtSit25.Text = Nothing
        Me.txtSit25.Top = 1.739371!
        Me.txtSit25.Width = 0.472441!
        '
        'txtSit26
        '
        Me.txtSit26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit26.Height = 0.1496063!
        Me.txtSit26.Left = 3.291666!
        Me.txtSit26.Name = "txtSit26"
        Me.txtSit26.Style = "text-align: center; "
        Me.txtSit26.Text = Nothing
        Me.txtSit26.Top = 1.739371!
        Me.txtSit26.Width = 0.472441!
        '
        'txtSit27
        '
        Me.txtSit27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit27.Height = 0.1496063!
        Me.txtSit27.Left = 3.78125!
        Me.txtSit27.Name = "txtSit27"
        Me.txtSit27.Style = "text-align: center; "
        Me.txtSit27.Text = Nothing
        Me.txtSit27.Top = 1.739371!
        Me.txtSit27.Width = 0.472441!
        '
        'txtSit28
        '
        Me.txtSit28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit28.Height = 0.1496063!
        Me.txtSit28.Left = 4.270833!
        Me.txtSit28.Name = "txtSit28"
        Me.txtSit28.Style = "text-align: center; "
        Me.txtSit28.Text = Nothing
        Me.txtSit28.Top = 1.739371!
        Me.txtSit28.Width = 0.472441!
        '
        'txtSit29
        '
        Me.txtSit29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit29.Height = 0.1496063!
        Me.txtSit29.Left = 4.760416!
        Me.txtSit29.Name = "txtSit29"
        Me.txtSit29.Style = "text-align: center; "
        Me.txtSit29.Text = Nothing
        Me.txtSit29.Top = 1.739371!
        Me.txtSit29.Width = 0.472441!
        '
        'txtSit30
        '
        Me.txtSit30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit30.Height = 0.1496063!
        Me.txtSit30.Left = 5.25!
        Me.txtSit30.Name = "txtSit30"
        Me.txtSit30.Style = "text-align: center; "
        Me.txtSit30.Text = Nothing
        Me.txtSit30.Top = 1.739371!
        Me.txtSit30.Width = 0.472441!
        '
        'txtSit31
        '
        Me.txtSit31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit31.Height = 0.1496063!
        Me.txtSit31.Left = 5.739583!
        Me.txtSit31.Name = "txtSit31"
        Me.txtSit31.Style = "text-align: center; "
        Me.txtSit31.Text = Nothing
        Me.txtSit31.Top = 1.739371!
        Me.txtSit31.Width = 0.472441!
        '
        'txtSit32
        '
        Me.txtSit32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit32.Height = 0.1496063!
        Me.txtSit32.Left = 6.229167!
        Me.txtSit32.Name = "txtSit32"
        Me.txtSit32.Style = "text-align: center; "
        Me.txtSit32.Text = Nothing
        Me.txtSit32.Top = 1.739371!
        Me.txtSit32.Width = 0.472441!
        '
        'txtSit33
        '
        Me.txtSit33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit33.Height = 0.1496063!
        Me.txtSit33.Left = 6.71875!
        Me.txtSit33.Name = "txtSit33"
        Me.txtSit33.Style = "text-align: center; "
        Me.txtSit33.Text = Nothing
        Me.txtSit33.Top = 1.739371!
        Me.txtSit33.Width = 0.472441!
        '
        'txtSit34
        '
        Me.txtSit34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit34.Height = 0.1496063!
        Me.txtSit34.Left = 7.208333!
        Me.txtSit34.Name = "txtSit34"
        Me.txtSit34.Style = "text-align: center; "
        Me.txtSit34.Text = Nothing
        Me.txtSit34.Top = 1.739371!
        Me.txtSit34.Width = 0.472441!
        '
        'txtSit35
        '
        Me.txtSit35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit35.Height = 0.1496063!
        Me.txtSit35.Left = 7.697917!
        Me.txtSit35.Name = "txtSit35"
        Me.txtSit35.Style = "text-align: center; "
        Me.txtSit35.Text = Nothing
        Me.txtSit35.Top = 1.739371!
        Me.txtSit35.Width = 0.472441!
        '
        'txtSit36
        '
        Me.txtSit36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit36.Height = 0.1496063!
        Me.txtSit36.Left = 8.1875!
        Me.txtSit36.Name = "txtSit36"
        Me.txtSit36.Style = "text-align: center; "
        Me.txtSit36.Text = Nothing
        Me.txtSit36.Top = 1.739371!
        Me.txtSit36.Width = 0.472441!
        '
        'txtSit37
        '
        Me.txtSit37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Border.RightColor = System.Drawing.Color.Black
        Me.txtSit37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Border.TopColor = System.Drawing.Color.Black
        Me.txtSit37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit37.Height = 0.1496063!
        Me.txtSit37.Left = 8.677085!
        Me.txtSit37.Name = "txtSit37"
        Me.txtSit37.Style = "text-align: center; "
        Me.txtSit37.Text = Nothing
        Me.txtSit37.Top = 1.739371!
        Me.txtSit37.Width = 0.472441!
        '
        'txtSit38
        '
        Me.txtSit38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtSit38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtSit38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtSit38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
