Partial Public Class ARptKYK_Sub1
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
        Me.TextBox2 = New DataDynamics.ActiveReports.TextBox
        Me.txtV21 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
        Me.txtH01 = New DataDynamics.ActiveReports.TextBox
        Me.txtH02 = New DataDynamics.ActiveReports.TextBox
        Me.txtH03 = New DataDynamics.ActiveReports.TextBox
        Me.txtH04 = New DataDynamics.ActiveReports.TextBox
        Me.txtH05 = New DataDynamics.ActiveReports.TextBox
        Me.txtH06 = New DataDynamics.ActiveReports.TextBox
        Me.txtH07 = New DataDynamics.ActiveReports.TextBox
        Me.txtH08 = New DataDynamics.ActiveReports.TextBox
        Me.txtH09 = New DataDynamics.ActiveReports.TextBox
        Me.txtH10 = New DataDynamics.ActiveReports.TextBox
        Me.txtH11 = New DataDynamics.ActiveReports.TextBox
        Me.txtH12 = New DataDynamics.ActiveReports.TextBox
        Me.txtH13 = New DataDynamics.ActiveReports.TextBox
        Me.txtH14 = New DataDynamics.ActiveReports.TextBox
        Me.txtH15 = New DataDynamics.ActiveReports.TextBox
        Me.txtH16 = New DataDynamics.ActiveReports.TextBox
        Me.txtH17 = New DataDynamics.ActiveReports.TextBox
        Me.txtH18 = New DataDynamics.ActiveReports.TextBox
        Me.txtH19 = New DataDynamics.ActiveReports.TextBox
        Me.txtH20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox23 = New DataDynamics.ActiveReports.TextBox
        Me.txtH21 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txtE21 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtV01, Me.txtV02, Me.txtV03, Me.txtV04, Me.txtV05, Me.txtV06, Me.txtV07, Me.txtV08, Me.txtV09, Me.txtV10, Me.txtV11, Me.txtV12, Me.txtV13, Me.txtV14, Me.txtV15, Me.txtV16, Me.txtV17, Me.txtV18, Me.txtV19, Me.txtV20, Me.TextBox2, Me.txtV21, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtH01, Me.txtH02, Me.txtH03, Me.txtH04, Me.txtH05, Me.txtH06, Me.txtH07, Me.txtH08, Me.txtH09, Me.txtH10, Me.txtH11, Me.txtH12, Me.txtH13, Me.txtH14, Me.txtH15, Me.txtH16, Me.txtH17, Me.txtH18, Me.txtH19, Me.txtH20, Me.TextBox23, Me.txtH21, Me.txtE01, Me.txtE02, Me.txtE03, Me.txtE04, Me.txtE05, Me.txtE06, Me.txtE07, Me.txtE08, Me.txtE09, Me.txtE10, Me.txtE11, Me.txtE12, Me.txtE13, Me.txtE14, Me.txtE15, Me.txtE16, Me.txtE17, Me.txtE18, Me.txtE19, Me.txtE20, Me.TextBox45, Me.txtE21})
        Me.Detail.Height = 0.7325!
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
        Me.Line1.Top = 0.0031302!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.0031302!
        Me.Line1.Y2 = 0.0031302!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.0231302!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.0231302!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.0231302!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.0231302!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.0231302!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.0231302!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.0231302!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.0231302!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.0231302!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.0231302!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.0231302!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.0231302!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.0231302!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.0231302!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.0231302!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.0231302!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.0231302!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.0231302!
        Me.txtTNo18.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Top = 0.0231302!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Top = 0.0231302!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Top = 0.0231302!
        Me.txtTNo21.Width = 0.472441!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.1641864!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.1641864!
        Me.Line2.Y2 = 0.1641864!
        '
        'TextBox1
        '
        Me.TextBox1.Height = 0.1574803!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Top = 0.0231302!
        Me.TextBox1.Width = 0.472441!
        '
        'txtV01
        '
        Me.txtV01.Height = 0.1574803!
        Me.txtV01.Left = 0.6041667!
        Me.txtV01.Name = "txtV01"
        Me.txtV01.Top = 0.1841864!
        Me.txtV01.Width = 0.472441!
        '
        'txtV02
        '
        Me.txtV02.Height = 0.1574803!
        Me.txtV02.Left = 1.09375!
        Me.txtV02.Name = "txtV02"
        Me.txtV02.Top = 0.1841864!
        Me.txtV02.Width = 0.472441!
        '
        'txtV03
        '
        Me.txtV03.Height = 0.1574803!
        Me.txtV03.Left = 1.583333!
        Me.txtV03.Name = "txtV03"
        Me.txtV03.Top = 0.1841864!
        Me.txtV03.Width = 0.472441!
        '
        'txtV04
        '
        Me.txtV04.Height = 0.1574803!
        Me.txtV04.Left = 2.072917!
        Me.txtV04.Name = "txtV04"
        Me.txtV04.Top = 0.1841864!
        Me.txtV04.Width = 0.472441!
        '
        'txtV05
        '
        Me.txtV05.Height = 0.1574803!
        Me.txtV05.Left = 2.5625!
        Me.txtV05.Name = "txtV05"
        Me.txtV05.Top = 0.1841864!
        Me.txtV05.Width = 0.472441!
        '
        'txtV06
        '
        Me.txtV06.Height = 0.1574803!
        Me.txtV06.Left = 3.052083!
        Me.txtV06.Name = "txtV06"
        Me.txtV06.Top = 0.1841864!
        Me.txtV06.Width = 0.472441!
        '
        'txtV07
        '
        Me.txtV07.Height = 0.1574803!
        Me.txtV07.Left = 3.541666!
        Me.txtV07.Name = "txtV07"
        Me.txtV07.Top = 0.1841864!
        Me.txtV07.Width = 0.472441!
        '
        'txtV08
        '
        Me.txtV08.Height = 0.1574803!
        Me.txtV08.Left = 4.03125!
        Me.txtV08.Name = "txtV08"
        Me.txtV08.Top = 0.1841864!
        Me.txtV08.Width = 0.472441!
        '
        'txtV09
        '
        Me.txtV09.Height = 0.1574803!
        Me.txtV09.Left = 4.520833!
        Me.txtV09.Name = "txtV09"
        Me.txtV09.Top = 0.1841864!
        Me.txtV09.Width = 0.472441!
        '
        'txtV10
        '
        Me.txtV10.Height = 0.1574803!
        Me.txtV10.Left = 5.010416!
        Me.txtV10.Name = "txtV10"
        Me.txtV10.Top = 0.1841864!
        Me.txtV10.Width = 0.472441!
        '
        'txtV11
        '
        Me.txtV11.Height = 0.1574803!
        Me.txtV11.Left = 5.5!
        Me.txtV11.Name = "txtV11"
        Me.txtV11.Top = 0.1841864!
        Me.txtV11.Width = 0.472441!
        '
        'txtV12
        '
        Me.txtV12.Height = 0.1574803!
        Me.txtV12.Left = 5.989583!
        Me.txtV12.Name = "txtV12"
        Me.txtV12.Top = 0.1841864!
        Me.txtV12.Width = 0.472441!
        '
        'txtV13
        '
        Me.txtV13.Height = 0.1574803!
        Me.txtV13.Left = 6.479166!
        Me.txtV13.Name = "txtV13"
        Me.txtV13.Top = 0.1841864!
        Me.txtV13.Width = 0.472441!
        '
        'txtV14
        '
        Me.txtV14.Height = 0.1574803!
        Me.txtV14.Left = 6.96875!
        Me.txtV14.Name = "txtV14"
        Me.txtV14.Top = 0.1841864!
        Me.txtV14.Width = 0.472441!
        '
        'txtV15
        '
        Me.txtV15.Height = 0.1574803!
        Me.txtV15.Left = 7.458333!
        Me.txtV15.Name = "txtV15"
        Me.txtV15.Top = 0.1841864!
        Me.txtV15.Width = 0.472441!
        '
        'txtV16
        '
        Me.txtV16.Height = 0.1574803!
        Me.txtV16.Left = 7.947916!
        Me.txtV16.Name = "txtV16"
        Me.txtV16.Top = 0.1841864!
        Me.txtV16.Width = 0.472441!
        '
        'txtV17
        '
        Me.txtV17.Height = 0.1574803!
        Me.txtV17.Left = 8.437499!
        Me.txtV17.Name = "txtV17"
        Me.txtV17.Top = 0.1841864!
        Me.txtV17.Width = 0.472441!
        '
        'txtV18
        '
        Me.txtV18.Height = 0.1574803!
        Me.txtV18.Left = 8.927083!
        Me.txtV18.Name = "txtV18"
        Me.txtV18.Top = 0.1841864!
        Me.txtV18.Width = 0.472441!
        '
        'txtV19
        '
        Me.txtV19.Height = 0.1574803!
        Me.txtV19.Left = 9.416666!
        Me.txtV19.Name = "txtV19"
        Me.txtV19.Top = 0.1841864!
        Me.txtV19.Width = 0.472441!
        '
        'txtV20
        '
        Me.txtV20.Height = 0.1574803!
        Me.txtV20.Left = 9.906249!
        Me.txtV20.Name = "txtV20"
        Me.txtV20.Top = 0.1841864!
        Me.txtV20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.1841864!
        Me.TextBox2.Width = 0.472441!
        '
        'txtV21
        '
        Me.txtV21.Height = 0.1574803!
        Me.txtV21.Left = 10.39583!
        Me.txtV21.Name = "txtV21"
        Me.txtV21.Top = 0.1841864!
        Me.txtV21.Width = 0.472441!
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
        Me.txtPosition.Top = 0.0104164!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.0104164!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtH01
        '
        Me.txtH01.Height = 0.1574803!
        Me.txtH01.Left = 0.6041667!
        Me.txtH01.Name = "txtH01"
        Me.txtH01.Top = 0.3645834!
        Me.txtH01.Width = 0.472441!
        '
        'txtH02
        '
        Me.txtH02.Height = 0.1574803!
        Me.txtH02.Left = 1.09375!
        Me.txtH02.Name = "txtH02"
        Me.txtH02.Top = 0.3645834!
        Me.txtH02.Width = 0.472441!
        '
        'txtH03
        '
        Me.txtH03.Height = 0.1574803!
        Me.txtH03.Left = 1.583333!
        Me.txtH03.Name = "txtH03"
        Me.txtH03.Top = 0.3645834!
        Me.txtH03.Width = 0.472441!
        '
        'txtH04
        '
        Me.txtH04.Height = 0.1574803!
        Me.txtH04.Left = 2.072917!
        Me.txtH04.Name = "txtH04"
        Me.txtH04.Top = 0.3645834!
        Me.txtH04.Width = 0.472441!
        '
        'txtH05
        '
        Me.txtH05.Height = 0.1574803!
        Me.txtH05.Left = 2.5625!
        Me.txtH05.Name = "txtH05"
        Me.txtH05.Top = 0.3645834!
        Me.txtH05.Width = 0.472441!
        '
        'txtH06
        '
        Me.txtH06.Height = 0.1574803!
        Me.txtH06.Left = 3.052083!
        Me.txtH06.Name = "txtH06"
        Me.txtH06.Top = 0.3645834!
        Me.txtH06.Width = 0.472441!
        '
        'txtH07
        '
        Me.txtH07.Height = 0.1574803!
        Me.txtH07.Left = 3.541666!
        Me.txtH07.Name = "txtH07"
        Me.txtH07.Top = 0.3645834!
        Me.txtH07.Width = 0.472441!
        '
        'txtH08
        '
        Me.txtH08.Height = 0.1574803!
        Me.txtH08.Left = 4.03125!
        Me.txtH08.Name = "txtH08"
        Me.txtH08.Top = 0.3645834!
        Me.txtH08.Width = 0.472441!
        '
        'txtH09
        '
        Me.txtH09.Height = 0.1574803!
        Me.txtH09.Left = 4.520833!
        Me.txtH09.Name = "txtH09"
        Me.txtH09.Top = 0.3645834!
        Me.txtH09.Width = 0.472441!
        '
        'txtH10
        '
        Me.txtH10.Height = 0.1574803!
        Me.txtH10.Left = 5.010416!
        Me.txtH10.Name = "txtH10"
        Me.txtH10.Top = 0.3645834!
        Me.txtH10.Width = 0.472441!
        '
        'txtH11
        '
        Me.txtH11.Height = 0.1574803!
        Me.txtH11.Left = 5.5!
        Me.txtH11.Name = "txtH11"
        Me.txtH11.Top = 0.3645834!
        Me.txtH11.Width = 0.472441!
        '
        'txtH12
        '
        Me.txtH12.Height = 0.1574803!
        Me.txtH12.Left = 5.989583!
        Me.txtH12.Name = "txtH12"
        Me.txtH12.Top = 0.3645834!
        Me.txtH12.Width = 0.472441!
        '
        'txtH13
        '
        Me.txtH13.Height = 0.1574803!
        Me.txtH13.Left = 6.479166!
        Me.txtH13.Name = "txtH13"
        Me.txtH13.Top = 0.3645834!
        Me.txtH13.Width = 0.472441!
        '
        'txtH14
        '
        Me.txtH14.Height = 0.1574803!
        Me.txtH14.Left = 6.96875!
        Me.txtH14.Name = "txtH14"
        Me.txtH14.Top = 0.3645834!
        Me.txtH14.Width = 0.472441!
        '
        'txtH15
        '
        Me.txtH15.Height = 0.1574803!
        Me.txtH15.Left = 7.458333!
        Me.txtH15.Name = "txtH15"
        Me.txtH15.Top = 0.3645834!
        Me.txtH15.Width = 0.472441!
        '
        'txtH16
        '
        Me.txtH16.Height = 0.1574803!
        Me.txtH16.Left = 7.947916!
        Me.txtH16.Name = "txtH16"
        Me.txtH16.Top = 0.3645834!
        Me.txtH16.Width = 0.472441!
        '
        'txtH17
        '
        Me.txtH17.Height = 0.1574803!
        Me.txtH17.Left = 8.437499!
        Me.txtH17.Name = "txtH17"
        Me.txtH17.Top = 0.3645834!
        Me.txtH17.Width = 0.472441!
        '
        'txtH18
        '
        Me.txtH18.Height = 0.1574803!
        Me.txtH18.Left = 8.927083!
        Me.txtH18.Name = "txtH18"
        Me.txtH18.Top = 0.3645834!
        Me.txtH18.Width = 0.472441!
        '
        'txtH19
        '
        Me.txtH19.Height = 0.1574803!
        Me.txtH19.Left = 9.416666!
        Me.txtH19.Name = "txtH19"
        Me.txtH19.Top = 0.3645834!
        Me.txtH19.Width = 0.472441!
        '
        'txtH20
        '
        Me.txtH20.Height = 0.1574803!
        Me.txtH20.Left = 9.906249!
        Me.txtH20.Name = "txtH20"
        Me.txtH20.Top = 0.3645834!
        Me.txtH20.Width = 0.472441!
        '
        'TextBox23
        '
        Me.TextBox23.Height = 0.1574803!
        Me.TextBox23.Left = 0.0!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Top = 0.3645834!
        Me.TextBox23.Width = 0.472441!
        '
        'txtH21
        '
        Me.txtH21.Height = 0.1574803!
        Me.txtH21.Left = 10.39583!
        Me.txtH21.Name = "txtH21"
        Me.txtH21.Top = 0.3645834!
        Me.txtH21.Width = 0.472441!
        '
        'txtE01
        '
        Me.txtE01.Height = 0.1574803!
        Me.txtE01.Left = 0.6041667!
        Me.txtE01.Name = "txtE01"
        Me.txtE01.Top = 0.5449803!
        Me.txtE01.Width = 0.472441!
        '
        'txtE02
        '
        Me.txtE02.Height = 0.1574803!
        Me.txtE02.Left = 1.09375!
        Me.txtE02.Name = "txtE02"
        Me.txtE02.Top = 0.5449803!
        Me.txtE02.Width = 0.472441!
        '
        'txtE03
        '
        Me.txtE03.Height = 0.1574803!
        Me.txtE03.Left = 1.583333!
        Me.txtE03.Name = "txtE03"
        Me.txtE03.Top = 0.5449803!
        Me.txtE03.Width = 0.472441!
        '
        'txtE04
        '
        Me.txtE04.Height = 0.1574803!
        Me.txtE04.Left = 2.072917!
        Me.txtE04.Name = "txtE04"
        Me.txtE04.Top = 0.5449803!
        Me.txtE04.Width = 0.472441!
        '
        'txtE05
        '
        Me.txtE05.Height = 0.1574803!
        Me.txtE05.Left = 2.5625!
        Me.txtE05.Name = "txtE05"
        Me.txtE05.Top = 0.5449803!
        Me.txtE05.Width = 0.472441!
        '
        'txtE06
        '
        Me.txtE06.Height = 0.1574803!
        Me.txtE06.Left = 3.052083!
        Me.txtE06.Name = "txtE06"
        Me.txtE06.Top = 0.5449803!
        Me.txtE06.Width = 0.472441!
        '
        'txtE07
        '
        Me.txtE07.Height = 0.1574803!
        Me.txtE07.Left = 3.541666!
        Me.txtE07.Name = "txtE07"
        Me.txtE07.Top = 0.5449803!
        Me.txtE07.Width = 0.472441!
        '
        'txtE08
        '
        Me.txtE08.Height = 0.1574803!
        Me.txtE08.Left = 4.03125!
        Me.txtE08.Name = "txtE08"
        Me.txtE08.Top = 0.5449803!
        Me.txtE08.Width = 0.472441!
        '
        'txtE09
        '
        Me.txtE09.Height = 0.1574803!
        Me.txtE09.Left = 4.520833!
        Me.txtE09.Name = "txtE09"
        Me.txtE09.Top = 0.5449803!
        Me.txtE09.Width = 0.472441!
        '
        'txtE10
        '
        Me.txtE10.Height = 0.1574803!
        Me.txtE10.Left = 5.010416!
        Me.txtE10.Name = "txtE10"
        Me.txtE10.Top = 0.5449803!
        Me.txtE10.Width = 0.472441!
        '
        'txtE11
        '
        Me.txtE11.Height = 0.1574803!
        Me.txtE11.Left = 5.5!
        Me.txtE11.Name = "txtE11"
        Me.txtE11.Top = 0.5449803!
        Me.txtE11.Width = 0.472441!
        '
        'txtE12
        '
        Me.txtE12.Height = 0.1574803!
        Me.txtE12.Left = 5.989583!
        Me.txtE12.Name = "txtE12"
        Me.txtE12.Top = 0.5449803!
        Me.txtE12.Width = 0.472441!
        '
        'txtE13
        '
        Me.txtE13.Height = 0.1574803!
        Me.txtE13.Left = 6.479166!
        Me.txtE13.Name = "txtE13"
        Me.txtE13.Top = 0.5449803!
        Me.txtE13.Width = 0.472441!
        '
        'txtE14
        '
        Me.txtE14.Height = 0.1574803!
        Me.txtE14.Left = 6.96875!
        Me.txtE14.Name = "txtE14"
        Me.txtE14.Top = 0.5449803!
        Me.txtE14.Width = 0.472441!
        '
        'txtE15
        '
        Me.txtE15.Height = 0.1574803!
        Me.txtE15.Left = 7.458333!
        Me.txtE15.Name = "txtE15"
        Me.txtE15.Top = 0.5449803!
        Me.txtE15.Width = 0.472441!
        '
        'txtE16
        '
        Me.txtE16.Height = 0.1574803!
        Me.txtE16.Left = 7.947916!
        Me.txtE16.Name = "txtE16"
        Me.txtE16.Top = 0.5449803!
        Me.txtE16.Width = 0.472441!
        '
        'txtE17
        '
        Me.txtE17.Height = 0.1574803!
        Me.txtE17.Left = 8.437499!
        Me.txtE17.Name = "txtE17"
        Me.txtE17.Top = 0.5449803!
        Me.txtE17.Width = 0.472441!
        '
        'txtE18
        '
        Me.txtE18.Height = 0.1574803!
        Me.txtE18.Left = 8.927083!
        Me.txtE18.Name = "txtE18"
        Me.txtE18.Top = 0.5449803!
        Me.txtE18.Width = 0.472441!
        '
        'txtE19
        '
        Me.txtE19.Height = 0.1574803!
        Me.txtE19.Left = 9.416666!
        Me.txtE19.Name = "txtE19"
        Me.txtE19.Top = 0.5449803!
        Me.txtE19.Width = 0.472441!
        '
        'txtE20
        '
        Me.txtE20.Height = 0.1574803!
        Me.txtE20.Left = 9.906249!
        Me.txtE20.Name = "txtE20"
        Me.txtE20.Top = 0.5449803!
        Me.txtE20.Width = 0.472441!
        '
        'TextBox45
        '
        Me.TextBox45.Height = 0.1574803!
        Me.TextBox45.Left = 0.0!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Top = 0.5449803!
        Me.TextBox45.Width = 0.472441!
        '
        'txtE21
        '
        Me.txtE21.Height = 0.1574803!
        Me.txtE21.Left = 10.39583!
        Me.txtE21.Name = "txtE21"
        Me.txtE21.Top = 0.5449803!
        Me.txtE21.Width = 0.472441!
        '
        'ARptKYK_Sub1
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
        CType(Me.txtV01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtV21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtH21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
