Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "設計ツールで生成されたコード"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Me.txtV52.Height = 0.1496063!
        Me.txtV52.Left = 5.010417!
        Me.txtV52.Name = "txtV52"
        Me.txtV52.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV52.Text = Nothing
        Me.txtV52.Top = 7.373444!
        Me.txtV52.Width = 0.472441!
        '
        'txtV53
        '
        Me.txtV53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Border.RightColor = System.Drawing.Color.Black
        Me.txtV53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Border.TopColor = System.Drawing.Color.Black
        Me.txtV53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV53.Height = 0.1496063!
        Me.txtV53.Left = 5.5!
        Me.txtV53.Name = "txtV53"
        Me.txtV53.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV53.Text = Nothing
        Me.txtV53.Top = 7.373444!
        Me.txtV53.Width = 0.472441!
        '
        'txtV54
        '
        Me.txtV54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Border.RightColor = System.Drawing.Color.Black
        Me.txtV54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Border.TopColor = System.Drawing.Color.Black
        Me.txtV54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV54.Height = 0.1496063!
        Me.txtV54.Left = 5.989583!
        Me.txtV54.Name = "txtV54"
        Me.txtV54.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV54.Text = Nothing
        Me.txtV54.Top = 7.373444!
        Me.txtV54.Width = 0.472441!
        '
        'txtV55
        '
        Me.txtV55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Border.RightColor = System.Drawing.Color.Black
        Me.txtV55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Border.TopColor = System.Drawing.Color.Black
        Me.txtV55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV55.Height = 0.1496063!
        Me.txtV55.Left = 6.479167!
        Me.txtV55.Name = "txtV55"
        Me.txtV55.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV55.Text = Nothing
        Me.txtV55.Top = 7.373444!
        Me.txtV55.Width = 0.472441!
        '
        'txtV56
        '
        Me.txtV56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Border.RightColor = System.Drawing.Color.Black
        Me.txtV56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Border.TopColor = System.Drawing.Color.Black
        Me.txtV56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV56.Height = 0.1496063!
        Me.txtV56.Left = 6.96875!
        Me.txtV56.Name = "txtV56"
        Me.txtV56.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV56.Text = Nothing
        Me.txtV56.Top = 7.373444!
        Me.txtV56.Width = 0.472441!
        '
        'txtV57
        '
        Me.txtV57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Border.RightColor = System.Drawing.Color.Black
        Me.txtV57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Border.TopColor = System.Drawing.Color.Black
        Me.txtV57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV57.Height = 0.1496063!
        Me.txtV57.Left = 7.458333!
        Me.txtV57.Name = "txtV57"
        Me.txtV57.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV57.Text = Nothing
        Me.txtV57.Top = 7.373444!
        Me.txtV57.Width = 0.472441!
        '
        'txtV58
        '
        Me.txtV58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Border.RightColor = System.Drawing.Color.Black
        Me.txtV58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Border.TopColor = System.Drawing.Color.Black
        Me.txtV58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV58.Height = 0.1496063!
        Me.txtV58.Left = 7.947917!
        Me.txtV58.Name = "txtV58"
        Me.txtV58.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV58.Text = Nothing
        Me.txtV58.Top = 7.373444!
        Me.txtV58.Width = 0.472441!
        '
        'txtV59
        '
        Me.txtV59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Border.RightColor = System.Drawing.Color.Black
        Me.txtV59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Border.TopColor = System.Drawing.Color.Black
        Me.txtV59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV59.Height = 0.1496063!
        Me.txtV59.Left = 8.4375!
        Me.txtV59.Name = "txtV59"
        Me.txtV59.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV59.Text = Nothing
        Me.txtV59.Top = 7.373444!
        Me.txtV59.Width = 0.472441!
        '
        'txtV60
        '
        Me.txtV60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Border.RightColor = System.Drawing.Color.Black
        Me.txtV60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Border.TopColor = System.Drawing.Color.Black
        Me.txtV60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV60.Height = 0.1496063!
        Me.txtV60.Left = 8.927083!
        Me.txtV60.Name = "txtV60"
        Me.txtV60.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV60.Text = Nothing
        Me.txtV60.Top = 7.373444!
        Me.txtV60.Width = 0.472441!
        '
        'txtV61
        '
        Me.txtV61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Border.RightColor = System.Drawing.Color.Black
        Me.txtV61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Border.TopColor = System.Drawing.Color.Black
        Me.txtV61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV61.Height = 0.1496063!
        Me.txtV61.Left = 9.416667!
        Me.txtV61.Name = "txtV61"
        Me.txtV61.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV61.Text = Nothing
        Me.txtV61.Top = 7.373444!
        Me.txtV61.Width = 0.472441!
        '
        'txtV62
        '
        Me.txtV62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Border.RightColor = System.Drawing.Color.Black
        Me.txtV62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Border.TopColor = System.Drawing.Color.Black
        Me.txtV62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV62.Height = 0.1496063!
        Me.txtV62.Left = 9.906249!
        Me.txtV62.Name = "txtV62"
        Me.txtV62.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV62.Text = Nothing
        Me.txtV62.Top = 7.373444!
        Me.txtV62.Width = 0.472441!
        '
        'txtV63
        '
        Me.txtV63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtV63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtV63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Border.RightColor = System.Drawing.Color.Black
        Me.txtV63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Border.TopColor = System.Drawing.Color.Black
        Me.txtV63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtV63.Height = 0.1496063!
        Me.txtV63.Left = 10.39583!
        Me.txtV63.Name = "txtV63"
        Me.txtV63.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtV63.Text = Nothing
        Me.txtV63.Top = 7.373444!
        Me.txtV63.Width = 0.472441!
        '
        'TextBox99
        '
        Me.TextBox99.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox99.Height = 0.1496063!
        Me.TextBox99.Left = 0!
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox99.Text = "V"
        Me.TextBox99.Top = 7.373444!
        Me.TextBox99.Width = 0.472441!
        '
        'txtG43
        '
        Me.txtG43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG43.Border.RightColor = System.Drawing.Color.Black
        Me.txtG43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG43.Border.TopColor = System.Drawing.Color.Black
        Me.txtG43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG43.Height = 0.1496063!
        Me.txtG43.Left = 0.6041667!
        Me.txtG43.Name = "txtG43"
        Me.txtG43.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG43.Text = Nothing
        Me.txtG43.Top = 7.627219!
        Me.txtG43.Width = 0.472441!
        '
        'txtG44
        '
        Me.txtG44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Border.RightColor = System.Drawing.Color.Black
        Me.txtG44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Border.TopColor = System.Drawing.Color.Black
        Me.txtG44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG44.Height = 0.1496063!
        Me.txtG44.Left = 1.09375!
        Me.txtG44.Name = "txtG44"
        Me.txtG44.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG44.Text = Nothing
        Me.txtG44.Top = 7.627219!
        Me.txtG44.Width = 0.472441!
        '
        'txtG45
        '
        Me.txtG45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Border.RightColor = System.Drawing.Color.Black
        Me.txtG45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Border.TopColor = System.Drawing.Color.Black
        Me.txtG45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG45.Height = 0.1496063!
        Me.txtG45.Left = 1.583333!
        Me.txtG45.Name = "txtG45"
        Me.txtG45.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG45.Text = Nothing
        Me.txtG45.Top = 7.627219!
        Me.txtG45.Width = 0.472441!
        '
        'txtG46
        '
        Me.txtG46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Border.RightColor = System.Drawing.Color.Black
        Me.txtG46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Border.TopColor = System.Drawing.Color.Black
        Me.txtG46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG46.Height = 0.1496063!
        Me.txtG46.Left = 2.072917!
        Me.txtG46.Name = "txtG46"
        Me.txtG46.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG46.Text = Nothing
        Me.txtG46.Top = 7.627219!
        Me.txtG46.Width = 0.472441!
        '
        'txtG47
        '
        Me.txtG47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Border.RightColor = System.Drawing.Color.Black
        Me.txtG47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Border.TopColor = System.Drawing.Color.Black
        Me.txtG47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG47.Height = 0.1496063!
        Me.txtG47.Left = 2.5625!
        Me.txtG47.Name = "txtG47"
        Me.txtG47.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG47.Text = Nothing
        Me.txtG47.Top = 7.627219!
        Me.txtG47.Width = 0.472441!
        '
        'txtG48
        '
        Me.txtG48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Border.RightColor = System.Drawing.Color.Black
        Me.txtG48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Border.TopColor = System.Drawing.Color.Black
        Me.txtG48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG48.Height = 0.1496063!
        Me.txtG48.Left = 3.052083!
        Me.txtG48.Name = "txtG48"
        Me.txtG48.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG48.Text = Nothing
        Me.txtG48.Top = 7.627219!
        Me.txtG48.Width = 0.472441!
        '
        'txtG49
        '
        Me.txtG49.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Border.RightColor = System.Drawing.Color.Black
        Me.txtG49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Border.TopColor = System.Drawing.Color.Black
        Me.txtG49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG49.Height = 0.1496063!
        Me.txtG49.Left = 3.541667!
        Me.txtG49.Name = "txtG49"
        Me.txtG49.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG49.Text = Nothing
        Me.txtG49.Top = 7.627219!
        Me.txtG49.Width = 0.472441!
        '
        'txtG50
        '
        Me.txtG50.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Border.RightColor = System.Drawing.Color.Black
        Me.txtG50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Border.TopColor = System.Drawing.Color.Black
        Me.txtG50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG50.Height = 0.1496063!
        Me.txtG50.Left = 4.03125!
        Me.txtG50.Name = "txtG50"
        Me.txtG50.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG50.Text = Nothing
        Me.txtG50.Top = 7.627219!
        Me.txtG50.Width = 0.472441!
        '
        'txtG51
        '
        Me.txtG51.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Border.RightColor = System.Drawing.Color.Black
        Me.txtG51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Border.TopColor = System.Drawing.Color.Black
        Me.txtG51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG51.Height = 0.1496063!
        Me.txtG51.Left = 4.520833!
        Me.txtG51.Name = "txtG51"
        Me.txtG51.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG51.Text = Nothing
        Me.txtG51.Top = 7.627219!
        Me.txtG51.Width = 0.472441!
        '
        'txtG52
        '
        Me.txtG52.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Border.RightColor = System.Drawing.Color.Black
        Me.txtG52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Border.TopColor = System.Drawing.Color.Black
        Me.txtG52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG52.Height = 0.1496063!
        Me.txtG52.Left = 5.010417!
        Me.txtG52.Name = "txtG52"
        Me.txtG52.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG52.Text = Nothing
        Me.txtG52.Top = 7.627219!
        Me.txtG52.Width = 0.472441!
        '
        'txtG53
        '
        Me.txtG53.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Border.RightColor = System.Drawing.Color.Black
        Me.txtG53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Border.TopColor = System.Drawing.Color.Black
        Me.txtG53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG53.Height = 0.1496063!
        Me.txtG53.Left = 5.5!
        Me.txtG53.Name = "txtG53"
        Me.txtG53.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG53.Text = Nothing
        Me.txtG53.Top = 7.627219!
        Me.txtG53.Width = 0.472441!
        '
        'txtG54
        '
        Me.txtG54.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Border.RightColor = System.Drawing.Color.Black
        Me.txtG54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Border.TopColor = System.Drawing.Color.Black
        Me.txtG54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG54.Height = 0.1496063!
        Me.txtG54.Left = 5.989583!
        Me.txtG54.Name = "txtG54"
        Me.txtG54.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG54.Text = Nothing
        Me.txtG54.Top = 7.627219!
        Me.txtG54.Width = 0.472441!
        '
        'txtG55
        '
        Me.txtG55.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Border.RightColor = System.Drawing.Color.Black
        Me.txtG55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Border.TopColor = System.Drawing.Color.Black
        Me.txtG55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG55.Height = 0.1496063!
        Me.txtG55.Left = 6.479167!
        Me.txtG55.Name = "txtG55"
        Me.txtG55.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG55.Text = Nothing
        Me.txtG55.Top = 7.627219!
        Me.txtG55.Width = 0.472441!
        '
        'txtG56
        '
        Me.txtG56.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Border.RightColor = System.Drawing.Color.Black
        Me.txtG56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Border.TopColor = System.Drawing.Color.Black
        Me.txtG56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG56.Height = 0.1496063!
        Me.txtG56.Left = 6.96875!
        Me.txtG56.Name = "txtG56"
        Me.txtG56.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG56.Text = Nothing
        Me.txtG56.Top = 7.627219!
        Me.txtG56.Width = 0.472441!
        '
        'txtG57
        '
        Me.txtG57.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Border.RightColor = System.Drawing.Color.Black
        Me.txtG57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Border.TopColor = System.Drawing.Color.Black
        Me.txtG57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG57.Height = 0.1496063!
        Me.txtG57.Left = 7.458333!
        Me.txtG57.Name = "txtG57"
        Me.txtG57.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG57.Text = Nothing
        Me.txtG57.Top = 7.627219!
        Me.txtG57.Width = 0.472441!
        '
        'txtG58
        '
        Me.txtG58.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Border.RightColor = System.Drawing.Color.Black
        Me.txtG58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Border.TopColor = System.Drawing.Color.Black
        Me.txtG58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG58.Height = 0.1496063!
        Me.txtG58.Left = 7.947917!
        Me.txtG58.Name = "txtG58"
        Me.txtG58.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG58.Text = Nothing
        Me.txtG58.Top = 7.627219!
        Me.txtG58.Width = 0.472441!
        '
        'txtG59
        '
        Me.txtG59.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Border.RightColor = System.Drawing.Color.Black
        Me.txtG59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Border.TopColor = System.Drawing.Color.Black
        Me.txtG59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG59.Height = 0.1496063!
        Me.txtG59.Left = 8.4375!
        Me.txtG59.Name = "txtG59"
        Me.txtG59.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG59.Text = Nothing
        Me.txtG59.Top = 7.627219!
        Me.txtG59.Width = 0.472441!
        '
        'txtG60
        '
        Me.txtG60.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Border.RightColor = System.Drawing.Color.Black
        Me.txtG60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Border.TopColor = System.Drawing.Color.Black
        Me.txtG60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG60.Height = 0.1496063!
        Me.txtG60.Left = 8.927083!
        Me.txtG60.Name = "txtG60"
        Me.txtG60.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG60.Text = Nothing
        Me.txtG60.Top = 7.627219!
        Me.txtG60.Width = 0.472441!
        '
        'txtG61
        '
        Me.txtG61.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Border.RightColor = System.Drawing.Color.Black
        Me.txtG61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Border.TopColor = System.Drawing.Color.Black
        Me.txtG61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG61.Height = 0.1496063!
        Me.txtG61.Left = 9.416667!
        Me.txtG61.Name = "txtG61"
        Me.txtG61.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG61.Text = Nothing
        Me.txtG61.Top = 7.627219!
        Me.txtG61.Width = 0.472441!
        '
        'txtG62
        '
        Me.txtG62.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Border.RightColor = System.Drawing.Color.Black
        Me.txtG62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Border.TopColor = System.Drawing.Color.Black
        Me.txtG62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG62.Height = 0.1496063!
        Me.txtG62.Left = 9.906249!
        Me.txtG62.Name = "txtG62"
        Me.txtG62.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG62.Text = Nothing
        Me.txtG62.Top = 7.627219!
        Me.txtG62.Width = 0.472441!
        '
        'txtG63
        '
        Me.txtG63.Border.BottomColor = System.Drawing.Color.Black
        Me.txtG63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Border.LeftColor = System.Drawing.Color.Black
        Me.txtG63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Border.RightColor = System.Drawing.Color.Black
        Me.txtG63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Border.TopColor = System.Drawing.Color.Black
        Me.txtG63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtG63.Height = 0.1496063!
        Me.txtG63.Left = 10.39583!
        Me.txtG63.Name = "txtG63"
        Me.txtG63.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtG63.Text = Nothing
        Me.txtG63.Top = 7.627219!
        Me.txtG63.Width = 0.472441!
        '
        'TextBox123
        '
        Me.TextBox123.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox123.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox123.Height = 0.1496063!
        Me.TextBox123.Left = 0!
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.TextBox123.Text = "G"
        Me.TextBox123.Top = 7.627219!
        Me.TextBox123.Width = 0.472441!
        '
        'txtE43
        '
        Me.txtE43.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE43.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE43.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE43.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE43.Border.RightColor = System.Drawing.Color.Black
        Me.txtE43.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE43.Border.TopColor = System.Drawing.Color.Black
        Me.txtE43.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE43.Height = 0.1496063!
        Me.txtE43.Left = 0.6041667!
        Me.txtE43.Name = "txtE43"
        Me.txtE43.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtE43.Text = Nothing
        Me.txtE43.Top = 7.880991!
        Me.txtE43.Width = 0.472441!
        '
        'txtE44
        '
        Me.txtE44.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Border.RightColor = System.Drawing.Color.Black
        Me.txtE44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Border.TopColor = System.Drawing.Color.Black
        Me.txtE44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE44.Height = 0.1496063!
        Me.txtE44.Left = 1.09375!
        Me.txtE44.Name = "txtE44"
        Me.txtE44.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtE44.Text = Nothing
        Me.txtE44.Top = 7.880991!
        Me.txtE44.Width = 0.472441!
        '
        'txtE45
        '
        Me.txtE45.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE45.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE45.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Border.RightColor = System.Drawing.Color.Black
        Me.txtE45.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Border.TopColor = System.Drawing.Color.Black
        Me.txtE45.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE45.Height = 0.1496063!
        Me.txtE45.Left = 1.583333!
        Me.txtE45.Name = "txtE45"
        Me.txtE45.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtE45.Text = Nothing
        Me.txtE45.Top = 7.880991!
        Me.txtE45.Width = 0.472441!
        '
        'txtE46
        '
        Me.txtE46.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Border.RightColor = System.Drawing.Color.Black
        Me.txtE46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Border.TopColor = System.Drawing.Color.Black
        Me.txtE46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE46.Height = 0.1496063!
        Me.txtE46.Left = 2.072917!
        Me.txtE46.Name = "txtE46"
        Me.txtE46.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtE46.Text = Nothing
        Me.txtE46.Top = 7.880991!
        Me.txtE46.Width = 0.472441!
        '
        'txtE47
        '
        Me.txtE47.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Border.RightColor = System.Drawing.Color.Black
        Me.txtE47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Border.TopColor = System.Drawing.Color.Black
        Me.txtE47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE47.Height = 0.1496063!
        Me.txtE47.Left = 2.5625!
        Me.txtE47.Name = "txtE47"
        Me.txtE47.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ 明朝; " & _
            ""
        Me.txtE47.Text = Nothing
        Me.txtE47.Top = 7.880991!
        Me.txtE47.Width = 0.472441!
        '
        'txtE48
        '
        Me.txtE48.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE48.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE48.Border.RightColor = System.Drawing.Color.Black
        Me.txtE48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

#End Region

End Class
