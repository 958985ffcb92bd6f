Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region " ActiveReports ƒfƒUƒCƒi¶¬‚³‚ê‚½ƒR[ƒh "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptCYK_Sub2))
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
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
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
        Me.Line8 = New DataDynamics.ActiveReports.Line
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
        Me.Line9 = New DataDynamics.ActiveReports.Line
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
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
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
        Me.Line12 = New DataDynamics.ActiveReports.Line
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
        CType(Me.txtLmaxH01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()

    End Sub
#End Region
End Class
