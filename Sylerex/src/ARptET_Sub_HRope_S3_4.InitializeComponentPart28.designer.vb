Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart28()
        Me.txtT2Tse55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse55.Height = 0.1496063!
        Me.txtT2Tse55.Left = 6.479167!
        Me.txtT2Tse55.Name = "txtT2Tse55"
        Me.txtT2Tse55.Style = "text-align: center; "
        Me.txtT2Tse55.Text = Nothing
        Me.txtT2Tse55.Top = 7.047777!
        Me.txtT2Tse55.Width = 0.472441!
        '
        'txtT2Tse56
        '
        Me.txtT2Tse56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse56.Height = 0.1496063!
        Me.txtT2Tse56.Left = 6.96875!
        Me.txtT2Tse56.Name = "txtT2Tse56"
        Me.txtT2Tse56.Style = "text-align: center; "
        Me.txtT2Tse56.Text = Nothing
        Me.txtT2Tse56.Top = 7.047777!
        Me.txtT2Tse56.Width = 0.472441!
        '
        'txtT2Tse57
        '
        Me.txtT2Tse57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse57.Height = 0.1496063!
        Me.txtT2Tse57.Left = 7.458333!
        Me.txtT2Tse57.Name = "txtT2Tse57"
        Me.txtT2Tse57.Style = "text-align: center; "
        Me.txtT2Tse57.Text = Nothing
        Me.txtT2Tse57.Top = 7.047777!
        Me.txtT2Tse57.Width = 0.472441!
        '
        'txtT2Tse58
        '
        Me.txtT2Tse58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse58.Height = 0.1496063!
        Me.txtT2Tse58.Left = 7.947917!
        Me.txtT2Tse58.Name = "txtT2Tse58"
        Me.txtT2Tse58.Style = "text-align: center; "
        Me.txtT2Tse58.Text = Nothing
        Me.txtT2Tse58.Top = 7.047777!
        Me.txtT2Tse58.Width = 0.472441!
        '
        'txtT2Tse59
        '
        Me.txtT2Tse59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse59.Height = 0.1496063!
        Me.txtT2Tse59.Left = 8.4375!
        Me.txtT2Tse59.Name = "txtT2Tse59"
        Me.txtT2Tse59.Style = "text-align: center; "
        Me.txtT2Tse59.Text = Nothing
        Me.txtT2Tse59.Top = 7.047777!
        Me.txtT2Tse59.Width = 0.472441!
        '
        'txtT2Tse60
        '
        Me.txtT2Tse60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse60.Height = 0.1496063!
        Me.txtT2Tse60.Left = 8.927083!
        Me.txtT2Tse60.Name = "txtT2Tse60"
        Me.txtT2Tse60.Style = "text-align: center; "
        Me.txtT2Tse60.Text = Nothing
        Me.txtT2Tse60.Top = 7.047777!
        Me.txtT2Tse60.Width = 0.472441!
        '
        'txtT2Tse61
        '
        Me.txtT2Tse61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse61.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse61.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse61.Height = 0.1496063!
        Me.txtT2Tse61.Left = 9.416667!
        Me.txtT2Tse61.Name = "txtT2Tse61"
        Me.txtT2Tse61.Style = "text-align: center; "
        Me.txtT2Tse61.Text = Nothing
        Me.txtT2Tse61.Top = 7.047777!
        Me.txtT2Tse61.Width = 0.472441!
        '
        'txtT2Tse62
        '
        Me.txtT2Tse62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse62.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse62.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse62.Height = 0.1496063!
        Me.txtT2Tse62.Left = 9.90625!
        Me.txtT2Tse62.Name = "txtT2Tse62"
        Me.txtT2Tse62.Style = "text-align: center; "
        Me.txtT2Tse62.Text = Nothing
        Me.txtT2Tse62.Top = 7.047777!
        Me.txtT2Tse62.Width = 0.472441!
        '
        'txtT2Tse63
        '
        Me.txtT2Tse63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Tse63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Tse63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse63.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Tse63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse63.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Tse63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Tse63.Height = 0.1496063!
        Me.txtT2Tse63.Left = 10.39583!
        Me.txtT2Tse63.Name = "txtT2Tse63"
        Me.txtT2Tse63.Style = "text-align: center; "
        Me.txtT2Tse63.Text = Nothing
        Me.txtT2Tse63.Top = 7.047777!
        Me.txtT2Tse63.Width = 0.472441!
        '
        'TextBox846
        '
        Me.TextBox846.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox846.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox846.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox846.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox846.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox846.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox846.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox846.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox846.Height = 0.1496063!
        Me.TextBox846.Left = 0!
        Me.TextBox846.Name = "TextBox846"
        Me.TextBox846.Style = "text-align: right; "
        Me.TextBox846.Text = "Tse"
        Me.TextBox846.Top = 7.047777!
        Me.TextBox846.Width = 0.472441!
        '
        'txtT2To41
        '
        Me.txtT2To41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To41.Height = 0.1496063!
        Me.txtT2To41.Left = 0.8437502!
        Me.txtT2To41.Name = "txtT2To41"
        Me.txtT2To41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To41.Text = Nothing
        Me.txtT2To41.Top = 7.195226!
        Me.txtT2To41.Width = 0.472441!
        '
        'txtT2To42
        '
        Me.txtT2To42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To42.Height = 0.1496063!
        Me.txtT2To42.Left = 1.333333!
        Me.txtT2To42.Name = "txtT2To42"
        Me.txtT2To42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To42.Text = Nothing
        Me.txtT2To42.Top = 7.195226!
        Me.txtT2To42.Width = 0.472441!
        '
        'txtT2To43
        '
        Me.txtT2To43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To43.Height = 0.1496063!
        Me.txtT2To43.Left = 1.822916!
        Me.txtT2To43.Name = "txtT2To43"
        Me.txtT2To43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To43.Text = Nothing
        Me.txtT2To43.Top = 7.195226!
        Me.txtT2To43.Width = 0.472441!
        '
        'txtT2To44
        '
        Me.txtT2To44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To44.Height = 0.1496063!
        Me.txtT2To44.Left = 2.3125!
        Me.txtT2To44.Name = "txtT2To44"
        Me.txtT2To44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To44.Text = Nothing
        Me.txtT2To44.Top = 7.195226!
        Me.txtT2To44.Width = 0.472441!
        '
        'txtT2To45
        '
        Me.txtT2To45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To45.Height = 0.1496063!
        Me.txtT2To45.Left = 2.802083!
        Me.txtT2To45.Name = "txtT2To45"
        Me.txtT2To45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To45.Text = Nothing
        Me.txtT2To45.Top = 7.195226!
        Me.txtT2To45.Width = 0.472441!
        '
        'txtT2To46
        '
        Me.txtT2To46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To46.Height = 0.1496063!
        Me.txtT2To46.Left = 3.291666!
        Me.txtT2To46.Name = "txtT2To46"
        Me.txtT2To46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To46.Text = Nothing
        Me.txtT2To46.Top = 7.195226!
        Me.txtT2To46.Width = 0.472441!
        '
        'txtT2To47
        '
        Me.txtT2To47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To47.Height = 0.1496063!
        Me.txtT2To47.Left = 3.78125!
        Me.txtT2To47.Name = "txtT2To47"
        Me.txtT2To47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To47.Text = Nothing
        Me.txtT2To47.Top = 7.195226!
        Me.txtT2To47.Width = 0.472441!
        '
        'txtT2To48
        '
        Me.txtT2To48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To48.Height = 0.1496063!
        Me.txtT2To48.Left = 4.270833!
        Me.txtT2To48.Name = "txtT2To48"
        Me.txtT2To48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To48.Text = Nothing
        Me.txtT2To48.Top = 7.195226!
        Me.txtT2To48.Width = 0.472441!
        '
        'txtT2To49
        '
        Me.txtT2To49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To49.Height = 0.1496063!
        Me.txtT2To49.Left = 4.760416!
        Me.txtT2To49.Name = "txtT2To49"
        Me.txtT2To49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To49.Text = Nothing
        Me.txtT2To49.Top = 7.195226!
        Me.txtT2To49.Width = 0.472441!
        '
        'txtT2To50
        '
        Me.txtT2To50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To50.Height = 0.1496063!
        Me.txtT2To50.Left = 5.25!
        Me.txtT2To50.Name = "txtT2To50"
        Me.txtT2To50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To50.Text = Nothing
        Me.txtT2To50.Top = 7.195226!
        Me.txtT2To50.Width = 0.472441!
        '
        'txtT2To51
        '
        Me.txtT2To51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To51.Height = 0.1496063!
        Me.txtT2To51.Left = 5.739583!
        Me.txtT2To51.Name = "txtT2To51"
        Me.txtT2To51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To51.Text = Nothing
        Me.txtT2To51.Top = 7.195226!
        Me.txtT2To51.Width = 0.472441!
        '
        'txtT2To52
        '
        Me.txtT2To52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To52.Height = 0.1496063!
        Me.txtT2To52.Left = 6.229167!
        Me.txtT2To52.Name = "txtT2To52"
        Me.txtT2To52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To52.Text = Nothing
        Me.txtT2To52.Top = 7.195226!
        Me.txtT2To52.Width = 0.472441!
        '
        'txtT2To53
        '
        Me.txtT2To53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To53.Height = 0.1496063!
        Me.txtT2To53.Left = 6.71875!
        Me.txtT2To53.Name = "txtT2To53"
        Me.txtT2To53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To53.Text = Nothing
        Me.txtT2To53.Top = 7.195226!
        Me.txtT2To53.Width = 0.472441!
        '
        'txtT2To54
        '
        Me.txtT2To54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To54.Height = 0.1496063!
        Me.txtT2To54.Left = 7.208333!
        Me.txtT2To54.Name = "txtT2To54"
        Me.txtT2To54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To54.Text = Nothing
        Me.txtT2To54.Top = 7.195226!
        Me.txtT2To54.Width = 0.472441!
        '
        'txtT2To55
        '
        Me.txtT2To55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To55.Height = 0.1496063!
        Me.txtT2To55.Left = 7.697917!
        Me.txtT2To55.Name = "txtT2To55"
        Me.txtT2To55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To55.Text = Nothing
        Me.txtT2To55.Top = 7.195226!
        Me.txtT2To55.Width = 0.472441!
        '
        'txtT2To56
        '
        Me.txtT2To56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To56.Height = 0.1496063!
        Me.txtT2To56.Left = 8.1875!
        Me.txtT2To56.Name = "txtT2To56"
        Me.txtT2To56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To56.Text = Nothing
        Me.txtT2To56.Top = 7.195226!
        Me.txtT2To56.Width = 0.472441!
        '
        'txtT2To57
        '
        Me.txtT2To57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To57.Height = 0.1496063!
        Me.txtT2To57.Left = 8.677085!
        Me.txtT2To57.Name = "txtT2To57"
        Me.txtT2To57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To57.Text = Nothing
        Me.txtT2To57.Top = 7.195226!
        Me.txtT2To57.Width = 0.472441!
        '
        'txtT2To58
        '
        Me.txtT2To58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To58.Height = 0.1496063!
        Me.txtT2To58.Left = 9.166668!
        Me.txtT2To58.Name = "txtT2To58"
        Me.txtT2To58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To58.Text = Nothing
        Me.txtT2To58.Top = 7.195226!
        Me.txtT2To58.Width = 0.472441!
        '
        'txtT2To59
        '
        Me.txtT2To59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To59.Height = 0.1496063!
        Me.txtT2To59.Left = 9.656251!
        Me.txtT2To59.Name = "txtT2To59"
        Me.txtT2To59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To59.Text = Nothing
        Me.txtT2To59.Top = 7.195226!
        Me.txtT2To59.Width = 0.472441!
        '
        'txtT2To60
        '
        Me.txtT2To60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2To60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2To60.Height = 0.1496063!
        Me.txtT2To60.Left = 10.14583!
        Me.txtT2To60.Name = "txtT2To60"
        Me.txtT2To60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2To60.Text = Nothing
        Me.txtT2To60.Top = 7.195226!
        Me.txtT2To60.Width = 0.472441!
        '
        'TextBox867
        '
        Me.TextBox867.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox867.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox867.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox867.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox867.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox867.Height = 0.1496063!
        Me.TextBox867.Left = 0!
        Me.TextBox867.Name = "TextBox867"
        Me.TextBox867.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox867.Text = "To"
        Me.TextBox867.Top = 7.195226!
        Me.TextBox867.Width = 0.472441!
        '
        'txtT2Dip41
        '
        Me.txtT2Dip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip41.Height = 0.1496063!
        Me.txtT2Dip41.Left = 0.8437501!
        Me.txtT2Dip41.Name = "txtT2Dip41"
        Me.txtT2Dip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip41.Text = Nothing
        Me.txtT2Dip41.Top = 7.348999!
        Me.txtT2Dip41.Width = 0.472441!
        '
        'txtT2Dip42
        '
        Me.txtT2Dip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip42.Height = 0.1496063!
        Me.txtT2Dip42.Left = 1.333333!
        Me.txtT2Dip42.Name = "txtT2Dip42"
        Me.txtT2Dip42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip42.Text = Nothing
        Me.txtT2Dip42.Top = 7.348999!
        Me.txtT2Dip42.Width = 0.472441!
        '
        'txtT2Dip43
        '
        Me.txtT2Dip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip43.Height = 0.1496063!
        Me.txtT2Dip43.Left = 1.822916!
        Me.txtT2Dip43.Name = "txtT2Dip43"
        Me.txtT2Dip43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip43.Text = Nothing
        Me.txtT2Dip43.Top = 7.348999!
        Me.txtT2Dip43.Width = 0.472441!
        '
        'txtT2Dip44
        '
        Me.txtT2Dip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip44.Height = 0.1496063!
        Me.txtT2Dip44.Left = 2.3125!
        Me.txtT2Dip44.Name = "txtT2Dip44"
        Me.txtT2Dip44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip44.Text = Nothing
        Me.txtT2Dip44.Top = 7.348999!
        Me.txtT2Dip44.Width = 0.472441!
        '
        'txtT2Dip45
        '
        Me.txtT2Dip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip45.Height = 0.1496063!
        Me.txtT2Dip45.Left = 2.802083!
        Me.txtT2Dip45.Name = "txtT2Dip45"
        Me.txtT2Dip45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip45.Text = Nothing
        Me.txtT2Dip45.Top = 7.348999!
        Me.txtT2Dip45.Width = 0.472441!
        '
        'txtT2Dip46
        '
        Me.txtT2Dip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip46.Height = 0.1496063!
        Me.txtT2Dip46.Left = 3.291666!
        Me.txtT2Dip46.Name = "txtT2Dip46"
        Me.txtT2Dip46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip46.Text = Nothing
        Me.txtT2Dip46.Top = 7.348999!
        Me.txtT2Dip46.Width = 0.472441!
        '
        'txtT2Dip47
        '
        Me.txtT2Dip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip47.Height = 0.1496063!
        Me.txtT2Dip47.Left = 3.78125!
        Me.txtT2Dip47.Name = "txtT2Dip47"
        Me.txtT2Dip47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip47.Text = Nothing
        Me.txtT2Dip47.Top = 7.348999!
        Me.txtT2Dip47.Width = 0.472441!
    End Sub

#End Region

End Class
