Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits DataDynamics.ActiveReports.ActiveReport3
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.txtT2Dip30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip30.Height = 0.1496063!
        Me.txtT2Dip30.Left = 5.25!
        Me.txtT2Dip30.Name = "txtT2Dip30"
        Me.txtT2Dip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip30.Text = Nothing
        Me.txtT2Dip30.Top = 3.196917!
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
        Me.txtT2Dip31.Top = 3.196917!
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
        Me.txtT2Dip32.Top = 3.196917!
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
        Me.txtT2Dip33.Top = 3.196917!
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
        Me.txtT2Dip34.Top = 3.196917!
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
        Me.txtT2Dip35.Top = 3.196917!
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
        Me.txtT2Dip36.Top = 3.196917!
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
        Me.txtT2Dip37.Top = 3.196917!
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
        Me.txtT2Dip38.Top = 3.196917!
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
        Me.txtT2Dip39.Top = 3.196917!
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
        Me.txtT2Dip40.Top = 3.196917!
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
        Me.TextBox520.Top = 3.196917!
        Me.TextBox520.Width = 0.472441!
        '
        'Line6
        '
        Me.Line6.Border.BottomColor = System.Drawing.Color.Black
        Me.Line6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.LeftColor = System.Drawing.Color.Black
        Me.Line6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.RightColor = System.Drawing.Color.Black
        Me.Line6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.TopColor = System.Drawing.Color.Black
        Me.Line6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Height = 0!
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.34375!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 3.34375!
        Me.Line6.Y2 = 3.34375!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.Black
        Me.Line7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.LeftColor = System.Drawing.Color.Black
        Me.Line7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.RightColor = System.Drawing.Color.Black
        Me.Line7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.TopColor = System.Drawing.Color.Black
        Me.Line7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Height = 0!
        Me.Line7.Left = 0!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.637499!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 3.637499!
        Me.Line7.Y2 = 3.637499!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Height = 0!
        Me.Line8.Left = 0!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.80625!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 3.80625!
        Me.Line8.Y2 = 3.80625!
        '
        'txtTNo43
        '
        Me.txtTNo43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo43.Height = 0.1496063!
        Me.txtTNo43.Left = 0.6041667!
        Me.txtTNo43.Name = "txtTNo43"
        Me.txtTNo43.Style = "text-align: center; "
        Me.txtTNo43.Text = Nothing
        Me.txtTNo43.Top = 3.650213!
        Me.txtTNo43.Width = 0.472441!
        '
        'txtTNo44
        '
        Me.txtTNo44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo44.Height = 0.1496063!
        Me.txtTNo44.Left = 1.09375!
        Me.txtTNo44.Name = "txtTNo44"
        Me.txtTNo44.Style = "text-align: center; "
        Me.txtTNo44.Text = Nothing
        Me.txtTNo44.Top = 3.650213!
        Me.txtTNo44.Width = 0.472441!
        '
        'txtTNo45
        '
        Me.txtTNo45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo45.Height = 0.1496063!
        Me.txtTNo45.Left = 1.583333!
        Me.txtTNo45.Name = "txtTNo45"
        Me.txtTNo45.Style = "text-align: center; "
        Me.txtTNo45.Text = Nothing
        Me.txtTNo45.Top = 3.650213!
        Me.txtTNo45.Width = 0.472441!
        '
        'txtTNo46
        '
        Me.txtTNo46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo46.Height = 0.1496063!
        Me.txtTNo46.Left = 2.072917!
        Me.txtTNo46.Name = "txtTNo46"
        Me.txtTNo46.Style = "text-align: center; "
        Me.txtTNo46.Text = Nothing
        Me.txtTNo46.Top = 3.650213!
        Me.txtTNo46.Width = 0.472441!
        '
        'txtTNo47
        '
        Me.txtTNo47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo47.Height = 0.1496063!
        Me.txtTNo47.Left = 2.5625!
        Me.txtTNo47.Name = "txtTNo47"
        Me.txtTNo47.Style = "text-align: center; "
        Me.txtTNo47.Text = Nothing
        Me.txtTNo47.Top = 3.650213!
        Me.txtTNo47.Width = 0.472441!
        '
        'txtTNo48
        '
        Me.txtTNo48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo48.Height = 0.1496063!
        Me.txtTNo48.Left = 3.052083!
        Me.txtTNo48.Name = "txtTNo48"
        Me.txtTNo48.Style = "text-align: center; "
        Me.txtTNo48.Text = Nothing
        Me.txtTNo48.Top = 3.650213!
        Me.txtTNo48.Width = 0.472441!
        '
        'txtTNo49
        '
        Me.txtTNo49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo49.Height = 0.1496063!
        Me.txtTNo49.Left = 3.541667!
        Me.txtTNo49.Name = "txtTNo49"
        Me.txtTNo49.Style = "text-align: center; "
        Me.txtTNo49.Text = Nothing
        Me.txtTNo49.Top = 3.650213!
        Me.txtTNo49.Width = 0.472441!
        '
        'txtTNo50
        '
        Me.txtTNo50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo50.Height = 0.1496063!
        Me.txtTNo50.Left = 4.03125!
        Me.txtTNo50.Name = "txtTNo50"
        Me.txtTNo50.Style = "text-align: center; "
        Me.txtTNo50.Text = Nothing
        Me.txtTNo50.Top = 3.650213!
        Me.txtTNo50.Width = 0.472441!
        '
        'txtTNo51
        '
        Me.txtTNo51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo51.Height = 0.1496063!
        Me.txtTNo51.Left = 4.520833!
        Me.txtTNo51.Name = "txtTNo51"
        Me.txtTNo51.Style = "text-align: center; "
        Me.txtTNo51.Text = Nothing
        Me.txtTNo51.Top = 3.650213!
        Me.txtTNo51.Width = 0.472441!
        '
        'txtTNo52
        '
        Me.txtTNo52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo52.Height = 0.1496063!
        Me.txtTNo52.Left = 5.010417!
        Me.txtTNo52.Name = "txtTNo52"
        Me.txtTNo52.Style = "text-align: center; "
        Me.txtTNo52.Text = Nothing
        Me.txtTNo52.Top = 3.650213!
        Me.txtTNo52.Width = 0.472441!
        '
        'txtTNo53
        '
        Me.txtTNo53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo53.Height = 0.1496063!
        Me.txtTNo53.Left = 5.5!
        Me.txtTNo53.Name = "txtTNo53"
        Me.txtTNo53.Style = "text-align: center; "
        Me.txtTNo53.Text = Nothing
        Me.txtTNo53.Top = 3.650213!
        Me.txtTNo53.Width = 0.472441!
        '
        'txtTNo54
        '
        Me.txtTNo54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo54.Height = 0.1496063!
        Me.txtTNo54.Left = 5.989583!
        Me.txtTNo54.Name = "txtTNo54"
        Me.txtTNo54.Style = "text-align: center; "
        Me.txtTNo54.Text = Nothing
        Me.txtTNo54.Top = 3.650213!
        Me.txtTNo54.Width = 0.472441!
        '
        'txtTNo55
        '
        Me.txtTNo55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo55.Height = 0.1496063!
        Me.txtTNo55.Left = 6.479167!
        Me.txtTNo55.Name = "txtTNo55"
        Me.txtTNo55.Style = "text-align: center; "
        Me.txtTNo55.Text = Nothing
        Me.txtTNo55.Top = 3.650213!
        Me.txtTNo55.Width = 0.472441!
        '
        'txtTNo56
        '
        Me.txtTNo56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo56.Height = 0.1496063!
        Me.txtTNo56.Left = 6.96875!
        Me.txtTNo56.Name = "txtTNo56"
        Me.txtTNo56.Style = "text-align: center; "
        Me.txtTNo56.Text = Nothing
        Me.txtTNo56.Top = 3.650213!
        Me.txtTNo56.Width = 0.472441!
        '
        'txtTNo57
        '
        Me.txtTNo57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo57.Height = 0.1496063!
        Me.txtTNo57.Left = 7.458333!
        Me.txtTNo57.Name = "txtTNo57"
        Me.txtTNo57.Style = "text-align: center; "
        Me.txtTNo57.Text = Nothing
        Me.txtTNo57.Top = 3.650213!
        Me.txtTNo57.Width = 0.472441!
        '
        'txtTNo58
        '
        Me.txtTNo58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo58.Height = 0.1496063!
        Me.txtTNo58.Left = 7.947917!
        Me.txtTNo58.Name = "txtTNo58"
        Me.txtTNo58.Style = "text-align: center; "
        Me.txtTNo58.Text = Nothing
        Me.txtTNo58.Top = 3.650213!
        Me.txtTNo58.Width = 0.472441!
        '
        'txtTNo59
        '
        Me.txtTNo59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo59.Height = 0.1496063!
        Me.txtTNo59.Left = 8.4375!
        Me.txtTNo59.Name = "txtTNo59"
        Me.txtTNo59.Style = "text-align: center; "
        Me.txtTNo59.Text = Nothing
        Me.txtTNo59.Top = 3.650213!
        Me.txtTNo59.Width = 0.472441!
        '
        'txtTNo60
        '
        Me.txtTNo60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo60.Height = 0.1496063!
        Me.txtTNo60.Left = 8.927083!
        Me.txtTNo60.Name = "txtTNo60"
        Me.txtTNo60.Style = "text-align: center; "
        Me.txtTNo60.Text = Nothing
        Me.txtTNo60.Top = 3.650213!
        Me.txtTNo60.Width = 0.472441!
        '
        'txtTNo61
        '
        Me.txtTNo61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo61.Height = 0.1496063!
        Me.txtTNo61.Left = 9.416667!
        Me.txtTNo61.Name = "txtTNo61"
        Me.txtTNo61.Style = "text-align: center; "
        Me.txtTNo61.Text = Nothing
        Me.txtTNo61.Top = 3.650213!
        Me.txtTNo61.Width = 0.472441!
        '
        'txtTNo62
        '
        Me.txtTNo62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo62.Height = 0.1496063!
        Me.txtTNo62.Left = 9.90625!
        Me.txtTNo62.Name = "txtTNo62"
        Me.txtTNo62.Style = "text-align: center; "
        Me.txtTNo62.Text = Nothing
        Me.txtTNo62.Top = 3.650213!
        Me.txtTNo62.Width = 0.472441!
        '
        'txtTNo63
        '
        Me.txtTNo63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.RightColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Border.TopColor = System.Drawing.Color.Black
        Me.txtTNo63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtTNo63.Height = 0.1496063!
        Me.txtTNo63.Left = 10.39583!
        Me.txtTNo63.Name = "txtTNo63"
        Me.txtTNo63.Style = "text-align: center; "
        Me.txtTNo63.Text = Nothing
        Me.txtTNo63.Top = 3.650213!
        Me.txtTNo63.Width = 0.472441!
        '
        'TextBox714
        '
        Me.TextBox714.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox714.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox714.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox714.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox714.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox714.Height = 0.1496063!
        Me.TextBox714.Left = 0!
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Style = "text-align: center; "
        Me.TextBox714.Text = "No"
        Me.TextBox714.Top = 3.650213!
        Me.TextBox714.Width = 0.472441!
        '
        'txtJyoutaiNo3
        '
        Me.txtJyoutaiNo3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo3.Height = 0.1496063!
        Me.txtJyoutaiNo3.Left = 0!
        Me.txtJyoutaiNo3.Name = "txtJyoutaiNo3"
        Me.txtJyoutaiNo3.Style = "text-align: center; "
        Me.txtJyoutaiNo3.Text = "(@)"
        Me.txtJyoutaiNo3.Top = 3.814583!
        Me.txtJyoutaiNo3.Width = 0.472441!
        '
        'txtPosition3
        '
        Me.txtPosition3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition3.CanGrow = False
        Me.txtPosition3.Height = 0.1496063!
        Me.txtPosition3.Left = 0.6041668!
        Me.txtPosition3.Name = "txtPosition3"
    End Sub
End Class
