Partial Public Class ARptKKKSK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtAd01, Me.txtAd02, Me.txtAd03, Me.txtAd04, Me.txtAd05, Me.txtAd06, Me.txtAd07, Me.txtAd08, Me.txtAd09, Me.txtAd10, Me.txtAd11, Me.txtAd12, Me.txtAd13, Me.txtAd14, Me.txtAd15, Me.txtAd16, Me.txtAd17, Me.txtAd18, Me.txtAd19, Me.txtAd20, Me.TextBox2, Me.txtAd21, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtAe01, Me.txtAe02, Me.txtAe03, Me.txtAe04, Me.txtAe05, Me.txtAe06, Me.txtAe07, Me.txtAe08, Me.txtAe09, Me.txtAe10, Me.txtAe11, Me.txtAe12, Me.txtAe13, Me.txtAe14, Me.txtAe15, Me.txtAe16, Me.txtAe17, Me.txtAe18, Me.txtAe19, Me.txtAe20, Me.TextBox23, Me.txtAe21, Me.txtA01, Me.txtA02, Me.txtA03, Me.txtA04, Me.txtA05, Me.txtA06, Me.txtA07, Me.txtA08, Me.txtA09, Me.txtA10, Me.txtA11, Me.txtA12, Me.txtA13, Me.txtA14, Me.txtA15, Me.txtA16, Me.txtA17, Me.txtA18, Me.txtA19, Me.txtA20, Me.TextBox45, Me.txtA21, Me.txtF01, Me.txtF02, Me.txtF03, Me.txtF04, Me.txtF05, Me.txtF06, Me.txtF07, Me.txtF08, Me.txtF09, Me.txtF10, Me.txtF11, Me.txtF12, Me.txtF13, Me.txtF14, Me.txtF15, Me.txtF16, Me.txtF17, Me.txtF18, Me.txtF19, Me.txtF20, Me.TextBox24, Me.txtF21})
        Me.Detail.Height = 0.8321!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.Line2, Me.TextBox1})
        Me.GroupHeader1.Height = 0.2106!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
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
        Me.Line2.Top = 0.164187!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.164187!
        Me.Line2.Y2 = 0.164187!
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
        Me.txtAd01.Top = 0.184187!
        Me.txtAd01.Width = 0.472441!
        '
        'txtAd02
        '
        Me.txtAd02.Height = 0.1496063!
        Me.txtAd02.Left = 1.09375!
        Me.txtAd02.Name = "txtAd02"
        Me.txtAd02.Top = 0.184187!
        Me.txtAd02.Width = 0.472441!
        '
        'txtAd03
        '
        Me.txtAd03.Height = 0.1496063!
        Me.txtAd03.Left = 1.583333!
        Me.txtAd03.Name = "txtAd03"
        Me.txtAd03.Top = 0.184187!
        Me.txtAd03.Width = 0.472441!
        '
        'txtAd04
        '
        Me.txtAd04.Height = 0.1496063!
        Me.txtAd04.Left = 2.072917!
        Me.txtAd04.Name = "txtAd04"
        Me.txtAd04.Top = 0.184187!
        Me.txtAd04.Width = 0.472441!
        '
        'txtAd05
        '
        Me.txtAd05.Height = 0.1496063!
        Me.txtAd05.Left = 2.5625!
        Me.txtAd05.Name = "txtAd05"
        Me.txtAd05.Top = 0.184187!
        Me.txtAd05.Width = 0.472441!
        '
        'txtAd06
        '
        Me.txtAd06.Height = 0.1496063!
        Me.txtAd06.Left = 3.052083!
        Me.txtAd06.Name = "txtAd06"
        Me.txtAd06.Top = 0.184187!
        Me.txtAd06.Width = 0.472441!
        '
        'txtAd07
        '
        Me.txtAd07.Height = 0.1496063!
        Me.txtAd07.Left = 3.541666!
        Me.txtAd07.Name = "txtAd07"
        Me.txtAd07.Top = 0.184187!
        Me.txtAd07.Width = 0.472441!
        '
        'txtAd08
        '
        Me.txtAd08.Height = 0.1496063!
        Me.txtAd08.Left = 4.03125!
        Me.txtAd08.Name = "txtAd08"
        Me.txtAd08.Top = 0.184187!
        Me.txtAd08.Width = 0.472441!
        '
        'txtAd09
        '
        Me.txtAd09.Height = 0.1496063!
        Me.txtAd09.Left = 4.520833!
        Me.txtAd09.Name = "txtAd09"
        Me.txtAd09.Top = 0.184187!
        Me.txtAd09.Width = 0.472441!
        '
        'txtAd10
        '
        Me.txtAd10.Height = 0.1496063!
        Me.txtAd10.Left = 5.010416!
        Me.txtAd10.Name = "txtAd10"
        Me.txtAd10.Top = 0.184187!
        Me.txtAd10.Width = 0.472441!
        '
        'txtAd11
        '
        Me.txtAd11.Height = 0.1496063!
        Me.txtAd11.Left = 5.5!
        Me.txtAd11.Name = "txtAd11"
        Me.txtAd11.Top = 0.184187!
        Me.txtAd11.Width = 0.472441!
        '
        'txtAd12
        '
        Me.txtAd12.Height = 0.1496063!
        Me.txtAd12.Left = 5.989583!
        Me.txtAd12.Name = "txtAd12"
        Me.txtAd12.Top = 0.184187!
        Me.txtAd12.Width = 0.472441!
        '
        'txtAd13
        '
        Me.txtAd13.Height = 0.1496063!
        Me.txtAd13.Left = 6.479166!
        Me.txtAd13.Name = "txtAd13"
        Me.txtAd13.Top = 0.184187!
        Me.txtAd13.Width = 0.472441!
        '
        'txtAd14
        '
        Me.txtAd14.Height = 0.1496063!
        Me.txtAd14.Left = 6.96875!
        Me.txtAd14.Name = "txtAd14"
        Me.txtAd14.Top = 0.184187!
        Me.txtAd14.Width = 0.472441!
        '
        'txtAd15
        '
        Me.txtAd15.Height = 0.1496063!
        Me.txtAd15.Left = 7.458333!
        Me.txtAd15.Name = "txtAd15"
        Me.txtAd15.Top = 0.184187!
        Me.txtAd15.Width = 0.472441!
        '
        'txtAd16
        '
        Me.txtAd16.Height = 0.1496063!
        Me.txtAd16.Left = 7.947916!
        Me.txtAd16.Name = "txtAd16"
        Me.txtAd16.Top = 0.184187!
        Me.txtAd16.Width = 0.472441!
        '
        'txtAd17
        '
        Me.txtAd17.Height = 0.1496063!
        Me.txtAd17.Left = 8.437499!
        Me.txtAd17.Name = "txtAd17"
        Me.txtAd17.Top = 0.184187!
        Me.txtAd17.Width = 0.472441!
        '
        'txtAd18
        '
        Me.txtAd18.Height = 0.1496063!
        Me.txtAd18.Left = 8.927083!
        Me.txtAd18.Name = "txtAd18"
        Me.txtAd18.Top = 0.184187!
        Me.txtAd18.Width = 0.472441!
        '
        'txtAd19
        '
        Me.txtAd19.Height = 0.1496063!
        Me.txtAd19.Left = 9.416666!
        Me.txtAd19.Name = "txtAd19"
        Me.txtAd19.Top = 0.184187!
        Me.txtAd19.Width = 0.472441!
        '
        'txtAd20
        '
        Me.txtAd20.Height = 0.1496063!
        Me.txtAd20.Left = 9.906249!
        Me.txtAd20.Name = "txtAd20"
        Me.txtAd20.Top = 0.184187!
        Me.txtAd20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1496063!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.184187!
        Me.TextBox2.Width = 0.472441!
        '
        'txtAd21
        '
        Me.txtAd21.Height = 0.1496063!
        Me.txtAd21.Left = 10.39583!
        Me.txtAd21.Name = "txtAd21"
        Me.txtAd21.Top = 0.184187!
        Me.txtAd21.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041667!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Top = 0.010417!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.010417!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtAe01
        '
        Me.txtAe01.Height = 0.1496063!
        Me.txtAe01.Left = 0.6041667!
        Me.txtAe01.Name = "txtAe01"
        Me.txtAe01.Top = 0.34375!
        Me.txtAe01.Width = 0.472441!
        '
        'txtAe02
        '
        Me.txtAe02.Height = 0.1496063!
        Me.txtAe02.Left = 1.09375!
        Me.txtAe02.Name = "txtAe02"
        Me.txtAe02.Top = 0.34375!
        Me.txtAe02.Width = 0.472441!
        '
        'txtAe03
        '
        Me.txtAe03.Height = 0.1496063!
        Me.txtAe03.Left = 1.583333!
        Me.txtAe03.Name = "txtAe03"
        Me.txtAe03.Top = 0.34375!
        Me.txtAe03.Width = 0.472441!
        '
        'txtAe04
        '
        Me.txtAe04.Height = 0.1496063!
        Me.txtAe04.Left = 2.072917!
        Me.txtAe04.Name = "txtAe04"
        Me.txtAe04.Top = 0.34375!
        Me.txtAe04.Width = 0.472441!
        '
        'txtAe05
        '
        Me.txtAe05.Height = 0.1496063!
        Me.txtAe05.Left = 2.5625!
        Me.txtAe05.Name = "txtAe05"
        Me.txtAe05.Top = 0.34375!
        Me.txtAe05.Width = 0.472441!
        '
        'txtAe06
        '
        Me.txtAe06.Height = 0.1496063!
        Me.txtAe06.Left = 3.052083!
        Me.txtAe06.Name = "txtAe06"
        Me.txtAe06.Top = 0.34375!
        Me.txtAe06.Width = 0.472441!
        '
        'txtAe07
        '
        Me.txtAe07.Height = 0.1496063!
        Me.txtAe07.Left = 3.541666!
        Me.txtAe07.Name = "txtAe07"
        Me.txtAe07.Top = 0.34375!
        Me.txtAe07.Width = 0.472441!
        '
        'txtAe08
        '
        Me.txtAe08.Height = 0.1496063!
        Me.txtAe08.Left = 4.03125!
        Me.txtAe08.Name = "txtAe08"
        Me.txtAe08.Top = 0.34375!
        Me.txtAe08.Width = 0.472441!
        '
        'txtAe09
        '
        Me.txtAe09.Height = 0.1496063!
        Me.txtAe09.Left = 4.520833!
        Me.txtAe09.Name = "txtAe09"
        Me.txtAe09.Top = 0.34375!
        Me.txtAe09.Width = 0.472441!
        '
        'txtAe10
        '
        Me.txtAe10.Height = 0.1496063!
        Me.txtAe10.Left = 5.010416!
        Me.txtAe10.Name = "txtAe10"
        Me.txtAe10.Top = 0.34375!
        Me.txtAe10.Width = 0.472441!
        '
        'txtAe11
        '
        Me.txtAe11.Height = 0.1496063!
        Me.txtAe11.Left = 5.5!
        Me.txtAe11.Name = "txtAe11"
        Me.txtAe11.Top = 0.34375!
        Me.txtAe11.Width = 0.472441!
        '
        'txtAe12
        '
        Me.txtAe12.Height = 0.1496063!
        Me.txtAe12.Left = 5.989583!
        Me.txtAe12.Name = "txtAe12"
        Me.txtAe12.Top = 0.34375!
        Me.txtAe12.Width = 0.472441!
        '
        'txtAe13
        '
        Me.txtAe13.Height = 0.1496063!
        Me.txtAe13.Left = 6.479166!
        Me.txtAe13.Name = "txtAe13"
        Me.txtAe13.Top = 0.34375!
        Me.txtAe13.Width = 0.472441!
        '
        'txtAe14
        '
        Me.txtAe14.Height = 0.1496063!
        Me.txtAe14.Left = 6.96875!
        Me.txtAe14.Name = "txtAe14"
        Me.txtAe14.Top = 0.34375!
        Me.txtAe14.Width = 0.472441!
        '
        'txtAe15
        '
        Me.txtAe15.Height = 0.1496063!
        Me.txtAe15.Left = 7.458333!
        Me.txtAe15.Name = "txtAe15"
        Me.txtAe15.Top = 0.34375!
        Me.txtAe15.Width = 0.472441!
        '
        'txtAe16
        '
        Me.txtAe16.Height = 0.1496063!
        Me.txtAe16.Left = 7.947916!
        Me.txtAe16.Name = "txtAe16"
        Me.txtAe16.Top = 0.34375!
        Me.txtAe16.Width = 0.472441!
        '
        'txtAe17
        '
        Me.txtAe17.Height = 0.1496063!
        Me.txtAe17.Left = 8.437499!
        Me.txtAe17.Name = "txtAe17"
        Me.txtAe17.Top = 0.34375!
        Me.txtAe17.Width = 0.472441!
        '
        'txtAe18
        '
        Me.txtAe18.Height = 0.1496063!
        Me.txtAe18.Left = 8.927083!
        Me.txtAe18.Name = "txtAe18"
        Me.txtAe18.Top = 0.34375!
        Me.txtAe18.Width = 0.472441!
        '
        'txtAe19
        '
        Me.txtAe19.Height = 0.1496063!
        Me.txtAe19.Left = 9.416666!
        Me.txtAe19.Name = "txtAe19"
        Me.txtAe19.Top = 0.34375!
        Me.txtAe19.Width = 0.472441!
        '
        'txtAe20
        '
        Me.txtAe20.Height = 0.1496063!
        Me.txtAe20.Left = 9.906249!
        Me.txtAe20.Name = "txtAe20"
        Me.txtAe20.Top = 0.34375!
        Me.txtAe20.Width = 0.472441!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.1496063!
        Me.TextBox23.Left = 0.0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Top = 0.34375!
        Me.TextBox23.Width = 0.472441!
        '
        'txtAe21
        '
        Me.txtAe21.Height = 0.1496063!
        Me.txtAe21.Left = 10.39583!
        Me.txtAe21.Name = "txtAe21"
        Me.txtAe21.Top = 0.34375!
        Me.txtAe21.Width = 0.472441!
        '
        'txtA01
        '
        Me.txtA01.Height = 0.1496063!
        Me.txtA01.Left = 0.6041667!
        Me.txtA01.Name = "txtA01"
        Me.txtA01.Top = 0.5033137!
        Me.txtA01.Width = 0.472441!
        '
        'txtA02
        '
        Me.txtA02.Height = 0.1496063!
        Me.txtA02.Left = 1.09375!
        Me.txtA02.Name = "txtA02"
        Me.txtA02.Top = 0.5033137!
        Me.txtA02.Width = 0.472441!
        '
        'txtA03
        '
        Me.txtA03.Height = 0.1496063!
        Me.txtA03.Left = 1.583333!
        Me.txtA03.Name = "txtA03"
        Me.txtA03.Top = 0.5033137!
        Me.txtA03.Width = 0.472441!
        '
        'txtA04
        '
        Me.txtA04.Height = 0.1496063!
        Me.txtA04.Left = 2.072917!
        Me.txtA04.Name = "txtA04"
        Me.txtA04.Top = 0.5033137!
        Me.txtA04.Width = 0.472441!
        '
        'txtA05
        '
        Me.txtA05.Height = 0.1496063!
        Me.txtA05.Left = 2.5625!
        Me.txtA05.Name = "txtA05"
        Me.txtA05.Top = 0.5033137!
        Me.txtA05.Width = 0.472441!
        '
        'txtA06
        '
        Me.txtA06.Height = 0.1496063!
        Me.txtA06.Left = 3.052083!
        Me.txtA06.Name = "txtA06"
        Me.txtA06.Top = 0.5033137!
        Me.txtA06.Width = 0.472441!
        '
        'txtA07
        '
        Me.txtA07.Height = 0.1496063!
        Me.txtA07.Left = 3.541666!
        Me.txtA07.Name = "txtA07"
        Me.txtA07.Top = 0.5033137!
        Me.txtA07.Width = 0.472441!
        '
        'txtA08
        '
        Me.txtA08.Height = 0.1496063!
        Me.txtA08.Left = 4.03125!
        Me.txtA08.Name = "txtA08"
        Me.txtA08.Top = 0.5033137!
        Me.txtA08.Width = 0.472441!
        '
        'txtA09
        '
        Me.txtA09.Height = 0.1496063!
        Me.txtA09.Left = 4.520833!
        Me.txtA09.Name = "txtA09"
        Me.txtA09.Top = 0.5033137!
        Me.txtA09.Width = 0.472441!
        '
        'txtA10
        '
        Me.txtA10.Height = 0.1496063!
        Me.txtA10.Left = 5.010416!
        Me.txtA10.Name = "txtA10"
        Me.txtA10.Top = 0.5033137!
        Me.txtA10.Width = 0.472441!
        '
        'txtA11
        '
        Me.txtA11.Height = 0.1496063!
        Me.txtA11.Left = 5.5!
        Me.txtA11.Name = "txtA11"
        Me.txtA11.Top = 0.5033137!
        Me.txtA11.Width = 0.472441!
        '
        'txtA12
        '
        Me.txtA12.Height = 0.1496063!
        Me.txtA12.Left = 5.989583!
        Me.txtA12.Name = "txtA12"
        Me.txtA12.Top = 0.5033137!
        Me.txtA12.Width = 0.472441!
        '
        'txtA13
        '
        Me.txtA13.Height = 0.1496063!
        Me.txtA13.Left = 6.479166!
        Me.txtA13.Name = "txtA13"
        Me.txtA13.Top = 0.5033137!
        Me.txtA13.Width = 0.472441!
        '
        'txtA14
        '
        Me.txtA14.Height = 0.1496063!
        Me.txtA14.Left = 6.96875!
        Me.txtA14.Name = "txtA14"
        Me.txtA14.Top = 0.5033137!
        Me.txtA14.Width = 0.472441!
        '
        'txtA15
        '
        Me.txtA15.Height = 0.1496063!
        Me.txtA15.Left = 7.458333!
        Me.txtA15.Name = "txtA15"
        Me.txtA15.Top = 0.5033137!
        Me.txtA15.Width = 0.472441!
        '
        'txtA16
        '
        Me.txtA16.Height = 0.1496063!
        Me.txtA16.Left = 7.947916!
        Me.txtA16.Name = "txtA16"
        Me.txtA16.Top = 0.5033137!
        Me.txtA16.Width = 0.472441!
        '
        'txtA17
        '
        Me.txtA17.Height = 0.1496063!
        Me.txtA17.Left = 8.437499!
        Me.txtA17.Name = "txtA17"
        Me.txtA17.Top = 0.5033137!
        Me.txtA17.Width = 0.472441!
        '
        'txtA18
        '
        Me.txtA18.Height = 0.1496063!
        Me.txtA18.Left = 8.927083!
        Me.txtA18.Name = "txtA18"
        Me.txtA18.Top = 0.5033137!
        Me.txtA18.Width = 0.472441!
        '
        'txtA19
        '
        Me.txtA19.Height = 0.1496063!
        Me.txtA19.Left = 9.416666!
        Me.txtA19.Name = "txtA19"
        Me.txtA19.Top = 0.5033137!
        Me.txtA19.Width = 0.472441!
        '
        'txtA20
        '
        Me.txtA20.Height = 0.1496063!
        Me.txtA20.Left = 9.906249!
        Me.txtA20.Name = "txtA20"
        Me.txtA20.Top = 0.5033137!
        Me.txtA20.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.1496063!
        Me.TextBox45.Left = 0.0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Top = 0.5033137!
        Me.TextBox45.Width = 0.472441!
        '
        'txtA21
        '
        Me.txtA21.Height = 0.1496063!
        Me.txtA21.Left = 10.39583!
        Me.txtA21.Name = "txtA21"
        Me.txtA21.Top = 0.5033137!
        Me.txtA21.Width = 0.472441!
        '
        'txtF01
        '
        Me.txtF01.Height = 0.1496063!
        Me.txtF01.Left = 0.6041667!
        Me.txtF01.Name = "txtF01"
        Me.txtF01.Top = 0.6524606!
        Me.txtF01.Width = 0.472441!
        '
        'txtF02
        '
        Me.txtF02.Height = 0.1496063!
        Me.txtF02.Left = 1.09375!
        Me.txtF02.Name = "txtF02"
        Me.txtF02.Top = 0.6524606!
        Me.txtF02.Width = 0.472441!
        '
        'txtF03
        '
        Me.txtF03.Height = 0.1496063!
        Me.txtF03.Left = 1.583333!
        Me.txtF03.Name = "txtF03"
        Me.txtF03.Top = 0.6524606!
        Me.txtF03.Width = 0.472441!
        '
        'txtF04
        '
        Me.txtF04.Height = 0.1496063!
        Me.txtF04.Left = 2.072917!
        Me.txtF04.Name = "txtF04"
        Me.txtF04.Top = 0.6524606!
        Me.txtF04.Width = 0.472441!
        '
        'txtF05
        '
        Me.txtF05.Height = 0.1496063!
        Me.txtF05.Left = 2.5625!
        Me.txtF05.Name = "txtF05"
        Me.txtF05.Top = 0.6524606!
        Me.txtF05.Width = 0.472441!
        '
        'txtF06
        '
        Me.txtF06.Height = 0.1496063!
        Me.txtF06.Left = 3.052083!
        Me.txtF06.Name = "txtF06"
        Me.txtF06.Top = 0.6524606!
        Me.txtF06.Width = 0.472441!
        '
        'txtF07
        '
        Me.txtF07.Height = 0.1496063!
        Me.txtF07.Left = 3.541666!
        Me.txtF07.Name = "txtF07"
        Me.txtF07.Top = 0.6524606!
        Me.txtF07.Width = 0.472441!
        '
        'txtF08
        '
        Me.txtF08.Height = 0.1496063!
        Me.txtF08.Left = 4.03125!
        Me.txtF08.Name = "txtF08"
        Me.txtF08.Top = 0.6524606!
        Me.txtF08.Width = 0.472441!
        '
        'txtF09
        '
        Me.txtF09.Height = 0.1496063!
        Me.txtF09.Left = 4.520833!
        Me.txtF09.Name = "txtF09"
        Me.txtF09.Top = 0.6524606!
        Me.txtF09.Width = 0.472441!
        '
        'txtF10
        '
        Me.txtF10.Height = 0.1496063!
        Me.txtF10.Left = 5.010416!
        Me.txtF10.Name = "txtF10"
        Me.txtF10.Top = 0.6524606!
        Me.txtF10.Width = 0.472441!
        '
        'txtF11
        '
        Me.txtF11.Height = 0.1496063!
        Me.txtF11.Left = 5.5!
        Me.txtF11.Name = "txtF11"
        Me.txtF11.Top = 0.6524606!
        Me.txtF11.Width = 0.472441!
        '
        'txtF12
        '
        Me.txtF12.Height = 0.1496063!
        Me.txtF12.Left = 5.989583!
        Me.txtF12.Name = "txtF12"
        Me.txtF12.Top = 0.6524606!
        Me.txtF12.Width = 0.472441!
        '
        'txtF13
        '
        Me.txtF13.Height = 0.1496063!
        Me.txtF13.Left = 6.479166!
        Me.txtF13.Name = "txtF13"
        Me.txtF13.Top = 0.6524606!
        Me.txtF13.Width = 0.472441!
        '
        'txtF14
        '
        Me.txtF14.Height = 0.1496063!
        Me.txtF14.Left = 6.96875!
        Me.txtF14.Name = "txtF14"
        Me.txtF14.Top = 0.6524606!
        Me.txtF14.Width = 0.472441!
        '
        'txtF15
        '
        Me.txtF15.Height = 0.1496063!
        Me.txtF15.Left = 7.458333!
        Me.txtF15.Name = "txtF15"
        Me.txtF15.Top = 0.6524606!
        Me.txtF15.Width = 0.472441!
        '
        'txtF16
        '
        Me.txtF16.Height = 0.1496063!
        Me.txtF16.Left = 7.947916!
        Me.txtF16.Name = "txtF16"
        Me.txtF16.Top = 0.6524606!
        Me.txtF16.Width = 0.472441!
        '
        'txtF17
        '
        Me.txtF17.Height = 0.1496063!
        Me.txtF17.Left = 8.437499!
        Me.txtF17.Name = "txtF17"
        Me.txtF17.Top = 0.6524606!
        Me.txtF17.Width = 0.472441!
        '
        'txtF18
        '
        Me.txtF18.Height = 0.1496063!
        Me.txtF18.Left = 8.927083!
        Me.txtF18.Name = "txtF18"
        Me.txtF18.Top = 0.6524606!
        Me.txtF18.Width = 0.472441!
        '
        'txtF19
        '
        Me.txtF19.Height = 0.1496063!
        Me.txtF19.Left = 9.416666!
        Me.txtF19.Name = "txtF19"
        Me.txtF19.Top = 0.6524606!
        Me.txtF19.Width = 0.472441!
        '
        'txtF20
        '
        Me.txtF20.Height = 0.1496063!
        Me.txtF20.Left = 9.906249!
        Me.txtF20.Name = "txtF20"
        Me.txtF20.Top = 0.6524606!
        Me.txtF20.Width = 0.472441!
        '
        'TextBox24
        '
        Me.TextBox24.Height = 0.1496063!
        Me.TextBox24.Left = 0.0!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Top = 0.6524606!
        Me.TextBox24.Width = 0.472441!
        '
        'txtF21
        '
        Me.txtF21.Height = 0.1496063!
        Me.txtF21.Left = 10.39583!
        Me.txtF21.Name = "txtF21"
        Me.txtF21.Top = 0.6524606!
        Me.txtF21.Width = 0.472441!
        '
        'ARptKKKSK_Sub1
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 10.90158!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        CType(Me.txtTNo01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAd21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAe21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtA21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtF21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
