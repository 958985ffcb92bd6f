Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txtDip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip25.Height = 0.1496063!
        Me.txtDip25.Left = 2.802083!
        Me.txtDip25.Name = "txtDip25"
        Me.txtDip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip25.Text = Nothing
        Me.txtDip25.Top = 3.912568!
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
        Me.txtDip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip26.Text = Nothing
        Me.txtDip26.Top = 3.912568!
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
        Me.txtDip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip27.Text = Nothing
        Me.txtDip27.Top = 3.912568!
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
        Me.txtDip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip28.Text = Nothing
        Me.txtDip28.Top = 3.912568!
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
        Me.txtDip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip29.Text = Nothing
        Me.txtDip29.Top = 3.912568!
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
        Me.txtDip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip30.Text = Nothing
        Me.txtDip30.Top = 3.912568!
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
        Me.txtDip31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip31.Text = Nothing
        Me.txtDip31.Top = 3.912568!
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
        Me.txtDip32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip32.Text = Nothing
        Me.txtDip32.Top = 3.912568!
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
        Me.txtDip33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip33.Text = Nothing
        Me.txtDip33.Top = 3.912568!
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
        Me.txtDip34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip34.Text = Nothing
        Me.txtDip34.Top = 3.912568!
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
        Me.txtDip35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip35.Text = Nothing
        Me.txtDip35.Top = 3.912568!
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
        Me.txtDip36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip36.Text = Nothing
        Me.txtDip36.Top = 3.912568!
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
        Me.txtDip37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip37.Text = Nothing
        Me.txtDip37.Top = 3.912568!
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
        Me.txtDip38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip38.Text = Nothing
        Me.txtDip38.Top = 3.912568!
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
        Me.txtDip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip39.Text = Nothing
        Me.txtDip39.Top = 3.912568!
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
        Me.txtDip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip40.Text = Nothing
        Me.txtDip40.Top = 3.912568!
        Me.txtDip40.Width = 0.472441!
        '
        'TextBox72
        '
        Me.TextBox72.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox72.Height = 0.1496063!
        Me.TextBox72.Left = 0!
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox72.Text = "d"
        Me.TextBox72.Top = 3.912568!
        Me.TextBox72.Width = 0.472441!
        '
        'txtV22
        '
        Me.txtV22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.RightColor = System.Drawing.Color.Black
        Me.txtV22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Border.TopColor = System.Drawing.Color.Black
        Me.txtV22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV22.Height = 0.1496063!
        Me.txtV22.Left = 0.6041667!
        Me.txtV22.Name = "txtV22"
        Me.txtV22.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV22.Text = Nothing
        Me.txtV22.Top = 4.16634!
        Me.txtV22.Width = 0.472441!
        '
        'txtV23
        '
        Me.txtV23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.RightColor = System.Drawing.Color.Black
        Me.txtV23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Border.TopColor = System.Drawing.Color.Black
        Me.txtV23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV23.Height = 0.1496063!
        Me.txtV23.Left = 1.09375!
        Me.txtV23.Name = "txtV23"
        Me.txtV23.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV23.Text = Nothing
        Me.txtV23.Top = 4.16634!
        Me.txtV23.Width = 0.472441!
        '
        'txtV24
        '
        Me.txtV24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.RightColor = System.Drawing.Color.Black
        Me.txtV24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Border.TopColor = System.Drawing.Color.Black
        Me.txtV24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV24.Height = 0.1496063!
        Me.txtV24.Left = 1.583333!
        Me.txtV24.Name = "txtV24"
        Me.txtV24.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV24.Text = Nothing
        Me.txtV24.Top = 4.16634!
        Me.txtV24.Width = 0.472441!
        '
        'txtV25
        '
        Me.txtV25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.RightColor = System.Drawing.Color.Black
        Me.txtV25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Border.TopColor = System.Drawing.Color.Black
        Me.txtV25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV25.Height = 0.1496063!
        Me.txtV25.Left = 2.072917!
        Me.txtV25.Name = "txtV25"
        Me.txtV25.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV25.Text = Nothing
        Me.txtV25.Top = 4.16634!
        Me.txtV25.Width = 0.472441!
        '
        'txtV26
        '
        Me.txtV26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.RightColor = System.Drawing.Color.Black
        Me.txtV26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Border.TopColor = System.Drawing.Color.Black
        Me.txtV26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV26.Height = 0.1496063!
        Me.txtV26.Left = 2.5625!
        Me.txtV26.Name = "txtV26"
        Me.txtV26.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV26.Text = Nothing
        Me.txtV26.Top = 4.16634!
        Me.txtV26.Width = 0.472441!
        '
        'txtV27
        '
        Me.txtV27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.RightColor = System.Drawing.Color.Black
        Me.txtV27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Border.TopColor = System.Drawing.Color.Black
        Me.txtV27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV27.Height = 0.1496063!
        Me.txtV27.Left = 3.052083!
        Me.txtV27.Name = "txtV27"
        Me.txtV27.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV27.Text = Nothing
        Me.txtV27.Top = 4.16634!
        Me.txtV27.Width = 0.472441!
        '
        'txtV28
        '
        Me.txtV28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.RightColor = System.Drawing.Color.Black
        Me.txtV28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Border.TopColor = System.Drawing.Color.Black
        Me.txtV28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV28.Height = 0.1496063!
        Me.txtV28.Left = 3.541667!
        Me.txtV28.Name = "txtV28"
        Me.txtV28.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV28.Text = Nothing
        Me.txtV28.Top = 4.16634!
        Me.txtV28.Width = 0.472441!
        '
        'txtV29
        '
        Me.txtV29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.RightColor = System.Drawing.Color.Black
        Me.txtV29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Border.TopColor = System.Drawing.Color.Black
        Me.txtV29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV29.Height = 0.1496063!
        Me.txtV29.Left = 4.03125!
        Me.txtV29.Name = "txtV29"
        Me.txtV29.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV29.Text = Nothing
        Me.txtV29.Top = 4.16634!
        Me.txtV29.Width = 0.472441!
        '
        'txtV30
        '
        Me.txtV30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.RightColor = System.Drawing.Color.Black
        Me.txtV30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Border.TopColor = System.Drawing.Color.Black
        Me.txtV30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV30.Height = 0.1496063!
        Me.txtV30.Left = 4.520833!
        Me.txtV30.Name = "txtV30"
        Me.txtV30.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV30.Text = Nothing
        Me.txtV30.Top = 4.16634!
        Me.txtV30.Width = 0.472441!
        '
        'txtV31
        '
        Me.txtV31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.RightColor = System.Drawing.Color.Black
        Me.txtV31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Border.TopColor = System.Drawing.Color.Black
        Me.txtV31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV31.Height = 0.1496063!
        Me.txtV31.Left = 5.010417!
        Me.txtV31.Name = "txtV31"
        Me.txtV31.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV31.Text = Nothing
        Me.txtV31.Top = 4.16634!
        Me.txtV31.Width = 0.472441!
        '
        'txtV32
        '
        Me.txtV32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.RightColor = System.Drawing.Color.Black
        Me.txtV32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Border.TopColor = System.Drawing.Color.Black
        Me.txtV32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV32.Height = 0.1496063!
        Me.txtV32.Left = 5.5!
        Me.txtV32.Name = "txtV32"
        Me.txtV32.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV32.Text = Nothing
        Me.txtV32.Top = 4.16634!
        Me.txtV32.Width = 0.472441!
        '
        'txtV33
        '
        Me.txtV33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.RightColor = System.Drawing.Color.Black
        Me.txtV33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Border.TopColor = System.Drawing.Color.Black
        Me.txtV33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV33.Height = 0.1496063!
        Me.txtV33.Left = 5.989583!
        Me.txtV33.Name = "txtV33"
        Me.txtV33.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV33.Text = Nothing
        Me.txtV33.Top = 4.16634!
        Me.txtV33.Width = 0.472441!
        '
        'txtV34
        '
        Me.txtV34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.RightColor = System.Drawing.Color.Black
        Me.txtV34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Border.TopColor = System.Drawing.Color.Black
        Me.txtV34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV34.Height = 0.1496063!
        Me.txtV34.Left = 6.479167!
        Me.txtV34.Name = "txtV34"
        Me.txtV34.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV34.Text = Nothing
        Me.txtV34.Top = 4.16634!
        Me.txtV34.Width = 0.472441!
        '
        'txtV35
        '
        Me.txtV35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.RightColor = System.Drawing.Color.Black
        Me.txtV35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Border.TopColor = System.Drawing.Color.Black
        Me.txtV35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV35.Height = 0.1496063!
        Me.txtV35.Left = 6.96875!
        Me.txtV35.Name = "txtV35"
        Me.txtV35.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV35.Text = Nothing
        Me.txtV35.Top = 4.16634!
        Me.txtV35.Width = 0.472441!
        '
        'txtV36
        '
        Me.txtV36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.RightColor = System.Drawing.Color.Black
        Me.txtV36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Border.TopColor = System.Drawing.Color.Black
        Me.txtV36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV36.Height = 0.1496063!
        Me.txtV36.Left = 7.458333!
        Me.txtV36.Name = "txtV36"
        Me.txtV36.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV36.Text = Nothing
        Me.txtV36.Top = 4.16634!
        Me.txtV36.Width = 0.472441!
        '
        'txtV37
        '
        Me.txtV37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.RightColor = System.Drawing.Color.Black
        Me.txtV37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Border.TopColor = System.Drawing.Color.Black
        Me.txtV37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV37.Height = 0.1496063!
        Me.txtV37.Left = 7.947917!
        Me.txtV37.Name = "txtV37"
        Me.txtV37.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV37.Text = Nothing
        Me.txtV37.Top = 4.16634!
        Me.txtV37.Width = 0.472441!
        '
        'txtV38
        '
        Me.txtV38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.RightColor = System.Drawing.Color.Black
        Me.txtV38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Border.TopColor = System.Drawing.Color.Black
        Me.txtV38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV38.Height = 0.1496063!
        Me.txtV38.Left = 8.4375!
        Me.txtV38.Name = "txtV38"
        Me.txtV38.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV38.Text = Nothing
        Me.txtV38.Top = 4.16634!
        Me.txtV38.Width = 0.472441!
        '
        'txtV39
        '
        Me.txtV39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.RightColor = System.Drawing.Color.Black
        Me.txtV39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Border.TopColor = System.Drawing.Color.Black
        Me.txtV39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV39.Height = 0.1496063!
        Me.txtV39.Left = 8.927083!
        Me.txtV39.Name = "txtV39"
        Me.txtV39.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV39.Text = Nothing
        Me.txtV39.Top = 4.16634!
        Me.txtV39.Width = 0.472441!
        '
        'txtV40
        '
        Me.txtV40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.RightColor = System.Drawing.Color.Black
        Me.txtV40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Border.TopColor = System.Drawing.Color.Black
        Me.txtV40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV40.Height = 0.1496063!
        Me.txtV40.Left = 9.416667!
        Me.txtV40.Name = "txtV40"
        Me.txtV40.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV40.Text = Nothing
        Me.txtV40.Top = 4.16634!
        Me.txtV40.Width = 0.472441!
        '
        'txtV41
        '
        Me.txtV41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.RightColor = System.Drawing.Color.Black
        Me.txtV41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Border.TopColor = System.Drawing.Color.Black
        Me.txtV41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV41.Height = 0.1496063!
        Me.txtV41.Left = 9.906249!
        Me.txtV41.Name = "txtV41"
        Me.txtV41.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV41.Text = Nothing
        Me.txtV41.Top = 4.16634!
        Me.txtV41.Width = 0.472441!
        '
        'txtV42
        '
        Me.txtV42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.RightColor = System.Drawing.Color.Black
        Me.txtV42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Border.TopColor = System.Drawing.Color.Black
        Me.txtV42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV42.Height = 0.1496063!
        Me.txtV42.Left = 10.39583!
        Me.txtV42.Name = "txtV42"
        Me.txtV42.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV42.Text = Nothing
        Me.txtV42.Top = 4.16634!
        Me.txtV42.Width = 0.472441!
        '
        'TextBox95
        '
        Me.TextBox95.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox95.Height = 0.1496063!
        Me.TextBox95.Left = 0!
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox95.Text = "V"
        Me.TextBox95.Top = 4.16634!
        Me.TextBox95.Width = 0.472441!
        '
        'txtG22
        '
        Me.txtG22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Border.RightColor = System.Drawing.Color.Black
        Me.txtG22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Border.TopColor = System.Drawing.Color.Black
        Me.txtG22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG22.Height = 0.1496063!
        Me.txtG22.Left = 0.6041667!
        Me.txtG22.Name = "txtG22"
        Me.txtG22.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "

    End Sub
End Class
