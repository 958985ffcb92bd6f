Partial Public Class ARptET_Sub_HRope_S2_3
	Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.txtT3To34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To34.Height = 0.1496063!
        Me.txtT3To34.Left = 7.208333!
        Me.txtT3To34.Name = "txtT3To34"
        Me.txtT3To34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To34.Text = Nothing
        Me.txtT3To34.Top = 4.106078!
        Me.txtT3To34.Width = 0.472441!
        '
        'txtT3To35
        '
        Me.txtT3To35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To35.Height = 0.1496063!
        Me.txtT3To35.Left = 7.697917!
        Me.txtT3To35.Name = "txtT3To35"
        Me.txtT3To35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To35.Text = Nothing
        Me.txtT3To35.Top = 4.106078!
        Me.txtT3To35.Width = 0.472441!
        '
        'txtT3To36
        '
        Me.txtT3To36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To36.Height = 0.1496063!
        Me.txtT3To36.Left = 8.1875!
        Me.txtT3To36.Name = "txtT3To36"
        Me.txtT3To36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To36.Text = Nothing
        Me.txtT3To36.Top = 4.106078!
        Me.txtT3To36.Width = 0.472441!
        '
        'txtT3To37
        '
        Me.txtT3To37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To37.Height = 0.1496063!
        Me.txtT3To37.Left = 8.677085!
        Me.txtT3To37.Name = "txtT3To37"
        Me.txtT3To37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To37.Text = Nothing
        Me.txtT3To37.Top = 4.106078!
        Me.txtT3To37.Width = 0.472441!
        '
        'txtT3To38
        '
        Me.txtT3To38.Border.BottomColor = System.Drawing.Color.Black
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
        Me.txtT3To38.Top = 4.106078!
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
        Me.txtT3To39.Top = 4.106078!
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
        Me.txtT3To40.Top = 4.106078!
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
        Me.TextBox585.Left = 0!
        Me.TextBox585.Name = "TextBox585"
        Me.TextBox585.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox585.Text = "To"
        Me.TextBox585.Top = 4.106078!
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
        Me.txtT3Dip21.Top = 4.25985!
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
        Me.txtT3Dip22.Top = 4.25985!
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
        Me.txtT3Dip23.Top = 4.25985!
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
        Me.txtT3Dip24.Top = 4.25985!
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
        Me.txtT3Dip25.Top = 4.25985!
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
        Me.txtT3Dip26.Top = 4.25985!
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
        Me.txtT3Dip27.Top = 4.25985!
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
        Me.txtT3Dip28.Top = 4.25985!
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
        Me.txtT3Dip29.Top = 4.25985!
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
        Me.txtT3Dip30.Top = 4.25985!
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
        Me.txtT3Dip31.Top = 4.25985!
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
        Me.txtT3Dip32.Top = 4.25985!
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
        Me.txtT3Dip33.Top = 4.25985!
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
        Me.txtT3Dip34.Top = 4.25985!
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
        Me.txtT3Dip35.Top = 4.25985!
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
        Me.txtT3Dip36.Top = 4.25985!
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
        Me.txtT3Dip37.Top = 4.25985!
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
        Me.txtT3Dip38.Top = 4.25985!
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
        Me.txtT3Dip39.Top = 4.25985!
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
        Me.txtT3Dip40.Top = 4.25985!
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
        Me.TextBox606.Left = 0!
        Me.TextBox606.Name = "TextBox606"
        Me.TextBox606.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox606.Text = "DIP"
        Me.TextBox606.Top = 4.25985!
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
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 4.40625!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 4.40625!
        Me.Line6.Y2 = 4.40625!
        '
        'ARptET_Sub_HRope_S2_3
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-" &
                    "family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd18, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
