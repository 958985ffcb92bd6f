Partial Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'オブジェクト ブラウザを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptKKKSK_Sub3))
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
        Me.Line4 = New DataDynamics.ActiveReports.Line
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
        Me.txtTNo61 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo62 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo63 = New DataDynamics.ActiveReports.TextBox
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.TextBox27 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox50 = New DataDynamics.ActiveReports.TextBox
        Me.txtAd63 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition3 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo3 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox75 = New DataDynamics.ActiveReports.TextBox
        Me.txtAe63 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox98 = New DataDynamics.ActiveReports.TextBox
        Me.txtA63 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox121 = New DataDynamics.ActiveReports.TextBox
        Me.txtF63 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.txtTNo61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAd63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAe63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtA63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtF63, System.ComponentModel.ISupportInitialize).BeginInit()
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
    End Sub
End Class
