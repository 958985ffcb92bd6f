Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "InitializeComponent機能"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.txtT2Dip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip27.Height = 0.1496063!
        Me.txtT2Dip27.Left = 3.78125!
        Me.txtT2Dip27.Name = "txtT2Dip27"
        Me.txtT2Dip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip27.Text = Nothing
        Me.txtT2Dip27.Top = 4.363583!
        Me.txtT2Dip27.Width = 0.472441!
        '
        'txtT2Dip28
        '
        Me.txtT2Dip28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip28.Height = 0.1496063!
        Me.txtT2Dip28.Left = 4.270833!
        Me.txtT2Dip28.Name = "txtT2Dip28"
        Me.txtT2Dip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip28.Text = Nothing
        Me.txtT2Dip28.Top = 4.363583!
        Me.txtT2Dip28.Width = 0.472441!
        '
        'txtT2Dip29
        '
        Me.txtT2Dip29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip29.Height = 0.1496063!
        Me.txtT2Dip29.Left = 4.760416!
        Me.txtT2Dip29.Name = "txtT2Dip29"
        Me.txtT2Dip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip29.Text = Nothing
        Me.txtT2Dip29.Top = 4.363583!
        Me.txtT2Dip29.Width = 0.472441!
        '
        'txtT2Dip30
        '
        Me.txtT2Dip30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip30.Height = 0.1496063!
        Me.txtT2Dip30.Left = 5.25!
        Me.txtT2Dip30.Name = "txtT2Dip30"
        Me.txtT2Dip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip30.Text = Nothing
        Me.txtT2Dip30.Top = 4.363583!
        Me.txtT2Dip30.Width = 0.472441!
        '
        'txtT2Dip31
        '
        Me.txtT2Dip31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip31.Height = 0.1496063!
        Me.txtT2Dip31.Left = 5.739583!
        Me.txtT2Dip31.Name = "txtT2Dip31"
        Me.txtT2Dip31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip31.Text = Nothing
        Me.txtT2Dip31.Top = 4.363583!
        Me.txtT2Dip31.Width = 0.472441!
        '
        'txtT2Dip32
        '
        Me.txtT2Dip32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip32.Height = 0.1496063!
        Me.txtT2Dip32.Left = 6.229167!
        Me.txtT2Dip32.Name = "txtT2Dip32"
        Me.txtT2Dip32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip32.Text = Nothing
        Me.txtT2Dip32.Top = 4.363583!
        Me.txtT2Dip32.Width = 0.472441!
        '
        'txtT2Dip33
        '
        Me.txtT2Dip33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip33.Height = 0.1496063!
        Me.txtT2Dip33.Left = 6.71875!
        Me.txtT2Dip33.Name = "txtT2Dip33"
        Me.txtT2Dip33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip33.Text = Nothing
        Me.txtT2Dip33.Top = 4.363583!
        Me.txtT2Dip33.Width = 0.472441!
        '
        'txtT2Dip34
        '
        Me.txtT2Dip34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip34.Height = 0.1496063!
        Me.txtT2Dip34.Left = 7.208334!
        Me.txtT2Dip34.Name = "txtT2Dip34"
        Me.txtT2Dip34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip34.Text = Nothing
        Me.txtT2Dip34.Top = 4.363583!
        Me.txtT2Dip34.Width = 0.472441!
        '
        'txtT2Dip35
        '
        Me.txtT2Dip35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip35.Height = 0.1496063!
        Me.txtT2Dip35.Left = 7.697917!
        Me.txtT2Dip35.Name = "txtT2Dip35"
        Me.txtT2Dip35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip35.Text = Nothing
        Me.txtT2Dip35.Top = 4.363583!
        Me.txtT2Dip35.Width = 0.472441!
        '
        'txtT2Dip36
        '
        Me.txtT2Dip36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip36.Height = 0.1496063!
        Me.txtT2Dip36.Left = 8.1875!
        Me.txtT2Dip36.Name = "txtT2Dip36"
        Me.txtT2Dip36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip36.Text = Nothing
        Me.txtT2Dip36.Top = 4.363583!
        Me.txtT2Dip36.Width = 0.472441!
        '
        'txtT2Dip37
        '
        Me.txtT2Dip37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip37.Height = 0.1496063!
        Me.txtT2Dip37.Left = 8.677085!
        Me.txtT2Dip37.Name = "txtT2Dip37"
        Me.txtT2Dip37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip37.Text = Nothing
        Me.txtT2Dip37.Top = 4.363583!
        Me.txtT2Dip37.Width = 0.472441!
        '
        'txtT2Dip38
        '
        Me.txtT2Dip38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip38.Height = 0.1496063!
        Me.txtT2Dip38.Left = 9.166668!
        Me.txtT2Dip38.Name = "txtT2Dip38"
        Me.txtT2Dip38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip38.Text = Nothing
        Me.txtT2Dip38.Top = 4.363583!
        Me.txtT2Dip38.Width = 0.472441!
        '
        'txtT2Dip39
        '
        Me.txtT2Dip39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip39.Height = 0.1496063!
        Me.txtT2Dip39.Left = 9.656251!
        Me.txtT2Dip39.Name = "txtT2Dip39"
        Me.txtT2Dip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip39.Text = Nothing
        Me.txtT2Dip39.Top = 4.363583!
        Me.txtT2Dip39.Width = 0.472441!
        '
        'txtT2Dip40
        '
        Me.txtT2Dip40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip40.Height = 0.1496063!
        Me.txtT2Dip40.Left = 10.14583!
        Me.txtT2Dip40.Name = "txtT2Dip40"
        Me.txtT2Dip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip40.Text = Nothing
        Me.txtT2Dip40.Top = 4.363583!
        Me.txtT2Dip40.Width = 0.472441!
        '
        'TextBox520
        '
        Me.TextBox520.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox520.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox520.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox520.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox520.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox520.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox520.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox520.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox520.Height = 0.1496063!
        Me.TextBox520.Left = 0!
        Me.TextBox520.Name = "TextBox520"
        Me.TextBox520.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox520.Text = "DIP"
        Me.TextBox520.Top = 4.363583!
        Me.TextBox520.Width = 0.472441!
        '
        'txtT3Tsd22
        '
        Me.txtT3Tsd22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd22.Height = 0.1496063!
        Me.txtT3Tsd22.Left = 0.6041667!
        Me.txtT3Tsd22.Name = "txtT3Tsd22"
        Me.txtT3Tsd22.Style = "text-align: center; "
        Me.txtT3Tsd22.Text = Nothing
        Me.txtT3Tsd22.Top = 4.536106!
        Me.txtT3Tsd22.Width = 0.472441!
        '
        'txtT3Tsd23
        '
        Me.txtT3Tsd23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd23.Height = 0.1496063!
        Me.txtT3Tsd23.Left = 1.09375!
        Me.txtT3Tsd23.Name = "txtT3Tsd23"
        Me.txtT3Tsd23.Style = "text-align: center; "
        Me.txtT3Tsd23.Text = Nothing
        Me.txtT3Tsd23.Top = 4.536106!
        Me.txtT3Tsd23.Width = 0.472441!
        '
        'txtT3Tsd24
        '
        Me.txtT3Tsd24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd24.Height = 0.1496063!
        Me.txtT3Tsd24.Left = 1.583333!
        Me.txtT3Tsd24.Name = "txtT3Tsd24"
        Me.txtT3Tsd24.Style = "text-align: center; "
        Me.txtT3Tsd24.Text = Nothing
        Me.txtT3Tsd24.Top = 4.536106!
        Me.txtT3Tsd24.Width = 0.472441!
        '
        'txtT3Tsd25
        '
        Me.txtT3Tsd25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd25.Height = 0.1496063!
        Me.txtT3Tsd25.Left = 2.072917!
        Me.txtT3Tsd25.Name = "txtT3Tsd25"
        Me.txtT3Tsd25.Style = "text-align: center; "
        Me.txtT3Tsd25.Text = Nothing
        Me.txtT3Tsd25.Top = 4.536106!
        Me.txtT3Tsd25.Width = 0.472441!
        '
        'txtT3Tsd26
        '
        Me.txtT3Tsd26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd26.Height = 0.1496063!
        Me.txtT3Tsd26.Left = 2.5625!
        Me.txtT3Tsd26.Name = "txtT3Tsd26"
        Me.txtT3Tsd26.Style = "text-align: center; "
        Me.txtT3Tsd26.Text = Nothing
        Me.txtT3Tsd26.Top = 4.536106!
        Me.txtT3Tsd26.Width = 0.472441!
        '
        'txtT3Tsd27
        '
        Me.txtT3Tsd27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd27.Height = 0.1496063!
        Me.txtT3Tsd27.Left = 3.052083!
        Me.txtT3Tsd27.Name = "txtT3Tsd27"
        Me.txtT3Tsd27.Style = "text-align: center; "
        Me.txtT3Tsd27.Text = Nothing
        Me.txtT3Tsd27.Top = 4.536106!
        Me.txtT3Tsd27.Width = 0.472441!
        '
        'txtT3Tsd28
        '
        Me.txtT3Tsd28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd28.Height = 0.1496063!
        Me.txtT3Tsd28.Left = 3.541667!
        Me.txtT3Tsd28.Name = "txtT3Tsd28"
        Me.txtT3Tsd28.Style = "text-align: center; "
        Me.txtT3Tsd28.Text = Nothing
        Me.txtT3Tsd28.Top = 4.536106!
        Me.txtT3Tsd28.Width = 0.472441!
        '
        'txtT3Tsd29
        '
        Me.txtT3Tsd29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd29.Height = 0.1496063!
        Me.txtT3Tsd29.Left = 4.03125!
        Me.txtT3Tsd29.Name = "txtT3Tsd29"
        Me.txtT3Tsd29.Style = "text-align: center; "
        Me.txtT3Tsd29.Text = Nothing
        Me.txtT3Tsd29.Top = 4.536106!
        Me.txtT3Tsd29.Width = 0.472441!
        '
        'txtT3Tsd30
        '
        Me.txtT3Tsd30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd30.Height = 0.1496063!
        Me.txtT3Tsd30.Left = 4.520833!
        Me.txtT3Tsd30.Name = "txtT3Tsd30"
        Me.txtT3Tsd30.Style = "text-align: center; "
        Me.txtT3Tsd30.Text = Nothing
        Me.txtT3Tsd30.Top = 4.536106!
        Me.txtT3Tsd30.Width = 0.472441!
        '
        'txtT3Tsd31
        '
        Me.txtT3Tsd31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd31.Height = 0.1496063!
        Me.txtT3Tsd31.Left = 5.010417!
        Me.txtT3Tsd31.Name = "txtT3Tsd31"
        Me.txtT3Tsd31.Style = "text-align: center; "
        Me.txtT3Tsd31.Text = Nothing
        Me.txtT3Tsd31.Top = 4.536106!
        Me.txtT3Tsd31.Width = 0.472441!
        '
        'txtT3Tsd32
        '
        Me.txtT3Tsd32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd32.Height = 0.1496063!
        Me.txtT3Tsd32.Left = 5.5!
        Me.txtT3Tsd32.Name = "txtT3Tsd32"
        Me.txtT3Tsd32.Style = "text-align: center; "
        Me.txtT3Tsd32.Text = Nothing
        Me.txtT3Tsd32.Top = 4.536106!
        Me.txtT3Tsd32.Width = 0.472441!
        '
        'txtT3Tsd33
        '
        Me.txtT3Tsd33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd33.Height = 0.1496063!
        Me.txtT3Tsd33.Left = 5.989583!
        Me.txtT3Tsd33.Name = "txtT3Tsd33"
        Me.txtT3Tsd33.Style = "text-align: center; "
        Me.txtT3Tsd33.Text = Nothing
        Me.txtT3Tsd33.Top = 4.536106!
        Me.txtT3Tsd33.Width = 0.472441!
        '
        'txtT3Tsd34
        '
        Me.txtT3Tsd34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd34.Height = 0.1496063!
        Me.txtT3Tsd34.Left = 6.479167!
        Me.txtT3Tsd34.Name = "txtT3Tsd34"
        Me.txtT3Tsd34.Style = "text-align: center; "
        Me.txtT3Tsd34.Text = Nothing
        Me.txtT3Tsd34.Top = 4.536106!
        Me.txtT3Tsd34.Width = 0.472441!
        '
        'txtT3Tsd35
        '
        Me.txtT3Tsd35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd35.Height = 0.1496063!
        Me.txtT3Tsd35.Left = 6.96875!
        Me.txtT3Tsd35.Name = "txtT3Tsd35"
        Me.txtT3Tsd35.Style = "text-align: center; "
        Me.txtT3Tsd35.Text = Nothing
        Me.txtT3Tsd35.Top = 4.536106!
        Me.txtT3Tsd35.Width = 0.472441!
        '
        'txtT3Tsd36
        '
        Me.txtT3Tsd36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd36.Height = 0.1496063!
        Me.txtT3Tsd36.Left = 7.458333!
        Me.txtT3Tsd36.Name = "txtT3Tsd36"
        Me.txtT3Tsd36.Style = "text-align: center; "
        Me.txtT3Tsd36.Text = Nothing
        Me.txtT3Tsd36.Top = 4.536106!
        Me.txtT3Tsd36.Width = 0.472441!
        '
        'txtT3Tsd37
        '
        Me.txtT3Tsd37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd37.Height = 0.1496063!
        Me.txtT3Tsd37.Left = 7.947917!
        Me.txtT3Tsd37.Name = "txtT3Tsd37"
        Me.txtT3Tsd37.Style = "text-align: center; "
        Me.txtT3Tsd37.Text = Nothing
        Me.txtT3Tsd37.Top = 4.536106!
        Me.txtT3Tsd37.Width = 0.472441!
        '
        'txtT3Tsd38
        '
        Me.txtT3Tsd38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd38.Height = 0.1496063!
        Me.txtT3Tsd38.Left = 8.4375!
        Me.txtT3Tsd38.Name = "txtT3Tsd38"
        Me.txtT3Tsd38.Style = "text-align: center; "
        Me.txtT3Tsd38.Text = Nothing
        Me.txtT3Tsd38.Top = 4.536106!
        Me.txtT3Tsd38.Width = 0.472441!
        '
        'txtT3Tsd39
        '
        Me.txtT3Tsd39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd39.Height = 0.1496063!
        Me.txtT3Tsd39.Left = 8.927083!
        Me.txtT3Tsd39.Name = "txtT3Tsd39"
        Me.txtT3Tsd39.Style = "text-align: center; "
        Me.txtT3Tsd39.Text = Nothing
        Me.txtT3Tsd39.Top = 4.536106!
        Me.txtT3Tsd39.Width = 0.472441!
        '
        'txtT3Tsd40
        '
        Me.txtT3Tsd40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd40.Height = 0.1496063!
        Me.txtT3Tsd40.Left = 9.416667!
        Me.txtT3Tsd40.Name = "txtT3Tsd40"
        Me.txtT3Tsd40.Style = "text-align: center; "
        Me.txtT3Tsd40.Text = Nothing
        Me.txtT3Tsd40.Top = 4.536106!
        Me.txtT3Tsd40.Width = 0.472441!
        '
        'txtT3Tsd41
        '
        Me.txtT3Tsd41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd41.Height = 0.1496063!
        Me.txtT3Tsd41.Left = 9.90625!
        Me.txtT3Tsd41.Name = "txtT3Tsd41"
        Me.txtT3Tsd41.Style = "text-align: center; "
        Me.txtT3Tsd41.Text = Nothing
        Me.txtT3Tsd41.Top = 4.536106!
        Me.txtT3Tsd41.Width = 0.472441!
        '
        'txtT3Tsd42
        '
        Me.txtT3Tsd42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tsd42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tsd42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tsd42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tsd42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tsd42.Height = 0.1496063!
        Me.txtT3Tsd42.Left = 10.39583!
        Me.txtT3Tsd42.Name = "txtT3Tsd42"
        Me.txtT3Tsd42.Style = "text-align: center; "
        Me.txtT3Tsd42.Text = Nothing
        Me.txtT3Tsd42.Top = 4.536106!
        Me.txtT3Tsd42.Width = 0.472441!
        '
        'TextBox542
        '
        Me.TextBox542.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox542.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox542.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox542.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox542.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox542.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox542.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox542.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox542.Height = 0.1496063!
        Me.TextBox542.Left = 0!
        Me.TextBox542.Name = "TextBox542"
        Me.TextBox542.Style = "text-align: right; "
        Me.TextBox542.Text = "③ Tsd"
        Me.TextBox542.Top = 4.536106!
        Me.TextBox542.Width = 0.472441!
        '
        'txtT3Tse22
        '
        Me.txtT3Tse22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Tse22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse22.Height = 0.1496063!
        Me.txtT3Tse22.Left = 0.6041667!
        Me.txtT3Tse22.Name = "txtT3Tse22"
        Me.txtT3Tse22.Style = "text-align: center; "
        Me.txtT3Tse22.Text = Nothing
        Me.txtT3Tse22.Top = 4.687795!
        Me.txtT3Tse22.Width = 0.472441!
    End Sub
#End Region
End Class
