Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtE02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE02.Border.RightColor = System.Drawing.Color.Black
        Me.txtE02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE02.Border.TopColor = System.Drawing.Color.Black
        Me.txtE02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE02.Height = 0.1496063!
        Me.txtE02.Left = 1.09375!
        Me.txtE02.Name = "txtE02"
        Me.txtE02.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE02.Text = Nothing
        Me.txtE02.Top = 1.425114!
        Me.txtE02.Width = 0.472441!
        '
        'txtE03
        '
        Me.txtE03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Border.RightColor = System.Drawing.Color.Black
        Me.txtE03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Border.TopColor = System.Drawing.Color.Black
        Me.txtE03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE03.Height = 0.1496063!
        Me.txtE03.Left = 1.583333!
        Me.txtE03.Name = "txtE03"
        Me.txtE03.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE03.Text = Nothing
        Me.txtE03.Top = 1.425114!
        Me.txtE03.Width = 0.472441!
        '
        'txtE04
        '
        Me.txtE04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Border.RightColor = System.Drawing.Color.Black
        Me.txtE04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Border.TopColor = System.Drawing.Color.Black
        Me.txtE04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE04.Height = 0.1496063!
        Me.txtE04.Left = 2.072917!
        Me.txtE04.Name = "txtE04"
        Me.txtE04.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE04.Text = Nothing
        Me.txtE04.Top = 1.425114!
        Me.txtE04.Width = 0.472441!
        '
        'txtE05
        '
        Me.txtE05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Border.RightColor = System.Drawing.Color.Black
        Me.txtE05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Border.TopColor = System.Drawing.Color.Black
        Me.txtE05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE05.Height = 0.1496063!
        Me.txtE05.Left = 2.5625!
        Me.txtE05.Name = "txtE05"
        Me.txtE05.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE05.Text = Nothing
        Me.txtE05.Top = 1.425114!
        Me.txtE05.Width = 0.472441!
        '
        'txtE06
        '
        Me.txtE06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Border.RightColor = System.Drawing.Color.Black
        Me.txtE06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Border.TopColor = System.Drawing.Color.Black
        Me.txtE06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE06.Height = 0.1496063!
        Me.txtE06.Left = 3.052083!
        Me.txtE06.Name = "txtE06"
        Me.txtE06.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE06.Text = Nothing
        Me.txtE06.Top = 1.425114!
        Me.txtE06.Width = 0.472441!
        '
        'txtE07
        '
        Me.txtE07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Border.RightColor = System.Drawing.Color.Black
        Me.txtE07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Border.TopColor = System.Drawing.Color.Black
        Me.txtE07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE07.Height = 0.1496063!
        Me.txtE07.Left = 3.541667!
        Me.txtE07.Name = "txtE07"
        Me.txtE07.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE07.Text = Nothing
        Me.txtE07.Top = 1.425114!
        Me.txtE07.Width = 0.472441!
        '
        'txtE08
        '
        Me.txtE08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Border.RightColor = System.Drawing.Color.Black
        Me.txtE08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Border.TopColor = System.Drawing.Color.Black
        Me.txtE08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE08.Height = 0.1496063!
        Me.txtE08.Left = 4.03125!
        Me.txtE08.Name = "txtE08"
        Me.txtE08.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE08.Text = Nothing
        Me.txtE08.Top = 1.425114!
        Me.txtE08.Width = 0.472441!
        '
        'txtE09
        '
        Me.txtE09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Border.RightColor = System.Drawing.Color.Black
        Me.txtE09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Border.TopColor = System.Drawing.Color.Black
        Me.txtE09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE09.Height = 0.1496063!
        Me.txtE09.Left = 4.520833!
        Me.txtE09.Name = "txtE09"
        Me.txtE09.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE09.Text = Nothing
        Me.txtE09.Top = 1.425114!
        Me.txtE09.Width = 0.472441!
        '
        'txtE10
        '
        Me.txtE10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Border.RightColor = System.Drawing.Color.Black
        Me.txtE10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Border.TopColor = System.Drawing.Color.Black
        Me.txtE10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE10.Height = 0.1496063!
        Me.txtE10.Left = 5.010417!
        Me.txtE10.Name = "txtE10"
        Me.txtE10.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE10.Text = Nothing
        Me.txtE10.Top = 1.425114!
        Me.txtE10.Width = 0.472441!
        '
        'txtE11
        '
        Me.txtE11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Border.RightColor = System.Drawing.Color.Black
        Me.txtE11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Border.TopColor = System.Drawing.Color.Black
        Me.txtE11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE11.Height = 0.1496063!
        Me.txtE11.Left = 5.5!
        Me.txtE11.Name = "txtE11"
        Me.txtE11.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE11.Text = Nothing
        Me.txtE11.Top = 1.425114!
        Me.txtE11.Width = 0.472441!
        '
        'txtE12
        '
        Me.txtE12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Border.RightColor = System.Drawing.Color.Black
        Me.txtE12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Border.TopColor = System.Drawing.Color.Black
        Me.txtE12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE12.Height = 0.1496063!
        Me.txtE12.Left = 5.989583!
        Me.txtE12.Name = "txtE12"
        Me.txtE12.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE12.Text = Nothing
        Me.txtE12.Top = 1.425114!
        Me.txtE12.Width = 0.472441!
        '
        'txtE13
        '
        Me.txtE13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Border.RightColor = System.Drawing.Color.Black
        Me.txtE13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Border.TopColor = System.Drawing.Color.Black
        Me.txtE13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE13.Height = 0.1496063!
        Me.txtE13.Left = 6.479167!
        Me.txtE13.Name = "txtE13"
        Me.txtE13.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE13.Text = Nothing
        Me.txtE13.Top = 1.425114!
        Me.txtE13.Width = 0.472441!
        '
        'txtE14
        '
        Me.txtE14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Border.RightColor = System.Drawing.Color.Black
        Me.txtE14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Border.TopColor = System.Drawing.Color.Black
        Me.txtE14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE14.Height = 0.1496063!
        Me.txtE14.Left = 6.96875!
        Me.txtE14.Name = "txtE14"
        Me.txtE14.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE14.Text = Nothing
        Me.txtE14.Top = 1.425114!
        Me.txtE14.Width = 0.472441!
        '
        'txtE15
        '
        Me.txtE15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Border.RightColor = System.Drawing.Color.Black
        Me.txtE15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Border.TopColor = System.Drawing.Color.Black
        Me.txtE15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE15.Height = 0.1496063!
        Me.txtE15.Left = 7.458333!
        Me.txtE15.Name = "txtE15"
        Me.txtE15.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE15.Text = Nothing
        Me.txtE15.Top = 1.425114!
        Me.txtE15.Width = 0.472441!
        '
        'txtE16
        '
        Me.txtE16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Border.RightColor = System.Drawing.Color.Black
        Me.txtE16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Border.TopColor = System.Drawing.Color.Black
        Me.txtE16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE16.Height = 0.1496063!
        Me.txtE16.Left = 7.947917!
        Me.txtE16.Name = "txtE16"
        Me.txtE16.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE16.Text = Nothing
        Me.txtE16.Top = 1.425114!
        Me.txtE16.Width = 0.472441!
        '
        'txtE17
        '
        Me.txtE17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Border.RightColor = System.Drawing.Color.Black
        Me.txtE17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Border.TopColor = System.Drawing.Color.Black
        Me.txtE17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE17.Height = 0.1496063!
        Me.txtE17.Left = 8.4375!
        Me.txtE17.Name = "txtE17"
        Me.txtE17.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE17.Text = Nothing
        Me.txtE17.Top = 1.425114!
        Me.txtE17.Width = 0.472441!
        '
        'txtE18
        '
        Me.txtE18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Border.RightColor = System.Drawing.Color.Black
        Me.txtE18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Border.TopColor = System.Drawing.Color.Black
        Me.txtE18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE18.Height = 0.1496063!
        Me.txtE18.Left = 8.927083!
        Me.txtE18.Name = "txtE18"
        Me.txtE18.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE18.Text = Nothing
        Me.txtE18.Top = 1.425114!
        Me.txtE18.Width = 0.472441!
        '
        'txtE19
        '
        Me.txtE19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Border.RightColor = System.Drawing.Color.Black
        Me.txtE19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Border.TopColor = System.Drawing.Color.Black
        Me.txtE19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE19.Height = 0.1496063!
        Me.txtE19.Left = 9.416667!
        Me.txtE19.Name = "txtE19"
        Me.txtE19.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE19.Text = Nothing
        Me.txtE19.Top = 1.425114!
        Me.txtE19.Width = 0.472441!
        '
        'txtE20
        '
        Me.txtE20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.RightColor = System.Drawing.Color.Black
        Me.txtE20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Border.TopColor = System.Drawing.Color.Black
        Me.txtE20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE20.Height = 0.1496063!
        Me.txtE20.Left = 9.906249!
        Me.txtE20.Name = "txtE20"
        Me.txtE20.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE20.Text = Nothing
        Me.txtE20.Top = 1.425114!
        Me.txtE20.Width = 0.472441!
        '
        'txtE21
        '
        Me.txtE21.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.RightColor = System.Drawing.Color.Black
        Me.txtE21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Border.TopColor = System.Drawing.Color.Black
        Me.txtE21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE21.Height = 0.1496063!
        Me.txtE21.Left = 10.39583!
        Me.txtE21.Name = "txtE21"
        Me.txtE21.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtE21.Text = Nothing
        Me.txtE21.Top = 1.425114!
        Me.txtE21.Width = 0.472441!
        '
        'TextBox69
        '
        Me.TextBox69.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox69.Height = 0.1496063!
        Me.TextBox69.Left = 0!
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox69.Text = "η"
        Me.TextBox69.Top = 1.425114!
        Me.TextBox69.Width = 0.472441!
        '
        'txtAd01
        '
        Me.txtAd01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd01.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd01.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd01.Height = 0.1496063!
        Me.txtAd01.Left = 0.6041667!
        Me.txtAd01.Name = "txtAd01"
        Me.txtAd01.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd01.Text = Nothing
        Me.txtAd01.Top = 1.678888!
        Me.txtAd01.Width = 0.472441!
        '
        'txtAd02
        '
        Me.txtAd02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd02.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd02.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd02.Height = 0.1496063!
        Me.txtAd02.Left = 1.09375!
        Me.txtAd02.Name = "txtAd02"
        Me.txtAd02.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd02.Text = Nothing
        Me.txtAd02.Top = 1.678888!
        Me.txtAd02.Width = 0.472441!
        '
        'txtAd03
        '
        Me.txtAd03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd03.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd03.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd03.Height = 0.1496063!
        Me.txtAd03.Left = 1.583333!
        Me.txtAd03.Name = "txtAd03"
        Me.txtAd03.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd03.Text = Nothing
        Me.txtAd03.Top = 1.678888!
        Me.txtAd03.Width = 0.472441!
        '
        'txtAd04
        '
        Me.txtAd04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd04.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd04.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd04.Height = 0.1496063!
        Me.txtAd04.Left = 2.072917!
        Me.txtAd04.Name = "txtAd04"
        Me.txtAd04.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd04.Text = Nothing
        Me.txtAd04.Top = 1.678888!
        Me.txtAd04.Width = 0.472441!
        '
        'txtAd05
        '
        Me.txtAd05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd05.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd05.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd05.Height = 0.1496063!
        Me.txtAd05.Left = 2.5625!
        Me.txtAd05.Name = "txtAd05"
        Me.txtAd05.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd05.Text = Nothing
        Me.txtAd05.Top = 1.678888!
        Me.txtAd05.Width = 0.472441!
        '
        'txtAd06
        '
        Me.txtAd06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd06.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd06.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd06.Height = 0.1496063!
        Me.txtAd06.Left = 3.052083!
        Me.txtAd06.Name = "txtAd06"
        Me.txtAd06.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd06.Text = Nothing
        Me.txtAd06.Top = 1.678888!
        Me.txtAd06.Width = 0.472441!
        '
        'txtAd07
        '
        Me.txtAd07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd07.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd07.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd07.Height = 0.1496063!
        Me.txtAd07.Left = 3.541667!
        Me.txtAd07.Name = "txtAd07"
        Me.txtAd07.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd07.Text = Nothing
        Me.txtAd07.Top = 1.678888!
        Me.txtAd07.Width = 0.472441!
        '
        'txtAd08
        '
        Me.txtAd08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd08.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd08.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd08.Height = 0.1496063!
        Me.txtAd08.Left = 4.03125!
        Me.txtAd08.Name = "txtAd08"
        Me.txtAd08.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd08.Text = Nothing
        Me.txtAd08.Top = 1.678888!
        Me.txtAd08.Width = 0.472441!
        '
        'txtAd09
        '
        Me.txtAd09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd09.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd09.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd09.Height = 0.1496063!
        Me.txtAd09.Left = 4.520833!
        Me.txtAd09.Name = "txtAd09"
        Me.txtAd09.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd09.Text = Nothing
        Me.txtAd09.Top = 1.678888!
        Me.txtAd09.Width = 0.472441!
        '
        'txtAd10
        '
        Me.txtAd10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd10.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd10.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd10.Height = 0.1496063!
        Me.txtAd10.Left = 5.010417!
        Me.txtAd10.Name = "txtAd10"
        Me.txtAd10.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd10.Text = Nothing
        Me.txtAd10.Top = 1.678888!
        Me.txtAd10.Width = 0.472441!
        '
        'txtAd11
        '
        Me.txtAd11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd11.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd11.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd11.Height = 0.1496063!
        Me.txtAd11.Left = 5.5!
        Me.txtAd11.Name = "txtAd11"
        Me.txtAd11.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd11.Text = Nothing
        Me.txtAd11.Top = 1.678888!
        Me.txtAd11.Width = 0.472441!
        '
        'txtAd12
        '
        Me.txtAd12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd12.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd12.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd12.Height = 0.1496063!
        Me.txtAd12.Left = 5.989583!
        Me.txtAd12.Name = "txtAd12"
        Me.txtAd12.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd12.Text = Nothing
        Me.txtAd12.Top = 1.678888!
        Me.txtAd12.Width = 0.472441!
        '
        'txtAd13
        '
        Me.txtAd13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd13.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd13.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd13.Height = 0.1496063!
        Me.txtAd13.Left = 6.479167!
        Me.txtAd13.Name = "txtAd13"
        Me.txtAd13.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd13.Text = Nothing
        Me.txtAd13.Top = 1.678888!
        Me.txtAd13.Width = 0.472441!
        '
        'txtAd14
        '
        Me.txtAd14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd14.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd14.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd14.Height = 0.1496063!
        Me.txtAd14.Left = 6.96875!
        Me.txtAd14.Name = "txtAd14"
        Me.txtAd14.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd14.Text = Nothing
        Me.txtAd14.Top = 1.678888!
        Me.txtAd14.Width = 0.472441!
        '
        'txtAd15
        '
        Me.txtAd15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd15.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd15.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd15.Height = 0.1496063!
        Me.txtAd15.Left = 7.458333!
        Me.txtAd15.Name = "txtAd15"
        Me.txtAd15.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd15.Text = Nothing
        Me.txtAd15.Top = 1.678888!
        Me.txtAd15.Width = 0.472441!
        '
        'txtAd16
        '
        Me.txtAd16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd16.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd16.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd16.Height = 0.1496063!
        Me.txtAd16.Left = 7.947917!
        Me.txtAd16.Name = "txtAd16"
        Me.txtAd16.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd16.Text = Nothing
        Me.txtAd16.Top = 1.678888!
        Me.txtAd16.Width = 0.472441!
        '
        'txtAd17
        '
        Me.txtAd17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd17.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd17.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd17.Height = 0.1496063!
        Me.txtAd17.Left = 8.4375!
        Me.txtAd17.Name = "txtAd17"
        Me.txtAd17.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd17.Text = Nothing
        Me.txtAd17.Top = 1.678888!
        Me.txtAd17.Width = 0.472441!
        '
        'txtAd18
        '
        Me.txtAd18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd18.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd18.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd18.Height = 0.1496063!
        Me.txtAd18.Left = 8.927083!
        Me.txtAd18.Name = "txtAd18"
        Me.txtAd18.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; "
        Me.txtAd18.Text = Nothing
        Me.txtAd18.Top = 1.678888!
        Me.txtAd18.Width = 0.472441!
        '
        'txtAd19
        '
        Me.txtAd19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtAd19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtAd19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd19.Border.RightColor = System.Drawing.Color.Black
        Me.txtAd19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd19.Border.TopColor = System.Drawing.Color.Black
        Me.txtAd19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtAd19.Height = 0.1496063!
        Me.txtAd19.Left = 9.416667!
        Me.txtAd19.Name = "txtAd19"

    End Sub

End Class
