Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.txtT4To27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To27.Height = 0.1496063!
        Me.txtT4To27.Left = 3.78125!
        Me.txtT4To27.Name = "txtT4To27"
        Me.txtT4To27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To27.Text = Nothing
        Me.txtT4To27.Top = 5.460679!
        Me.txtT4To27.Width = 0.472441!
        '
        'txtT4To28
        '
        Me.txtT4To28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To28.Height = 0.1496063!
        Me.txtT4To28.Left = 4.270833!
        Me.txtT4To28.Name = "txtT4To28"
        Me.txtT4To28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To28.Text = Nothing
        Me.txtT4To28.Top = 5.460679!
        Me.txtT4To28.Width = 0.472441!
        '
        'txtT4To29
        '
        Me.txtT4To29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To29.Height = 0.1496063!
        Me.txtT4To29.Left = 4.760416!
        Me.txtT4To29.Name = "txtT4To29"
        Me.txtT4To29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To29.Text = Nothing
        Me.txtT4To29.Top = 5.460679!
        Me.txtT4To29.Width = 0.472441!
        '
        'txtT4To30
        '
        Me.txtT4To30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To30.Height = 0.1496063!
        Me.txtT4To30.Left = 5.25!
        Me.txtT4To30.Name = "txtT4To30"
        Me.txtT4To30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To30.Text = Nothing
        Me.txtT4To30.Top = 5.460679!
        Me.txtT4To30.Width = 0.472441!
        '
        'txtT4To31
        '
        Me.txtT4To31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To31.Height = 0.1496063!
        Me.txtT4To31.Left = 5.739583!
        Me.txtT4To31.Name = "txtT4To31"
        Me.txtT4To31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To31.Text = Nothing
        Me.txtT4To31.Top = 5.460679!
        Me.txtT4To31.Width = 0.472441!
        '
        'txtT4To32
        '
        Me.txtT4To32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To32.Height = 0.1496063!
        Me.txtT4To32.Left = 6.229167!
        Me.txtT4To32.Name = "txtT4To32"
        Me.txtT4To32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To32.Text = Nothing
        Me.txtT4To32.Top = 5.460679!
        Me.txtT4To32.Width = 0.472441!
        '
        'txtT4To33
        '
        Me.txtT4To33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To33.Height = 0.1496063!
        Me.txtT4To33.Left = 6.71875!
        Me.txtT4To33.Name = "txtT4To33"
        Me.txtT4To33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To33.Text = Nothing
        Me.txtT4To33.Top = 5.460679!
        Me.txtT4To33.Width = 0.472441!
        '
        'txtT4To34
        '
        Me.txtT4To34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To34.Height = 0.1496063!
        Me.txtT4To34.Left = 7.208333!
        Me.txtT4To34.Name = "txtT4To34"
        Me.txtT4To34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To34.Text = Nothing
        Me.txtT4To34.Top = 5.460679!
        Me.txtT4To34.Width = 0.472441!
        '
        'txtT4To35
        '
        Me.txtT4To35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To35.Height = 0.1496063!
        Me.txtT4To35.Left = 7.697917!
        Me.txtT4To35.Name = "txtT4To35"
        Me.txtT4To35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To35.Text = Nothing
        Me.txtT4To35.Top = 5.460679!
        Me.txtT4To35.Width = 0.472441!
        '
        'txtT4To36
        '
        Me.txtT4To36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To36.Height = 0.1496063!
        Me.txtT4To36.Left = 8.1875!
        Me.txtT4To36.Name = "txtT4To36"
        Me.txtT4To36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To36.Text = Nothing
        Me.txtT4To36.Top = 5.460679!
        Me.txtT4To36.Width = 0.472441!
        '
        'txtT4To37
        '
        Me.txtT4To37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To37.Height = 0.1496063!
        Me.txtT4To37.Left = 8.677085!
        Me.txtT4To37.Name = "txtT4To37"
        Me.txtT4To37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To37.Text = Nothing
        Me.txtT4To37.Top = 5.460679!
        Me.txtT4To37.Width = 0.472441!
        '
        'txtT4To38
        '
        Me.txtT4To38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To38.Height = 0.1496063!
        Me.txtT4To38.Left = 9.166668!
        Me.txtT4To38.Name = "txtT4To38"
        Me.txtT4To38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To38.Text = Nothing
        Me.txtT4To38.Top = 5.460679!
        Me.txtT4To38.Width = 0.472441!
        '
        'txtT4To39
        '
        Me.txtT4To39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To39.Height = 0.1496063!
        Me.txtT4To39.Left = 9.656251!
        Me.txtT4To39.Name = "txtT4To39"
        Me.txtT4To39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To39.Text = Nothing
        Me.txtT4To39.Top = 5.460679!
        Me.txtT4To39.Width = 0.472441!
        '
        'txtT4To40
        '
        Me.txtT4To40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To40.Height = 0.1496063!
        Me.txtT4To40.Left = 10.14583!
        Me.txtT4To40.Name = "txtT4To40"
        Me.txtT4To40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To40.Text = Nothing
        Me.txtT4To40.Top = 5.460679!
        Me.txtT4To40.Width = 0.472441!
        '
        'TextBox671
        '
        Me.TextBox671.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox671.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox671.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox671.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox671.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox671.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox671.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox671.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox671.Height = 0.1496063!
        Me.TextBox671.Left = 0!
        Me.TextBox671.Name = "TextBox671"
        Me.TextBox671.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox671.Text = "To"
        Me.TextBox671.Top = 5.460679!
        Me.TextBox671.Width = 0.472441!
        '
        'txtT4Dip21
        '
        Me.txtT4Dip21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip21.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip21.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip21.Height = 0.1496063!
        Me.txtT4Dip21.Left = 0.8437502!
        Me.txtT4Dip21.Name = "txtT4Dip21"
        Me.txtT4Dip21.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip21.Text = Nothing
        Me.txtT4Dip21.Top = 5.614452!
        Me.txtT4Dip21.Width = 0.472441!
        '
        'txtT4Dip22
        '
        Me.txtT4Dip22.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip22.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip22.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip22.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip22.Height = 0.1496063!
        Me.txtT4Dip22.Left = 1.333333!
        Me.txtT4Dip22.Name = "txtT4Dip22"
        Me.txtT4Dip22.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip22.Text = Nothing
        Me.txtT4Dip22.Top = 5.614452!
        Me.txtT4Dip22.Width = 0.472441!
        '
        'txtT4Dip23
        '
        Me.txtT4Dip23.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip23.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip23.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip23.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip23.Height = 0.1496063!
        Me.txtT4Dip23.Left = 1.822916!
        Me.txtT4Dip23.Name = "txtT4Dip23"
        Me.txtT4Dip23.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip23.Text = Nothing
        Me.txtT4Dip23.Top = 5.614452!
        Me.txtT4Dip23.Width = 0.472441!
        '
        'txtT4Dip24
        '
        Me.txtT4Dip24.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip24.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip24.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip24.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip24.Height = 0.1496063!
        Me.txtT4Dip24.Left = 2.3125!
        Me.txtT4Dip24.Name = "txtT4Dip24"
        Me.txtT4Dip24.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip24.Text = Nothing
        Me.txtT4Dip24.Top = 5.614452!
        Me.txtT4Dip24.Width = 0.472441!
        '
        'txtT4Dip25
        '
        Me.txtT4Dip25.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip25.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip25.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip25.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip25.Height = 0.1496063!
        Me.txtT4Dip25.Left = 2.802083!
        Me.txtT4Dip25.Name = "txtT4Dip25"
        Me.txtT4Dip25.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip25.Text = Nothing
        Me.txtT4Dip25.Top = 5.614452!
        Me.txtT4Dip25.Width = 0.472441!
        '
        'txtT4Dip26
        '
        Me.txtT4Dip26.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip26.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip26.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip26.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip26.Height = 0.1496063!
        Me.txtT4Dip26.Left = 3.291666!
        Me.txtT4Dip26.Name = "txtT4Dip26"
        Me.txtT4Dip26.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip26.Text = Nothing
        Me.txtT4Dip26.Top = 5.614452!
        Me.txtT4Dip26.Width = 0.472441!
        '
        'txtT4Dip27
        '
        Me.txtT4Dip27.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip27.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip27.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip27.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip27.Height = 0.1496063!
        Me.txtT4Dip27.Left = 3.78125!
        Me.txtT4Dip27.Name = "txtT4Dip27"
        Me.txtT4Dip27.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip27.Text = Nothing
        Me.txtT4Dip27.Top = 5.614452!
        Me.txtT4Dip27.Width = 0.472441!
        '
        'txtT4Dip28
        '
        Me.txtT4Dip28.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip28.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip28.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip28.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip28.Height = 0.1496063!
        Me.txtT4Dip28.Left = 4.270833!
        Me.txtT4Dip28.Name = "txtT4Dip28"
        Me.txtT4Dip28.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip28.Text = Nothing
        Me.txtT4Dip28.Top = 5.614452!
        Me.txtT4Dip28.Width = 0.472441!
        '
        'txtT4Dip29
        '
        Me.txtT4Dip29.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip29.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip29.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip29.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip29.Height = 0.1496063!
        Me.txtT4Dip29.Left = 4.760416!
        Me.txtT4Dip29.Name = "txtT4Dip29"
        Me.txtT4Dip29.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip29.Text = Nothing
        Me.txtT4Dip29.Top = 5.614452!
        Me.txtT4Dip29.Width = 0.472441!
        '
        'txtT4Dip30
        '
        Me.txtT4Dip30.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip30.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip30.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip30.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip30.Height = 0.1496063!
        Me.txtT4Dip30.Left = 5.25!
        Me.txtT4Dip30.Name = "txtT4Dip30"
        Me.txtT4Dip30.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip30.Text = Nothing
        Me.txtT4Dip30.Top = 5.614452!
        Me.txtT4Dip30.Width = 0.472441!
        '
        'txtT4Dip31
        '
        Me.txtT4Dip31.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip31.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip31.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip31.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip31.Height = 0.1496063!
        Me.txtT4Dip31.Left = 5.739583!
        Me.txtT4Dip31.Name = "txtT4Dip31"
        Me.txtT4Dip31.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip31.Text = Nothing
        Me.txtT4Dip31.Top = 5.614452!
        Me.txtT4Dip31.Width = 0.472441!
        '
        'txtT4Dip32
        '
        Me.txtT4Dip32.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip32.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip32.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip32.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip32.Height = 0.1496063!
        Me.txtT4Dip32.Left = 6.229167!
        Me.txtT4Dip32.Name = "txtT4Dip32"
        Me.txtT4Dip32.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip32.Text = Nothing
        Me.txtT4Dip32.Top = 5.614452!
        Me.txtT4Dip32.Width = 0.472441!
        '
        'txtT4Dip33
        '
        Me.txtT4Dip33.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip33.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip33.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip33.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip33.Height = 0.1496063!
        Me.txtT4Dip33.Left = 6.71875!
        Me.txtT4Dip33.Name = "txtT4Dip33"
        Me.txtT4Dip33.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip33.Text = Nothing
        Me.txtT4Dip33.Top = 5.614452!
        Me.txtT4Dip33.Width = 0.472441!
        '
        'txtT4Dip34
        '
        Me.txtT4Dip34.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip34.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip34.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip34.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip34.Height = 0.1496063!
        Me.txtT4Dip34.Left = 7.208334!
        Me.txtT4Dip34.Name = "txtT4Dip34"
        Me.txtT4Dip34.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip34.Text = Nothing
        Me.txtT4Dip34.Top = 5.614452!
        Me.txtT4Dip34.Width = 0.472441!
        '
        'txtT4Dip35
        '
        Me.txtT4Dip35.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip35.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip35.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip35.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip35.Height = 0.1496063!
        Me.txtT4Dip35.Left = 7.697917!
        Me.txtT4Dip35.Name = "txtT4Dip35"
        Me.txtT4Dip35.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip35.Text = Nothing
        Me.txtT4Dip35.Top = 5.614452!
        Me.txtT4Dip35.Width = 0.472441!
        '
        'txtT4Dip36
        '
        Me.txtT4Dip36.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip36.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip36.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip36.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip36.Height = 0.1496063!
        Me.txtT4Dip36.Left = 8.1875!
        Me.txtT4Dip36.Name = "txtT4Dip36"
        Me.txtT4Dip36.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip36.Text = Nothing
        Me.txtT4Dip36.Top = 5.614452!
        Me.txtT4Dip36.Width = 0.472441!
        '
        'txtT4Dip37
        '
        Me.txtT4Dip37.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip37.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip37.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip37.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip37.Height = 0.1496063!
        Me.txtT4Dip37.Left = 8.677085!
        Me.txtT4Dip37.Name = "txtT4Dip37"
        Me.txtT4Dip37.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip37.Text = Nothing
        Me.txtT4Dip37.Top = 5.614452!
        Me.txtT4Dip37.Width = 0.472441!
        '
        'txtT4Dip38
        '
        Me.txtT4Dip38.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip38.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip38.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip38.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip38.Height = 0.1496063!
        Me.txtT4Dip38.Left = 9.166668!
        Me.txtT4Dip38.Name = "txtT4Dip38"
        Me.txtT4Dip38.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip38.Text = Nothing
        Me.txtT4Dip38.Top = 5.614452!
        Me.txtT4Dip38.Width = 0.472441!
        '
        'txtT4Dip39
        '
        Me.txtT4Dip39.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip39.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip39.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip39.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip39.Height = 0.1496063!
        Me.txtT4Dip39.Left = 9.656251!
        Me.txtT4Dip39.Name = "txtT4Dip39"
        Me.txtT4Dip39.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip39.Text = Nothing
        Me.txtT4Dip39.Top = 5.614452!
        Me.txtT4Dip39.Width = 0.472441!
        '
        'txtT4Dip40
        '
        Me.txtT4Dip40.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip40.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip40.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip40.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip40.Height = 0.1496063!
        Me.txtT4Dip40.Left = 10.14583!
        Me.txtT4Dip40.Name = "txtT4Dip40"
        Me.txtT4Dip40.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip40.Text = Nothing
        Me.txtT4Dip40.Top = 5.614452!
        Me.txtT4Dip40.Width = 0.472441!
        '
        'TextBox692
        '
        Me.TextBox692.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox692.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox692.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox692.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox692.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox692.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox692.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox692.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox692.Height = 0.1496063!
        Me.TextBox692.Left = 0!
        Me.TextBox692.Name = "TextBox692"
        Me.TextBox692.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox692.Text = "DIP"
        Me.TextBox692.Top = 5.614452!
        Me.TextBox692.Width = 0.472441!
        '
        'ARptET_Sub_HRope_S2_4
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-fa" &
                    "mily: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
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

    End Sub

End Class
