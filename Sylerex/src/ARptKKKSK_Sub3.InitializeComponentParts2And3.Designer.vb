Partial Public Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.Line2, Me.TextBox1, Me.txtAd01, Me.txtAd02, Me.txtAd03, Me.txtAd04, Me.txtAd05, Me.txtAd06, Me.txtAd07, Me.txtAd08, Me.txtAd09, Me.txtAd10, Me.txtAd11, Me.txtAd12, Me.txtAd13, Me.txtAd14, Me.txtAd15, Me.txtAd16, Me.txtAd17, Me.txtAd18, Me.txtAd19, Me.txtAd20, Me.TextBox2, Me.txtAd21, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtAe01, Me.txtAe02, Me.txtAe03, Me.txtAe04, Me.txtAe05, Me.txtAe06, Me.txtAe07, Me.txtAe08, Me.txtAe09, Me.txtAe10, Me.txtAe11, Me.txtAe12, Me.txtAe13, Me.txtAe14, Me.txtAe15, Me.txtAe16, Me.txtAe17, Me.txtAe18, Me.txtAe19, Me.txtAe20, Me.TextBox23, Me.txtAe21, Me.txtA01, Me.txtA02, Me.txtA03, Me.txtA04, Me.txtA05, Me.txtA06, Me.txtA07, Me.txtA08, Me.txtA09, Me.txtA10, Me.txtA11, Me.txtA12, Me.txtA13, Me.txtA14, Me.txtA15, Me.txtA16, Me.txtA17, Me.txtA18, Me.txtA19, Me.txtA20, Me.TextBox45, Me.txtA21, Me.txtF01, Me.txtF02, Me.txtF03, Me.txtF04, Me.txtF05, Me.txtF06, Me.txtF07, Me.txtF08, Me.txtF09, Me.txtF10, Me.txtF11, Me.txtF12, Me.txtF13, Me.txtF14, Me.txtF15, Me.txtF16, Me.txtF17, Me.txtF18, Me.txtF19, Me.txtF20, Me.TextBox24, Me.txtF21, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.Line5, Me.TextBox26, Me.txtAd22, Me.txtAd23, Me.txtAd24, Me.txtAd25, Me.txtAd26, Me.txtAd27, Me.txtAd28, Me.txtAd29, Me.txtAd30, Me.txtAd31, Me.txtAd32, Me.txtAd33, Me.txtAd34, Me.txtAd35, Me.txtAd36, Me.txtAd37, Me.txtAd38, Me.txtAd39, Me.txtAd40, Me.txtAd41, Me.TextBox48, Me.txtAd42, Me.Line6, Me.txtPosition2, Me.txtJyoutaiNo2, Me.txtAe22, Me.txtAe23, Me.txtAe24, Me.txtAe25, Me.txtAe26, Me.txtAe27, Me.txtAe28, Me.txtAe29, Me.txtAe30, Me.txtAe31, Me.txtAe32, Me.txtAe33, Me.txtAe34, Me.txtAe35, Me.txtAe36, Me.txtAe37, Me.txtAe38, Me.txtAe39, Me.txtAe40, Me.txtAe41, Me.TextBox72, Me.txtAe42, Me.txtA22, Me.txtA23, Me.txtA24, Me.txtA25, Me.txtA26, Me.txtA27, Me.txtA28, Me.txtA29, Me.txtA30, Me.txtA31, Me.txtA32, Me.txtA33, Me.txtA34, Me.txtA35, Me.txtA36, Me.txtA37, Me.txtA38, Me.txtA39, Me.txtA40, Me.txtA41, Me.TextBox94, Me.txtA42, Me.txtF22, Me.txtF23, Me.txtF24, Me.txtF25, Me.txtF26, Me.txtF27, Me.txtF28, Me.txtF29, Me.txtF30, Me.txtF31, Me.txtF32, Me.txtF33, Me.txtF34, Me.txtF35, Me.txtF36, Me.txtF37, Me.txtF38, Me.txtF39, Me.txtF40, Me.txtF41, Me.TextBox116, Me.txtF42, Me.Line4, Me.txtTNo43, Me.txtTNo44, Me.txtTNo45, Me.txtTNo46, Me.txtTNo47, Me.txtTNo48, Me.txtTNo49, Me.txtTNo50, Me.txtTNo51, Me.txtTNo52, Me.txtTNo53, Me.txtTNo54, Me.txtTNo55, Me.txtTNo56, Me.txtTNo57, Me.txtTNo58, Me.txtTNo59, Me.txtTNo60, Me.txtTNo61, Me.txtTNo62, Me.txtTNo63, Me.Line7, Me.TextBox27, Me.txtAd43, Me.txtAd44, Me.txtAd45, Me.txtAd46, Me.txtAd47, Me.txtAd48, Me.txtAd49, Me.txtAd50, Me.txtAd51, Me.txtAd52, Me.txtAd53, Me.txtAd54, Me.txtAd55, Me.txtAd56, Me.txtAd57, Me.txtAd58, Me.txtAd59, Me.txtAd60, Me.txtAd61, Me.txtAd62, Me.TextBox50, Me.txtAd63, Me.txtPosition3, Me.txtJyoutaiNo3, Me.txtAe43, Me.txtAe44, Me.txtAe45, Me.txtAe46, Me.txtAe47, Me.txtAe48, Me.txtAe49, Me.txtAe50, Me.txtAe51, Me.txtAe52, Me.txtAe53, Me.txtAe54, Me.txtAe55, Me.txtAe56, Me.txtAe57, Me.txtAe58, Me.txtAe59, Me.txtAe60, Me.txtAe61, Me.txtAe62, Me.TextBox75, Me.txtAe63, Me.txtA43, Me.txtA44, Me.txtA45, Me.txtA46, Me.txtA47, Me.txtA48, Me.txtA49, Me.txtA50, Me.txtA51, Me.txtA52, Me.txtA53, Me.txtA54, Me.txtA55, Me.txtA56, Me.txtA57, Me.txtA58, Me.txtA59, Me.txtA60, Me.txtA61, Me.txtA62, Me.TextBox98, Me.txtA63, Me.txtF43, Me.txtF44, Me.txtF45, Me.txtF46, Me.txtF47, Me.txtF48, Me.txtF49, Me.txtF50, Me.txtF51, Me.txtF52, Me.txtF53, Me.txtF54, Me.txtF55, Me.txtF56, Me.txtF57, Me.txtF58, Me.txtF59, Me.txtF60, Me.txtF61, Me.txtF62, Me.TextBox121, Me.txtF63})
        Me.Detail.Height = 3.1088!
        Me.Detail.Name = "Detail"
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.013546!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.013546!
        Me.Line1.Y2 = 0.013546!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.033546!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.033546!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.033546!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.033546!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.033546!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.033546!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.033546!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.033546!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.033546!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.033546!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.033546!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.033546!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.033546!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.033546!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.033546!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.033546!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.033546!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.033546!
        Me.txtTNo18.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Top = 0.033546!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Top = 0.033546!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Top = 0.033546!
        Me.txtTNo21.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.37252!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.37252!
        Me.Line2.Y2 = 0.37252!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Top = 0.033546!
        Me.TextBox1.Width = 0.472441!
        '
        'txtAd01
        '
        Me.txtAd01.Height = 0.1496063!
        Me.txtAd01.Left = 0.6041667!
        Me.txtAd01.Name = "txtAd01"
        Me.txtAd01.Top = 0.39252!
        Me.txtAd01.Width = 0.472441!
        '
        'txtAd02
        '
        Me.txtAd02.Height = 0.1496063!
        Me.txtAd02.Left = 1.09375!
        Me.txtAd02.Name = "txtAd02"
        Me.txtAd02.Top = 0.39252!
        Me.txtAd02.Width = 0.472441!
        '
        'txtAd03
        '
        Me.txtAd03.Height = 0.1496063!
        Me.txtAd03.Left = 1.583333!
        Me.txtAd03.Name = "txtAd03"
        Me.txtAd03.Top = 0.39252!
        Me.txtAd03.Width = 0.472441!
        '
        'txtAd04
        '
        Me.txtAd04.Height = 0.1496063!
        Me.txtAd04.Left = 2.072917!
        Me.txtAd04.Name = "txtAd04"
        Me.txtAd04.Top = 0.39252!
        Me.txtAd04.Width = 0.472441!
        '
        'txtAd05
        '
        Me.txtAd05.Height = 0.1496063!
        Me.txtAd05.Left = 2.5625!
        Me.txtAd05.Name = "txtAd05"
        Me.txtAd05.Top = 0.39252!
        Me.txtAd05.Width = 0.472441!
        '
        'txtAd06
        '
        Me.txtAd06.Height = 0.1496063!
        Me.txtAd06.Left = 3.052083!
        Me.txtAd06.Name = "txtAd06"
        Me.txtAd06.Top = 0.39252!
        Me.txtAd06.Width = 0.472441!
        '
        'txtAd07
        '
        Me.txtAd07.Height = 0.1496063!
        Me.txtAd07.Left = 3.541666!
        Me.txtAd07.Name = "txtAd07"
        Me.txtAd07.Top = 0.39252!
        Me.txtAd07.Width = 0.472441!
        '
        'txtAd08
        '
        Me.txtAd08.Height = 0.1496063!
        Me.txtAd08.Left = 4.03125!
        Me.txtAd08.Name = "txtAd08"
        Me.txtAd08.Top = 0.39252!
        Me.txtAd08.Width = 0.472441!
        '
        'txtAd09
        '
        Me.txtAd09.Height = 0.1496063!
        Me.txtAd09.Left = 4.520833!
        Me.txtAd09.Name = "txtAd09"
        Me.txtAd09.Top = 0.39252!
        Me.txtAd09.Width = 0.472441!
        '
        'txtAd10
        '
        Me.txtAd10.Height = 0.1496063!
        Me.txtAd10.Left = 5.010416!
        Me.txtAd10.Name = "txtAd10"
        Me.txtAd10.Top = 0.39252!
        Me.txtAd10.Width = 0.472441!
        '
        'txtAd11
        '
        Me.txtAd11.Height = 0.1496063!
        Me.txtAd11.Left = 5.5!
        Me.txtAd11.Name = "txtAd11"
        Me.txtAd11.Top = 0.39252!
        Me.txtAd11.Width = 0.472441!
        '
        'txtAd12
        '
        Me.txtAd12.Height = 0.1496063!
        Me.txtAd12.Left = 5.989583!
        Me.txtAd12.Name = "txtAd12"
        Me.txtAd12.Top = 0.39252!
        Me.txtAd12.Width = 0.472441!
        '
        'txtAd13
        '
        Me.txtAd13.Height = 0.1496063!
        Me.txtAd13.Left = 6.479166!
        Me.txtAd13.Name = "txtAd13"
        Me.txtAd13.Top = 0.39252!
        Me.txtAd13.Width = 0.472441!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtAd14
        '
        Me.txtAd14.Height = 0.1496063!
        Me.txtAd14.Left = 6.96875!
        Me.txtAd14.Name = "txtAd14"
        Me.txtAd14.Top = 0.39252!
        Me.txtAd14.Width = 0.472441!
        '
        'txtAd15
        '
        Me.txtAd15.Height = 0.1496063!
        Me.txtAd15.Left = 7.458333!
        Me.txtAd15.Name = "txtAd15"
        Me.txtAd15.Top = 0.39252!
        Me.txtAd15.Width = 0.472441!
        '
        'txtAd16
        '
        Me.txtAd16.Height = 0.1496063!
        Me.txtAd16.Left = 7.947916!
        Me.txtAd16.Name = "txtAd16"
        Me.txtAd16.Top = 0.39252!
        Me.txtAd16.Width = 0.472441!
        '
        'txtAd17
        '
        Me.txtAd17.Height = 0.1496063!
        Me.txtAd17.Left = 8.437499!
        Me.txtAd17.Name = "txtAd17"
        Me.txtAd17.Top = 0.39252!
        Me.txtAd17.Width = 0.472441!
        '
        'txtAd18
        '
        Me.txtAd18.Height = 0.1496063!
        Me.txtAd18.Left = 8.927083!
        Me.txtAd18.Name = "txtAd18"
        Me.txtAd18.Top = 0.39252!
        Me.txtAd18.Width = 0.472441!
        '
        'txtAd19
        '
        Me.txtAd19.Height = 0.1496063!
        Me.txtAd19.Left = 9.416666!
        Me.txtAd19.Name = "txtAd19"
        Me.txtAd19.Top = 0.39252!
        Me.txtAd19.Width = 0.472441!
        '
        'txtAd20
        '
        Me.txtAd20.Height = 0.1496063!
        Me.txtAd20.Left = 9.906249!
        Me.txtAd20.Name = "txtAd20"
        Me.txtAd20.Top = 0.39252!
        Me.txtAd20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1496063!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.39252!
        Me.TextBox2.Width = 0.472441!
        '
        'txtAd21
        '
        Me.txtAd21.Height = 0.1496063!
        Me.txtAd21.Left = 10.39583!
        Me.txtAd21.Name = "txtAd21"
        Me.txtAd21.Top = 0.39252!
        Me.txtAd21.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.19875!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.19875!
        Me.Line3.Y2 = 0.19875!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041667!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Top = 0.21875!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.21875!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtAe01
        '
        Me.txtAe01.Height = 0.1496063!
        Me.txtAe01.Left = 0.6041667!
        Me.txtAe01.Name = "txtAe01"
        Me.txtAe01.Top = 0.552083!
        Me.txtAe01.Width = 0.472441!
        '
        'txtAe02
        '
        Me.txtAe02.Height = 0.1496063!
        Me.txtAe02.Left = 1.09375!
        Me.txtAe02.Name = "txtAe02"
        Me.txtAe02.Top = 0.552083!
        Me.txtAe02.Width = 0.472441!
        '
        'txtAe03
        '
        Me.txtAe03.Height = 0.1496063!
        Me.txtAe03.Left = 1.583333!
        Me.txtAe03.Name = "txtAe03"
        Me.txtAe03.Top = 0.552083!
        Me.txtAe03.Width = 0.472441!
        '
        'txtAe04
        '
        Me.txtAe04.Height = 0.1496063!
        Me.txtAe04.Left = 2.072917!
        Me.txtAe04.Name = "txtAe04"
        Me.txtAe04.Top = 0.552083!
        Me.txtAe04.Width = 0.472441!
        '
        'txtAe05
        '
        Me.txtAe05.Height = 0.1496063!
        Me.txtAe05.Left = 2.5625!
        Me.txtAe05.Name = "txtAe05"
        Me.txtAe05.Top = 0.552083!
        Me.txtAe05.Width = 0.472441!
        '
        'txtAe06
        '
        Me.txtAe06.Height = 0.1496063!
        Me.txtAe06.Left = 3.052083!
        Me.txtAe06.Name = "txtAe06"
        Me.txtAe06.Top = 0.552083!
        Me.txtAe06.Width = 0.472441!
        '
        'txtAe07
        '
        Me.txtAe07.Height = 0.1496063!
        Me.txtAe07.Left = 3.541666!
        Me.txtAe07.Name = "txtAe07"
        Me.txtAe07.Top = 0.552083!
        Me.txtAe07.Width = 0.472441!
        '
        'txtAe08
        '
        Me.txtAe08.Height = 0.1496063!
        Me.txtAe08.Left = 4.03125!
        Me.txtAe08.Name = "txtAe08"
        Me.txtAe08.Top = 0.552083!
        Me.txtAe08.Width = 0.472441!
        '
        'txtAe09
        '
        Me.txtAe09.Height = 0.1496063!
        Me.txtAe09.Left = 4.520833!
        Me.txtAe09.Name = "txtAe09"
        Me.txtAe09.Top = 0.552083!
        Me.txtAe09.Width = 0.472441!
        '
        'txtAe10
        '
        Me.txtAe10.Height = 0.1496063!
        Me.txtAe10.Left = 5.010416!
        Me.txtAe10.Name = "txtAe10"
        Me.txtAe10.Top = 0.552083!
        Me.txtAe10.Width = 0.472441!
        '
        'txtAe11
        '
        Me.txtAe11.Height = 0.1496063!
        Me.txtAe11.Left = 5.5!
        Me.txtAe11.Name = "txtAe11"
        Me.txtAe11.Top = 0.552083!
        Me.txtAe11.Width = 0.472441!
        '
        'txtAe12
        '
        Me.txtAe12.Height = 0.1496063!
        Me.txtAe12.Left = 5.989583!
        Me.txtAe12.Name = "txtAe12"
        Me.txtAe12.Top = 0.552083!
        Me.txtAe12.Width = 0.472441!
        '
        'txtAe13
        '
        Me.txtAe13.Height = 0.1496063!
        Me.txtAe13.Left = 6.479166!
        Me.txtAe13.Name = "txtAe13"
        Me.txtAe13.Top = 0.552083!
        Me.txtAe13.Width = 0.472441!
        '
        'txtAe14
        '
        Me.txtAe14.Height = 0.1496063!
        Me.txtAe14.Left = 6.96875!
        Me.txtAe14.Name = "txtAe14"
        Me.txtAe14.Top = 0.552083!
        Me.txtAe14.Width = 0.472441!
        '
        'txtAe15
        '
        Me.txtAe15.Height = 0.1496063!
        Me.txtAe15.Left = 7.458333!
        Me.txtAe15.Name = "txtAe15"
        Me.txtAe15.Top = 0.552083!
        Me.txtAe15.Width = 0.472441!
        '
        'txtAe16
        '
        Me.txtAe16.Height = 0.1496063!
        Me.txtAe16.Left = 7.947916!
        Me.txtAe16.Name = "txtAe16"
        Me.txtAe16.Top = 0.552083!
        Me.txtAe16.Width = 0.472441!
        '
        'txtAe17
        '
        Me.txtAe17.Height = 0.1496063!
        Me.txtAe17.Left = 8.437499!
        Me.txtAe17.Name = "txtAe17"
        Me.txtAe17.Top = 0.552083!
        Me.txtAe17.Width = 0.472441!
        '
        'txtAe18
        '
        Me.txtAe18.Height = 0.1496063!
        Me.txtAe18.Left = 8.927083!
        Me.txtAe18.Name = "txtAe18"
        Me.txtAe18.Top = 0.552083!
        Me.txtAe18.Width = 0.472441!
        '
        'txtAe19
        '
        Me.txtAe19.Height = 0.1496063!
        Me.txtAe19.Left = 9.416666!
        Me.txtAe19.Name = "txtAe19"
        Me.txtAe19.Top = 0.552083!
        Me.txtAe19.Width = 0.472441!
        '
        'txtAe20
        '
        Me.txtAe20.Height = 0.1496063!
        Me.txtAe20.Left = 9.906249!
        Me.txtAe20.Name = "txtAe20"
        Me.txtAe20.Top = 0.552083!
        Me.txtAe20.Width = 0.472441!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.1496063!
        Me.TextBox23.Left = 0.0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Top = 0.552083!
        Me.TextBox23.Width = 0.472441!
        '
        'txtAe21
        '
        Me.txtAe21.Height = 0.1496063!
        Me.txtAe21.Left = 10.39583!
        Me.txtAe21.Name = "txtAe21"
        Me.txtAe21.Top = 0.552083!
        Me.txtAe21.Width = 0.472441!
        '
        'txtA01
        '
        Me.txtA01.Height = 0.1496063!
        Me.txtA01.Left = 0.6041667!
        Me.txtA01.Name = "txtA01"
        Me.txtA01.Top = 0.711647!
        Me.txtA01.Width = 0.472441!
        '
        'txtA02
        '
        Me.txtA02.Height = 0.1496063!
        Me.txtA02.Left = 1.09375!
        Me.txtA02.Name = "txtA02"
        Me.txtA02.Top = 0.711647!
        Me.txtA02.Width = 0.472441!
        '
        'txtA03
        '
        Me.txtA03.Height = 0.1496063!
        Me.txtA03.Left = 1.583333!
        Me.txtA03.Name = "txtA03"
        Me.txtA03.Top = 0.711647!
        Me.txtA03.Width = 0.472441!
    End Sub
End Class
