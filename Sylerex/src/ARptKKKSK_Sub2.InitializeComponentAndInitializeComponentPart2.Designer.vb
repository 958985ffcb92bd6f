Partial Public Class ARptKKKSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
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
        Me.txtTNo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo21 = New DataDynamics.ActiveReports.TextBox
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd21 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe21 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txtA21 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.txtF21 = New DataDynamics.ActiveReports.TextBox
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
        Me.txtTNo40 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo41 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo42 = New DataDynamics.ActiveReports.TextBox
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox48 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd42 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.txtPosition2 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo2 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox72 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe42 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox94 = New DataDynamics.ActiveReports.TextBox
        Me.txtA42 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox116 = New DataDynamics.ActiveReports.TextBox
        Me.txtF42 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtTNo40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF42, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.Line2, Me.TextBox1, Me.txtAd01, Me.txtAd02, Me.txtAd03, Me.txtAd04, Me.txtAd05, Me.txtAd06, Me.txtAd07, Me.txtAd08, Me.txtAd09, Me.txtAd10, Me.txtAd11, Me.txtAd12, Me.txtAd13, Me.txtAd14, Me.txtAd15, Me.txtAd16, Me.txtAd17, Me.txtAd18, Me.txtAd19, Me.txtAd20, Me.TextBox2, Me.txtAd21, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtAe01, Me.txtAe02, Me.txtAe03, Me.txtAe04, Me.txtAe05, Me.txtAe06, Me.txtAe07, Me.txtAe08, Me.txtAe09, Me.txtAe10, Me.txtAe11, Me.txtAe12, Me.txtAe13, Me.txtAe14, Me.txtAe15, Me.txtAe16, Me.txtAe17, Me.txtAe18, Me.txtAe19, Me.txtAe20, Me.TextBox23, Me.txtAe21, Me.txtA01, Me.txtA02, Me.txtA03, Me.txtA04, Me.txtA05, Me.txtA06, Me.txtA07, Me.txtA08, Me.txtA09, Me.txtA10, Me.txtA11, Me.txtA12, Me.txtA13, Me.txtA14, Me.txtA15, Me.txtA16, Me.txtA17, Me.txtA18, Me.txtA19, Me.txtA20, Me.TextBox45, Me.txtA21, Me.txtF01, Me.txtF02, Me.txtF03, Me.txtF04, Me.txtF05, Me.txtF06, Me.txtF07, Me.txtF08, Me.txtF09, Me.txtF10, Me.txtF11, Me.txtF12, Me.txtF13, Me.txtF14, Me.txtF15, Me.txtF16, Me.txtF17, Me.txtF18, Me.txtF19, Me.txtF20, Me.TextBox24, Me.txtF21, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.Line5, Me.TextBox26, Me.txtAd22, Me.txtAd23, Me.txtAd24, Me.txtAd25, Me.txtAd26, Me.txtAd27, Me.txtAd28, Me.txtAd29, Me.txtAd30, Me.txtAd31, Me.txtAd32, Me.txtAd33, Me.txtAd34, Me.txtAd35, Me.txtAd36, Me.txtAd37, Me.txtAd38, Me.txtAd39, Me.txtAd40, Me.txtAd41, Me.TextBox48, Me.txtAd42, Me.Line6, Me.txtPosition2, Me.txtJyoutaiNo2, Me.txtAe22, Me.txtAe23, Me.txtAe24, Me.txtAe25, Me.txtAe26, Me.txtAe27, Me.txtAe28, Me.txtAe29, Me.txtAe30, Me.txtAe31, Me.txtAe32, Me.txtAe33, Me.txtAe34, Me.txtAe35, Me.txtAe36, Me.txtAe37, Me.txtAe38, Me.txtAe39, Me.txtAe40, Me.txtAe41, Me.TextBox72, Me.txtAe42, Me.txtA22, Me.txtA23, Me.txtA24, Me.txtA25, Me.txtA26, Me.txtA27, Me.txtA28, Me.txtA29, Me.txtA30, Me.txtA31, Me.txtA32, Me.txtA33, Me.txtA34, Me.txtA35, Me.txtA36, Me.txtA37, Me.txtA38, Me.txtA39, Me.txtA40, Me.txtA41, Me.TextBox94, Me.txtA42, Me.txtF22, Me.txtF23, Me.txtF24, Me.txtF25, Me.txtF26, Me.txtF27, Me.txtF28, Me.txtF29, Me.txtF30, Me.txtF31, Me.txtF32, Me.txtF33, Me.txtF34, Me.txtF35, Me.txtF36, Me.txtF37, Me.txtF38, Me.txtF39, Me.txtF40, Me.txtF41, Me.TextBox116, Me.txtF42})
        Me.Detail.Height = 2.088!
        Me.Detail.Name = "Detail"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0031303!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.0031303!
        Me.Line1.Y2 = 0.0031303!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.0231303!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.0231303!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.0231303!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.0231303!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.0231303!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.0231303!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.0231303!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.0231303!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.0231303!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.0231303!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.0231303!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.0231303!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.0231303!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.0231303!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.0231303!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.0231303!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.0231303!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.0231303!
        Me.txtTNo18.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Top = 0.0231303!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Top = 0.0231303!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Top = 0.0231303!
        Me.txtTNo21.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.3725203!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.3725203!
        Me.Line2.Y2 = 0.3725203!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Top = 0.0231303!
        Me.TextBox1.Width = 0.472441!
        '
        'txtAd01
        '
        Me.txtAd01.Height = 0.1496063!
        Me.txtAd01.Left = 0.6041667!
        Me.txtAd01.Name = "txtAd01"
        Me.txtAd01.Top = 0.3925203!
        Me.txtAd01.Width = 0.472441!
        '
        'txtAd02
        '
        Me.txtAd02.Height = 0.1496063!
        Me.txtAd02.Left = 1.09375!
        Me.txtAd02.Name = "txtAd02"
        Me.txtAd02.Top = 0.3925203!
        Me.txtAd02.Width = 0.472441!
        '
        'txtAd03
        '
        Me.txtAd03.Height = 0.1496063!
        Me.txtAd03.Left = 1.583333!
        Me.txtAd03.Name = "txtAd03"
        Me.txtAd03.Top = 0.3925203!
        Me.txtAd03.Width = 0.472441!
        '
        'txtAd04
        '
        Me.txtAd04.Height = 0.1496063!
        Me.txtAd04.Left = 2.072917!
        Me.txtAd04.Name = "txtAd04"
        Me.txtAd04.Top = 0.3925203!
        Me.txtAd04.Width = 0.472441!
        '
        'txtAd05
        '
        Me.txtAd05.Height = 0.1496063!
        Me.txtAd05.Left = 2.5625!
        Me.txtAd05.Name = "txtAd05"
        Me.txtAd05.Top = 0.3925203!
        Me.txtAd05.Width = 0.472441!
        '
        'txtAd06
        '
        Me.txtAd06.Height = 0.1496063!
        Me.txtAd06.Left = 3.052083!
        Me.txtAd06.Name = "txtAd06"
        Me.txtAd06.Top = 0.3925203!
        Me.txtAd06.Width = 0.472441!
        '
        'txtAd07
        '
        Me.txtAd07.Height = 0.1496063!
        Me.txtAd07.Left = 3.541666!
        Me.txtAd07.Name = "txtAd07"
        Me.txtAd07.Top = 0.3925203!
        Me.txtAd07.Width = 0.472441!
        '
        'txtAd08
        '
        Me.txtAd08.Height = 0.1496063!
        Me.txtAd08.Left = 4.03125!
        Me.txtAd08.Name = "txtAd08"
        Me.txtAd08.Top = 0.3925203!
        Me.txtAd08.Width = 0.472441!
        '
        'txtAd09
        '
        Me.txtAd09.Height = 0.1496063!
        Me.txtAd09.Left = 4.520833!
        Me.txtAd09.Name = "txtAd09"
        Me.txtAd09.Top = 0.3925203!
        Me.txtAd09.Width = 0.472441!
        '
        'txtAd10
        '
        Me.txtAd10.Height = 0.1496063!
        Me.txtAd10.Left = 5.010416!
        Me.txtAd10.Name = "txtAd10"
        Me.txtAd10.Top = 0.3925203!
        Me.txtAd10.Width = 0.472441!
        '
        'txtAd11
        '
        Me.txtAd11.Height = 0.1496063!
        Me.txtAd11.Left = 5.5!
        Me.txtAd11.Name = "txtAd11"
        Me.txtAd11.Top = 0.3925203!
        Me.txtAd11.Width = 0.472441!
        '
        'txtAd12
        '
        Me.txtAd12.Height = 0.1496063!
        Me.txtAd12.Left = 5.989583!
        Me.txtAd12.Name = "txtAd12"
        Me.txtAd12.Top = 0.3925203!
        Me.txtAd12.Width = 0.472441!
        '
        'txtAd13
        '
        Me.txtAd13.Height = 0.1496063!
        Me.txtAd13.Left = 6.479166!
        Me.txtAd13.Name = "txtAd13"
        Me.txtAd13.Top = 0.3925203!
        Me.txtAd13.Width = 0.472441!
        '
        'txtAd14
        '
        Me.txtAd14.Height = 0.1496063!
        Me.txtAd14.Left = 6.96875!
        Me.txtAd14.Name = "txtAd14"
        Me.txtAd14.Top = 0.3925203!
        Me.txtAd14.Width = 0.472441!
        '
        'txtAd15
        '
        Me.txtAd15.Height = 0.1496063!
        Me.txtAd15.Left = 7.458333!
        Me.txtAd15.Name = "txtAd15"
        Me.txtAd15.Top = 0.3925203!
        Me.txtAd15.Width = 0.472441!
        '
        'txtAd16
        '
        Me.txtAd16.Height = 0.1496063!
        Me.txtAd16.Left = 7.947916!
        Me.txtAd16.Name = "txtAd16"
        Me.txtAd16.Top = 0.3925203!
        Me.txtAd16.Width = 0.472441!
        '
        'txtAd17
        '
        Me.txtAd17.Height = 0.1496063!
        Me.txtAd17.Left = 8.437499!
        Me.txtAd17.Name = "txtAd17"
        Me.txtAd17.Top = 0.3925203!
        Me.txtAd17.Width = 0.472441!
        '
        'txtAd18
        '
        Me.txtAd18.Height = 0.1496063!
        Me.txtAd18.Left = 8.927083!
        Me.txtAd18.Name = "txtAd18"
        Me.txtAd18.Top = 0.3925203!
        Me.txtAd18.Width = 0.472441!
        '
        'txtAd19
        '
        Me.txtAd19.Height = 0.1496063!
        Me.txtAd19.Left = 9.416666!
        Me.txtAd19.Name = "txtAd19"
        Me.txtAd19.Top = 0.3925203!
        Me.txtAd19.Width = 0.472441!
        '
        'txtAd20
        '
        Me.txtAd20.Height = 0.1496063!
        Me.txtAd20.Left = 9.906249!
        Me.txtAd20.Name = "txtAd20"
        Me.txtAd20.Top = 0.3925203!
        Me.txtAd20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1496063!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.3925203!
        Me.TextBox2.Width = 0.472441!
        '
        'txtAd21
        '
        Me.txtAd21.Height = 0.1496063!
        Me.txtAd21.Left = 10.39583!
        Me.txtAd21.Name = "txtAd21"
        Me.txtAd21.Top = 0.3925203!
        Me.txtAd21.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.1987503!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.1987503!
        Me.Line3.Y2 = 0.1987503!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041667!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Top = 0.2187503!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.2187503!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtAe01
        '
        Me.txtAe01.Height = 0.1496063!
        Me.txtAe01.Left = 0.6041667!
        Me.txtAe01.Name = "txtAe01"
        Me.txtAe01.Top = 0.5520833!
        Me.txtAe01.Width = 0.472441!
        '
        'txtAe02
        '
        Me.txtAe02.Height = 0.1496063!
        Me.txtAe02.Left = 1.09375!
        Me.txtAe02.Name = "txtAe02"
        Me.txtAe02.Top = 0.5520833!
        Me.txtAe02.Width = 0.472441!
        '
        'txtAe03
        '
        Me.txtAe03.Height = 0.1496063!
        Me.txtAe03.Left = 1.583333!
        Me.txtAe03.Name = "txtAe03"
        Me.txtAe03.Top = 0.5520833!
        Me.txtAe03.Width = 0.472441!
        '
        'txtAe04
        '
        Me.txtAe04.Height = 0.1496063!
        Me.txtAe04.Left = 2.072917!
        Me.txtAe04.Name = "txtAe04"
        Me.txtAe04.Top = 0.5520833!
        Me.txtAe04.Width = 0.472441!
    End Sub
End Class
