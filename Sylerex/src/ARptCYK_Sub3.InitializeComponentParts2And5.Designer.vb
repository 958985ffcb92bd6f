Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.Line2, Me.TextBox1, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.txtT01, Me.txtT02, Me.txtT03, Me.txtT04, Me.txtT05, Me.txtT06, Me.txtT07, Me.txtT08, Me.txtT09, Me.txtT10, Me.txtT11, Me.txtT12, Me.txtT13, Me.txtT14, Me.txtT15, Me.txtT16, Me.txtT17, Me.txtT18, Me.txtT19, Me.txtT20, Me.TextBox2, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox23, Me.txtSit01, Me.txtSit02, Me.txtSit03, Me.txtSit04, Me.txtSit05, Me.txtSit06, Me.txtSit07, Me.txtSit08, Me.txtSit09, Me.txtSit10, Me.txtSit11, Me.txtSit12, Me.txtSit13, Me.txtSit14, Me.txtSit15, Me.txtSit16, Me.txtSit17, Me.txtSit18, Me.txtSit19, Me.txtSit20, Me.TextBox45, Me.txtL01, Me.txtL02, Me.txtL03, Me.txtL04, Me.txtL05, Me.txtL06, Me.txtL07, Me.txtL08, Me.txtL09, Me.txtL10, Me.txtL11, Me.txtL12, Me.txtL13, Me.txtL14, Me.txtL15, Me.txtL16, Me.txtL17, Me.txtL18, Me.txtL19, Me.txtL20, Me.TextBox24, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.Line4, Me.TextBox21, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.txtT21, Me.txtT22, Me.txtT23, Me.txtT24, Me.txtT25, Me.txtT26, Me.txtT27, Me.txtT28, Me.txtT29, Me.txtT30, Me.txtT31, Me.txtT32, Me.txtT33, Me.txtT34, Me.txtT35, Me.txtT36, Me.txtT37, Me.txtT38, Me.txtT39, Me.txtT40, Me.TextBox48, Me.Line5, Me.txtPosition2, Me.txtJyoutaiNo2, Me.txtDip21, Me.txtDip22, Me.txtDip23, Me.txtDip24, Me.txtDip25, Me.txtDip26, Me.txtDip27, Me.txtDip28, Me.txtDip29, Me.txtDip30, Me.txtDip31, Me.txtDip32, Me.txtDip33, Me.txtDip34, Me.txtDip35, Me.txtDip36, Me.txtDip37, Me.txtDip38, Me.txtDip39, Me.txtDip40, Me.TextBox71, Me.txtSit21, Me.txtSit22, Me.txtSit23, Me.txtSit24, Me.txtSit25, Me.txtSit26, Me.txtSit27, Me.txtSit28, Me.txtSit29, Me.txtSit30, Me.txtSit31, Me.txtSit32, Me.txtSit33, Me.txtSit34, Me.txtSit35, Me.txtSit36, Me.txtSit37, Me.txtSit38, Me.txtSit39, Me.txtSit40, Me.TextBox92, Me.txtL21, Me.txtL22, Me.txtL23, Me.txtL24, Me.txtL25, Me.txtL26, Me.txtL27, Me.txtL28, Me.txtL29, Me.txtL30, Me.txtL31, Me.txtL32, Me.txtL33, Me.txtL34, Me.txtL35, Me.txtL36, Me.txtL37, Me.txtL38, Me.txtL39, Me.txtL40, Me.TextBox113, Me.txtTNo43, Me.txtTNo44, Me.txtTNo45, Me.txtTNo46, Me.txtTNo47, Me.txtTNo48, Me.txtTNo49, Me.txtTNo50, Me.txtTNo51, Me.txtTNo52, Me.txtTNo53, Me.txtTNo54, Me.txtTNo55, Me.txtTNo56, Me.txtTNo57, Me.txtTNo58, Me.txtTNo59, Me.txtTNo60, Me.Line6, Me.TextBox22, Me.txtTNo61, Me.txtTNo62, Me.txtTNo63, Me.txtT41, Me.txtT42, Me.txtT43, Me.txtT44, Me.txtT45, Me.txtT46, Me.txtT47, Me.txtT48, Me.txtT49, Me.txtT50, Me.txtT51, Me.txtT52, Me.txtT53, Me.txtT54, Me.txtT55, Me.txtT56, Me.txtT57, Me.txtT58, Me.txtT59, Me.txtT60, Me.TextBox50, Me.Line7, Me.txtPosition3, Me.txtJyoutaiNo3, Me.txtDip41, Me.txtDip42, Me.txtDip43, Me.txtDip44, Me.txtDip45, Me.txtDip46, Me.txtDip47, Me.txtDip48, Me.txtDip49, Me.txtDip50, Me.txtDip51, Me.txtDip52, Me.txtDip53, Me.txtDip54, Me.txtDip55, Me.txtDip56, Me.txtDip57, Me.txtDip58, Me.txtDip59, Me.txtDip60, Me.TextBox74, Me.txtSit41, Me.txtSit42, Me.txtSit43, Me.txtSit44, Me.txtSit45, Me.txtSit46, Me.txtSit47, Me.txtSit48, Me.txtSit49, Me.txtSit50, Me.txtSit51, Me.txtSit52, Me.txtSit53, Me.txtSit54, Me.txtSit55, Me.txtSit56, Me.txtSit57, Me.txtSit58, Me.txtSit59, Me.txtSit60, Me.TextBox96, Me.txtL41, Me.txtL42, Me.txtL43, Me.txtL44, Me.txtL45, Me.txtL46, Me.txtL47, Me.txtL48, Me.txtL49, Me.txtL50, Me.txtL51, Me.txtL52, Me.txtL53, Me.txtL54, Me.txtL55, Me.txtL56, Me.txtL57, Me.txtL58, Me.txtL59, Me.txtL60, Me.TextBox118})
        Me.Detail.Height = 3.103!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.00312992!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.00312992!
        Me.Line1.Y2 = 0.00312992!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.02312992!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.02312992!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.02312992!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.02312992!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.02312992!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.02312992!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.02312992!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.02312992!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.02312992!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.02312992!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.02312992!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.02312992!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.02312992!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.02312992!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.02312992!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.02312992!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.02312992!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.02312992!
        Me.txtTNo18.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.00312992!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.00312992!
        Me.Line2.Y2 = 0.00312992!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtL11
        '
        Me.txtL11.Top = 0.8607939!
        Me.txtL11.Width = 0.472441!
        '
        'txtL12
        '
        Me.txtL12.Height = 0.1496063!
        Me.txtL12.Left = 6.229166!
        Me.txtL12.Name = "txtL12"
        Me.txtL12.Top = 0.8607939!
        Me.txtL12.Width = 0.472441!
        '
        'txtL13
        '
        Me.txtL13.Height = 0.1496063!
        Me.txtL13.Left = 6.71875!
        Me.txtL13.Name = "txtL13"
        Me.txtL13.Top = 0.8607939!
        Me.txtL13.Width = 0.472441!
        '
        'txtL14
        '
        Me.txtL14.Height = 0.1496063!
        Me.txtL14.Left = 7.208333!
        Me.txtL14.Name = "txtL14"
        Me.txtL14.Top = 0.8607939!
        Me.txtL14.Width = 0.472441!
        '
        'txtL15
        '
        Me.txtL15.Height = 0.1496063!
        Me.txtL15.Left = 7.697916!
        Me.txtL15.Name = "txtL15"
        Me.txtL15.Top = 0.8607939!
        Me.txtL15.Width = 0.472441!
        '
        'txtL16
        '
        Me.txtL16.Height = 0.1496063!
        Me.txtL16.Left = 8.1875!
        Me.txtL16.Name = "txtL16"
        Me.txtL16.Top = 0.8607939!
        Me.txtL16.Width = 0.472441!
        '
        'txtL17
        '
        Me.txtL17.Height = 0.1496063!
        Me.txtL17.Left = 8.677083!
        Me.txtL17.Name = "txtL17"
        Me.txtL17.Top = 0.8607939!
        Me.txtL17.Width = 0.472441!
        '
        'txtL18
        '
        Me.txtL18.Height = 0.1496063!
        Me.txtL18.Left = 9.166666!
        Me.txtL18.Name = "txtL18"
        Me.txtL18.Top = 0.8607939!
        Me.txtL18.Width = 0.472441!
        '
        'txtL19
        '
        Me.txtL19.Height = 0.1496063!
        Me.txtL19.Left = 9.65625!
        Me.txtL19.Name = "txtL19"
        Me.txtL19.Top = 0.8607939!
        Me.txtL19.Width = 0.472441!
        '
        'txtL20
        '
        Me.txtL20.Height = 0.1496063!
        Me.txtL20.Left = 10.14583!
        Me.txtL20.Name = "txtL20"
        Me.txtL20.Top = 0.8607939!
        Me.txtL20.Width = 0.472441!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.1496063!
        Me.TextBox24.Left = 0.0!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Top = 0.8607939!
        Me.TextBox24.Width = 0.472441!
        '
        'txtTNo22
        '
        Me.txtTNo22.Height = 0.1574803!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Top = 1.06127!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Height = 0.1574803!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Top = 1.06127!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Height = 0.1574803!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Top = 1.06127!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Height = 0.1574803!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Top = 1.06127!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Height = 0.1574803!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Top = 1.06127!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Height = 0.1574803!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Top = 1.06127!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Height = 0.1574803!
        Me.txtTNo28.Left = 3.541666!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Top = 1.06127!
        Me.txtTNo28.Width = 0.472441!
        '
        'txtTNo29
        '
        Me.txtTNo29.Height = 0.1574803!
        Me.txtTNo29.Left = 4.03125!
        Me.txtTNo29.Name = "txtTNo29"
        Me.txtTNo29.Top = 1.06127!
        Me.txtTNo29.Width = 0.472441!
        '
        'txtTNo30
        '
        Me.txtTNo30.Height = 0.1574803!
        Me.txtTNo30.Left = 4.520833!
        Me.txtTNo30.Name = "txtTNo30"
        Me.txtTNo30.Top = 1.06127!
        Me.txtTNo30.Width = 0.472441!
        '
        'txtTNo31
        '
        Me.txtTNo31.Height = 0.1574803!
        Me.txtTNo31.Left = 5.010416!
        Me.txtTNo31.Name = "txtTNo31"
        Me.txtTNo31.Top = 1.06127!
        Me.txtTNo31.Width = 0.472441!
        '
        'txtTNo32
        '
        Me.txtTNo32.Height = 0.1574803!
        Me.txtTNo32.Left = 5.5!
        Me.txtTNo32.Name = "txtTNo32"
        Me.txtTNo32.Top = 1.06127!
        Me.txtTNo32.Width = 0.472441!
        '
        'txtTNo33
        '
        Me.txtTNo33.Height = 0.1574803!
        Me.txtTNo33.Left = 5.989583!
        Me.txtTNo33.Name = "txtTNo33"
        Me.txtTNo33.Top = 1.06127!
        Me.txtTNo33.Width = 0.472441!
        '
        'txtTNo34
        '
        Me.txtTNo34.Height = 0.1574803!
        Me.txtTNo34.Left = 6.479166!
        Me.txtTNo34.Name = "txtTNo34"
        Me.txtTNo34.Top = 1.06127!
        Me.txtTNo34.Width = 0.472441!
        '
        'txtTNo35
        '
        Me.txtTNo35.Height = 0.1574803!
        Me.txtTNo35.Left = 6.96875!
        Me.txtTNo35.Name = "txtTNo35"
        Me.txtTNo35.Top = 1.06127!
        Me.txtTNo35.Width = 0.472441!
        '
        'txtTNo36
        '
        Me.txtTNo36.Height = 0.1574803!
        Me.txtTNo36.Left = 7.458333!
        Me.txtTNo36.Name = "txtTNo36"
        Me.txtTNo36.Top = 1.06127!
        Me.txtTNo36.Width = 0.472441!
        '
        'txtTNo37
        '
        Me.txtTNo37.Height = 0.1574803!
        Me.txtTNo37.Left = 7.947916!
        Me.txtTNo37.Name = "txtTNo37"
        Me.txtTNo37.Top = 1.06127!
        Me.txtTNo37.Width = 0.472441!
        '
        'txtTNo38
        '
        Me.txtTNo38.Height = 0.1574803!
        Me.txtTNo38.Left = 8.437499!
        Me.txtTNo38.Name = "txtTNo38"
        Me.txtTNo38.Top = 1.06127!
        Me.txtTNo38.Width = 0.472441!
        '
        'txtTNo39
        '
        Me.txtTNo39.Height = 0.1574803!
        Me.txtTNo39.Left = 8.927083!
        Me.txtTNo39.Name = "txtTNo39"
        Me.txtTNo39.Top = 1.06127!
        Me.txtTNo39.Width = 0.472441!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.04127!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 1.04127!
        Me.Line4.Y2 = 1.04127!
        '
        'TextBox21
        '
        Me.TextBox21.Height = 0.1574803!
        Me.TextBox21.Left = 0.0!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Top = 1.06127!
        Me.TextBox21.Width = 0.472441!
        '
        'txtTNo40
        '
        Me.txtTNo40.Height = 0.1574803!
        Me.txtTNo40.Left = 9.416666!
        Me.txtTNo40.Name = "txtTNo40"
        Me.txtTNo40.Top = 1.06127!
        Me.txtTNo40.Width = 0.472441!
        '
        'txtTNo41
        '
        Me.txtTNo41.Height = 0.1574803!
        Me.txtTNo41.Left = 9.906249!
        Me.txtTNo41.Name = "txtTNo41"
        Me.txtTNo41.Top = 1.06127!
        Me.txtTNo41.Width = 0.472441!
        '
        'txtTNo42
        '
        Me.txtTNo42.Height = 0.1574803!
        Me.txtTNo42.Left = 10.39583!
        Me.txtTNo42.Name = "txtTNo42"
        Me.txtTNo42.Top = 1.06127!
        Me.txtTNo42.Width = 0.472441!
        '
        'txtT21
        '
        Me.txtT21.Height = 0.1496063!
        Me.txtT21.Left = 0.8437502!
        Me.txtT21.Name = "txtT21"
        Me.txtT21.Top = 1.43066!
        Me.txtT21.Width = 0.472441!
        '
        'txtT22
        '
        Me.txtT22.Height = 0.1496063!
        Me.txtT22.Left = 1.333333!
        Me.txtT22.Name = "txtT22"
        Me.txtT22.Top = 1.43066!
        Me.txtT22.Width = 0.472441!
        '
        'txtT23
        '
        Me.txtT23.Height = 0.1496063!
        Me.txtT23.Left = 1.822917!
        Me.txtT23.Name = "txtT23"
        Me.txtT23.Top = 1.43066!
        Me.txtT23.Width = 0.472441!
        '
        'txtT24
        '
        Me.txtT24.Height = 0.1496063!
        Me.txtT24.Left = 2.3125!
        Me.txtT24.Name = "txtT24"
        Me.txtT24.Top = 1.43066!
        Me.txtT24.Width = 0.472441!
        '
        'txtT25
        '
        Me.txtT25.Height = 0.1496063!
        Me.txtT25.Left = 2.802083!
        Me.txtT25.Name = "txtT25"
        Me.txtT25.Top = 1.43066!
        Me.txtT25.Width = 0.472441!
        '
        'txtT26
        '
        Me.txtT26.Height = 0.1496063!
        Me.txtT26.Left = 3.291667!
        Me.txtT26.Name = "txtT26"
        Me.txtT26.Top = 1.43066!
        Me.txtT26.Width = 0.472441!
        '
        'txtT27
        '
        Me.txtT27.Height = 0.1496063!
        Me.txtT27.Left = 3.78125!
        Me.txtT27.Name = "txtT27"
        Me.txtT27.Top = 1.43066!
        Me.txtT27.Width = 0.472441!
    End Sub
End Class
