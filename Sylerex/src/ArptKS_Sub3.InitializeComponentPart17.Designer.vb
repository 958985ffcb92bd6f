Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
    'コード変更には ActiveReports デザイナーを使用してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.txtT56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Border.RightColor = System.Drawing.Color.Black
        Me.txtT56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Border.TopColor = System.Drawing.Color.Black
        Me.txtT56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT56.Height = 0.1496063!
        Me.txtT56.Left = 8.1875!
        Me.txtT56.Name = "txtT56"
        Me.txtT56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT56.Text = Nothing
        Me.txtT56.Top = 6.876316!
        Me.txtT56.Width = 0.472441!
        '
        'txtT57
        '
        Me.txtT57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Border.RightColor = System.Drawing.Color.Black
        Me.txtT57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Border.TopColor = System.Drawing.Color.Black
        Me.txtT57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT57.Height = 0.1496063!
        Me.txtT57.Left = 8.677085!
        Me.txtT57.Name = "txtT57"
        Me.txtT57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT57.Text = Nothing
        Me.txtT57.Top = 6.876316!
        Me.txtT57.Width = 0.472441!
        '
        'txtT58
        '
        Me.txtT58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Border.RightColor = System.Drawing.Color.Black
        Me.txtT58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Border.TopColor = System.Drawing.Color.Black
        Me.txtT58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT58.Height = 0.1496063!
        Me.txtT58.Left = 9.166668!
        Me.txtT58.Name = "txtT58"
        Me.txtT58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT58.Text = Nothing
        Me.txtT58.Top = 6.876316!
        Me.txtT58.Width = 0.472441!
        '
        'txtT59
        '
        Me.txtT59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT59.Border.RightColor = System.Drawing.Color.Black
        Me.txtT59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT59.Border.TopColor = System.Drawing.Color.Black
        Me.txtT59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT59.Height = 0.1496063!
        Me.txtT59.Left = 9.656251!
        Me.txtT59.Name = "txtT59"
        Me.txtT59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT59.Text = Nothing
        Me.txtT59.Top = 6.876316!
        Me.txtT59.Width = 0.472441!
        '
        'txtT60
        '
        Me.txtT60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Border.RightColor = System.Drawing.Color.Black
        Me.txtT60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Border.TopColor = System.Drawing.Color.Black
        Me.txtT60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT60.Height = 0.1496063!
        Me.txtT60.Left = 10.14583!
        Me.txtT60.Name = "txtT60"
        Me.txtT60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT60.Text = Nothing
        Me.txtT60.Top = 6.876316!
        Me.txtT60.Width = 0.472441!
'
'TextBox50
'
        Me.TextBox50.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox50.Height = 0.1496063!
        Me.TextBox50.Left = 0!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox50.Text = "T"
        Me.TextBox50.Top = 6.876316!
        Me.TextBox50.Width = 0.472441!
        '
        'Line24
        '
        Me.Line24.Border.BottomColor = System.Drawing.Color.Black
        Me.Line24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.LeftColor = System.Drawing.Color.Black
        Me.Line24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.RightColor = System.Drawing.Color.Black
        Me.Line24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.TopColor = System.Drawing.Color.Black
        Me.Line24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Height = 0!
        Me.Line24.Left = 0!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 9.129647!
        Me.Line24.Width = 10.90158!
        Me.Line24.X1 = 0!
        Me.Line24.X2 = 10.90158!
        Me.Line24.Y1 = 9.129647!
        Me.Line24.Y2 = 9.129647!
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
        Me.txtPosition3.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition3.Text = Nothing
        Me.txtPosition3.Top = 6.560042!
        Me.txtPosition3.Width = 10.26378!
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
        Me.txtJyoutaiNo3.Top = 6.560042!
        Me.txtJyoutaiNo3.Width = 0.472441!
        '
        'txtDip41
        '
        Me.txtDip41.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip41.Height = 0.1496063!
        Me.txtDip41.Left = 0.8437502!
        Me.txtDip41.Name = "txtDip41"
        Me.txtDip41.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip41.Text = Nothing
        Me.txtDip41.Top = 7.119672!
        Me.txtDip41.Width = 0.472441!
        '
        'txtDip42
        '
        Me.txtDip42.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip42.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip42.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip42.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip42.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip42.Height = 0.1496063!
        Me.txtDip42.Left = 1.333333!
        Me.txtDip42.Name = "txtDip42"
        Me.txtDip42.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip42.Text = Nothing
        Me.txtDip42.Top = 7.119672!
        Me.txtDip42.Width = 0.472441!
        '
        'txtDip43
        '
        Me.txtDip43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip43.Height = 0.1496063!
        Me.txtDip43.Left = 1.822916!
        Me.txtDip43.Name = "txtDip43"
        Me.txtDip43.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip43.Text = Nothing
        Me.txtDip43.Top = 7.119672!
        Me.txtDip43.Width = 0.472441!
        '
        'txtDip44
        '
        Me.txtDip44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip44.Height = 0.1496063!
        Me.txtDip44.Left = 2.3125!
        Me.txtDip44.Name = "txtDip44"
        Me.txtDip44.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip44.Text = Nothing
        Me.txtDip44.Top = 7.119672!
        Me.txtDip44.Width = 0.472441!
        '
        'txtDip45
        '
        Me.txtDip45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip45.Height = 0.1496063!
        Me.txtDip45.Left = 2.802083!
        Me.txtDip45.Name = "txtDip45"
        Me.txtDip45.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip45.Text = Nothing
        Me.txtDip45.Top = 7.119672!
        Me.txtDip45.Width = 0.472441!
        '
        'txtDip46
        '
        Me.txtDip46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip46.Height = 0.1496063!
        Me.txtDip46.Left = 3.291666!
        Me.txtDip46.Name = "txtDip46"
        Me.txtDip46.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip46.Text = Nothing
        Me.txtDip46.Top = 7.119672!
        Me.txtDip46.Width = 0.472441!
        '
        'txtDip47
        '
        Me.txtDip47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip47.Height = 0.1496063!
        Me.txtDip47.Left = 3.78125!
        Me.txtDip47.Name = "txtDip47"
        Me.txtDip47.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip47.Text = Nothing
        Me.txtDip47.Top = 7.119672!
        Me.txtDip47.Width = 0.472441!
        '
        'txtDip48
        '
        Me.txtDip48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip48.Height = 0.1496063!
        Me.txtDip48.Left = 4.270833!
        Me.txtDip48.Name = "txtDip48"
        Me.txtDip48.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip48.Text = Nothing
        Me.txtDip48.Top = 7.119672!
        Me.txtDip48.Width = 0.472441!
        '
        'txtDip49
        '
        Me.txtDip49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip49.Height = 0.1496063!
        Me.txtDip49.Left = 4.760416!
        Me.txtDip49.Name = "txtDip49"
        Me.txtDip49.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip49.Text = Nothing
        Me.txtDip49.Top = 7.119672!
        Me.txtDip49.Width = 0.472441!
        '
        'txtDip50
        '
        Me.txtDip50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip50.Height = 0.1496063!
        Me.txtDip50.Left = 5.25!
        Me.txtDip50.Name = "txtDip50"
        Me.txtDip50.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip50.Text = Nothing
        Me.txtDip50.Top = 7.119672!
        Me.txtDip50.Width = 0.472441!
        '
        'txtDip51
        '
        Me.txtDip51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip51.Height = 0.1496063!
        Me.txtDip51.Left = 5.739583!
        Me.txtDip51.Name = "txtDip51"
        Me.txtDip51.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip51.Text = Nothing
        Me.txtDip51.Top = 7.119672!
        Me.txtDip51.Width = 0.472441!
        '
        'txtDip52
        '
        Me.txtDip52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip52.Height = 0.1496063!
        Me.txtDip52.Left = 6.229167!
        Me.txtDip52.Name = "txtDip52"
        Me.txtDip52.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip52.Text = Nothing
        Me.txtDip52.Top = 7.119672!
        Me.txtDip52.Width = 0.472441!
        '
        'txtDip53
        '
        Me.txtDip53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip53.Height = 0.1496063!
        Me.txtDip53.Left = 6.71875!
        Me.txtDip53.Name = "txtDip53"
        Me.txtDip53.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip53.Text = Nothing
        Me.txtDip53.Top = 7.119672!
        Me.txtDip53.Width = 0.472441!
        '
        'txtDip54
        '
        Me.txtDip54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip54.Height = 0.1496063!
        Me.txtDip54.Left = 7.208333!
        Me.txtDip54.Name = "txtDip54"
        Me.txtDip54.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip54.Text = Nothing
        Me.txtDip54.Top = 7.119672!
        Me.txtDip54.Width = 0.472441!
        '
        'txtDip55
        '
        Me.txtDip55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip55.Height = 0.1496063!
        Me.txtDip55.Left = 7.697917!
        Me.txtDip55.Name = "txtDip55"
        Me.txtDip55.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip55.Text = Nothing
        Me.txtDip55.Top = 7.119672!
        Me.txtDip55.Width = 0.472441!
        '
        'txtDip56
        '
        Me.txtDip56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip56.Height = 0.1496063!
        Me.txtDip56.Left = 8.1875!
        Me.txtDip56.Name = "txtDip56"
        Me.txtDip56.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip56.Text = Nothing
        Me.txtDip56.Top = 7.119672!
        Me.txtDip56.Width = 0.472441!
        '
        'txtDip57
        '
        Me.txtDip57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip57.Height = 0.1496063!
        Me.txtDip57.Left = 8.677085!
        Me.txtDip57.Name = "txtDip57"
        Me.txtDip57.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip57.Text = Nothing
        Me.txtDip57.Top = 7.119672!
        Me.txtDip57.Width = 0.472441!
        '
        'txtDip58
        '
        Me.txtDip58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip58.Height = 0.1496063!
        Me.txtDip58.Left = 9.166668!
        Me.txtDip58.Name = "txtDip58"
        Me.txtDip58.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip58.Text = Nothing
        Me.txtDip58.Top = 7.119672!
        Me.txtDip58.Width = 0.472441!
        '
        'txtDip59
        '
        Me.txtDip59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip59.Height = 0.1496063!
        Me.txtDip59.Left = 9.656251!
        Me.txtDip59.Name = "txtDip59"
        Me.txtDip59.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip59.Text = Nothing
        Me.txtDip59.Top = 7.119672!
        Me.txtDip59.Width = 0.472441!
        '
        'txtDip60
        '
        Me.txtDip60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDip60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDip60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Border.RightColor = System.Drawing.Color.Black
        Me.txtDip60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Border.TopColor = System.Drawing.Color.Black
        Me.txtDip60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDip60.Height = 0.1496063!
        Me.txtDip60.Left = 10.14583!
        Me.txtDip60.Name = "txtDip60"
        Me.txtDip60.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtDip60.Text = Nothing
        Me.txtDip60.Top = 7.119672!
        Me.txtDip60.Width = 0.472441!
'
'TextBox75
'
        Me.TextBox75.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox75.Height = 0.1496063!
        Me.TextBox75.Left = 0!
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox75.Text = "d"
        Me.TextBox75.Top = 7.119672!
        Me.TextBox75.Width = 0.472441!
        '
        'txtV43
        '
        Me.txtV43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.RightColor = System.Drawing.Color.Black
        Me.txtV43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Border.TopColor = System.Drawing.Color.Black
        Me.txtV43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV43.Height = 0.1496063!
        Me.txtV43.Left = 0.6041667!
        Me.txtV43.Name = "txtV43"
        Me.txtV43.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV43.Text = Nothing
        Me.txtV43.Top = 7.373444!
        Me.txtV43.Width = 0.472441!
        '
        'txtV44
        '
        Me.txtV44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.RightColor = System.Drawing.Color.Black
        Me.txtV44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Border.TopColor = System.Drawing.Color.Black
        Me.txtV44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV44.Height = 0.1496063!
        Me.txtV44.Left = 1.09375!
        Me.txtV44.Name = "txtV44"
        Me.txtV44.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV44.Text = Nothing
        Me.txtV44.Top = 7.373444!
        Me.txtV44.Width = 0.472441!
        '
        'txtV45
        '
        Me.txtV45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.RightColor = System.Drawing.Color.Black
        Me.txtV45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Border.TopColor = System.Drawing.Color.Black
        Me.txtV45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV45.Height = 0.1496063!
        Me.txtV45.Left = 1.583333!
        Me.txtV45.Name = "txtV45"
        Me.txtV45.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV45.Text = Nothing
        Me.txtV45.Top = 7.373444!
        Me.txtV45.Width = 0.472441!
        '
        'txtV46
        '
        Me.txtV46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.RightColor = System.Drawing.Color.Black
        Me.txtV46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Border.TopColor = System.Drawing.Color.Black
        Me.txtV46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV46.Height = 0.1496063!
        Me.txtV46.Left = 2.072917!
        Me.txtV46.Name = "txtV46"
        Me.txtV46.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV46.Text = Nothing
        Me.txtV46.Top = 7.373444!
        Me.txtV46.Width = 0.472441!
        '
        'txtV47
        '
        Me.txtV47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.RightColor = System.Drawing.Color.Black
        Me.txtV47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Border.TopColor = System.Drawing.Color.Black
        Me.txtV47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV47.Height = 0.1496063!
        Me.txtV47.Left = 2.5625!
        Me.txtV47.Name = "txtV47"
        Me.txtV47.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV47.Text = Nothing
        Me.txtV47.Top = 7.373444!
        Me.txtV47.Width = 0.472441!
        '
        'txtV48
        '
        Me.txtV48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Border.RightColor = System.Drawing.Color.Black
        Me.txtV48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Border.TopColor = System.Drawing.Color.Black
        Me.txtV48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV48.Height = 0.1496063!
        Me.txtV48.Left = 3.052083!
        Me.txtV48.Name = "txtV48"
        Me.txtV48.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV48.Text = Nothing
        Me.txtV48.Top = 7.373444!
        Me.txtV48.Width = 0.472441!
        '
        'txtV49
        '
        Me.txtV49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Border.RightColor = System.Drawing.Color.Black
        Me.txtV49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Border.TopColor = System.Drawing.Color.Black
        Me.txtV49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV49.Height = 0.1496063!
        Me.txtV49.Left = 3.541667!
        Me.txtV49.Name = "txtV49"
        Me.txtV49.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV49.Text = Nothing
        Me.txtV49.Top = 7.373444!
        Me.txtV49.Width = 0.472441!
        '
        'txtV50
        '
        Me.txtV50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Border.RightColor = System.Drawing.Color.Black
        Me.txtV50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Border.TopColor = System.Drawing.Color.Black
        Me.txtV50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV50.Height = 0.1496063!
        Me.txtV50.Left = 4.03125!
        Me.txtV50.Name = "txtV50"
        Me.txtV50.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV50.Text = Nothing
        Me.txtV50.Top = 7.373444!
        Me.txtV50.Width = 0.472441!
        '
        'txtV51
        '
        Me.txtV51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Border.RightColor = System.Drawing.Color.Black
        Me.txtV51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Border.TopColor = System.Drawing.Color.Black
        Me.txtV51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV51.Height = 0.1496063!
        Me.txtV51.Left = 4.520833!
        Me.txtV51.Name = "txtV51"
        Me.txtV51.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtV51.Text = Nothing
        Me.txtV51.Top = 7.373444!
        Me.txtV51.Width = 0.472441!
        '
        'txtV52
        '
        Me.txtV52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV52.Border.RightColor = System.Drawing.Color.Black
        Me.txtV52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV52.Border.TopColor = System.Drawing.Color.Black
        Me.txtV52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
