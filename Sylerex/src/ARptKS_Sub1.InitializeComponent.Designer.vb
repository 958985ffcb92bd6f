Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKS_Sub1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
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
        Me.txtV01 = New DataDynamics.ActiveReports.TextBox
        Me.txtV02 = New DataDynamics.ActiveReports.TextBox
        Me.txtV03 = New DataDynamics.ActiveReports.TextBox
        Me.txtV04 = New DataDynamics.ActiveReports.TextBox
        Me.txtV05 = New DataDynamics.ActiveReports.TextBox
        Me.txtV06 = New DataDynamics.ActiveReports.TextBox
        Me.txtV07 = New DataDynamics.ActiveReports.TextBox
        Me.txtV08 = New DataDynamics.ActiveReports.TextBox
        Me.txtV09 = New DataDynamics.ActiveReports.TextBox
        Me.txtV10 = New DataDynamics.ActiveReports.TextBox
        Me.txtV11 = New DataDynamics.ActiveReports.TextBox
        Me.txtV12 = New DataDynamics.ActiveReports.TextBox
        Me.txtV13 = New DataDynamics.ActiveReports.TextBox
        Me.txtV14 = New DataDynamics.ActiveReports.TextBox
        Me.txtV15 = New DataDynamics.ActiveReports.TextBox
        Me.txtV16 = New DataDynamics.ActiveReports.TextBox
        Me.txtV17 = New DataDynamics.ActiveReports.TextBox
        Me.txtV18 = New DataDynamics.ActiveReports.TextBox
        Me.txtV19 = New DataDynamics.ActiveReports.TextBox
        Me.txtV20 = New DataDynamics.ActiveReports.TextBox
        Me.txtV21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.txtG01 = New DataDynamics.ActiveReports.TextBox
        Me.txtG02 = New DataDynamics.ActiveReports.TextBox
        Me.txtG03 = New DataDynamics.ActiveReports.TextBox
        Me.txtG04 = New DataDynamics.ActiveReports.TextBox
        Me.txtG05 = New DataDynamics.ActiveReports.TextBox
        Me.txtG06 = New DataDynamics.ActiveReports.TextBox
        Me.txtG07 = New DataDynamics.ActiveReports.TextBox
        Me.txtG08 = New DataDynamics.ActiveReports.TextBox
        Me.txtG09 = New DataDynamics.ActiveReports.TextBox
        Me.txtG10 = New DataDynamics.ActiveReports.TextBox
        Me.txtG11 = New DataDynamics.ActiveReports.TextBox
        Me.txtG12 = New DataDynamics.ActiveReports.TextBox
        Me.txtG13 = New DataDynamics.ActiveReports.TextBox
        Me.txtG14 = New DataDynamics.ActiveReports.TextBox
        Me.txtG15 = New DataDynamics.ActiveReports.TextBox
        Me.txtG16 = New DataDynamics.ActiveReports.TextBox
        Me.txtG17 = New DataDynamics.ActiveReports.TextBox
        Me.txtG18 = New DataDynamics.ActiveReports.TextBox
        Me.txtG19 = New DataDynamics.ActiveReports.TextBox
        Me.txtG20 = New DataDynamics.ActiveReports.TextBox
        Me.txtG21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.txtE01 = New DataDynamics.ActiveReports.TextBox
        Me.txtE02 = New DataDynamics.ActiveReports.TextBox
        Me.txtE03 = New DataDynamics.ActiveReports.TextBox
        Me.txtE04 = New DataDynamics.ActiveReports.TextBox
        Me.txtE05 = New DataDynamics.ActiveReports.TextBox
        Me.txtE06 = New DataDynamics.ActiveReports.TextBox
        Me.txtE07 = New DataDynamics.ActiveReports.TextBox
        Me.txtE08 = New DataDynamics.ActiveReports.TextBox
        Me.txtE09 = New DataDynamics.ActiveReports.TextBox
        Me.txtE10 = New DataDynamics.ActiveReports.TextBox
        Me.txtE11 = New DataDynamics.ActiveReports.TextBox
        Me.txtE12 = New DataDynamics.ActiveReports.TextBox
        Me.txtE13 = New DataDynamics.ActiveReports.TextBox
        Me.txtE14 = New DataDynamics.ActiveReports.TextBox
        Me.txtE15 = New DataDynamics.ActiveReports.TextBox
        Me.txtE16 = New DataDynamics.ActiveReports.TextBox
        Me.txtE17 = New DataDynamics.ActiveReports.TextBox
        Me.txtE18 = New DataDynamics.ActiveReports.TextBox
        Me.txtE19 = New DataDynamics.ActiveReports.TextBox
        Me.txtE20 = New DataDynamics.ActiveReports.TextBox
        Me.txtE21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox69 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd01 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd02 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd03 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd04 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd05 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd06 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd07 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd08 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd09 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd10 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd11 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd12 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd13 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd14 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd15 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd16 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd17 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd18 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd19 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd20 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox91 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe01 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe02 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe03 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe04 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe05 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe06 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe07 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe08 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe09 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe10 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe11 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe12 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe13 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe14 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe15 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe16 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe17 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe18 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe19 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe20 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox113 = New DataDynamics.ActiveReports.TextBox
        Me.txtA01 = New DataDynamics.ActiveReports.TextBox
        Me.txtA02 = New DataDynamics.ActiveReports.TextBox
        Me.txtA03 = New DataDynamics.ActiveReports.TextBox
        Me.txtA04 = New DataDynamics.ActiveReports.TextBox
        Me.txtA05 = New DataDynamics.ActiveReports.TextBox
        Me.txtA06 = New DataDynamics.ActiveReports.TextBox
        Me.txtA07 = New DataDynamics.ActiveReports.TextBox
        Me.txtA08 = New DataDynamics.ActiveReports.TextBox
        Me.txtA09 = New DataDynamics.ActiveReports.TextBox
        Me.txtA10 = New DataDynamics.ActiveReports.TextBox
        Me.txtA11 = New DataDynamics.ActiveReports.TextBox
        Me.txtA12 = New DataDynamics.ActiveReports.TextBox
        Me.txtA13 = New DataDynamics.ActiveReports.TextBox
        Me.txtA14 = New DataDynamics.ActiveReports.TextBox
        Me.txtA15 = New DataDynamics.ActiveReports.TextBox
        Me.txtA16 = New DataDynamics.ActiveReports.TextBox
        Me.txtA17 = New DataDynamics.ActiveReports.TextBox
        Me.txtA18 = New DataDynamics.ActiveReports.TextBox
        Me.txtA19 = New DataDynamics.ActiveReports.TextBox
        Me.txtA20 = New DataDynamics.ActiveReports.TextBox
        Me.txtA21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox135 = New DataDynamics.ActiveReports.TextBox
        Me.txtF01 = New DataDynamics.ActiveReports.TextBox
        Me.txtF02 = New DataDynamics.ActiveReports.TextBox
        Me.txtF03 = New DataDynamics.ActiveReports.TextBox
        Me.txtF04 = New DataDynamics.ActiveReports.TextBox
        Me.txtF05 = New DataDynamics.ActiveReports.TextBox
        Me.txtF06 = New DataDynamics.ActiveReports.TextBox
        Me.txtF07 = New DataDynamics.ActiveReports.TextBox
        Me.txtF08 = New DataDynamics.ActiveReports.TextBox
        Me.txtF09 = New DataDynamics.ActiveReports.TextBox
        Me.txtF10 = New DataDynamics.ActiveReports.TextBox
        Me.txtF11 = New DataDynamics.ActiveReports.TextBox
        Me.txtF12 = New DataDynamics.ActiveReports.TextBox
        Me.txtF13 = New DataDynamics.ActiveReports.TextBox
        Me.txtF14 = New DataDynamics.ActiveReports.TextBox
        Me.txtF15 = New DataDynamics.ActiveReports.TextBox
        Me.txtF16 = New DataDynamics.ActiveReports.TextBox
        Me.txtF17 = New DataDynamics.ActiveReports.TextBox
        Me.txtF18 = New DataDynamics.ActiveReports.TextBox
        Me.txtF19 = New DataDynamics.ActiveReports.TextBox
        Me.txtF20 = New DataDynamics.ActiveReports.TextBox
        Me.txtF21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox157 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox178 = New DataDynamics.ActiveReports.TextBox
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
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
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.GroupHeader2 = New DataDynamics.ActiveReports.GroupHeader
        Me.txtTsuukaTettou = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter2 = New DataDynamics.ActiveReports.GroupFooter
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
        CType(Me.txtV01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtG21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox157, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox178, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtTsuukaTettou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtT01, Me.txtT02, Me.txtT03, Me.txtT04, Me.txtT05, Me.txtT06, Me.txtT07, Me.txtT08, Me.txtT09, Me.txtT10, Me.txtT11, Me.txtT12, Me.txtT13, Me.txtT14, Me.txtT15, Me.txtT16, Me.txtT17, Me.txtT18, Me.txtT19, Me.txtT20, Me.TextBox2, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox23, Me.txtV01, Me.txtV02, Me.txtV03, Me.txtV04, Me.txtV05, Me.txtV06, Me.txtV07, Me.txtV08, Me.txtV09, Me.txtV10, Me.txtV11, Me.txtV12, Me.txtV13, Me.txtV14, Me.txtV15, Me.txtV16, Me.txtV17, Me.txtV18, Me.txtV19, Me.txtV20, Me.txtV21, Me.TextBox25, Me.txtG01, Me.txtG02, Me.txtG03, Me.txtG04, Me.txtG05, Me.txtG06, Me.txtG07, Me.txtG08, Me.txtG09, Me.txtG10, Me.txtG11, Me.txtG12, Me.txtG13, Me.txtG14, Me.txtG15, Me.txtG16, Me.txtG17, Me.txtG18, Me.txtG19, Me.txtG20, Me.txtG21, Me.TextBox47, Me.txtE01, Me.txtE02, Me.txtE03, Me.txtE04, Me.txtE05, Me.txtE06, Me.txtE07, Me.txtE08, Me.txtE09, Me.txtE10, Me.txtE11, Me.txtE12, Me.txtE13, Me.txtE14, Me.txtE15, Me.txtE16, Me.txtE17, Me.txtE18, Me.txtE19, Me.txtE20, Me.txtE21, Me.TextBox69, Me.txtAd01, Me.txtAd02, Me.txtAd03, Me.txtAd04, Me.txtAd05, Me.txtAd06, Me.txtAd07, Me.txtAd08, Me.txtAd09, Me.txtAd10, Me.txtAd11, Me.txtAd12, Me.txtAd13, Me.txtAd14, Me.txtAd15, Me.txtAd16, Me.txtAd17, Me.txtAd18, Me.txtAd19, Me.txtAd20, Me.txtAd21, Me.TextBox91, Me.txtAe01, Me.txtAe02, Me.txtAe03, Me.txtAe04, Me.txtAe05, Me.txtAe06, Me.txtAe07, Me.txtAe08, Me.txtAe09, Me.txtAe10, Me.txtAe11, Me.txtAe12, Me.txtAe13, Me.txtAe14, Me.txtAe15, Me.txtAe16, Me.txtAe17, Me.txtAe18, Me.txtAe19, Me.txtAe20, Me.txtAe21, Me.TextBox113, Me.txtA01, Me.txtA02, Me.txtA03, Me.txtA04, Me.txtA05, Me.txtA06, Me.txtA07, Me.txtA08, Me.txtA09, Me.txtA10, Me.txtA11, Me.txtA12, Me.txtA13, Me.txtA14, Me.txtA15, Me.txtA16, Me.txtA17, Me.txtA18, Me.txtA19, Me.txtA20, Me.txtA21, Me.TextBox135, Me.txtF01, Me.txtF02, Me.txtF03, Me.txtF04, Me.txtF05, Me.txtF06, Me.txtF07, Me.txtF08, Me.txtF09, Me.txtF10, Me.txtF11, Me.txtF12, Me.txtF13, Me.txtF14, Me.txtF15, Me.txtF16, Me.txtF17, Me.txtF18, Me.txtF19, Me.txtF20, Me.txtF21, Me.TextBox157, Me.txtL01, Me.txtL02, Me.txtL03, Me.txtL04, Me.txtL05, Me.txtL06, Me.txtL07, Me.txtL08, Me.txtL09, Me.txtL10, Me.txtL11, Me.txtL12, Me.txtL13, Me.txtL14, Me.txtL15, Me.txtL16, Me.txtL17, Me.txtL18, Me.txtL19, Me.txtL20, Me.TextBox178, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12})
        Me.Detail.Height = 3.027778!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtT01
        '
        Me.txtT01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT01.Height = 0.1496063!
        Me.txtT01.Left = 0.8437502!
        Me.txtT01.Name = "txtT01"
        Me.txtT01.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT01.Text = Nothing
        Me.txtT01.Top = 0.4204397!
        Me.txtT01.Width = 0.472441!
        '
        'txtT02
        '
        Me.txtT02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT02.Height = 0.1496063!
        Me.txtT02.Left = 1.333333!
        Me.txtT02.Name = "txtT02"
        Me.txtT02.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT02.Text = Nothing
        Me.txtT02.Top = 0.4204397!
        Me.txtT02.Width = 0.472441!
        '
        'txtT03
        '
        Me.txtT03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT03.Height = 0.1496063!
        Me.txtT03.Left = 1.822916!
        Me.txtT03.Name = "txtT03"
        Me.txtT03.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT03.Text = Nothing
        Me.txtT03.Top = 0.4204397!
        Me.txtT03.Width = 0.472441!
        '
        'txtT04
        '
        Me.txtT04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT04.Height = 0.1496063!
        Me.txtT04.Left = 2.3125!
        Me.txtT04.Name = "txtT04"
        Me.txtT04.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT04.Text = Nothing
        Me.txtT04.Top = 0.4204397!
        Me.txtT04.Width = 0.472441!
        '
        'txtT05
        '
        Me.txtT05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT05.Height = 0.1496063!
        Me.txtT05.Left = 2.802083!
        Me.txtT05.Name = "txtT05"
        Me.txtT05.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT05.Text = Nothing
        Me.txtT05.Top = 0.4204397!
        Me.txtT05.Width = 0.472441!
        '
        'txtT06
        '
        Me.txtT06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT06.Height = 0.1496063!
        Me.txtT06.Left = 3.291666!
        Me.txtT06.Name = "txtT06"
        Me.txtT06.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT06.Text = Nothing
        Me.txtT06.Top = 0.4204397!
        Me.txtT06.Width = 0.472441!
        '
        'txtT07
        '
        Me.txtT07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT07.Height = 0.1496063!
        Me.txtT07.Left = 3.78125!
        Me.txtT07.Name = "txtT07"
        Me.txtT07.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT07.Text = Nothing
        Me.txtT07.Top = 0.4204397!
        Me.txtT07.Width = 0.472441!
        '
        'txtT08
        '
        Me.txtT08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT08.Height = 0.1496063!
        Me.txtT08.Left = 4.270833!
        Me.txtT08.Name = "txtT08"
        Me.txtT08.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT08.Text = Nothing
        Me.txtT08.Top = 0.4204397!
        Me.txtT08.Width = 0.472441!
        '
        'txtT09
        '
        Me.txtT09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT09.Height = 0.1496063!
        Me.txtT09.Left = 4.760416!
        Me.txtT09.Name = "txtT09"
        Me.txtT09.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT09.Text = Nothing
        Me.txtT09.Top = 0.4204397!
        Me.txtT09.Width = 0.472441!
        '
        'txtT10
        '
        Me.txtT10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT10.Height = 0.1496063!
        Me.txtT10.Left = 5.25!
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Style = "ddo-char-set: 128; text-align: center; font-family: ＭＳ 明朝; "
        Me.txtT10.Text = Nothing
        Me.txtT10.Top = 0.4204397!
        Me.txtT10.Width = 0.472441!
        '
        'txtT11
        '
        Me.txtT11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT11.Height = 0.1496063!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
End Sub
End Class
