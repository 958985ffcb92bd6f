Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.txtT2To38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To38.Height = 0.1496063!
        Me.txtT2To38.Left = 9.166668!
        Me.txtT2To38.Name = "txtT2To38"
        Me.txtT2To38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To38.Text = Nothing
        Me.txtT2To38.Top = 2.74106!
        Me.txtT2To38.Width = 0.472441!
        Me.txtT2To39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To39.Height = 0.1496063!
        Me.txtT2To39.Left = 9.656251!
        Me.txtT2To39.Name = "txtT2To39"
        Me.txtT2To39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To39.Text = Nothing
        Me.txtT2To39.Top = 2.74106!
        Me.txtT2To39.Width = 0.472441!
        Me.txtT2To40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To40.Height = 0.1496063!
        Me.txtT2To40.Left = 10.14583!
        Me.txtT2To40.Name = "txtT2To40"
        Me.txtT2To40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To40.Text = Nothing
        Me.txtT2To40.Top = 2.74106!
        Me.txtT2To40.Width = 0.472441!
        Me.TextBox499.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox499.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox499.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox499.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox499.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox499.Height = 0.1496063!
        Me.TextBox499.Left = 0!
        Me.TextBox499.Name = "TextBox499"
        Me.TextBox499.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox499.Text = "To"
        Me.TextBox499.Top = 2.74106!
        Me.TextBox499.Width = 0.472441!
        Me.txtT2Dip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip21.Height = 0.1496063!
        Me.txtT2Dip21.Left = 0.8437502!
        Me.txtT2Dip21.Name = "txtT2Dip21"
        Me.txtT2Dip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip21.Text = Nothing
        Me.txtT2Dip21.Top = 2.894834!
        Me.txtT2Dip21.Width = 0.472441!
        Me.txtT2Dip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip22.Height = 0.1496063!
        Me.txtT2Dip22.Left = 1.333333!
        Me.txtT2Dip22.Name = "txtT2Dip22"
        Me.txtT2Dip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip22.Text = Nothing
        Me.txtT2Dip22.Top = 2.894834!
        Me.txtT2Dip22.Width = 0.472441!
        Me.txtT2Dip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip23.Height = 0.1496063!
        Me.txtT2Dip23.Left = 1.822916!
        Me.txtT2Dip23.Name = "txtT2Dip23"
        Me.txtT2Dip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip23.Text = Nothing
        Me.txtT2Dip23.Top = 2.894834!
        Me.txtT2Dip23.Width = 0.472441!
        Me.txtT2Dip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip24.Height = 0.1496063!
        Me.txtT2Dip24.Left = 2.3125!
        Me.txtT2Dip24.Name = "txtT2Dip24"
        Me.txtT2Dip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip24.Text = Nothing
        Me.txtT2Dip24.Top = 2.894834!
        Me.txtT2Dip24.Width = 0.472441!
        Me.txtT2Dip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip25.Height = 0.1496063!
        Me.txtT2Dip25.Left = 2.802083!
        Me.txtT2Dip25.Name = "txtT2Dip25"
        Me.txtT2Dip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip25.Text = Nothing
        Me.txtT2Dip25.Top = 2.894834!
        Me.txtT2Dip25.Width = 0.472441!
        Me.txtT2Dip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip26.Height = 0.1496063!
        Me.txtT2Dip26.Left = 3.291666!
        Me.txtT2Dip26.Name = "txtT2Dip26"
        Me.txtT2Dip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip26.Text = Nothing
        Me.txtT2Dip26.Top = 2.894834!
        Me.txtT2Dip26.Width = 0.472441!
        Me.txtT2Dip27.Border.BottomColor = System.Drawing.Color.Black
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
        Me.txtT2Dip27.Top = 2.894834!
        Me.txtT2Dip27.Width = 0.472441!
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
        Me.txtT2Dip28.Top = 2.894834!
        Me.txtT2Dip28.Width = 0.472441!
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
        Me.txtT2Dip29.Top = 2.894834!
        Me.txtT2Dip29.Width = 0.472441!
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
        Me.txtT2Dip30.Top = 2.894834!
        Me.txtT2Dip30.Width = 0.472441!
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
        Me.txtT2Dip31.Top = 2.894834!
        Me.txtT2Dip31.Width = 0.472441!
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
        Me.txtT2Dip32.Top = 2.894834!
        Me.txtT2Dip32.Width = 0.472441!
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
        Me.txtT2Dip33.Top = 2.894834!
        Me.txtT2Dip33.Width = 0.472441!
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
        Me.txtT2Dip34.Top = 2.894834!
        Me.txtT2Dip34.Width = 0.472441!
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
        Me.txtT2Dip35.Top = 2.894834!
        Me.txtT2Dip35.Width = 0.472441!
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
        Me.txtT2Dip36.Top = 2.894834!
        Me.txtT2Dip36.Width = 0.472441!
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
        Me.txtT2Dip37.Top = 2.894834!
        Me.txtT2Dip37.Width = 0.472441!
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
        Me.txtT2Dip38.Top = 2.894834!
        Me.txtT2Dip38.Width = 0.472441!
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
        Me.txtT2Dip39.Top = 2.894834!
        Me.txtT2Dip39.Width = 0.472441!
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
        Me.txtT2Dip40.Top = 2.894834!
        Me.txtT2Dip40.Width = 0.472441!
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
        Me.TextBox520.Top = 2.894834!
        Me.TextBox520.Width = 0.472441!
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
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.041667!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 3.041667!
        Me.Line6.Y2 = 3.041667!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptET_Sub_HRope_S2_2
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fon" & _
                    "t-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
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
        CType(Me.txtT2Tsd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tsd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Tse21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2To20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT2Dip20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo36, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
