Imports DataDynamics.ActiveReports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKDRT_Aft
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'ActiveReport overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'ActiveReport の設計には必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents GroupHeader2 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter2 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtMainTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtMidTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNoAll As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents ARptKDRT_Aft_Sub2 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents ARptKDRT_Aft_Sub1 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKariageArmValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKariageHoukouValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtStartKeikanNoValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPlWeightValueAndKindValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyousuuValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKinsyaWeightValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtWindValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPlDanMensekiValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPlGaikeiValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPlDanseiKeisuuValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPlHuuatsuValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDRopeKindValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDRopeSKajyuuValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDRopeTValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAnritsuValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMaxKinsyaDRopeValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtColumnTkf As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtColumnV As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtColumnH As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtColumnG As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKinshaCodeSafe As DataDynamics.ActiveReports.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtMainTitle = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.txtMidTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtTime = New DataDynamics.ActiveReports.TextBox
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox13 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.txtKariageArmValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.txtKariageHoukouValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox3 = New DataDynamics.ActiveReports.TextBox
        Me.txtStartKeikanNoValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox4 = New DataDynamics.ActiveReports.TextBox
        Me.txtPlWeightValueAndKindValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox5 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyousuuValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox6 = New DataDynamics.ActiveReports.TextBox
        Me.txtKinsyaWeightValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox46 = New DataDynamics.ActiveReports.TextBox
        Me.txtKinshaCodeSafe = New DataDynamics.ActiveReports.TextBox
        Me.TextBox8 = New DataDynamics.ActiveReports.TextBox
        Me.txtWindValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox10 = New DataDynamics.ActiveReports.TextBox
        Me.txtPlDanMensekiValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox12 = New DataDynamics.ActiveReports.TextBox
        Me.txtPlGaikeiValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox14 = New DataDynamics.ActiveReports.TextBox
        Me.txtPlDanseiKeisuuValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox42 = New DataDynamics.ActiveReports.TextBox
        Me.txtV = New DataDynamics.ActiveReports.TextBox
        Me.txtH = New DataDynamics.ActiveReports.TextBox
        Me.txtG = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox9 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox11 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox15 = New DataDynamics.ActiveReports.TextBox
        Me.txtPlHuuatsuValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox7 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtDRopeKindValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.txtDRopeSKajyuuValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
        Me.txtDRopeTValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.txtAnritsuValue = New DataDynamics.ActiveReports.TextBox
        Me.TextBox40 = New DataDynamics.ActiveReports.TextBox
        Me.txtMaxKinsyaDRopeValue = New DataDynamics.ActiveReports.TextBox
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.GroupHeader2 = New DataDynamics.ActiveReports.GroupHeader
        Me.TextBox16 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox18 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox19 = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnTkf = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnV = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnH = New DataDynamics.ActiveReports.TextBox
        Me.txtColumnG = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox28 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox29 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox30 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox31 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox32 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox33 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox34 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox35 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox36 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox37 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox38 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox39 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox41 = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.ARptKDRT_Aft_Sub1 = New DataDynamics.ActiveReports.SubReport
        Me.ARptKDRT_Aft_Sub2 = New DataDynamics.ActiveReports.SubReport
        Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNoAll = New DataDynamics.ActiveReports.TextBox
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtMainTitle, Me.Line1, Me.txtMidTitle, Me.txtTime})
        Me.PageHeader.Height = 0.7!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtMainTitle
        '
        Me.txtMainTitle.Height = 0.3!
        Me.txtMainTitle.Left = 0.0!
        Me.txtMainTitle.Name = "txtMainTitle"
        Me.txtMainTitle.Style = "text-align: center; font-size: 14pt; font-weight: bold; "
        Me.txtMainTitle.Text = "架線施工設計計算・仮上げ"
        Me.txtMainTitle.Top = 0.0!
        Me.txtMainTitle.Width = 10.90158!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.32!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.32!
        Me.Line1.Y2 = 0.32!
        '
        'txtMidTitle
        '
        Me.txtMidTitle.Height = 0.25!
        Me.txtMidTitle.Left = 0.0!
        Me.txtMidTitle.Name = "txtMidTitle"
        Me.txtMidTitle.Style = "font-size: 12pt; font-weight: bold; "
        Me.txtMidTitle.Text = "仮上げ後金車台付けロープ張力の検討（強風時）"
        Me.txtMidTitle.Top = 0.4!
        Me.txtMidTitle.Width = 8.0!
        '
        'txtTime
        '
        Me.txtTime.Height = 0.25!
        Me.txtTime.Left = 8.2!
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Style = "text-align: right; "
        Me.txtTime.Text = Nothing
        Me.txtTime.Top = 0.4!
        Me.txtTime.Width = 2.7!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox13, Me.TextBox1, Me.txtKariageArmValue, Me.TextBox2, Me.txtKariageHoukouValue, Me.TextBox3, Me.txtStartKeikanNoValue, Me.TextBox4, Me.txtPlWeightValueAndKindValue, Me.TextBox5, Me.txtJyousuuValue, Me.TextBox6, Me.txtKinsyaWeightValue, Me.TextBox46, Me.txtKinshaCodeSafe, Me.TextBox8, Me.txtWindValue, Me.TextBox10, Me.txtPlDanMensekiValue, Me.TextBox12, Me.txtPlGaikeiValue, Me.TextBox14, Me.txtPlDanseiKeisuuValue, Me.TextBox42, Me.txtV, Me.txtH, Me.txtG, Me.TextBox47, Me.TextBox9, Me.TextBox11, Me.TextBox15, Me.txtPlHuuatsuValue, Me.TextBox7, Me.TextBox23, Me.TextBox22, Me.txtDRopeKindValue, Me.TextBox25, Me.txtDRopeSKajyuuValue, Me.TextBox26, Me.txtDRopeTValue, Me.TextBox27, Me.txtAnritsuValue, Me.TextBox40, Me.txtMaxKinsyaDRopeValue, Me.PageBreak1})
        Me.GroupHeader1.Height = 5.81!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'TextBox13
        '
        Me.TextBox13.Height = 0.2!
        Me.TextBox13.Left = 0.3!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Text = "【設計条件】"
        Me.TextBox13.Top = 0.05!
        Me.TextBox13.Width = 3.6!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.2!
        Me.TextBox1.Left = 0.3!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Text = "仮上げアーム"
        Me.TextBox1.Top = 0.27!
        Me.TextBox1.Width = 3.6!
        '
        'txtKariageArmValue
        '
        Me.txtKariageArmValue.Height = 0.2!
        Me.txtKariageArmValue.Left = 4.0!
        Me.txtKariageArmValue.Name = "txtKariageArmValue"
        Me.txtKariageArmValue.Text = Nothing
        Me.txtKariageArmValue.Top = 0.27!
        Me.txtKariageArmValue.Width = 6.9!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0.3!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Text = "仮上げ方向"
        Me.TextBox2.Top = 0.49!
        Me.TextBox2.Width = 3.6!
        '
        'txtKariageHoukouValue
        '
        Me.txtKariageHoukouValue.Height = 0.2!
        Me.txtKariageHoukouValue.Left = 4.0!
        Me.txtKariageHoukouValue.Name = "txtKariageHoukouValue"
        Me.txtKariageHoukouValue.Text = Nothing
        Me.txtKariageHoukouValue.Top = 0.49!
        Me.txtKariageHoukouValue.Width = 6.9!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.2!
        Me.TextBox3.Left = 0.3!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Text = "仮上げ開始径間番号"
        Me.TextBox3.Top = 0.71!
        Me.TextBox3.Width = 3.6!
        '
        'txtStartKeikanNoValue
        '
        Me.txtStartKeikanNoValue.Height = 0.2!
        Me.txtStartKeikanNoValue.Left = 4.0!
        Me.txtStartKeikanNoValue.Name = "txtStartKeikanNoValue"
        Me.txtStartKeikanNoValue.Text = Nothing
        Me.txtStartKeikanNoValue.Top = 0.71!
        Me.txtStartKeikanNoValue.Width = 6.9!
        '
        'TextBox4
        '
        Me.TextBox4.Height = 0.2!
        Me.TextBox4.Left = 0.3!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Text = "電力線重量および種別"
        Me.TextBox4.Top = 0.93!
        Me.TextBox4.Width = 3.6!
        '
        'txtPlWeightValueAndKindValue
        '
        Me.txtPlWeightValueAndKindValue.Height = 0.2!
        Me.txtPlWeightValueAndKindValue.Left = 4.0!
        Me.txtPlWeightValueAndKindValue.Name = "txtPlWeightValueAndKindValue"
        Me.txtPlWeightValueAndKindValue.Text = Nothing
        Me.txtPlWeightValueAndKindValue.Top = 0.93!
        Me.txtPlWeightValueAndKindValue.Width = 6.9!
        '
        'TextBox5
        '
        Me.TextBox5.Height = 0.2!
        Me.TextBox5.Left = 0.3!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Text = "同時仮上げ条数"
        Me.TextBox5.Top = 1.15!
        Me.TextBox5.Width = 3.6!
        '
        'txtJyousuuValue
        '
        Me.txtJyousuuValue.Height = 0.2!
        Me.txtJyousuuValue.Left = 4.0!
        Me.txtJyousuuValue.Name = "txtJyousuuValue"
        Me.txtJyousuuValue.Text = Nothing
        Me.txtJyousuuValue.Top = 1.15!
        Me.txtJyousuuValue.Width = 6.9!
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.2!
        Me.TextBox6.Left = 0.3!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Text = "使用金車重量"
        Me.TextBox6.Top = 1.37!
        Me.TextBox6.Width = 3.6!
        '
        'txtKinsyaWeightValue
        '
        Me.txtKinsyaWeightValue.Height = 0.2!
        Me.txtKinsyaWeightValue.Left = 4.0!
        Me.txtKinsyaWeightValue.Name = "txtKinsyaWeightValue"
        Me.txtKinsyaWeightValue.Text = Nothing
        Me.txtKinsyaWeightValue.Top = 1.37!
        Me.txtKinsyaWeightValue.Width = 6.9!
        '
        'TextBox46
        '
        Me.TextBox46.Height = 0.2!
        Me.TextBox46.Left = 0.3!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Text = "金車コードの安全率"
        Me.TextBox46.Top = 1.59!
        Me.TextBox46.Width = 3.6!
        '
        'txtKinshaCodeSafe
        '
        Me.txtKinshaCodeSafe.Height = 0.2!
        Me.txtKinshaCodeSafe.Left = 4.0!
        Me.txtKinshaCodeSafe.Name = "txtKinshaCodeSafe"
        Me.txtKinshaCodeSafe.Text = Nothing
        Me.txtKinshaCodeSafe.Top = 1.59!
        Me.txtKinshaCodeSafe.Width = 6.9!
        '
        'TextBox8
        '
        Me.TextBox8.Height = 0.2!
        Me.TextBox8.Left = 0.3!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Text = "想定最大風速"
        Me.TextBox8.Top = 1.81!
        Me.TextBox8.Width = 3.6!
        '
        'txtWindValue
        '
        Me.txtWindValue.Height = 0.2!
        Me.txtWindValue.Left = 4.0!
        Me.txtWindValue.Name = "txtWindValue"
        Me.txtWindValue.Text = Nothing
        Me.txtWindValue.Top = 1.81!
        Me.txtWindValue.Width = 6.9!
        '
        'TextBox10
        '
        Me.TextBox10.Height = 0.2!
        Me.TextBox10.Left = 0.3!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Text = "電力線断面積"
        Me.TextBox10.Top = 2.03!
        Me.TextBox10.Width = 3.6!
        '
        'txtPlDanMensekiValue
        '
        Me.txtPlDanMensekiValue.Height = 0.2!
        Me.txtPlDanMensekiValue.Left = 4.0!
        Me.txtPlDanMensekiValue.Name = "txtPlDanMensekiValue"
        Me.txtPlDanMensekiValue.Text = Nothing
        Me.txtPlDanMensekiValue.Top = 2.03!
        Me.txtPlDanMensekiValue.Width = 6.9!
        '
        'TextBox12
        '
        Me.TextBox12.Height = 0.2!
        Me.TextBox12.Left = 0.3!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Text = "電力線外径"
        Me.TextBox12.Top = 2.25!
        Me.TextBox12.Width = 3.6!
        '
        'txtPlGaikeiValue
        '
        Me.txtPlGaikeiValue.Height = 0.2!
        Me.txtPlGaikeiValue.Left = 4.0!
        Me.txtPlGaikeiValue.Name = "txtPlGaikeiValue"
        Me.txtPlGaikeiValue.Text = Nothing
        Me.txtPlGaikeiValue.Top = 2.25!
        Me.txtPlGaikeiValue.Width = 6.9!
        '
        'TextBox14
        '
        Me.TextBox14.Height = 0.2!
        Me.TextBox14.Left = 0.3!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Text = "電力線弾性係数"
        Me.TextBox14.Top = 2.47!
        Me.TextBox14.Width = 3.6!
        '
        'txtPlDanseiKeisuuValue
        '
        Me.txtPlDanseiKeisuuValue.Height = 0.2!
        Me.txtPlDanseiKeisuuValue.Left = 4.0!
        Me.txtPlDanseiKeisuuValue.Name = "txtPlDanseiKeisuuValue"
        Me.txtPlDanseiKeisuuValue.Text = Nothing
        Me.txtPlDanseiKeisuuValue.Top = 2.47!
        Me.txtPlDanseiKeisuuValue.Width = 6.9!
        '
        'TextBox42
        '
        Me.TextBox42.Height = 0.2!
        Me.TextBox42.Left = 0.3!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Text = "【計算結果】"
        Me.TextBox42.Top = 2.69!
        Me.TextBox42.Width = 3.6!
        '
        'txtV
        '
        Me.txtV.Height = 0.2!
        Me.txtV.Left = 0.3!
        Me.txtV.Name = "txtV"
        Me.txtV.Text = Nothing
        Me.txtV.Top = 2.91!
        Me.txtV.Width = 10.60158!
        '
        'txtH
        '
        Me.txtH.Height = 0.2!
        Me.txtH.Left = 0.3!
        Me.txtH.Name = "txtH"
        Me.txtH.Text = Nothing
        Me.txtH.Top = 3.13!
        Me.txtH.Width = 10.60158!
        '
        'txtG
        '
        Me.txtG.Height = 0.2!
        Me.txtG.Left = 0.3!
        Me.txtG.Name = "txtG"
        Me.txtG.Text = Nothing
        Me.txtG.Top = 3.35!
        Me.txtG.Width = 10.60158!
        '
        'TextBox47
        '
        Me.TextBox47.Height = 0.2!
        Me.TextBox47.Left = 0.3!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Text = "【電線風圧】"
        Me.TextBox47.Top = 3.57!
        Me.TextBox47.Width = 3.6!
        '
        'TextBox9
        '
        Me.TextBox9.Height = 0.15!
        Me.TextBox9.Left = 3.05!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-size: 7pt; "
        Me.TextBox9.Text = "V²"
        Me.TextBox9.Top = 3.67!
        Me.TextBox9.Width = 0.3!
        '
        'TextBox11
        '
        Me.TextBox11.Height = 0.15!
        Me.TextBox11.Left = 3.05!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-size: 7pt; "
        Me.TextBox11.Text = "16"
        Me.TextBox11.Top = 3.89!
        Me.TextBox11.Width = 0.3!
        '
        'TextBox15
        '
        Me.TextBox15.Height = 0.15!
        Me.TextBox15.Left = 3.75!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "font-size: 7pt; "
        Me.TextBox15.Text = "-5"
        Me.TextBox15.Top = 3.73!
        Me.TextBox15.Width = 0.3!
        '
        'txtPlHuuatsuValue
        '
        Me.txtPlHuuatsuValue.Height = 0.2!
        Me.txtPlHuuatsuValue.Left = 0.3!
        Me.txtPlHuuatsuValue.Name = "txtPlHuuatsuValue"
        Me.txtPlHuuatsuValue.Text = Nothing
        Me.txtPlHuuatsuValue.Top = 3.79!
        Me.txtPlHuuatsuValue.Width = 10.6!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.2!
        Me.TextBox7.Left = 0.3!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Text = "（D：電力線外径 [mm]、V：想定最大風速 [m/sec]）"
        Me.TextBox7.Top = 4.09!
        Me.TextBox7.Width = 10.6!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.2!
        Me.TextBox23.Left = 0.3!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Text = "【金車台付けロープの安全率】"
        Me.TextBox23.Top = 4.39!
        Me.TextBox23.Width = 3.6!
        '
        'TextBox22
        '
        Me.TextBox22.Height = 0.2!
        Me.TextBox22.Left = 0.3!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Text = "金車台付けロープ"
        Me.TextBox22.Top = 4.61!
        Me.TextBox22.Width = 3.6!
        '
        'txtDRopeKindValue
        '
        Me.txtDRopeKindValue.Height = 0.2!
        Me.txtDRopeKindValue.Left = 4.0!
        Me.txtDRopeKindValue.Name = "txtDRopeKindValue"
        Me.txtDRopeKindValue.Text = Nothing
        Me.txtDRopeKindValue.Top = 4.61!
        Me.txtDRopeKindValue.Width = 6.9!
        '
        'TextBox25
        '
        Me.TextBox25.Height = 0.2!
        Me.TextBox25.Left = 0.3!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Text = "金車台付けロープの切断荷重 ―――（ⅰ）"
        Me.TextBox25.Top = 4.83!
        Me.TextBox25.Width = 3.6!
        '
        'txtDRopeSKajyuuValue
        '
        Me.txtDRopeSKajyuuValue.Height = 0.2!
        Me.txtDRopeSKajyuuValue.Left = 4.0!
        Me.txtDRopeSKajyuuValue.Name = "txtDRopeSKajyuuValue"
        Me.txtDRopeSKajyuuValue.Text = Nothing
        Me.txtDRopeSKajyuuValue.Top = 4.83!
        Me.txtDRopeSKajyuuValue.Width = 6.9!
        '
        'TextBox26
        '
        Me.TextBox26.Height = 0.2!
        Me.TextBox26.Left = 0.3!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Text = "最大金車台付けロープ張力 ―――（ⅱ）"
        Me.TextBox26.Top = 5.05!
        Me.TextBox26.Width = 3.6!
        '
        'txtDRopeTValue
        '
        Me.txtDRopeTValue.Height = 0.2!
        Me.txtDRopeTValue.Left = 4.0!
        Me.txtDRopeTValue.Name = "txtDRopeTValue"
        Me.txtDRopeTValue.Text = Nothing
        Me.txtDRopeTValue.Top = 5.05!
        Me.txtDRopeTValue.Width = 6.9!
        '
        'TextBox27
        '
        Me.TextBox27.Height = 0.2!
        Me.TextBox27.Left = 0.3!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Text = "安全率 sf = （ⅰ）/（ⅱ）"
        Me.TextBox27.Top = 5.27!
        Me.TextBox27.Width = 3.6!
        '
        'txtAnritsuValue
        '
        Me.txtAnritsuValue.Height = 0.2!
        Me.txtAnritsuValue.Left = 4.0!
        Me.txtAnritsuValue.Name = "txtAnritsuValue"
        Me.txtAnritsuValue.Text = Nothing
        Me.txtAnritsuValue.Top = 5.27!
        Me.txtAnritsuValue.Width = 6.9!
        '
        'TextBox40
        '
        Me.TextBox40.Height = 0.2!
        Me.TextBox40.Left = 0.3!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Text = "最大金車台付けロープ張力発生鉄塔"
        Me.TextBox40.Top = 5.49!
        Me.TextBox40.Width = 3.6!
        '
        'txtMaxKinsyaDRopeValue
        '
        Me.txtMaxKinsyaDRopeValue.Height = 0.2!
        Me.txtMaxKinsyaDRopeValue.Left = 4.0!
        Me.txtMaxKinsyaDRopeValue.Name = "txtMaxKinsyaDRopeValue"
        Me.txtMaxKinsyaDRopeValue.Text = Nothing
        Me.txtMaxKinsyaDRopeValue.Top = 5.49!
        Me.txtMaxKinsyaDRopeValue.Width = 6.9!
        '
        'PageBreak1
        '
        Me.PageBreak1.Height = 0.05!
        Me.PageBreak1.Left = 0.0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Top = 5.71!
        Me.PageBreak1.Width = 10.90158!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox16, Me.TextBox21, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.txtColumnTkf, Me.txtColumnV, Me.txtColumnH, Me.txtColumnG, Me.TextBox20, Me.TextBox24, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox41})
        Me.GroupHeader2.Height = 0.4!
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatStyle = DataDynamics.ActiveReports.RepeatStyle.OnPage
        '
        'TextBox16
        '
        Me.TextBox16.Height = 0.3!
        Me.TextBox16.Left = 0.3393617!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "text-align: center; "
        Me.TextBox16.Text = "No."
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.6456693!
        '
        'TextBox21
        '
        Me.TextBox21.Height = 0.3!
        Me.TextBox21.Left = 0.985195!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "text-align: center; "
        Me.TextBox21.Text = "鉄塔番号"
        Me.TextBox21.Top = 0.0!
        Me.TextBox21.Width = 1.133858!
        '
        'TextBox17
        '
        Me.TextBox17.Height = 0.3!
        Me.TextBox17.Left = 2.120612!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "text-align: center; "
        Me.TextBox17.Text = "S(m)"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 0.7913386!
        '
        'TextBox18
        '
        Me.TextBox18.Height = 0.3!
        Me.TextBox18.Left = 2.912279!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "text-align: center; "
        Me.TextBox18.Text = "θ(°')"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.7913386!
        '
        'TextBox19
        '
        Me.TextBox19.Height = 0.3!
        Me.TextBox19.Left = 3.703946!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "text-align: center; "
        Me.TextBox19.Text = "h(m)"
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.7913386!
        '
        'txtColumnTkf
        '
        Me.txtColumnTkf.Height = 0.3!
        Me.txtColumnTkf.Left = 4.495613!
        Me.txtColumnTkf.Name = "txtColumnTkf"
        Me.txtColumnTkf.Style = "text-align: center; "
        Me.txtColumnTkf.Text = Nothing
        Me.txtColumnTkf.Top = 0.0!
        Me.txtColumnTkf.Width = 0.9645669!
        '
        'txtColumnV
        '
        Me.txtColumnV.Height = 0.3!
        Me.txtColumnV.Left = 5.460179!
        Me.txtColumnV.Name = "txtColumnV"
        Me.txtColumnV.Style = "text-align: center; "
        Me.txtColumnV.Text = Nothing
        Me.txtColumnV.Top = 0.0!
        Me.txtColumnV.Width = 0.9645669!
        '
        'txtColumnH
        '
        Me.txtColumnH.Height = 0.3!
        Me.txtColumnH.Left = 6.424747!
        Me.txtColumnH.Name = "txtColumnH"
        Me.txtColumnH.Style = "text-align: center; "
        Me.txtColumnH.Text = Nothing
        Me.txtColumnH.Top = 0.0!
        Me.txtColumnH.Width = 0.9645669!
        '
        'txtColumnG
        '
        Me.txtColumnG.Height = 0.3!
        Me.txtColumnG.Left = 7.389313!
        Me.txtColumnG.Name = "txtColumnG"
        Me.txtColumnG.Style = "text-align: center; "
        Me.txtColumnG.Text = Nothing
        Me.txtColumnG.Top = 0.0!
        Me.txtColumnG.Width = 0.9645669!
        '
        'TextBox20
        '
        Me.TextBox20.Height = 0.3!
        Me.TextBox20.Left = 8.35388!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Style = "text-align: center; "
        Me.TextBox20.Text = "備考"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 2.208662!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.1!
        Me.TextBox24.Left = 0.3393617!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Text = Nothing
        Me.TextBox24.Top = 0.3!
        Me.TextBox24.Width = 0.6456693!
        '
        'TextBox28
        '
        Me.TextBox28.Height = 0.1!
        Me.TextBox28.Left = 0.985195!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Text = Nothing
        Me.TextBox28.Top = 0.3!
        Me.TextBox28.Width = 1.133858!
        '
        'TextBox29
        '
        Me.TextBox29.Height = 0.1!
        Me.TextBox29.Left = 2.120612!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Text = Nothing
        Me.TextBox29.Top = 0.3!
        Me.TextBox29.Width = 0.7913386!
        '
        'TextBox30
        '
        Me.TextBox30.Height = 0.1!
        Me.TextBox30.Left = 2.912279!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Text = Nothing
        Me.TextBox30.Top = 0.3!
        Me.TextBox30.Width = 0.7913386!
        '
        'TextBox31
        '
        Me.TextBox31.Height = 0.1!
        Me.TextBox31.Left = 3.703946!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Text = Nothing
        Me.TextBox31.Top = 0.3!
        Me.TextBox31.Width = 0.7913386!
        '
        'TextBox32
        '
        Me.TextBox32.Height = 0.1!
        Me.TextBox32.Left = 4.495613!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Text = Nothing
        Me.TextBox32.Top = 0.3!
        Me.TextBox32.Width = 0.9645669!
        '
        'TextBox33
        '
        Me.TextBox33.Height = 0.1!
        Me.TextBox33.Left = 5.460179!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Text = Nothing
        Me.TextBox33.Top = 0.3!
        Me.TextBox33.Width = 0.9645669!
        '
        'TextBox34
        '
        Me.TextBox34.Height = 0.1!
        Me.TextBox34.Left = 6.424747!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Text = Nothing
        Me.TextBox34.Top = 0.3!
        Me.TextBox34.Width = 0.9645669!
        '
        'TextBox35
        '
        Me.TextBox35.Height = 0.1!
        Me.TextBox35.Left = 7.389313!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Text = Nothing
        Me.TextBox35.Top = 0.3!
        Me.TextBox35.Width = 0.9645669!
        '
        'TextBox36
        '
        Me.TextBox36.Height = 0.1!
        Me.TextBox36.Left = 8.35388!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Text = Nothing
        Me.TextBox36.Top = 0.3!
        Me.TextBox36.Width = 2.208662!
        '
        'TextBox37
        '
        Me.TextBox37.Height = 0.1!
        Me.TextBox37.Left = 0.6621963!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Text = Nothing
        Me.TextBox37.Top = 0.3!
        Me.TextBox37.Width = 0.3228347!
        '
        'TextBox38
        '
        Me.TextBox38.Height = 0.1!
        Me.TextBox38.Left = 1.552124!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Text = Nothing
        Me.TextBox38.Top = 0.3!
        Me.TextBox38.Width = 0.566929!
        '
        'TextBox39
        '
        Me.TextBox39.Height = 0.1!
        Me.TextBox39.Left = 2.516281!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Text = Nothing
        Me.TextBox39.Top = 0.3!
        Me.TextBox39.Width = 0.3956693!
        '
        'TextBox41
        '
        Me.TextBox41.Height = 0.1!
        Me.TextBox41.Left = 3.307948!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Text = Nothing
        Me.TextBox41.Top = 0.3!
        Me.TextBox41.Width = 0.3956693!
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.ARptKDRT_Aft_Sub1, Me.ARptKDRT_Aft_Sub2})
        Me.Detail.Height = 0.6!
        Me.Detail.Name = "Detail"
        Me.Detail.CanShrink = True
        '
        'ARptKDRT_Aft_Sub1
        '
        Me.ARptKDRT_Aft_Sub1.Height = 0.25!
        Me.ARptKDRT_Aft_Sub1.Left = 0.0!
        Me.ARptKDRT_Aft_Sub1.Name = "ARptKDRT_Aft_Sub1"
        Me.ARptKDRT_Aft_Sub1.Report = Nothing
        Me.ARptKDRT_Aft_Sub1.ReportName = "ARptKDRT_Aft_Sub1"
        Me.ARptKDRT_Aft_Sub1.Top = 0.0!
        Me.ARptKDRT_Aft_Sub1.Width = 10.90158!
        '
        'ARptKDRT_Aft_Sub2
        '
        Me.ARptKDRT_Aft_Sub2.Height = 0.25!
        Me.ARptKDRT_Aft_Sub2.Left = 0.0!
        Me.ARptKDRT_Aft_Sub2.Name = "ARptKDRT_Aft_Sub2"
        Me.ARptKDRT_Aft_Sub2.Report = Nothing
        Me.ARptKDRT_Aft_Sub2.ReportName = "ARptKDRT_Aft_Sub2"
        Me.ARptKDRT_Aft_Sub2.Top = 0.3!
        Me.ARptKDRT_Aft_Sub2.Width = 10.90158!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox136, Me.txtPageNoAll})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtPageNo
        '
        Me.txtPageNo.Height = 0.2!
        Me.txtPageNo.Left = 4.25!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: right; "
        Me.txtPageNo.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = Nothing
        Me.txtPageNo.Top = 0.03!
        Me.txtPageNo.Width = 1.1!
        '
        'TextBox136
        '
        Me.TextBox136.Height = 0.2!
        Me.TextBox136.Left = 5.36!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.03!
        Me.TextBox136.Width = 0.2!
        '
        'txtPageNoAll
        '
        Me.txtPageNoAll.Height = 0.2!
        Me.txtPageNoAll.Left = 5.56!
        Me.txtPageNoAll.Name = "txtPageNoAll"
        Me.txtPageNoAll.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNoAll.Text = Nothing
        Me.txtPageNoAll.Top = 0.03!
        Me.txtPageNoAll.Width = 1.1!
        '
        'ARptKDRT_Aft
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
    End Sub

    Private _IstFrmMain As FrmKariageMain
    Private _IstFrmKKDRT As FrmK_KKDRT
    Private ReadOnly _printTani As Boolean

End Class
