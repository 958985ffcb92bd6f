Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは DataDynamics.ActiveReports.ActiveReport3 で必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ArptKS_Sub3))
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
        Me.Line2 = New DataDynamics.ActiveReports.Line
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
        Me.Line13 = New DataDynamics.ActiveReports.Line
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
        Me.TextBox72 = New DataDynamics.ActiveReports.TextBox
        Me.txtV22 = New DataDynamics.ActiveReports.TextBox
        Me.txtV23 = New DataDynamics.ActiveReports.TextBox
        Me.txtV24 = New DataDynamics.ActiveReports.TextBox
        Me.txtV25 = New DataDynamics.ActiveReports.TextBox
        Me.txtV26 = New DataDynamics.ActiveReports.TextBox
        Me.txtV27 = New DataDynamics.ActiveReports.TextBox
        Me.txtV28 = New DataDynamics.ActiveReports.TextBox
        Me.txtV29 = New DataDynamics.ActiveReports.TextBox
        Me.txtV30 = New DataDynamics.ActiveReports.TextBox
        Me.txtV31 = New DataDynamics.ActiveReports.TextBox
        Me.txtV32 = New DataDynamics.ActiveReports.TextBox
        Me.txtV33 = New DataDynamics.ActiveReports.TextBox
        Me.txtV34 = New DataDynamics.ActiveReports.TextBox
        Me.txtV35 = New DataDynamics.ActiveReports.TextBox
        Me.txtV36 = New DataDynamics.ActiveReports.TextBox
        Me.txtV37 = New DataDynamics.ActiveReports.TextBox
        Me.txtV38 = New DataDynamics.ActiveReports.TextBox
        Me.txtV39 = New DataDynamics.ActiveReports.TextBox
        Me.txtV40 = New DataDynamics.ActiveReports.TextBox
        Me.txtV41 = New DataDynamics.ActiveReports.TextBox
        Me.txtV42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox95 = New DataDynamics.ActiveReports.TextBox
        Me.txtG22 = New DataDynamics.ActiveReports.TextBox
        Me.txtG23 = New DataDynamics.ActiveReports.TextBox
        Me.txtG24 = New DataDynamics.ActiveReports.TextBox
        Me.txtG25 = New DataDynamics.ActiveReports.TextBox
        Me.txtG26 = New DataDynamics.ActiveReports.TextBox
        Me.txtG27 = New DataDynamics.ActiveReports.TextBox
        Me.txtG28 = New DataDynamics.ActiveReports.TextBox
        Me.txtG29 = New DataDynamics.ActiveReports.TextBox
        Me.txtG30 = New DataDynamics.ActiveReports.TextBox
        Me.txtG31 = New DataDynamics.ActiveReports.TextBox
        Me.txtG32 = New DataDynamics.ActiveReports.TextBox
        Me.txtG33 = New DataDynamics.ActiveReports.TextBox
        Me.txtG34 = New DataDynamics.ActiveReports.TextBox
        Me.txtG35 = New DataDynamics.ActiveReports.TextBox
        Me.txtG36 = New DataDynamics.ActiveReports.TextBox
        Me.txtG37 = New DataDynamics.ActiveReports.TextBox
        Me.txtG38 = New DataDynamics.ActiveReports.TextBox
        Me.txtG39 = New DataDynamics.ActiveReports.TextBox
        Me.txtG40 = New DataDynamics.ActiveReports.TextBox
        Me.txtG41 = New DataDynamics.ActiveReports.TextBox
        Me.txtG42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox118 = New DataDynamics.ActiveReports.TextBox
        Me.txtE22 = New DataDynamics.ActiveReports.TextBox
        Me.txtE23 = New DataDynamics.ActiveReports.TextBox
        Me.txtE24 = New DataDynamics.ActiveReports.TextBox
        Me.txtE25 = New DataDynamics.ActiveReports.TextBox
        Me.txtE26 = New DataDynamics.ActiveReports.TextBox
        Me.txtE27 = New DataDynamics.ActiveReports.TextBox
        Me.txtE28 = New DataDynamics.ActiveReports.TextBox
        Me.txtE29 = New DataDynamics.ActiveReports.TextBox
        Me.txtE30 = New DataDynamics.ActiveReports.TextBox
        Me.txtE31 = New DataDynamics.ActiveReports.TextBox
        Me.txtE32 = New DataDynamics.ActiveReports.TextBox
        Me.txtE33 = New DataDynamics.ActiveReports.TextBox
        Me.txtE34 = New DataDynamics.ActiveReports.TextBox
        Me.txtE35 = New DataDynamics.ActiveReports.TextBox
        Me.txtE36 = New DataDynamics.ActiveReports.TextBox
        Me.txtE37 = New DataDynamics.ActiveReports.TextBox
        Me.txtE38 = New DataDynamics.ActiveReports.TextBox
        Me.txtE39 = New DataDynamics.ActiveReports.TextBox
        Me.txtE40 = New DataDynamics.ActiveReports.TextBox
        Me.txtE41 = New DataDynamics.ActiveReports.TextBox
        Me.txtE42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox141 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd22 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd23 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd24 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd25 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd26 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd27 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd28 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd29 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd30 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd31 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd32 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd33 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd34 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd35 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd36 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd37 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd38 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd39 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd40 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd41 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox164 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe22 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe23 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe24 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe25 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe26 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe27 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe28 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe29 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe30 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe31 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe32 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe33 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe34 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe35 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe36 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe37 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe38 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe39 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe40 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe41 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox187 = New DataDynamics.ActiveReports.TextBox
        Me.txtA22 = New DataDynamics.ActiveReports.TextBox
        Me.txtA23 = New DataDynamics.ActiveReports.TextBox
        Me.txtA24 = New DataDynamics.ActiveReports.TextBox
        Me.txtA25 = New DataDynamics.ActiveReports.TextBox
        Me.txtA26 = New DataDynamics.ActiveReports.TextBox
        Me.txtA27 = New DataDynamics.ActiveReports.TextBox
        Me.txtA28 = New DataDynamics.ActiveReports.TextBox
        Me.txtA29 = New DataDynamics.ActiveReports.TextBox
        Me.txtA30 = New DataDynamics.ActiveReports.TextBox
        Me.txtA31 = New DataDynamics.ActiveReports.TextBox
        Me.txtA32 = New DataDynamics.ActiveReports.TextBox
        Me.txtA33 = New DataDynamics.ActiveReports.TextBox
        Me.txtA34 = New DataDynamics.ActiveReports.TextBox
        Me.txtA35 = New DataDynamics.ActiveReports.TextBox
        Me.txtA36 = New DataDynamics.ActiveReports.TextBox
        Me.txtA37 = New DataDynamics.ActiveReports.TextBox
        Me.txtA38 = New DataDynamics.ActiveReports.TextBox
        Me.txtA39 = New DataDynamics.ActiveReports.TextBox
        Me.txtA40 = New DataDynamics.ActiveReports.TextBox
        Me.txtA41 = New DataDynamics.ActiveReports.TextBox
        Me.txtA42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox209 = New DataDynamics.ActiveReports.TextBox
        Me.txtF22 = New DataDynamics.ActiveReports.TextBox
        Me.txtF23 = New DataDynamics.ActiveReports.TextBox
        Me.txtF24 = New DataDynamics.ActiveReports.TextBox
        Me.txtF25 = New DataDynamics.ActiveReports.TextBox
        Me.txtF26 = New DataDynamics.ActiveReports.TextBox
        Me.txtF27 = New DataDynamics.ActiveReports.TextBox
        Me.txtF28 = New DataDynamics.ActiveReports.TextBox
        Me.txtF29 = New DataDynamics.ActiveReports.TextBox
        Me.txtF30 = New DataDynamics.ActiveReports.TextBox
        Me.txtF31 = New DataDynamics.ActiveReports.TextBox
        Me.txtF32 = New DataDynamics.ActiveReports.TextBox
        Me.txtF33 = New DataDynamics.ActiveReports.TextBox
        Me.txtF34 = New DataDynamics.ActiveReports.TextBox
        Me.txtF35 = New DataDynamics.ActiveReports.TextBox
        Me.txtF36 = New DataDynamics.ActiveReports.TextBox
        Me.txtF37 = New DataDynamics.ActiveReports.TextBox
        Me.txtF38 = New DataDynamics.ActiveReports.TextBox
        Me.txtF39 = New DataDynamics.ActiveReports.TextBox
        Me.txtF40 = New DataDynamics.ActiveReports.TextBox
        Me.txtF41 = New DataDynamics.ActiveReports.TextBox
        Me.txtF42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox231 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox252 = New DataDynamics.ActiveReports.TextBox
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.Line23 = New DataDynamics.ActiveReports.Line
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
        Me.Line24 = New DataDynamics.ActiveReports.Line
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
        Me.TextBox75 = New DataDynamics.ActiveReports.TextBox
        Me.txtV43 = New DataDynamics.ActiveReports.TextBox
        Me.txtV44 = New DataDynamics.ActiveReports.TextBox
        Me.txtV45 = New DataDynamics.ActiveReports.TextBox
        Me.txtV46 = New DataDynamics.ActiveReports.TextBox
        Me.txtV47 = New DataDynamics.ActiveReports.TextBox
        Me.txtV48 = New DataDynamics.ActiveReports.TextBox
        Me.txtV49 = New DataDynamics.ActiveReports.TextBox
        Me.txtV50 = New DataDynamics.ActiveReports.TextBox
        Me.txtV51 = New DataDynamics.ActiveReports.TextBox
        Me.txtV52 = New DataDynamics.ActiveReports.TextBox
        Me.txtV53 = New DataDynamics.ActiveReports.TextBox
        Me.txtV54 = New DataDynamics.ActiveReports.TextBox
        Me.txtV55 = New DataDynamics.ActiveReports.TextBox
        Me.txtV56 = New DataDynamics.ActiveReports.TextBox
        Me.txtV57 = New DataDynamics.ActiveReports.TextBox
        Me.txtV58 = New DataDynamics.ActiveReports.TextBox
        Me.txtV59 = New DataDynamics.ActiveReports.TextBox
        Me.txtV60 = New DataDynamics.ActiveReports.TextBox
        Me.txtV61 = New DataDynamics.ActiveReports.TextBox
        Me.txtV62 = New DataDynamics.ActiveReports.TextBox
        Me.txtV63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox99 = New DataDynamics.ActiveReports.TextBox
        Me.txtG43 = New DataDynamics.ActiveReports.TextBox
        Me.txtG44 = New DataDynamics.ActiveReports.TextBox
        Me.txtG45 = New DataDynamics.ActiveReports.TextBox
        Me.txtG46 = New DataDynamics.ActiveReports.TextBox
        Me.txtG47 = New DataDynamics.ActiveReports.TextBox
        Me.txtG48 = New DataDynamics.ActiveReports.TextBox
        Me.txtG49 = New DataDynamics.ActiveReports.TextBox
        Me.txtG50 = New DataDynamics.ActiveReports.TextBox
        Me.txtG51 = New DataDynamics.ActiveReports.TextBox
        Me.txtG52 = New DataDynamics.ActiveReports.TextBox
        Me.txtG53 = New DataDynamics.ActiveReports.TextBox
        Me.txtG54 = New DataDynamics.ActiveReports.TextBox
        Me.txtG55 = New DataDynamics.ActiveReports.TextBox
        Me.txtG56 = New DataDynamics.ActiveReports.TextBox
        Me.txtG57 = New DataDynamics.ActiveReports.TextBox
        Me.txtG58 = New DataDynamics.ActiveReports.TextBox
        Me.txtG59 = New DataDynamics.ActiveReports.TextBox
        Me.txtG60 = New DataDynamics.ActiveReports.TextBox
        Me.txtG61 = New DataDynamics.ActiveReports.TextBox
        Me.txtG62 = New DataDynamics.ActiveReports.TextBox
        Me.txtG63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox123 = New DataDynamics.ActiveReports.TextBox
        Me.txtE43 = New DataDynamics.ActiveReports.TextBox
        Me.txtE44 = New DataDynamics.ActiveReports.TextBox
        Me.txtE45 = New DataDynamics.ActiveReports.TextBox
        Me.txtE46 = New DataDynamics.ActiveReports.TextBox
        Me.txtE47 = New DataDynamics.ActiveReports.TextBox
        Me.txtE48 = New DataDynamics.ActiveReports.TextBox
        Me.txtE49 = New DataDynamics.ActiveReports.TextBox
        Me.txtE50 = New DataDynamics.ActiveReports.TextBox
        Me.txtE51 = New DataDynamics.ActiveReports.TextBox
        Me.txtE52 = New DataDynamics.ActiveReports.TextBox
        Me.txtE53 = New DataDynamics.ActiveReports.TextBox
        Me.txtE54 = New DataDynamics.ActiveReports.TextBox
        Me.txtE55 = New DataDynamics.ActiveReports.TextBox
        Me.txtE56 = New DataDynamics.ActiveReports.TextBox
        Me.txtE57 = New DataDynamics.ActiveReports.TextBox
        Me.txtE58 = New DataDynamics.ActiveReports.TextBox
        Me.txtE59 = New DataDynamics.ActiveReports.TextBox
        Me.txtE60 = New DataDynamics.ActiveReports.TextBox
        Me.txtE61 = New DataDynamics.ActiveReports.TextBox
        Me.txtE62 = New DataDynamics.ActiveReports.TextBox
        Me.txtE63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox147 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd43 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd44 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd45 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd46 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd47 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd48 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd49 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd50 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd51 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd52 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd53 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd54 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd55 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd56 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd57 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd58 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd59 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd60 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd61 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd62 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox171 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe43 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe44 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe45 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe46 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe47 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe48 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe49 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe50 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe51 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe52 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe53 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe54 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe55 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe56 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe57 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe58 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe59 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe60 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe61 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe62 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox195 = New DataDynamics.ActiveReports.TextBox
        Me.txtA43 = New DataDynamics.ActiveReports.TextBox
        Me.txtA44 = New DataDynamics.ActiveReports.TextBox
        Me.txtA45 = New DataDynamics.ActiveReports.TextBox
        Me.txtA46 = New DataDynamics.ActiveReports.TextBox
        Me.txtA47 = New DataDynamics.ActiveReports.TextBox
        Me.txtA48 = New DataDynamics.ActiveReports.TextBox
        Me.txtA49 = New DataDynamics.ActiveReports.TextBox
        Me.txtA50 = New DataDynamics.ActiveReports.TextBox
        Me.txtA51 = New DataDynamics.ActiveReports.TextBox
        Me.txtA52 = New DataDynamics.ActiveReports.TextBox
        Me.txtA53 = New DataDynamics.ActiveReports.TextBox
        Me.txtA54 = New DataDynamics.ActiveReports.TextBox
        Me.txtA55 = New DataDynamics.ActiveReports.TextBox
        Me.txtA56 = New DataDynamics.ActiveReports.TextBox
        Me.txtA57 = New DataDynamics.ActiveReports.TextBox
        Me.txtA58 = New DataDynamics.ActiveReports.TextBox
        Me.txtA59 = New DataDynamics.ActiveReports.TextBox
        Me.txtA60 = New DataDynamics.ActiveReports.TextBox
        Me.txtA61 = New DataDynamics.ActiveReports.TextBox
        Me.txtA62 = New DataDynamics.ActiveReports.TextBox
        Me.txtA63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox218 = New DataDynamics.ActiveReports.TextBox
        Me.txtF43 = New DataDynamics.ActiveReports.TextBox
        Me.txtF44 = New DataDynamics.ActiveReports.TextBox
        Me.txtF45 = New DataDynamics.ActiveReports.TextBox
        Me.txtF46 = New DataDynamics.ActiveReports.TextBox
        Me.txtF47 = New DataDynamics.ActiveReports.TextBox
        Me.txtF48 = New DataDynamics.ActiveReports.TextBox
        Me.txtF49 = New DataDynamics.ActiveReports.TextBox
        Me.txtF50 = New DataDynamics.ActiveReports.TextBox
        Me.txtF51 = New DataDynamics.ActiveReports.TextBox
        Me.txtF52 = New DataDynamics.ActiveReports.TextBox
        Me.txtF53 = New DataDynamics.ActiveReports.TextBox
        Me.txtF54 = New DataDynamics.ActiveReports.TextBox
        Me.txtF55 = New DataDynamics.ActiveReports.TextBox
        Me.txtF56 = New DataDynamics.ActiveReports.TextBox
        Me.txtF57 = New DataDynamics.ActiveReports.TextBox
        Me.txtF58 = New DataDynamics.ActiveReports.TextBox
        Me.txtF59 = New DataDynamics.ActiveReports.TextBox
        Me.txtF60 = New DataDynamics.ActiveReports.TextBox
        Me.txtF61 = New DataDynamics.ActiveReports.TextBox
        Me.txtF62 = New DataDynamics.ActiveReports.TextBox
        Me.txtF63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox241 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox263 = New DataDynamics.ActiveReports.TextBox
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.Line26 = New DataDynamics.ActiveReports.Line
        Me.Line27 = New DataDynamics.ActiveReports.Line
        Me.Line28 = New DataDynamics.ActiveReports.Line
        Me.Line29 = New DataDynamics.ActiveReports.Line
        Me.Line30 = New DataDynamics.ActiveReports.Line
        Me.Line31 = New DataDynamics.ActiveReports.Line
        Me.Line32 = New DataDynamics.ActiveReports.Line
        Me.Line33 = New DataDynamics.ActiveReports.Line
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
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
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()
        InitializeComponentPart22()
        InitializeComponentPart23()
    End Sub
End Class
