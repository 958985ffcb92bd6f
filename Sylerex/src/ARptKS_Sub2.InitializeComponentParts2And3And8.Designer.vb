Partial Public Class ARptKS_Sub2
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.TextBox1, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.txtT01, Me.txtT02, Me.txtT03, Me.txtT04, Me.txtT05, Me.txtT06, Me.txtT07, Me.txtT08, Me.txtT09, Me.txtT10, Me.txtT11, Me.txtT12, Me.txtT13, Me.txtT14, Me.txtT15, Me.txtT16, Me.txtT17, Me.txtT18, Me.txtT19, Me.txtT20, Me.TextBox2, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox23, Me.txtV01, Me.txtV02, Me.txtV03, Me.txtV04, Me.txtV05, Me.txtV06, Me.txtV07, Me.txtV08, Me.txtV09, Me.txtV10, Me.txtV11, Me.txtV12, Me.txtV13, Me.txtV14, Me.txtV15, Me.txtV16, Me.txtV17, Me.txtV18, Me.txtV19, Me.txtV20, Me.txtV21, Me.TextBox25, Me.txtG01, Me.txtG02, Me.txtG03, Me.txtG04, Me.txtG05, Me.txtG06, Me.txtG07, Me.txtG08, Me.txtG09, Me.txtG10, Me.txtG11, Me.txtG12, Me.txtG13, Me.txtG14, Me.txtG15, Me.txtG16, Me.txtG17, Me.txtG18, Me.txtG19, Me.txtG20, Me.txtG21, Me.TextBox47, Me.txtE01, Me.txtE02, Me.txtE03, Me.txtE04, Me.txtE05, Me.txtE06, Me.txtE07, Me.txtE08, Me.txtE09, Me.txtE10, Me.txtE11, Me.txtE12, Me.txtE13, Me.txtE14, Me.txtE15, Me.txtE16, Me.txtE17, Me.txtE18, Me.txtE19, Me.txtE20, Me.txtE21, Me.TextBox69, Me.txtAd01, Me.txtAd02, Me.txtAd03, Me.txtAd04, Me.txtAd05, Me.txtAd06, Me.txtAd07, Me.txtAd08, Me.txtAd09, Me.txtAd10, Me.txtAd11, Me.txtAd12, Me.txtAd13, Me.txtAd14, Me.txtAd15, Me.txtAd16, Me.txtAd17, Me.txtAd18, Me.txtAd19, Me.txtAd20, Me.txtAd21, Me.TextBox91, Me.txtAe01, Me.txtAe02, Me.txtAe03, Me.txtAe04, Me.txtAe05, Me.txtAe06, Me.txtAe07, Me.txtAe08, Me.txtAe09, Me.txtAe10, Me.txtAe11, Me.txtAe12, Me.txtAe13, Me.txtAe14, Me.txtAe15, Me.txtAe16, Me.txtAe17, Me.txtAe18, Me.txtAe19, Me.txtAe20, Me.txtAe21, Me.TextBox113, Me.txtA01, Me.txtA02, Me.txtA03, Me.txtA04, Me.txtA05, Me.txtA06, Me.txtA07, Me.txtA08, Me.txtA09, Me.txtA10, Me.txtA11, Me.txtA12, Me.txtA13, Me.txtA14, Me.txtA15, Me.txtA16, Me.txtA17, Me.txtA18, Me.txtA19, Me.txtA20, Me.txtA21, Me.TextBox135, Me.txtF01, Me.txtF02, Me.txtF03, Me.txtF04, Me.txtF05, Me.txtF06, Me.txtF07, Me.txtF08, Me.txtF09, Me.txtF10, Me.txtF11, Me.txtF12, Me.txtF13, Me.txtF14, Me.txtF15, Me.txtF16, Me.txtF17, Me.txtF18, Me.txtF19, Me.txtF20, Me.txtF21, Me.TextBox157, Me.txtL01, Me.txtL02, Me.txtL03, Me.txtL04, Me.txtL05, Me.txtL06, Me.txtL07, Me.txtL08, Me.txtL09, Me.txtL10, Me.txtL11, Me.txtL12, Me.txtL13, Me.txtL14, Me.txtL15, Me.txtL16, Me.txtL17, Me.txtL18, Me.txtL19, Me.txtL20, Me.TextBox178, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line2, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.TextBox21, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.txtT21, Me.txtT22, Me.txtT23, Me.txtT24, Me.txtT25, Me.txtT26, Me.txtT27, Me.txtT28, Me.txtT29, Me.txtT30, Me.txtT31, Me.txtT32, Me.txtT33, Me.txtT34, Me.txtT35, Me.txtT36, Me.txtT37, Me.txtT38, Me.txtT39, Me.txtT40, Me.TextBox48, Me.Line13, Me.txtPosition2, Me.txtJyoutaiNo2, Me.txtDip21, Me.txtDip22, Me.txtDip23, Me.txtDip24, Me.txtDip25, Me.txtDip26, Me.txtDip27, Me.txtDip28, Me.txtDip29, Me.txtDip30, Me.txtDip31, Me.txtDip32, Me.txtDip33, Me.txtDip34, Me.txtDip35, Me.txtDip36, Me.txtDip37, Me.txtDip38, Me.txtDip39, Me.txtDip40, Me.TextBox72, Me.txtV22, Me.txtV23, Me.txtV24, Me.txtV25, Me.txtV26, Me.txtV27, Me.txtV28, Me.txtV29, Me.txtV30, Me.txtV31, Me.txtV32, Me.txtV33, Me.txtV34, Me.txtV35, Me.txtV36, Me.txtV37, Me.txtV38, Me.txtV39, Me.txtV40, Me.txtV41, Me.txtV42, Me.TextBox95, Me.txtG22, Me.txtG23, Me.txtG24, Me.txtG25, Me.txtG26, Me.txtG27, Me.txtG28, Me.txtG29, Me.txtG30, Me.txtG31, Me.txtG32, Me.txtG33, Me.txtG34, Me.txtG35, Me.txtG36, Me.txtG37, Me.txtG38, Me.txtG39, Me.txtG40, Me.txtG41, Me.txtG42, Me.TextBox118, Me.txtE22, Me.txtE23, Me.txtE24, Me.txtE25, Me.txtE26, Me.txtE27, Me.txtE28, Me.txtE29, Me.txtE30, Me.txtE31, Me.txtE32, Me.txtE33, Me.txtE34, Me.txtE35, Me.txtE36, Me.txtE37, Me.txtE38, Me.txtE39, Me.txtE40, Me.txtE41, Me.txtE42, Me.TextBox141, Me.txtAd22, Me.txtAd23, Me.txtAd24, Me.txtAd25, Me.txtAd26, Me.txtAd27, Me.txtAd28, Me.txtAd29, Me.txtAd30, Me.txtAd31, Me.txtAd32, Me.txtAd33, Me.txtAd34, Me.txtAd35, Me.txtAd36, Me.txtAd37, Me.txtAd38, Me.txtAd39, Me.txtAd40, Me.txtAd41, Me.txtAd42, Me.TextBox164, Me.txtAe22, Me.txtAe23, Me.txtAe24, Me.txtAe25, Me.txtAe26, Me.txtAe27, Me.txtAe28, Me.txtAe29, Me.txtAe30, Me.txtAe31, Me.txtAe32, Me.txtAe33, Me.txtAe34, Me.txtAe35, Me.txtAe36, Me.txtAe37, Me.txtAe38, Me.txtAe39, Me.txtAe40, Me.txtAe41, Me.txtAe42, Me.TextBox187, Me.txtA22, Me.txtA23, Me.txtA24, Me.txtA25, Me.txtA26, Me.txtA27, Me.txtA28, Me.txtA29, Me.txtA30, Me.txtA31, Me.txtA32, Me.txtA33, Me.txtA34, Me.txtA35, Me.txtA36, Me.txtA37, Me.txtA38, Me.txtA39, Me.txtA40, Me.txtA41, Me.txtA42, Me.TextBox209, Me.txtF22, Me.txtF23, Me.txtF24, Me.txtF25, Me.txtF26, Me.txtF27, Me.txtF28, Me.txtF29, Me.txtF30, Me.txtF31, Me.txtF32, Me.txtF33, Me.txtF34, Me.txtF35, Me.txtF36, Me.txtF37, Me.txtF38, Me.txtF39, Me.txtF40, Me.txtF41, Me.txtF42, Me.TextBox231, Me.txtL21, Me.txtL22, Me.txtL23, Me.txtL24, Me.txtL25, Me.txtL26, Me.txtL27, Me.txtL28, Me.txtL29, Me.txtL30, Me.txtL31, Me.txtL32, Me.txtL33, Me.txtL34, Me.txtL35, Me.txtL36, Me.txtL37, Me.txtL38, Me.txtL39, Me.txtL40, Me.TextBox252, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22})
        Me.Detail.Height = 6.0984!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0292125!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.0292125!
        Me.Line1.Y2 = 0.0292125!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.0492125!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.0492125!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.0492125!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.0492125!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.0492125!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.0492125!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.0492125!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.0492125!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.0492125!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.0492125!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.0492125!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.0492125!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.0492125!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.0492125!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.0492125!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.0492125!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.0492125!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.0492125!
        Me.txtTNo18.Width = 0.472441!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Top = 0.0492125!
        Me.TextBox1.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Top = 0.0492125!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Top = 0.0492125!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Top = 0.0492125!
        Me.txtTNo21.Width = 0.472441!
        '
        'txtT01
        '
        Me.txtT01.Height = 0.1496063!
        Me.txtT01.Left = 0.8437502!
        Me.txtT01.Name = "txtT01"
        Me.txtT01.Top = 0.6808555!
        Me.txtT01.Width = 0.472441!
        '
        'txtT02
        '
        Me.txtT02.Height = 0.1496063!
        Me.txtT02.Left = 1.333333!
        Me.txtT02.Name = "txtT02"
        Me.txtT02.Top = 0.6808555!
        Me.txtT02.Width = 0.472441!
        '
        'txtT03
        '
        Me.txtT03.Height = 0.1496063!
        Me.txtT03.Left = 1.822917!
        Me.txtT03.Name = "txtT03"
        Me.txtT03.Top = 0.6808555!
        Me.txtT03.Width = 0.472441!
        '
        'txtT04
        '
        Me.txtT04.Height = 0.1496063!
        Me.txtT04.Left = 2.3125!
        Me.txtT04.Name = "txtT04"
        Me.txtT04.Top = 0.6808555!
        Me.txtT04.Width = 0.472441!
        '
        'txtT05
        '
        Me.txtT05.Height = 0.1496063!
        Me.txtT05.Left = 2.802083!
        Me.txtT05.Name = "txtT05"
        Me.txtT05.Top = 0.6808555!
        Me.txtT05.Width = 0.472441!
        '
        'txtT06
        '
        Me.txtT06.Height = 0.1496063!
        Me.txtT06.Left = 3.291667!
        Me.txtT06.Name = "txtT06"
        Me.txtT06.Top = 0.6808555!
        Me.txtT06.Width = 0.472441!
        '
        'txtT07
        '
        Me.txtT07.Height = 0.1496063!
        Me.txtT07.Left = 3.78125!
        Me.txtT07.Name = "txtT07"
        Me.txtT07.Top = 0.6808555!
        Me.txtT07.Width = 0.472441!
        '
        'txtT08
        '
        Me.txtT08.Height = 0.1496063!
        Me.txtT08.Left = 4.270833!
        Me.txtT08.Name = "txtT08"
        Me.txtT08.Top = 0.6808555!
        Me.txtT08.Width = 0.472441!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtT09
        '
        Me.txtT09.Height = 0.1496063!
        Me.txtT09.Left = 4.760417!
        Me.txtT09.Name = "txtT09"
        Me.txtT09.Top = 0.6808555!
        Me.txtT09.Width = 0.472441!
        '
        'txtT10
        '
        Me.txtT10.Height = 0.1496063!
        Me.txtT10.Left = 5.25!
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Top = 0.6808555!
        Me.txtT10.Width = 0.472441!
        '
        'txtT11
        '
        Me.txtT11.Height = 0.1496063!
        Me.txtT11.Left = 5.739583!
        Me.txtT11.Name = "txtT11"
        Me.txtT11.Top = 0.6808555!
        Me.txtT11.Width = 0.472441!
        '
        'txtT12
        '
        Me.txtT12.Height = 0.1496063!
        Me.txtT12.Left = 6.229166!
        Me.txtT12.Name = "txtT12"
        Me.txtT12.Top = 0.6808555!
        Me.txtT12.Width = 0.472441!
        '
        'txtT13
        '
        Me.txtT13.Height = 0.1496063!
        Me.txtT13.Left = 6.71875!
        Me.txtT13.Name = "txtT13"
        Me.txtT13.Top = 0.6808555!
        Me.txtT13.Width = 0.472441!
        '
        'txtT14
        '
        Me.txtT14.Height = 0.1496063!
        Me.txtT14.Left = 7.208333!
        Me.txtT14.Name = "txtT14"
        Me.txtT14.Top = 0.6808555!
        Me.txtT14.Width = 0.472441!
        '
        'txtT15
        '
        Me.txtT15.Height = 0.1496063!
        Me.txtT15.Left = 7.697916!
        Me.txtT15.Name = "txtT15"
        Me.txtT15.Top = 0.6808555!
        Me.txtT15.Width = 0.472441!
        '
        'txtT16
        '
        Me.txtT16.Height = 0.1496063!
        Me.txtT16.Left = 8.1875!
        Me.txtT16.Name = "txtT16"
        Me.txtT16.Top = 0.6808555!
        Me.txtT16.Width = 0.472441!
        '
        'txtT17
        '
        Me.txtT17.Height = 0.1496063!
        Me.txtT17.Left = 8.677083!
        Me.txtT17.Name = "txtT17"
        Me.txtT17.Top = 0.6808555!
        Me.txtT17.Width = 0.472441!
        '
        'txtT18
        '
        Me.txtT18.Height = 0.1496063!
        Me.txtT18.Left = 9.166666!
        Me.txtT18.Name = "txtT18"
        Me.txtT18.Top = 0.6808555!
        Me.txtT18.Width = 0.472441!
        '
        'txtT19
        '
        Me.txtT19.Height = 0.1496063!
        Me.txtT19.Left = 9.65625!
        Me.txtT19.Name = "txtT19"
        Me.txtT19.Top = 0.6808555!
        Me.txtT19.Width = 0.472441!
        '
        'txtT20
        '
        Me.txtT20.Height = 0.1496063!
        Me.txtT20.Left = 10.14583!
        Me.txtT20.Name = "txtT20"
        Me.txtT20.Top = 0.6808555!
        Me.txtT20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1496063!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.6808555!
        Me.TextBox2.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.3445825!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.3445825!
        Me.Line3.Y2 = 0.3445825!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041667!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Top = 0.3645825!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.3645825!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtDip01
        '
        Me.txtDip01.Height = 0.1496063!
        Me.txtDip01.Left = 0.8437502!
        Me.txtDip01.Name = "txtDip01"
        Me.txtDip01.Top = 0.9242125!
        Me.txtDip01.Width = 0.472441!
        '
        'txtDip02
        '
        Me.txtDip02.Height = 0.1496063!
        Me.txtDip02.Left = 1.333333!
        Me.txtDip02.Name = "txtDip02"
        Me.txtDip02.Top = 0.9242125!
        Me.txtDip02.Width = 0.472441!
        '
        'txtDip03
        '
        Me.txtDip03.Height = 0.1496063!
        Me.txtDip03.Left = 1.822917!
        Me.txtDip03.Name = "txtDip03"
        Me.txtDip03.Top = 0.9242125!
        Me.txtDip03.Width = 0.472441!
        '
        'txtDip04
        '
        Me.txtDip04.Height = 0.1496063!
        Me.txtDip04.Left = 2.3125!
        Me.txtDip04.Name = "txtDip04"
        Me.txtDip04.Top = 0.9242125!
        Me.txtDip04.Width = 0.472441!
        '
        'txtDip05
        '
        Me.txtDip05.Height = 0.1496063!
        Me.txtDip05.Left = 2.802083!
        Me.txtDip05.Name = "txtDip05"
        Me.txtDip05.Top = 0.9242125!
        Me.txtDip05.Width = 0.472441!
        '
        'txtDip06
        '
        Me.txtDip06.Height = 0.1496063!
        Me.txtDip06.Left = 3.291667!
        Me.txtDip06.Name = "txtDip06"
        Me.txtDip06.Top = 0.9242125!
        Me.txtDip06.Width = 0.472441!
        '
        'txtDip07
        '
        Me.txtDip07.Height = 0.1496063!
        Me.txtDip07.Left = 3.78125!
        Me.txtDip07.Name = "txtDip07"
        Me.txtDip07.Top = 0.9242125!
        Me.txtDip07.Width = 0.472441!
        '
        'txtDip08
        '
        Me.txtDip08.Height = 0.1496063!
        Me.txtDip08.Left = 4.270833!
        Me.txtDip08.Name = "txtDip08"
        Me.txtDip08.Top = 0.9242125!
        Me.txtDip08.Width = 0.472441!
        '
        'txtDip09
        '
        Me.txtDip09.Height = 0.1496063!
        Me.txtDip09.Left = 4.760417!
        Me.txtDip09.Name = "txtDip09"
        Me.txtDip09.Top = 0.9242125!
        Me.txtDip09.Width = 0.472441!
        '
        'txtDip10
        '
        Me.txtDip10.Height = 0.1496063!
        Me.txtDip10.Left = 5.25!
        Me.txtDip10.Name = "txtDip10"
        Me.txtDip10.Top = 0.9242125!
        Me.txtDip10.Width = 0.472441!
        '
        'txtDip11
        '
        Me.txtDip11.Height = 0.1496063!
        Me.txtDip11.Left = 5.739583!
        Me.txtDip11.Name = "txtDip11"
        Me.txtDip11.Top = 0.9242125!
        Me.txtDip11.Width = 0.472441!
        '
        'txtDip12
        '
        Me.txtDip12.Height = 0.1496063!
        Me.txtDip12.Left = 6.229166!
        Me.txtDip12.Name = "txtDip12"
        Me.txtDip12.Top = 0.9242125!
        Me.txtDip12.Width = 0.472441!
        '
        'txtDip13
        '
        Me.txtDip13.Height = 0.1496063!
        Me.txtDip13.Left = 6.71875!
        Me.txtDip13.Name = "txtDip13"
        Me.txtDip13.Top = 0.9242125!
        Me.txtDip13.Width = 0.472441!
        '
        'txtDip14
        '
        Me.txtDip14.Height = 0.1496063!
        Me.txtDip14.Left = 7.208333!
        Me.txtDip14.Name = "txtDip14"
        Me.txtDip14.Top = 0.9242125!
        Me.txtDip14.Width = 0.472441!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtF21
        '
        Me.txtF21.Height = 0.1496063!
        Me.txtF21.Left = 10.39583!
        Me.txtF21.Name = "txtF21"
        Me.txtF21.Top = 2.492291!
        Me.txtF21.Width = 0.472441!
        '
        'TextBox157
        '
        Me.TextBox157.Height = 0.1496063!
        Me.TextBox157.Left = 0.0!
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Top = 2.492291!
        Me.TextBox157.Width = 0.472441!
        '
        'txtL01
        '
        Me.txtL01.Height = 0.1496063!
        Me.txtL01.Left = 0.8437502!
        Me.txtL01.Name = "txtL01"
        Me.txtL01.Top = 2.735646!
        Me.txtL01.Width = 0.472441!
        '
        'txtL02
        '
        Me.txtL02.Height = 0.1496063!
        Me.txtL02.Left = 1.333333!
        Me.txtL02.Name = "txtL02"
        Me.txtL02.Top = 2.735646!
        Me.txtL02.Width = 0.472441!
        '
        'txtL03
        '
        Me.txtL03.Height = 0.1496063!
        Me.txtL03.Left = 1.822917!
        Me.txtL03.Name = "txtL03"
        Me.txtL03.Top = 2.735646!
        Me.txtL03.Width = 0.472441!
        '
        'txtL04
        '
        Me.txtL04.Height = 0.1496063!
        Me.txtL04.Left = 2.3125!
        Me.txtL04.Name = "txtL04"
        Me.txtL04.Top = 2.735646!
        Me.txtL04.Width = 0.472441!
        '
        'txtL05
        '
        Me.txtL05.Height = 0.1496063!
        Me.txtL05.Left = 2.802083!
        Me.txtL05.Name = "txtL05"
        Me.txtL05.Top = 2.735646!
        Me.txtL05.Width = 0.472441!
        '
        'txtL06
        '
        Me.txtL06.Height = 0.1496063!
        Me.txtL06.Left = 3.291667!
        Me.txtL06.Name = "txtL06"
        Me.txtL06.Top = 2.735646!
        Me.txtL06.Width = 0.472441!
        '
        'txtL07
        '
        Me.txtL07.Height = 0.1496063!
        Me.txtL07.Left = 3.78125!
        Me.txtL07.Name = "txtL07"
        Me.txtL07.Top = 2.735646!
        Me.txtL07.Width = 0.472441!
        '
        'txtL08
        '
        Me.txtL08.Height = 0.1496063!
        Me.txtL08.Left = 4.270833!
        Me.txtL08.Name = "txtL08"
        Me.txtL08.Top = 2.735646!
        Me.txtL08.Width = 0.472441!
        '
        'txtL09
        '
        Me.txtL09.Height = 0.1496063!
        Me.txtL09.Left = 4.760417!
        Me.txtL09.Name = "txtL09"
        Me.txtL09.Top = 2.735646!
        Me.txtL09.Width = 0.472441!
        '
        'txtL10
        '
        Me.txtL10.Height = 0.1496063!
        Me.txtL10.Left = 5.25!
        Me.txtL10.Name = "txtL10"
        Me.txtL10.Top = 2.735646!
        Me.txtL10.Width = 0.472441!
        '
        'txtL11
        '
        Me.txtL11.Height = 0.1496063!
        Me.txtL11.Left = 5.739583!
        Me.txtL11.Name = "txtL11"
        Me.txtL11.Top = 2.735646!
        Me.txtL11.Width = 0.472441!
        '
        'txtL12
        '
        Me.txtL12.Height = 0.1496063!
        Me.txtL12.Left = 6.229166!
        Me.txtL12.Name = "txtL12"
        Me.txtL12.Top = 2.735646!
        Me.txtL12.Width = 0.472441!
        '
        'txtL13
        '
        Me.txtL13.Height = 0.1496063!
        Me.txtL13.Left = 6.71875!
        Me.txtL13.Name = "txtL13"
        Me.txtL13.Top = 2.735646!
        Me.txtL13.Width = 0.472441!
        '
        'txtL14
        '
        Me.txtL14.Height = 0.1496063!
        Me.txtL14.Left = 7.208333!
        Me.txtL14.Name = "txtL14"
        Me.txtL14.Top = 2.735646!
        Me.txtL14.Width = 0.472441!
        '
        'txtL15
        '
        Me.txtL15.Height = 0.1496063!
        Me.txtL15.Left = 7.697916!
        Me.txtL15.Name = "txtL15"
        Me.txtL15.Top = 2.735646!
        Me.txtL15.Width = 0.472441!
        '
        'txtL16
        '
        Me.txtL16.Height = 0.1496063!
        Me.txtL16.Left = 8.1875!
        Me.txtL16.Name = "txtL16"
        Me.txtL16.Top = 2.735646!
        Me.txtL16.Width = 0.472441!
        '
        'txtL17
        '
        Me.txtL17.Height = 0.1496063!
        Me.txtL17.Left = 8.677083!
        Me.txtL17.Name = "txtL17"
        Me.txtL17.Top = 2.735646!
        Me.txtL17.Width = 0.472441!
        '
        'txtL18
        '
        Me.txtL18.Height = 0.1496063!
        Me.txtL18.Left = 9.166666!
        Me.txtL18.Name = "txtL18"
        Me.txtL18.Top = 2.735646!
        Me.txtL18.Width = 0.472441!
        '
        'txtL19
        '
        Me.txtL19.Height = 0.1496063!
        Me.txtL19.Left = 9.65625!
        Me.txtL19.Name = "txtL19"
        Me.txtL19.Top = 2.735646!
        Me.txtL19.Width = 0.472441!
        '
        'txtL20
        '
        Me.txtL20.Height = 0.1496063!
        Me.txtL20.Left = 10.14583!
        Me.txtL20.Name = "txtL20"
        Me.txtL20.Top = 2.735646!
        Me.txtL20.Width = 0.472441!
        '
        'TextBox178
        '
        Me.TextBox178.Height = 0.1496063!
        Me.TextBox178.Left = 0.0!
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Top = 2.735646!
        Me.TextBox178.Width = 0.472441!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 3.163401!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 3.163401!
        Me.Line4.Y2 = 3.163401!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 3.163401!
        Me.Line5.Width = 10.90158!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 10.90158!
        Me.Line5.Y1 = 3.163401!
        Me.Line5.Y2 = 3.163401!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 3.163401!
        Me.Line6.Width = 10.90158!
        Me.Line6.X1 = 0.0!
        Me.Line6.X2 = 10.90158!
        Me.Line6.Y1 = 3.163401!
        Me.Line6.Y2 = 3.163401!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 3.163401!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 3.163401!
        Me.Line7.Y2 = 3.163401!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 3.163401!
        Me.Line8.Width = 10.90158!
        Me.Line8.X1 = 0.0!
        Me.Line8.X2 = 10.90158!
        Me.Line8.Y1 = 3.163401!
        Me.Line8.Y2 = 3.163401!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.163401!
        Me.Line9.Width = 10.90158!
        Me.Line9.X1 = 0.0!
        Me.Line9.X2 = 10.90158!
        Me.Line9.Y1 = 3.163401!
        Me.Line9.Y2 = 3.163401!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.163401!
        Me.Line10.Width = 10.90158!
        Me.Line10.X1 = 0.0!
        Me.Line10.X2 = 10.90158!
        Me.Line10.Y1 = 3.163401!
        Me.Line10.Y2 = 3.163401!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.163401!
        Me.Line11.Width = 10.90158!
        Me.Line11.X1 = 0.0!
        Me.Line11.X2 = 10.90158!
        Me.Line11.Y1 = 3.163401!
        Me.Line11.Y2 = 3.163401!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 3.163401!
        Me.Line12.Width = 10.90158!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 10.90158!
        Me.Line12.Y1 = 3.163401!
        Me.Line12.Y2 = 3.163401!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 3.163401!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 3.163401!
        Me.Line2.Y2 = 3.163401!
        '
        'txtTNo22
        '
        Me.txtTNo22.Height = 0.1574803!
        Me.txtTNo22.Left = 0.6041667!
        Me.txtTNo22.Name = "txtTNo22"
        Me.txtTNo22.Top = 3.183401!
        Me.txtTNo22.Width = 0.472441!
        '
        'txtTNo23
        '
        Me.txtTNo23.Height = 0.1574803!
        Me.txtTNo23.Left = 1.09375!
        Me.txtTNo23.Name = "txtTNo23"
        Me.txtTNo23.Top = 3.183401!
        Me.txtTNo23.Width = 0.472441!
        '
        'txtTNo24
        '
        Me.txtTNo24.Height = 0.1574803!
        Me.txtTNo24.Left = 1.583333!
        Me.txtTNo24.Name = "txtTNo24"
        Me.txtTNo24.Top = 3.183401!
        Me.txtTNo24.Width = 0.472441!
        '
        'txtTNo25
        '
        Me.txtTNo25.Height = 0.1574803!
        Me.txtTNo25.Left = 2.072917!
        Me.txtTNo25.Name = "txtTNo25"
        Me.txtTNo25.Top = 3.183401!
        Me.txtTNo25.Width = 0.472441!
        '
        'txtTNo26
        '
        Me.txtTNo26.Height = 0.1574803!
        Me.txtTNo26.Left = 2.5625!
        Me.txtTNo26.Name = "txtTNo26"
        Me.txtTNo26.Top = 3.183401!
        Me.txtTNo26.Width = 0.472441!
        '
        'txtTNo27
        '
        Me.txtTNo27.Height = 0.1574803!
        Me.txtTNo27.Left = 3.052083!
        Me.txtTNo27.Name = "txtTNo27"
        Me.txtTNo27.Top = 3.183401!
        Me.txtTNo27.Width = 0.472441!
        '
        'txtTNo28
        '
        Me.txtTNo28.Height = 0.1574803!
        Me.txtTNo28.Left = 3.541666!
        Me.txtTNo28.Name = "txtTNo28"
        Me.txtTNo28.Top = 3.183401!
        Me.txtTNo28.Width = 0.472441!
    End Sub
End Class
