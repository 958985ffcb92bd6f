Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.txtT3To38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To38.Height = 0.1496063!
        Me.txtT3To38.Left = 9.166668!
        Me.txtT3To38.Name = "txtT3To38"
        Me.txtT3To38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To38.Text = Nothing
        Me.txtT3To38.Top = 4.835244!
        Me.txtT3To38.Width = 0.472441!
        '
        'txtT3To39
        '
        Me.txtT3To39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To39.Height = 0.1496063!
        Me.txtT3To39.Left = 9.656251!
        Me.txtT3To39.Name = "txtT3To39"
        Me.txtT3To39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To39.Text = Nothing
        Me.txtT3To39.Top = 4.835244!
        Me.txtT3To39.Width = 0.472441!
        '
        'txtT3To40
        '
        Me.txtT3To40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To40.Height = 0.1496063!
        Me.txtT3To40.Left = 10.14583!
        Me.txtT3To40.Name = "txtT3To40"
        Me.txtT3To40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To40.Text = Nothing
        Me.txtT3To40.Top = 4.835244!
        Me.txtT3To40.Width = 0.472441!
        '
        'TextBox585
        '
        Me.TextBox585.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox585.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox585.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox585.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox585.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox585.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox585.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox585.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox585.Height = 0.1496063!
        Me.TextBox585.Left = 0.0!
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox585.Text = "To"
        Me.TextBox585.Top = 4.835244!
        Me.TextBox585.Width = 0.472441!
        '
        'txtT3Dip21
        '
        Me.txtT3Dip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip21.Height = 0.1496063!
        Me.txtT3Dip21.Left = 0.8437502!
        Me.txtT3Dip21.Name = "txtT3Dip21"
        Me.txtT3Dip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip21.Text = Nothing
        Me.txtT3Dip21.Top = 4.989017!
        Me.txtT3Dip21.Width = 0.472441!
        '
        'txtT3Dip22
        '
        Me.txtT3Dip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip22.Height = 0.1496063!
        Me.txtT3Dip22.Left = 1.333333!
        Me.txtT3Dip22.Name = "txtT3Dip22"
        Me.txtT3Dip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip22.Text = Nothing
        Me.txtT3Dip22.Top = 4.989017!
        Me.txtT3Dip22.Width = 0.472441!
        '
        'txtT3Dip23
        '
        Me.txtT3Dip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip23.Height = 0.1496063!
        Me.txtT3Dip23.Left = 1.822916!
        Me.txtT3Dip23.Name = "txtT3Dip23"
        Me.txtT3Dip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip23.Text = Nothing
        Me.txtT3Dip23.Top = 4.989017!
        Me.txtT3Dip23.Width = 0.472441!
        '
        'txtT3Dip24
        '
        Me.txtT3Dip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip24.Height = 0.1496063!
        Me.txtT3Dip24.Left = 2.3125!
        Me.txtT3Dip24.Name = "txtT3Dip24"
        Me.txtT3Dip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip24.Text = Nothing
        Me.txtT3Dip24.Top = 4.989017!
        Me.txtT3Dip24.Width = 0.472441!
        '
        'txtT3Dip25
        '
        Me.txtT3Dip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip25.Height = 0.1496063!
        Me.txtT3Dip25.Left = 2.802083!
        Me.txtT3Dip25.Name = "txtT3Dip25"
        Me.txtT3Dip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip25.Text = Nothing
        Me.txtT3Dip25.Top = 4.989017!
        Me.txtT3Dip25.Width = 0.472441!
        '
        'txtT3Dip26
        '
        Me.txtT3Dip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip26.Height = 0.1496063!
        Me.txtT3Dip26.Left = 3.291666!
        Me.txtT3Dip26.Name = "txtT3Dip26"
        Me.txtT3Dip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip26.Text = Nothing
        Me.txtT3Dip26.Top = 4.989017!
        Me.txtT3Dip26.Width = 0.472441!
        '
        'txtT3Dip27
        '
        Me.txtT3Dip27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip27.Height = 0.1496063!
        Me.txtT3Dip27.Left = 3.78125!
        Me.txtT3Dip27.Name = "txtT3Dip27"
        Me.txtT3Dip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip27.Text = Nothing
        Me.txtT3Dip27.Top = 4.989017!
        Me.txtT3Dip27.Width = 0.472441!
        '
        'txtT3Dip28
        '
        Me.txtT3Dip28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip28.Height = 0.1496063!
        Me.txtT3Dip28.Left = 4.270833!
        Me.txtT3Dip28.Name = "txtT3Dip28"
        Me.txtT3Dip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip28.Text = Nothing
        Me.txtT3Dip28.Top = 4.989017!
        Me.txtT3Dip28.Width = 0.472441!
        '
        'txtT3Dip29
        '
        Me.txtT3Dip29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip29.Height = 0.1496063!
        Me.txtT3Dip29.Left = 4.760416!
        Me.txtT3Dip29.Name = "txtT3Dip29"
        Me.txtT3Dip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip29.Text = Nothing
        Me.txtT3Dip29.Top = 4.989017!
        Me.txtT3Dip29.Width = 0.472441!
        '
        'txtT3Dip30
        '
        Me.txtT3Dip30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip30.Height = 0.1496063!
        Me.txtT3Dip30.Left = 5.25!
        Me.txtT3Dip30.Name = "txtT3Dip30"
        Me.txtT3Dip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip30.Text = Nothing
        Me.txtT3Dip30.Top = 4.989017!
        Me.txtT3Dip30.Width = 0.472441!
        '
        'txtT3Dip31
        '
        Me.txtT3Dip31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip31.Height = 0.1496063!
        Me.txtT3Dip31.Left = 5.739583!
        Me.txtT3Dip31.Name = "txtT3Dip31"
        Me.txtT3Dip31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip31.Text = Nothing
        Me.txtT3Dip31.Top = 4.989017!
        Me.txtT3Dip31.Width = 0.472441!
        '
        'txtT3Dip32
        '
        Me.txtT3Dip32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip32.Height = 0.1496063!
        Me.txtT3Dip32.Left = 6.229167!
        Me.txtT3Dip32.Name = "txtT3Dip32"
        Me.txtT3Dip32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip32.Text = Nothing
        Me.txtT3Dip32.Top = 4.989017!
        Me.txtT3Dip32.Width = 0.472441!
        '
        'txtT3Dip33
        '
        Me.txtT3Dip33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip33.Height = 0.1496063!
        Me.txtT3Dip33.Left = 6.71875!
        Me.txtT3Dip33.Name = "txtT3Dip33"
        Me.txtT3Dip33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip33.Text = Nothing
        Me.txtT3Dip33.Top = 4.989017!
        Me.txtT3Dip33.Width = 0.472441!
        '
        'txtT3Dip34
        '
        Me.txtT3Dip34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip34.Height = 0.1496063!
        Me.txtT3Dip34.Left = 7.208334!
        Me.txtT3Dip34.Name = "txtT3Dip34"
        Me.txtT3Dip34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip34.Text = Nothing
        Me.txtT3Dip34.Top = 4.989017!
        Me.txtT3Dip34.Width = 0.472441!
        '
        'txtT3Dip35
        '
        Me.txtT3Dip35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip35.Height = 0.1496063!
        Me.txtT3Dip35.Left = 7.697917!
        Me.txtT3Dip35.Name = "txtT3Dip35"
        Me.txtT3Dip35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip35.Text = Nothing
        Me.txtT3Dip35.Top = 4.989017!
        Me.txtT3Dip35.Width = 0.472441!
        '
        'txtT3Dip36
        '
        Me.txtT3Dip36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip36.Height = 0.1496063!
        Me.txtT3Dip36.Left = 8.1875!
        Me.txtT3Dip36.Name = "txtT3Dip36"
        Me.txtT3Dip36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip36.Text = Nothing
        Me.txtT3Dip36.Top = 4.989017!
        Me.txtT3Dip36.Width = 0.472441!
        '
        'txtT3Dip37
        '
        Me.txtT3Dip37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip37.Height = 0.1496063!
        Me.txtT3Dip37.Left = 8.677085!
        Me.txtT3Dip37.Name = "txtT3Dip37"
        Me.txtT3Dip37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip37.Text = Nothing
        Me.txtT3Dip37.Top = 4.989017!
        Me.txtT3Dip37.Width = 0.472441!
        '
        'txtT3Dip38
        '
        Me.txtT3Dip38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip38.Height = 0.1496063!
        Me.txtT3Dip38.Left = 9.166668!
        Me.txtT3Dip38.Name = "txtT3Dip38"
        Me.txtT3Dip38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip38.Text = Nothing
        Me.txtT3Dip38.Top = 4.989017!
        Me.txtT3Dip38.Width = 0.472441!
        '
        'txtT3Dip39
        '
        Me.txtT3Dip39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip39.Height = 0.1496063!
        Me.txtT3Dip39.Left = 9.656251!
        Me.txtT3Dip39.Name = "txtT3Dip39"
        Me.txtT3Dip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip39.Text = Nothing
        Me.txtT3Dip39.Top = 4.989017!
        Me.txtT3Dip39.Width = 0.472441!
        '
        'txtT3Dip40
        '
        Me.txtT3Dip40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip40.Height = 0.1496063!
        Me.txtT3Dip40.Left = 10.14583!
        Me.txtT3Dip40.Name = "txtT3Dip40"
        Me.txtT3Dip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip40.Text = Nothing
        Me.txtT3Dip40.Top = 4.989017!
        Me.txtT3Dip40.Width = 0.472441!
        '
        'TextBox606
        '
        Me.TextBox606.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox606.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox606.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox606.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox606.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox606.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox606.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox606.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox606.Height = 0.1496063!
        Me.TextBox606.Left = 0.0!
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox606.Text = "DIP"
        Me.TextBox606.Top = 4.989017!
        Me.TextBox606.Width = 0.472441!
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
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 5.770833!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 5.770833!
        Me.Line6.Y2 = 5.770833!
        '
        'txtT4Tsd22
        '
        Me.txtT4Tsd22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd22.Height = 0.1496063!
        Me.txtT4Tsd22.Left = 0.6041667!
        Me.txtT4Tsd22.Name = "txtT4Tsd22"
        Me.txtT4Tsd22.Style = "text-align: center; "
        Me.txtT4Tsd22.Text = Nothing
        Me.txtT4Tsd22.Top = 5.16154!
        Me.txtT4Tsd22.Width = 0.472441!
        '
        'txtT4Tsd23
        '
        Me.txtT4Tsd23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd23.Height = 0.1496063!
        Me.txtT4Tsd23.Left = 1.09375!
        Me.txtT4Tsd23.Name = "txtT4Tsd23"
        Me.txtT4Tsd23.Style = "text-align: center; "
        Me.txtT4Tsd23.Text = Nothing
        Me.txtT4Tsd23.Top = 5.16154!
        Me.txtT4Tsd23.Width = 0.472441!
        '
        'txtT4Tsd24
        '
        Me.txtT4Tsd24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd24.Height = 0.1496063!
        Me.txtT4Tsd24.Left = 1.583333!
        Me.txtT4Tsd24.Name = "txtT4Tsd24"
        Me.txtT4Tsd24.Style = "text-align: center; "
        Me.txtT4Tsd24.Text = Nothing
        Me.txtT4Tsd24.Top = 5.16154!
        Me.txtT4Tsd24.Width = 0.472441!
        '
        'txtT4Tsd25
        '
        Me.txtT4Tsd25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd25.Height = 0.1496063!
        Me.txtT4Tsd25.Left = 2.072917!
        Me.txtT4Tsd25.Name = "txtT4Tsd25"
        Me.txtT4Tsd25.Style = "text-align: center; "
        Me.txtT4Tsd25.Text = Nothing
        Me.txtT4Tsd25.Top = 5.16154!
        Me.txtT4Tsd25.Width = 0.472441!
        '
        'txtT4Tsd26
        '
        Me.txtT4Tsd26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd26.Height = 0.1496063!
        Me.txtT4Tsd26.Left = 2.5625!
        Me.txtT4Tsd26.Name = "txtT4Tsd26"
        Me.txtT4Tsd26.Style = "text-align: center; "
        Me.txtT4Tsd26.Text = Nothing
        Me.txtT4Tsd26.Top = 5.16154!
        Me.txtT4Tsd26.Width = 0.472441!
        '
        'txtT4Tsd27
        '
        Me.txtT4Tsd27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd27.Height = 0.1496063!
        Me.txtT4Tsd27.Left = 3.052083!
        Me.txtT4Tsd27.Name = "txtT4Tsd27"
        Me.txtT4Tsd27.Style = "text-align: center; "
        Me.txtT4Tsd27.Text = Nothing
        Me.txtT4Tsd27.Top = 5.16154!
        Me.txtT4Tsd27.Width = 0.472441!
        '
        'txtT4Tsd28
        '
        Me.txtT4Tsd28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd28.Height = 0.1496063!
        Me.txtT4Tsd28.Left = 3.541667!
        Me.txtT4Tsd28.Name = "txtT4Tsd28"
        Me.txtT4Tsd28.Style = "text-align: center; "
        Me.txtT4Tsd28.Text = Nothing
        Me.txtT4Tsd28.Top = 5.16154!
        Me.txtT4Tsd28.Width = 0.472441!
        '
        'txtT4Tsd29
        '
        Me.txtT4Tsd29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd29.Height = 0.1496063!
        Me.txtT4Tsd29.Left = 4.03125!
        Me.txtT4Tsd29.Name = "txtT4Tsd29"
        Me.txtT4Tsd29.Style = "text-align: center; "
        Me.txtT4Tsd29.Text = Nothing
        Me.txtT4Tsd29.Top = 5.16154!
        Me.txtT4Tsd29.Width = 0.472441!
        '
        'txtT4Tsd30
        '
        Me.txtT4Tsd30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd30.Height = 0.1496063!
        Me.txtT4Tsd30.Left = 4.520833!
        Me.txtT4Tsd30.Name = "txtT4Tsd30"
        Me.txtT4Tsd30.Style = "text-align: center; "
        Me.txtT4Tsd30.Text = Nothing
        Me.txtT4Tsd30.Top = 5.16154!
        Me.txtT4Tsd30.Width = 0.472441!
        '
        'txtT4Tsd31
        '
        Me.txtT4Tsd31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd31.Height = 0.1496063!
        Me.txtT4Tsd31.Left = 5.010417!
        Me.txtT4Tsd31.Name = "txtT4Tsd31"
        Me.txtT4Tsd31.Style = "text-align: center; "
        Me.txtT4Tsd31.Text = Nothing
        Me.txtT4Tsd31.Top = 5.16154!
        Me.txtT4Tsd31.Width = 0.472441!
        '
        'txtT4Tsd32
        '
        Me.txtT4Tsd32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd32.Height = 0.1496063!
        Me.txtT4Tsd32.Left = 5.5!
        Me.txtT4Tsd32.Name = "txtT4Tsd32"
        Me.txtT4Tsd32.Style = "text-align: center; "
        Me.txtT4Tsd32.Text = Nothing
        Me.txtT4Tsd32.Top = 5.16154!
        Me.txtT4Tsd32.Width = 0.472441!
        '
        'txtT4Tsd33
        '
        Me.txtT4Tsd33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Tsd33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Tsd33.Height = 0.1496063!
        Me.txtT4Tsd33.Left = 5.989583!
        Me.txtT4Tsd33.Name = "txtT4Tsd33"
    End Sub

End Class
