Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.txtT3Tse63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Tse63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Tse63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Tse63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Tse63.Height = 0.1496063!
        Me.txtT3Tse63.Left = 10.39583!
        Me.txtT3Tse63.Name = "txtT3Tse63"
        Me.txtT3Tse63.Style = "text-align: center; "
        Me.txtT3Tse63.Text = Nothing
        Me.txtT3Tse63.Top = 7.308628!
        Me.txtT3Tse63.Width = 0.472441!
        '
        'TextBox932
        '
        Me.TextBox932.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox932.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox932.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox932.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox932.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox932.Height = 0.1496063!
        Me.TextBox932.Left = 0!
        Me.TextBox932.Name = "TextBox932"
        Me.TextBox932.Style = "text-align: right; "
        Me.TextBox932.Text = "Tse"
        Me.TextBox932.Top = 7.308628!
        Me.TextBox932.Width = 0.472441!
        '
        'txtT3To41
        '
        Me.txtT3To41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To41.Height = 0.1496063!
        Me.txtT3To41.Left = 0.8437502!
        Me.txtT3To41.Name = "txtT3To41"
        Me.txtT3To41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To41.Text = Nothing
        Me.txtT3To41.Top = 7.456078!
        Me.txtT3To41.Width = 0.472441!
        '
        'txtT3To42
        '
        Me.txtT3To42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To42.Height = 0.1496063!
        Me.txtT3To42.Left = 1.333333!
        Me.txtT3To42.Name = "txtT3To42"
        Me.txtT3To42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To42.Text = Nothing
        Me.txtT3To42.Top = 7.456078!
        Me.txtT3To42.Width = 0.472441!
        '
        'txtT3To43
        '
        Me.txtT3To43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To43.Height = 0.1496063!
        Me.txtT3To43.Left = 1.822916!
        Me.txtT3To43.Name = "txtT3To43"
        Me.txtT3To43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To43.Text = Nothing
        Me.txtT3To43.Top = 7.456078!
        Me.txtT3To43.Width = 0.472441!
        '
        'txtT3To44
        '
        Me.txtT3To44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To44.Height = 0.1496063!
        Me.txtT3To44.Left = 2.3125!
        Me.txtT3To44.Name = "txtT3To44"
        Me.txtT3To44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To44.Text = Nothing
        Me.txtT3To44.Top = 7.456078!
        Me.txtT3To44.Width = 0.472441!
        '
        'txtT3To45
        '
        Me.txtT3To45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To45.Height = 0.1496063!
        Me.txtT3To45.Left = 2.802083!
        Me.txtT3To45.Name = "txtT3To45"
        Me.txtT3To45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To45.Text = Nothing
        Me.txtT3To45.Top = 7.456078!
        Me.txtT3To45.Width = 0.472441!
        '
        'txtT3To46
        '
        Me.txtT3To46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To46.Height = 0.1496063!
        Me.txtT3To46.Left = 3.291666!
        Me.txtT3To46.Name = "txtT3To46"
        Me.txtT3To46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To46.Text = Nothing
        Me.txtT3To46.Top = 7.456078!
        Me.txtT3To46.Width = 0.472441!
        '
        'txtT3To47
        '
        Me.txtT3To47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To47.Height = 0.1496063!
        Me.txtT3To47.Left = 3.78125!
        Me.txtT3To47.Name = "txtT3To47"
        Me.txtT3To47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To47.Text = Nothing
        Me.txtT3To47.Top = 7.456078!
        Me.txtT3To47.Width = 0.472441!
        '
        'txtT3To48
        '
        Me.txtT3To48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To48.Height = 0.1496063!
        Me.txtT3To48.Left = 4.270833!
        Me.txtT3To48.Name = "txtT3To48"
        Me.txtT3To48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To48.Text = Nothing
        Me.txtT3To48.Top = 7.456078!
        Me.txtT3To48.Width = 0.472441!
        '
        'txtT3To49
        '
        Me.txtT3To49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To49.Height = 0.1496063!
        Me.txtT3To49.Left = 4.760416!
        Me.txtT3To49.Name = "txtT3To49"
        Me.txtT3To49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To49.Text = Nothing
        Me.txtT3To49.Top = 7.456078!
        Me.txtT3To49.Width = 0.472441!
        '
        'txtT3To50
        '
        Me.txtT3To50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To50.Height = 0.1496063!
        Me.txtT3To50.Left = 5.25!
        Me.txtT3To50.Name = "txtT3To50"
        Me.txtT3To50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To50.Text = Nothing
        Me.txtT3To50.Top = 7.456078!
        Me.txtT3To50.Width = 0.472441!
        '
        'txtT3To51
        '
        Me.txtT3To51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To51.Height = 0.1496063!
        Me.txtT3To51.Left = 5.739583!
        Me.txtT3To51.Name = "txtT3To51"
        Me.txtT3To51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To51.Text = Nothing
        Me.txtT3To51.Top = 7.456078!
        Me.txtT3To51.Width = 0.472441!
        '
        'txtT3To52
        '
        Me.txtT3To52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To52.Height = 0.1496063!
        Me.txtT3To52.Left = 6.229167!
        Me.txtT3To52.Name = "txtT3To52"
        Me.txtT3To52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To52.Text = Nothing
        Me.txtT3To52.Top = 7.456078!
        Me.txtT3To52.Width = 0.472441!
        '
        'txtT3To53
        '
        Me.txtT3To53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To53.Height = 0.1496063!
        Me.txtT3To53.Left = 6.71875!
        Me.txtT3To53.Name = "txtT3To53"
        Me.txtT3To53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To53.Text = Nothing
        Me.txtT3To53.Top = 7.456078!
        Me.txtT3To53.Width = 0.472441!
        '
        'txtT3To54
        '
        Me.txtT3To54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To54.Height = 0.1496063!
        Me.txtT3To54.Left = 7.208333!
        Me.txtT3To54.Name = "txtT3To54"
        Me.txtT3To54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To54.Text = Nothing
        Me.txtT3To54.Top = 7.456078!
        Me.txtT3To54.Width = 0.472441!
        '
        'txtT3To55
        '
        Me.txtT3To55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To55.Height = 0.1496063!
        Me.txtT3To55.Left = 7.697917!
        Me.txtT3To55.Name = "txtT3To55"
        Me.txtT3To55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To55.Text = Nothing
        Me.txtT3To55.Top = 7.456078!
        Me.txtT3To55.Width = 0.472441!
        '
        'txtT3To56
        '
        Me.txtT3To56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To56.Height = 0.1496063!
        Me.txtT3To56.Left = 8.1875!
        Me.txtT3To56.Name = "txtT3To56"
        Me.txtT3To56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To56.Text = Nothing
        Me.txtT3To56.Top = 7.456078!
        Me.txtT3To56.Width = 0.472441!
        '
        'txtT3To57
        '
        Me.txtT3To57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To57.Height = 0.1496063!
        Me.txtT3To57.Left = 8.677085!
        Me.txtT3To57.Name = "txtT3To57"
        Me.txtT3To57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To57.Text = Nothing
        Me.txtT3To57.Top = 7.456078!
        Me.txtT3To57.Width = 0.472441!
        '
        'txtT3To58
        '
        Me.txtT3To58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To58.Height = 0.1496063!
        Me.txtT3To58.Left = 9.166668!
        Me.txtT3To58.Name = "txtT3To58"
        Me.txtT3To58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To58.Text = Nothing
        Me.txtT3To58.Top = 7.456078!
        Me.txtT3To58.Width = 0.472441!
        '
        'txtT3To59
        '
        Me.txtT3To59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To59.Height = 0.1496063!
        Me.txtT3To59.Left = 9.656251!
        Me.txtT3To59.Name = "txtT3To59"
        Me.txtT3To59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To59.Text = Nothing
        Me.txtT3To59.Top = 7.456078!
        Me.txtT3To59.Width = 0.472441!
        '
        'txtT3To60
        '
        Me.txtT3To60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3To60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3To60.Height = 0.1496063!
        Me.txtT3To60.Left = 10.14583!
        Me.txtT3To60.Name = "txtT3To60"
        Me.txtT3To60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3To60.Text = Nothing
        Me.txtT3To60.Top = 7.456078!
        Me.txtT3To60.Width = 0.472441!
        '
        'TextBox953
        '
        Me.TextBox953.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox953.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox953.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox953.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox953.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox953.Height = 0.1496063!
        Me.TextBox953.Left = 0!
        Me.TextBox953.Name = "TextBox953"
        Me.TextBox953.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox953.Text = "To"
        Me.TextBox953.Top = 7.456078!
        Me.TextBox953.Width = 0.472441!
        '
        'txtT3Dip41
        '
        Me.txtT3Dip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip41.Height = 0.1496063!
        Me.txtT3Dip41.Left = 0.8437502!
        Me.txtT3Dip41.Name = "txtT3Dip41"
        Me.txtT3Dip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip41.Text = Nothing
        Me.txtT3Dip41.Top = 7.60985!
        Me.txtT3Dip41.Width = 0.472441!
        '
        'txtT3Dip42
        '
        Me.txtT3Dip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip42.Height = 0.1496063!
        Me.txtT3Dip42.Left = 1.333333!
        Me.txtT3Dip42.Name = "txtT3Dip42"
        Me.txtT3Dip42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip42.Text = Nothing
        Me.txtT3Dip42.Top = 7.60985!
        Me.txtT3Dip42.Width = 0.472441!
        '
        'txtT3Dip43
        '
        Me.txtT3Dip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip43.Height = 0.1496063!
        Me.txtT3Dip43.Left = 1.822916!
        Me.txtT3Dip43.Name = "txtT3Dip43"
        Me.txtT3Dip43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip43.Text = Nothing
        Me.txtT3Dip43.Top = 7.60985!
        Me.txtT3Dip43.Width = 0.472441!
        '
        'txtT3Dip44
        '
        Me.txtT3Dip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip44.Height = 0.1496063!
        Me.txtT3Dip44.Left = 2.3125!
        Me.txtT3Dip44.Name = "txtT3Dip44"
        Me.txtT3Dip44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip44.Text = Nothing
        Me.txtT3Dip44.Top = 7.60985!
        Me.txtT3Dip44.Width = 0.472441!
        '
        'txtT3Dip45
        '
        Me.txtT3Dip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip45.Height = 0.1496063!
        Me.txtT3Dip45.Left = 2.802083!
        Me.txtT3Dip45.Name = "txtT3Dip45"
        Me.txtT3Dip45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip45.Text = Nothing
        Me.txtT3Dip45.Top = 7.60985!
        Me.txtT3Dip45.Width = 0.472441!
        '
        'txtT3Dip46
        '
        Me.txtT3Dip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip46.Height = 0.1496063!
        Me.txtT3Dip46.Left = 3.291666!
        Me.txtT3Dip46.Name = "txtT3Dip46"
        Me.txtT3Dip46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip46.Text = Nothing
        Me.txtT3Dip46.Top = 7.60985!
        Me.txtT3Dip46.Width = 0.472441!
        '
        'txtT3Dip47
        '
        Me.txtT3Dip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip47.Height = 0.1496063!
        Me.txtT3Dip47.Left = 3.78125!
        Me.txtT3Dip47.Name = "txtT3Dip47"
        Me.txtT3Dip47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip47.Text = Nothing
        Me.txtT3Dip47.Top = 7.60985!
        Me.txtT3Dip47.Width = 0.472441!
        '
        'txtT3Dip48
        '
        Me.txtT3Dip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip48.Height = 0.1496063!
        Me.txtT3Dip48.Left = 4.270833!
        Me.txtT3Dip48.Name = "txtT3Dip48"
        Me.txtT3Dip48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip48.Text = Nothing
        Me.txtT3Dip48.Top = 7.60985!
        Me.txtT3Dip48.Width = 0.472441!
        '
        'txtT3Dip49
        '
        Me.txtT3Dip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip49.Height = 0.1496063!
        Me.txtT3Dip49.Left = 4.760416!
        Me.txtT3Dip49.Name = "txtT3Dip49"
        Me.txtT3Dip49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip49.Text = Nothing
        Me.txtT3Dip49.Top = 7.60985!
        Me.txtT3Dip49.Width = 0.472441!
        '
        'txtT3Dip50
        '
        Me.txtT3Dip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip50.Height = 0.1496063!
        Me.txtT3Dip50.Left = 5.25!
        Me.txtT3Dip50.Name = "txtT3Dip50"
        Me.txtT3Dip50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip50.Text = Nothing
        Me.txtT3Dip50.Top = 7.60985!
        Me.txtT3Dip50.Width = 0.472441!
        '
        'txtT3Dip51
        '
        Me.txtT3Dip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip51.Height = 0.1496063!
        Me.txtT3Dip51.Left = 5.739583!
        Me.txtT3Dip51.Name = "txtT3Dip51"
        Me.txtT3Dip51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip51.Text = Nothing
        Me.txtT3Dip51.Top = 7.60985!
        Me.txtT3Dip51.Width = 0.472441!
        '
        'txtT3Dip52
        '
        Me.txtT3Dip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip52.Height = 0.1496063!
        Me.txtT3Dip52.Left = 6.229167!
        Me.txtT3Dip52.Name = "txtT3Dip52"
        Me.txtT3Dip52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip52.Text = Nothing
        Me.txtT3Dip52.Top = 7.60985!
        Me.txtT3Dip52.Width = 0.472441!
        '
        'txtT3Dip53
        '
        Me.txtT3Dip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip53.Height = 0.1496063!
        Me.txtT3Dip53.Left = 6.71875!
        Me.txtT3Dip53.Name = "txtT3Dip53"
        Me.txtT3Dip53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip53.Text = Nothing
        Me.txtT3Dip53.Top = 7.60985!
        Me.txtT3Dip53.Width = 0.472441!
        '
        'txtT3Dip54
        '
        Me.txtT3Dip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip54.Height = 0.1496063!
        Me.txtT3Dip54.Left = 7.208334!
        Me.txtT3Dip54.Name = "txtT3Dip54"
        Me.txtT3Dip54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT3Dip54.Text = Nothing
        Me.txtT3Dip54.Top = 7.60985!
        Me.txtT3Dip54.Width = 0.472441!
        '
        'txtT3Dip55
        '
        Me.txtT3Dip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT3Dip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT3Dip55.Height = 0.1496063!
        Me.txtT3Dip55.Left = 7.697917!
    End Sub

End Class
