Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptCYK_Sub3))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.txtTNo01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo18 = New DataDynamics.ActiveReports.TextBox
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
        Me.txtDip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit01 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit02 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit03 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit04 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit05 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit06 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit07 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit08 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit09 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit10 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit11 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit12 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit13 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit14 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit15 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit16 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit17 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit18 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit19 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txtL01 = New DataDynamics.ActiveReports.TextBox
        Me.txtL02 = New DataDynamics.ActiveReports.TextBox
        Me.txtL03 = New DataDynamics.ActiveReports.TextBox
        Me.txtL04 = New DataDynamics.ActiveReports.TextBox
        Me.txtL05 = New DataDynamics.ActiveReports.TextBox
        Me.txtL06 = New DataDynamics.ActiveReports.TextBox
        Me.txtL07 = New DataDynamics.ActiveReports.TextBox
        Me.txtL08 = New DataDynamics.ActiveReports.TextBox
        Me.txtL09 = New DataDynamics.ActiveReports.TextBox
        Me.txtL10 = New DataDynamics.ActiveReports.TextBox
        Me.txtL11 = New DataDynamics.ActiveReports.TextBox
        Me.txtL12 = New DataDynamics.ActiveReports.TextBox
        Me.txtL13 = New DataDynamics.ActiveReports.TextBox
        Me.txtL14 = New DataDynamics.ActiveReports.TextBox
        Me.txtL15 = New DataDynamics.ActiveReports.TextBox
        Me.txtL16 = New DataDynamics.ActiveReports.TextBox
        Me.txtL17 = New DataDynamics.ActiveReports.TextBox
        Me.txtL18 = New DataDynamics.ActiveReports.TextBox
        Me.txtL19 = New DataDynamics.ActiveReports.TextBox
        Me.txtL20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo38 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo39 = New DataDynamics.ActiveReports.TextBox
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.TextBox21 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.txtPosition2 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip21 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip22 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip23 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip24 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip25 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip26 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip27 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip28 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip29 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip30 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip31 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip32 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip33 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip34 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip35 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip36 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip37 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip38 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip39 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox71 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit21 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit22 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit23 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit24 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit25 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit26 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit27 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit28 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit29 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit30 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit31 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit32 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit33 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit34 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit35 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit36 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit37 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit38 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit39 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox92 = New DataDynamics.ActiveReports.TextBox
        Me.txtL21 = New DataDynamics.ActiveReports.TextBox
        Me.txtL22 = New DataDynamics.ActiveReports.TextBox
        Me.txtL23 = New DataDynamics.ActiveReports.TextBox
        Me.txtL24 = New DataDynamics.ActiveReports.TextBox
        Me.txtL25 = New DataDynamics.ActiveReports.TextBox
        Me.txtL26 = New DataDynamics.ActiveReports.TextBox
        Me.txtL27 = New DataDynamics.ActiveReports.TextBox
        Me.txtL28 = New DataDynamics.ActiveReports.TextBox
        Me.txtL29 = New DataDynamics.ActiveReports.TextBox
        Me.txtL30 = New DataDynamics.ActiveReports.TextBox
        Me.txtL31 = New DataDynamics.ActiveReports.TextBox
        Me.txtL32 = New DataDynamics.ActiveReports.TextBox
        Me.txtL33 = New DataDynamics.ActiveReports.TextBox
        Me.txtL34 = New DataDynamics.ActiveReports.TextBox
        Me.txtL35 = New DataDynamics.ActiveReports.TextBox
        Me.txtL36 = New DataDynamics.ActiveReports.TextBox
        Me.txtL37 = New DataDynamics.ActiveReports.TextBox
        Me.txtL38 = New DataDynamics.ActiveReports.TextBox
        Me.txtL39 = New DataDynamics.ActiveReports.TextBox
        Me.txtL40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox113 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo45 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo46 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo47 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo48 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo49 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo50 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo52 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo55 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo58 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo59 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo60 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo61 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo62 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo63 = New DataDynamics.ActiveReports.TextBox
        Me.txtT41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.txtPosition3 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo3 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip41 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip42 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip43 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip44 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip45 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip46 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip47 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip48 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip49 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip50 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip51 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip52 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip53 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip54 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip55 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip56 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip57 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip58 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip59 = New DataDynamics.ActiveReports.TextBox
        Me.txtDip60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit41 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit42 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit43 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit44 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit45 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit46 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit47 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit48 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit49 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit50 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit51 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit52 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit53 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit54 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit55 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit56 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit57 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit58 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit59 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox96 = New DataDynamics.ActiveReports.TextBox
        Me.txtL41 = New DataDynamics.ActiveReports.TextBox
        Me.txtL42 = New DataDynamics.ActiveReports.TextBox
        Me.txtL43 = New DataDynamics.ActiveReports.TextBox
        Me.txtL44 = New DataDynamics.ActiveReports.TextBox
        Me.txtL45 = New DataDynamics.ActiveReports.TextBox
        Me.txtL46 = New DataDynamics.ActiveReports.TextBox
        Me.txtL47 = New DataDynamics.ActiveReports.TextBox
        Me.txtL48 = New DataDynamics.ActiveReports.TextBox
        Me.txtL49 = New DataDynamics.ActiveReports.TextBox
        Me.txtL50 = New DataDynamics.ActiveReports.TextBox
        Me.txtL51 = New DataDynamics.ActiveReports.TextBox
        Me.txtL52 = New DataDynamics.ActiveReports.TextBox
        Me.txtL53 = New DataDynamics.ActiveReports.TextBox
        Me.txtL54 = New DataDynamics.ActiveReports.TextBox
        Me.txtL55 = New DataDynamics.ActiveReports.TextBox
        Me.txtL56 = New DataDynamics.ActiveReports.TextBox
        Me.txtL57 = New DataDynamics.ActiveReports.TextBox
        Me.txtL58 = New DataDynamics.ActiveReports.TextBox
        Me.txtL59 = New DataDynamics.ActiveReports.TextBox
        Me.txtL60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox118 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxH01 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH02 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH03 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH04 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH05 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH06 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH07 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH08 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH09 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH10 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH11 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH12 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH13 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH14 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH15 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH16 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH17 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH18 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH19 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox114 = New DataDynamics.ActiveReports.TextBox
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxT01 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT02 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT03 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT04 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT05 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT06 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT07 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT08 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT09 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT10 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT11 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT12 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT13 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT14 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT15 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT16 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT17 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT18 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT19 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox115 = New DataDynamics.ActiveReports.TextBox
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.txtTNoGF01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox116 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF21 = New DataDynamics.ActiveReports.TextBox
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxH21 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH22 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH23 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH24 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH25 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH26 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH27 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH28 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH29 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH30 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH31 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH32 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH33 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH34 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH35 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH36 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH37 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH38 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH39 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox137 = New DataDynamics.ActiveReports.TextBox
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxT21 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT22 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT23 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT24 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT25 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT26 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT27 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT28 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT29 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT30 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT31 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT32 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT33 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT34 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT35 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT36 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT37 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT38 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT39 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox158 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF22 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF23 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF24 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF25 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF26 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF27 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF28 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF29 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF30 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF31 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF32 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF33 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF34 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF35 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF36 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF37 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF38 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox176 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF39 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF42 = New DataDynamics.ActiveReports.TextBox
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxH41 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH42 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH43 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH44 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH45 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH46 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH47 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH48 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH49 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH50 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH51 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH52 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH53 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH54 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH55 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH56 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH57 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH58 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH59 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxT41 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT42 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT43 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT44 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT45 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT46 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT47 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT48 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT49 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT50 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT51 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT52 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT53 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT54 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT55 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT56 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT57 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT58 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT59 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF43 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF44 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF45 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF46 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF47 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF48 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF49 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF50 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF51 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF52 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF53 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF54 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF55 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF56 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF57 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF58 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF59 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox69 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF60 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF61 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF62 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF63 = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDip60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
    End Sub
#End Region
End Class
