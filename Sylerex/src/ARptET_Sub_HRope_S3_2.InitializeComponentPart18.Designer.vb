Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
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
        Me.txtT2Dip42.Top = 5.015666!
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
        Me.txtT2Dip43.Top = 5.015666!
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
        Me.txtT2Dip44.Top = 5.015666!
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
        Me.txtT2Dip45.Top = 5.015666!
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
        Me.txtT2Dip46.Top = 5.015666!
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
        Me.txtT2Dip47.Top = 5.015666!
        Me.txtT2Dip47.Width = 0.472441!
        '
        'txtT2Dip48
        '
        Me.txtT2Dip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip48.Height = 0.1496063!
        Me.txtT2Dip48.Left = 4.270833!
        Me.txtT2Dip48.Name = "txtT2Dip48"
        Me.txtT2Dip48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip48.Text = Nothing
        Me.txtT2Dip48.Top = 5.015666!
        Me.txtT2Dip48.Width = 0.472441!
        '
        'txtT2Dip49
        '
        Me.txtT2Dip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip49.Height = 0.1496063!
        Me.txtT2Dip49.Left = 4.760416!
        Me.txtT2Dip49.Name = "txtT2Dip49"
        Me.txtT2Dip49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip49.Text = Nothing
        Me.txtT2Dip49.Top = 5.015666!
        Me.txtT2Dip49.Width = 0.472441!
        '
        'txtT2Dip50
        '
        Me.txtT2Dip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip50.Height = 0.1496063!
        Me.txtT2Dip50.Left = 5.25!
        Me.txtT2Dip50.Name = "txtT2Dip50"
        Me.txtT2Dip50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip50.Text = Nothing
        Me.txtT2Dip50.Top = 5.015666!
        Me.txtT2Dip50.Width = 0.472441!
        '
        'txtT2Dip51
        '
        Me.txtT2Dip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip51.Height = 0.1496063!
        Me.txtT2Dip51.Left = 5.739583!
        Me.txtT2Dip51.Name = "txtT2Dip51"
        Me.txtT2Dip51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip51.Text = Nothing
        Me.txtT2Dip51.Top = 5.015666!
        Me.txtT2Dip51.Width = 0.472441!
        '
        'txtT2Dip52
        '
        Me.txtT2Dip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip52.Height = 0.1496063!
        Me.txtT2Dip52.Left = 6.229167!
        Me.txtT2Dip52.Name = "txtT2Dip52"
        Me.txtT2Dip52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip52.Text = Nothing
        Me.txtT2Dip52.Top = 5.015666!
        Me.txtT2Dip52.Width = 0.472441!
        '
        'txtT2Dip53
        '
        Me.txtT2Dip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip53.Height = 0.1496063!
        Me.txtT2Dip53.Left = 6.71875!
        Me.txtT2Dip53.Name = "txtT2Dip53"
        Me.txtT2Dip53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip53.Text = Nothing
        Me.txtT2Dip53.Top = 5.015666!
        Me.txtT2Dip53.Width = 0.472441!
        '
        'txtT2Dip54
        '
        Me.txtT2Dip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip54.Height = 0.1496063!
        Me.txtT2Dip54.Left = 7.208334!
        Me.txtT2Dip54.Name = "txtT2Dip54"
        Me.txtT2Dip54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip54.Text = Nothing
        Me.txtT2Dip54.Top = 5.015666!
        Me.txtT2Dip54.Width = 0.472441!
        '
        'txtT2Dip55
        '
        Me.txtT2Dip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip55.Height = 0.1496063!
        Me.txtT2Dip55.Left = 7.697917!
        Me.txtT2Dip55.Name = "txtT2Dip55"
        Me.txtT2Dip55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip55.Text = Nothing
        Me.txtT2Dip55.Top = 5.015666!
        Me.txtT2Dip55.Width = 0.472441!
        '
        'txtT2Dip56
        '
        Me.txtT2Dip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip56.Height = 0.1496063!
        Me.txtT2Dip56.Left = 8.1875!
        Me.txtT2Dip56.Name = "txtT2Dip56"
        Me.txtT2Dip56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip56.Text = Nothing
        Me.txtT2Dip56.Top = 5.015666!
        Me.txtT2Dip56.Width = 0.472441!
        '
        'txtT2Dip57
        '
        Me.txtT2Dip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip57.Height = 0.1496063!
        Me.txtT2Dip57.Left = 8.677085!
        Me.txtT2Dip57.Name = "txtT2Dip57"
        Me.txtT2Dip57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip57.Text = Nothing
        Me.txtT2Dip57.Top = 5.015666!
        Me.txtT2Dip57.Width = 0.472441!
        '
        'txtT2Dip58
        '
        Me.txtT2Dip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip58.Height = 0.1496063!
        Me.txtT2Dip58.Left = 9.166668!
        Me.txtT2Dip58.Name = "txtT2Dip58"
        Me.txtT2Dip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip58.Text = Nothing
        Me.txtT2Dip58.Top = 5.015666!
        Me.txtT2Dip58.Width = 0.472441!
        '
        'txtT2Dip59
        '
        Me.txtT2Dip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip59.Height = 0.1496063!
        Me.txtT2Dip59.Left = 9.656251!
        Me.txtT2Dip59.Name = "txtT2Dip59"
        Me.txtT2Dip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip59.Text = Nothing
        Me.txtT2Dip59.Top = 5.015666!
        Me.txtT2Dip59.Width = 0.472441!
        '
        'txtT2Dip60
        '
        Me.txtT2Dip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT2Dip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT2Dip60.Height = 0.1496063!
        Me.txtT2Dip60.Left = 10.14583!
        Me.txtT2Dip60.Name = "txtT2Dip60"
        Me.txtT2Dip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT2Dip60.Text = Nothing
        Me.txtT2Dip60.Top = 5.015666!
        Me.txtT2Dip60.Width = 0.472441!
        '
        'TextBox888
        '
        Me.TextBox888.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox888.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox888.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox888.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox888.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox888.Height = 0.1496063!
        Me.TextBox888.Left = 0!
        Me.TextBox888.Name = "TextBox888"
        Me.TextBox888.Style = "ddo-char-set: 128; text-align: right; font-family: ＭＳ 明朝; "
        Me.TextBox888.Text = "DIP"
        Me.TextBox888.Top = 5.015666!
        Me.TextBox888.Width = 0.472441!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0!
        Me.Line9.Left = 0!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 5.1625!
        Me.Line9.Width = 10.90158!
        Me.Line9.X1 = 0!
        Me.Line9.X2 = 10.90158!
        Me.Line9.Y1 = 5.1625!
        Me.Line9.Y2 = 5.1625!
        '
        'ARptET_Sub_HRope_S3_2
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f" & _
                    "ont-family: ""ＭＳ 明朝""; ddo-char-set: 204; vertical-align: middle; font-size: 9pt; ", "Normal"))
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
        CType(Me.txtTNo37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tsd42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox370, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Tse42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1To40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox413, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtT1Dip38, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
