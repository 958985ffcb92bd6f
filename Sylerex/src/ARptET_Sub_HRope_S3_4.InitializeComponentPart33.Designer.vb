Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        Me.txtT4To48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To48.Height = 0.1496063!
        Me.txtT4To48.Left = 4.270833!
        Me.txtT4To48.Name = "txtT4To48"
        Me.txtT4To48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To48.Text = Nothing
        Me.txtT4To48.Top = 8.446095!
        Me.txtT4To48.Width = 0.472441!
        '
        'txtT4To49
        '
        Me.txtT4To49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To49.Height = 0.1496063!
        Me.txtT4To49.Left = 4.760416!
        Me.txtT4To49.Name = "txtT4To49"
        Me.txtT4To49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To49.Text = Nothing
        Me.txtT4To49.Top = 8.446095!
        Me.txtT4To49.Width = 0.472441!
        '
        'txtT4To50
        '
        Me.txtT4To50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To50.Height = 0.1496063!
        Me.txtT4To50.Left = 5.25!
        Me.txtT4To50.Name = "txtT4To50"
        Me.txtT4To50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To50.Text = Nothing
        Me.txtT4To50.Top = 8.446095!
        Me.txtT4To50.Width = 0.472441!
        '
        'txtT4To51
        '
        Me.txtT4To51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To51.Height = 0.1496063!
        Me.txtT4To51.Left = 5.739583!
        Me.txtT4To51.Name = "txtT4To51"
        Me.txtT4To51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To51.Text = Nothing
        Me.txtT4To51.Top = 8.446095!
        Me.txtT4To51.Width = 0.472441!
        '
        'txtT4To52
        '
        Me.txtT4To52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To52.Height = 0.1496063!
        Me.txtT4To52.Left = 6.229167!
        Me.txtT4To52.Name = "txtT4To52"
        Me.txtT4To52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To52.Text = Nothing
        Me.txtT4To52.Top = 8.446095!
        Me.txtT4To52.Width = 0.472441!
        '
        'txtT4To53
        '
        Me.txtT4To53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To53.Height = 0.1496063!
        Me.txtT4To53.Left = 6.71875!
        Me.txtT4To53.Name = "txtT4To53"
        Me.txtT4To53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To53.Text = Nothing
        Me.txtT4To53.Top = 8.446095!
        Me.txtT4To53.Width = 0.472441!
        '
        'txtT4To54
        '
        Me.txtT4To54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To54.Height = 0.1496063!
        Me.txtT4To54.Left = 7.208333!
        Me.txtT4To54.Name = "txtT4To54"
        Me.txtT4To54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To54.Text = Nothing
        Me.txtT4To54.Top = 8.446095!
        Me.txtT4To54.Width = 0.472441!
        '
        'txtT4To55
        '
        Me.txtT4To55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To55.Height = 0.1496063!
        Me.txtT4To55.Left = 7.697917!
        Me.txtT4To55.Name = "txtT4To55"
        Me.txtT4To55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To55.Text = Nothing
        Me.txtT4To55.Top = 8.446095!
        Me.txtT4To55.Width = 0.472441!
        '
        'txtT4To56
        '
        Me.txtT4To56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To56.Height = 0.1496063!
        Me.txtT4To56.Left = 8.1875!
        Me.txtT4To56.Name = "txtT4To56"
        Me.txtT4To56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To56.Text = Nothing
        Me.txtT4To56.Top = 8.446095!
        Me.txtT4To56.Width = 0.472441!
        '
        'txtT4To57
        '
        Me.txtT4To57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To57.Height = 0.1496063!
        Me.txtT4To57.Left = 8.677085!
        Me.txtT4To57.Name = "txtT4To57"
        Me.txtT4To57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To57.Text = Nothing
        Me.txtT4To57.Top = 8.446095!
        Me.txtT4To57.Width = 0.472441!
        '
        'txtT4To58
        '
        Me.txtT4To58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To58.Height = 0.1496063!
        Me.txtT4To58.Left = 9.166668!
        Me.txtT4To58.Name = "txtT4To58"
        Me.txtT4To58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To58.Text = Nothing
        Me.txtT4To58.Top = 8.446095!
        Me.txtT4To58.Width = 0.472441!
        '
        'txtT4To59
        '
        Me.txtT4To59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To59.Height = 0.1496063!
        Me.txtT4To59.Left = 9.656251!
        Me.txtT4To59.Name = "txtT4To59"
        Me.txtT4To59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To59.Text = Nothing
        Me.txtT4To59.Top = 8.446095!
        Me.txtT4To59.Width = 0.472441!
        '
        'txtT4To60
        '
        Me.txtT4To60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4To60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4To60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4To60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4To60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4To60.Height = 0.1496063!
        Me.txtT4To60.Left = 10.14583!
        Me.txtT4To60.Name = "txtT4To60"
        Me.txtT4To60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4To60.Text = Nothing
        Me.txtT4To60.Top = 8.446095!
        Me.txtT4To60.Width = 0.472441!
        '
        'TextBox1040
        '
        Me.TextBox1040.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1040.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1040.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1040.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1040.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1040.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1040.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1040.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1040.Height = 0.1496063!
        Me.TextBox1040.Left = 0!
        Me.TextBox1040.Name = "TextBox1040"
        Me.TextBox1040.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox1040.Text = "To"
        Me.TextBox1040.Top = 8.446095!
        Me.TextBox1040.Width = 0.472441!
        '
        'txtT4Dip41
        '
        Me.txtT4Dip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip41.Height = 0.1496063!
        Me.txtT4Dip41.Left = 0.8437502!
        Me.txtT4Dip41.Name = "txtT4Dip41"
        Me.txtT4Dip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip41.Text = Nothing
        Me.txtT4Dip41.Top = 8.599869!
        Me.txtT4Dip41.Width = 0.472441!
        '
        'txtT4Dip42
        '
        Me.txtT4Dip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip42.Height = 0.1496063!
        Me.txtT4Dip42.Left = 1.333333!
        Me.txtT4Dip42.Name = "txtT4Dip42"
        Me.txtT4Dip42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip42.Text = Nothing
        Me.txtT4Dip42.Top = 8.599869!
        Me.txtT4Dip42.Width = 0.472441!
        '
        'txtT4Dip43
        '
        Me.txtT4Dip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip43.Height = 0.1496063!
        Me.txtT4Dip43.Left = 1.822916!
        Me.txtT4Dip43.Name = "txtT4Dip43"
        Me.txtT4Dip43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip43.Text = Nothing
        Me.txtT4Dip43.Top = 8.599869!
        Me.txtT4Dip43.Width = 0.472441!
        '
        'txtT4Dip44
        '
        Me.txtT4Dip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip44.Height = 0.1496063!
        Me.txtT4Dip44.Left = 2.3125!
        Me.txtT4Dip44.Name = "txtT4Dip44"
        Me.txtT4Dip44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip44.Text = Nothing
        Me.txtT4Dip44.Top = 8.599869!
        Me.txtT4Dip44.Width = 0.472441!
        '
        'txtT4Dip45
        '
        Me.txtT4Dip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip45.Height = 0.1496063!
        Me.txtT4Dip45.Left = 2.802083!
        Me.txtT4Dip45.Name = "txtT4Dip45"
        Me.txtT4Dip45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip45.Text = Nothing
        Me.txtT4Dip45.Top = 8.599869!
        Me.txtT4Dip45.Width = 0.472441!
        '
        'txtT4Dip46
        '
        Me.txtT4Dip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip46.Height = 0.1496063!
        Me.txtT4Dip46.Left = 3.291666!
        Me.txtT4Dip46.Name = "txtT4Dip46"
        Me.txtT4Dip46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip46.Text = Nothing
        Me.txtT4Dip46.Top = 8.599869!
        Me.txtT4Dip46.Width = 0.472441!
        '
        'txtT4Dip47
        '
        Me.txtT4Dip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip47.Height = 0.1496063!
        Me.txtT4Dip47.Left = 3.78125!
        Me.txtT4Dip47.Name = "txtT4Dip47"
        Me.txtT4Dip47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip47.Text = Nothing
        Me.txtT4Dip47.Top = 8.599869!
        Me.txtT4Dip47.Width = 0.472441!
        '
        'txtT4Dip48
        '
        Me.txtT4Dip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip48.Height = 0.1496063!
        Me.txtT4Dip48.Left = 4.270833!
        Me.txtT4Dip48.Name = "txtT4Dip48"
        Me.txtT4Dip48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip48.Text = Nothing
        Me.txtT4Dip48.Top = 8.599869!
        Me.txtT4Dip48.Width = 0.472441!
        '
        'txtT4Dip49
        '
        Me.txtT4Dip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip49.Height = 0.1496063!
        Me.txtT4Dip49.Left = 4.760416!
        Me.txtT4Dip49.Name = "txtT4Dip49"
        Me.txtT4Dip49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip49.Text = Nothing
        Me.txtT4Dip49.Top = 8.599869!
        Me.txtT4Dip49.Width = 0.472441!
        '
        'txtT4Dip50
        '
        Me.txtT4Dip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip50.Height = 0.1496063!
        Me.txtT4Dip50.Left = 5.25!
        Me.txtT4Dip50.Name = "txtT4Dip50"
        Me.txtT4Dip50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip50.Text = Nothing
        Me.txtT4Dip50.Top = 8.599869!
        Me.txtT4Dip50.Width = 0.472441!
        '
        'txtT4Dip51
        '
        Me.txtT4Dip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip51.Height = 0.1496063!
        Me.txtT4Dip51.Left = 5.739583!
        Me.txtT4Dip51.Name = "txtT4Dip51"
        Me.txtT4Dip51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip51.Text = Nothing
        Me.txtT4Dip51.Top = 8.599869!
        Me.txtT4Dip51.Width = 0.472441!
        '
        'txtT4Dip52
        '
        Me.txtT4Dip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip52.Height = 0.1496063!
        Me.txtT4Dip52.Left = 6.229167!
        Me.txtT4Dip52.Name = "txtT4Dip52"
        Me.txtT4Dip52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip52.Text = Nothing
        Me.txtT4Dip52.Top = 8.599869!
        Me.txtT4Dip52.Width = 0.472441!
        '
        'txtT4Dip53
        '
        Me.txtT4Dip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip53.Height = 0.1496063!
        Me.txtT4Dip53.Left = 6.71875!
        Me.txtT4Dip53.Name = "txtT4Dip53"
        Me.txtT4Dip53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip53.Text = Nothing
        Me.txtT4Dip53.Top = 8.599869!
        Me.txtT4Dip53.Width = 0.472441!
        '
        'txtT4Dip54
        '
        Me.txtT4Dip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip54.Height = 0.1496063!
        Me.txtT4Dip54.Left = 7.208334!
        Me.txtT4Dip54.Name = "txtT4Dip54"
        Me.txtT4Dip54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip54.Text = Nothing
        Me.txtT4Dip54.Top = 8.599869!
        Me.txtT4Dip54.Width = 0.472441!
        '
        'txtT4Dip55
        '
        Me.txtT4Dip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip55.Height = 0.1496063!
        Me.txtT4Dip55.Left = 7.697917!
        Me.txtT4Dip55.Name = "txtT4Dip55"
        Me.txtT4Dip55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip55.Text = Nothing
        Me.txtT4Dip55.Top = 8.599869!
        Me.txtT4Dip55.Width = 0.472441!
        '
        'txtT4Dip56
        '
        Me.txtT4Dip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip56.Height = 0.1496063!
        Me.txtT4Dip56.Left = 8.1875!
        Me.txtT4Dip56.Name = "txtT4Dip56"
        Me.txtT4Dip56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip56.Text = Nothing
        Me.txtT4Dip56.Top = 8.599869!
        Me.txtT4Dip56.Width = 0.472441!
        '
        'txtT4Dip57
        '
        Me.txtT4Dip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip57.Height = 0.1496063!
        Me.txtT4Dip57.Left = 8.677085!
        Me.txtT4Dip57.Name = "txtT4Dip57"
        Me.txtT4Dip57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip57.Text = Nothing
        Me.txtT4Dip57.Top = 8.599869!
        Me.txtT4Dip57.Width = 0.472441!
        '
        'txtT4Dip58
        '
        Me.txtT4Dip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip58.Height = 0.1496063!
        Me.txtT4Dip58.Left = 9.166668!
        Me.txtT4Dip58.Name = "txtT4Dip58"
        Me.txtT4Dip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip58.Text = Nothing
        Me.txtT4Dip58.Top = 8.599869!
        Me.txtT4Dip58.Width = 0.472441!
        '
        'txtT4Dip59
        '
        Me.txtT4Dip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip59.Height = 0.1496063!
        Me.txtT4Dip59.Left = 9.656251!
        Me.txtT4Dip59.Name = "txtT4Dip59"
        Me.txtT4Dip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip59.Text = Nothing
        Me.txtT4Dip59.Top = 8.599869!
        Me.txtT4Dip59.Width = 0.472441!
        '
        'txtT4Dip60
        '
        Me.txtT4Dip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT4Dip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT4Dip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT4Dip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT4Dip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT4Dip60.Height = 0.1496063!
        Me.txtT4Dip60.Left = 10.14583!
        Me.txtT4Dip60.Name = "txtT4Dip60"
        Me.txtT4Dip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT4Dip60.Text = Nothing
        Me.txtT4Dip60.Top = 8.599869!
        Me.txtT4Dip60.Width = 0.472441!
        '
        'TextBox1061
        '
        Me.TextBox1061.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox1061.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1061.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox1061.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1061.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox1061.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1061.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox1061.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox1061.Height = 0.1496063!
        Me.TextBox1061.Left = 0!
        Me.TextBox1061.Name = "TextBox1061"
        Me.TextBox1061.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox1061.Text = "DIP"
        Me.TextBox1061.Top = 8.599869!
        Me.TextBox1061.Width = 0.472441!
        '
        'PageBreak1
        '
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Height = 0.03125!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak1.Top = 5.927083!
        Me.PageBreak1.Width = 6.5!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'ARptET_Sub_HRope_S3_4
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font" & _
                    "-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; vertical-align: middle; ", "Normal"))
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

    End Sub
End Class
