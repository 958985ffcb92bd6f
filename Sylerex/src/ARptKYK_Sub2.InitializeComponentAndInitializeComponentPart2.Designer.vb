Partial Public Class ARptKYK_Sub2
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
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.txtV42 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.txtPosition2 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtH22 = New DataDynamics.ActiveReports.TextBox
        Me.txtH23 = New DataDynamics.ActiveReports.TextBox
        Me.txtH24 = New DataDynamics.ActiveReports.TextBox
        Me.txtH25 = New DataDynamics.ActiveReports.TextBox
        Me.txtH26 = New DataDynamics.ActiveReports.TextBox
        Me.txtH27 = New DataDynamics.ActiveReports.TextBox
        Me.txtH28 = New DataDynamics.ActiveReports.TextBox
        Me.txtH29 = New DataDynamics.ActiveReports.TextBox
        Me.txtH30 = New DataDynamics.ActiveReports.TextBox
        Me.txtH31 = New DataDynamics.ActiveReports.TextBox
        Me.txtH32 = New DataDynamics.ActiveReports.TextBox
        Me.txtH33 = New DataDynamics.ActiveReports.TextBox
        Me.txtH34 = New DataDynamics.ActiveReports.TextBox
        Me.txtH35 = New DataDynamics.ActiveReports.TextBox
        Me.txtH36 = New DataDynamics.ActiveReports.TextBox
        Me.txtH37 = New DataDynamics.ActiveReports.TextBox
        Me.txtH38 = New DataDynamics.ActiveReports.TextBox
        Me.txtH39 = New DataDynamics.ActiveReports.TextBox
        Me.txtH40 = New DataDynamics.ActiveReports.TextBox
        Me.txtH41 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox71 = New DataDynamics.ActiveReports.TextBox
        Me.txtH42 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox93 = New DataDynamics.ActiveReports.TextBox
        Me.txtE42 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE42, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.Line2, Me.TextBox1, Me.txtV01, Me.txtV02, Me.txtV03, Me.txtV04, Me.txtV05, Me.txtV06, Me.txtV07, Me.txtV08, Me.txtV09, Me.txtV10, Me.txtV11, Me.txtV12, Me.txtV13, Me.txtV14, Me.txtV15, Me.txtV16, Me.txtV17, Me.txtV18, Me.txtV19, Me.txtV20, Me.TextBox2, Me.txtV21, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtH01, Me.txtH02, Me.txtH03, Me.txtH04, Me.txtH05, Me.txtH06, Me.txtH07, Me.txtH08, Me.txtH09, Me.txtH10, Me.txtH11, Me.txtH12, Me.txtH13, Me.txtH14, Me.txtH15, Me.txtH16, Me.txtH17, Me.txtH18, Me.txtH19, Me.txtH20, Me.TextBox23, Me.txtH21, Me.txtE01, Me.txtE02, Me.txtE03, Me.txtE04, Me.txtE05, Me.txtE06, Me.txtE07, Me.txtE08, Me.txtE09, Me.txtE10, Me.txtE11, Me.txtE12, Me.txtE13, Me.txtE14, Me.txtE15, Me.txtE16, Me.txtE17, Me.txtE18, Me.txtE19, Me.txtE20, Me.TextBox45, Me.txtE21, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.Line5, Me.TextBox25, Me.txtV22, Me.txtV23, Me.txtV24, Me.txtV25, Me.txtV26, Me.txtV27, Me.txtV28, Me.txtV29, Me.txtV30, Me.txtV31, Me.txtV32, Me.txtV33, Me.txtV34, Me.txtV35, Me.txtV36, Me.txtV37, Me.txtV38, Me.txtV39, Me.txtV40, Me.txtV41, Me.TextBox47, Me.txtV42, Me.Line6, Me.txtPosition2, Me.txtJyoutaiNo2, Me.txtH22, Me.txtH23, Me.txtH24, Me.txtH25, Me.txtH26, Me.txtH27, Me.txtH28, Me.txtH29, Me.txtH30, Me.txtH31, Me.txtH32, Me.txtH33, Me.txtH34, Me.txtH35, Me.txtH36, Me.txtH37, Me.txtH38, Me.txtH39, Me.txtH40, Me.txtH41, Me.TextBox71, Me.txtH42, Me.txtE22, Me.txtE23, Me.txtE24, Me.txtE25, Me.txtE26, Me.txtE27, Me.txtE28, Me.txtE29, Me.txtE30, Me.txtE31, Me.txtE32, Me.txtE33, Me.txtE34, Me.txtE35, Me.txtE36, Me.txtE37, Me.txtE38, Me.txtE39, Me.txtE40, Me.txtE41, Me.TextBox93, Me.txtE42})
        Me.Detail.Height = 1.9109!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Visible = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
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
        Me.Line2.Top = 0.3725197!
        Me.Line2.Width = 10.90158!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 10.90158!
        Me.Line2.Y1 = 0.3725197!
        Me.Line2.Y2 = 0.3725197!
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
        Me.txtV01.Top = 0.3925197!
        Me.txtV01.Width = 0.472441!
        '
        'txtV02
        '
        Me.txtV02.Height = 0.1574803!
        Me.txtV02.Left = 1.09375!
        Me.txtV02.Name = "txtV02"
        Me.txtV02.Top = 0.3925197!
        Me.txtV02.Width = 0.472441!
        '
        'txtV03
        '
        Me.txtV03.Height = 0.1574803!
        Me.txtV03.Left = 1.583333!
        Me.txtV03.Name = "txtV03"
        Me.txtV03.Top = 0.3925197!
        Me.txtV03.Width = 0.472441!
        '
        'txtV04
        '
        Me.txtV04.Height = 0.1574803!
        Me.txtV04.Left = 2.072917!
        Me.txtV04.Name = "txtV04"
        Me.txtV04.Top = 0.3925197!
        Me.txtV04.Width = 0.472441!
        '
        'txtV05
        '
        Me.txtV05.Height = 0.1574803!
        Me.txtV05.Left = 2.5625!
        Me.txtV05.Name = "txtV05"
        Me.txtV05.Top = 0.3925197!
        Me.txtV05.Width = 0.472441!
        '
        'txtV06
        '
        Me.txtV06.Height = 0.1574803!
        Me.txtV06.Left = 3.052083!
        Me.txtV06.Name = "txtV06"
        Me.txtV06.Top = 0.3925197!
        Me.txtV06.Width = 0.472441!
        '
        'txtV07
        '
        Me.txtV07.Height = 0.1574803!
        Me.txtV07.Left = 3.541666!
        Me.txtV07.Name = "txtV07"
        Me.txtV07.Top = 0.3925197!
        Me.txtV07.Width = 0.472441!
        '
        'txtV08
        '
        Me.txtV08.Height = 0.1574803!
        Me.txtV08.Left = 4.03125!
        Me.txtV08.Name = "txtV08"
        Me.txtV08.Top = 0.3925197!
        Me.txtV08.Width = 0.472441!
        '
        'txtV09
        '
        Me.txtV09.Height = 0.1574803!
        Me.txtV09.Left = 4.520833!
        Me.txtV09.Name = "txtV09"
        Me.txtV09.Top = 0.3925197!
        Me.txtV09.Width = 0.472441!
        '
        'txtV10
        '
        Me.txtV10.Height = 0.1574803!
        Me.txtV10.Left = 5.010416!
        Me.txtV10.Name = "txtV10"
        Me.txtV10.Top = 0.3925197!
        Me.txtV10.Width = 0.472441!
        '
        'txtV11
        '
        Me.txtV11.Height = 0.1574803!
        Me.txtV11.Left = 5.5!
        Me.txtV11.Name = "txtV11"
        Me.txtV11.Top = 0.3925197!
        Me.txtV11.Width = 0.472441!
        '
        'txtV12
        '
        Me.txtV12.Height = 0.1574803!
        Me.txtV12.Left = 5.989583!
        Me.txtV12.Name = "txtV12"
        Me.txtV12.Top = 0.3925197!
        Me.txtV12.Width = 0.472441!
        '
        'txtV13
        '
        Me.txtV13.Height = 0.1574803!
        Me.txtV13.Left = 6.479166!
        Me.txtV13.Name = "txtV13"
        Me.txtV13.Top = 0.3925197!
        Me.txtV13.Width = 0.472441!
        '
        'txtV14
        '
        Me.txtV14.Height = 0.1574803!
        Me.txtV14.Left = 6.96875!
        Me.txtV14.Name = "txtV14"
        Me.txtV14.Top = 0.3925197!
        Me.txtV14.Width = 0.472441!
        '
        'txtV15
        '
        Me.txtV15.Height = 0.1574803!
        Me.txtV15.Left = 7.458333!
        Me.txtV15.Name = "txtV15"
        Me.txtV15.Top = 0.3925197!
        Me.txtV15.Width = 0.472441!
        '
        'txtV16
        '
        Me.txtV16.Height = 0.1574803!
        Me.txtV16.Left = 7.947916!
        Me.txtV16.Name = "txtV16"
        Me.txtV16.Top = 0.3925197!
        Me.txtV16.Width = 0.472441!
        '
        'txtV17
        '
        Me.txtV17.Height = 0.1574803!
        Me.txtV17.Left = 8.437499!
        Me.txtV17.Name = "txtV17"
        Me.txtV17.Top = 0.3925197!
        Me.txtV17.Width = 0.472441!
        '
        'txtV18
        '
        Me.txtV18.Height = 0.1574803!
        Me.txtV18.Left = 8.927083!
        Me.txtV18.Name = "txtV18"
        Me.txtV18.Top = 0.3925197!
        Me.txtV18.Width = 0.472441!
        '
        'txtV19
        '
        Me.txtV19.Height = 0.1574803!
        Me.txtV19.Left = 9.416666!
        Me.txtV19.Name = "txtV19"
        Me.txtV19.Top = 0.3925197!
        Me.txtV19.Width = 0.472441!
        '
        'txtV20
        '
        Me.txtV20.Height = 0.1574803!
        Me.txtV20.Left = 9.906249!
        Me.txtV20.Name = "txtV20"
        Me.txtV20.Top = 0.3925197!
        Me.txtV20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.3925197!
        Me.TextBox2.Width = 0.472441!
        '
        'txtV21
        '
        Me.txtV21.Height = 0.1574803!
        Me.txtV21.Left = 10.39583!
        Me.txtV21.Name = "txtV21"
        Me.txtV21.Top = 0.3925197!
        Me.txtV21.Width = 0.472441!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.1987497!
        Me.Line3.Width = 10.90158!
        Me.Line3.X1 = 0.0!
        Me.Line3.X2 = 10.90158!
        Me.Line3.Y1 = 0.1987497!
        Me.Line3.Y2 = 0.1987497!
        '
        'txtPosition
        '
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041667!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Top = 0.2187497!
        Me.txtPosition.Width = 10.26411!
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Top = 0.2187497!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtH01
        '
        Me.txtH01.Height = 0.1574803!
        Me.txtH01.Left = 0.6041667!
        Me.txtH01.Name = "txtH01"
        Me.txtH01.Top = 0.5729167!
        Me.txtH01.Width = 0.472441!
        '
        'txtH02
        '
        Me.txtH02.Height = 0.1574803!
        Me.txtH02.Left = 1.09375!
        Me.txtH02.Name = "txtH02"
        Me.txtH02.Top = 0.5729167!
        Me.txtH02.Width = 0.472441!
        '
        'txtH03
        '
        Me.txtH03.Height = 0.1574803!
        Me.txtH03.Left = 1.583333!
        Me.txtH03.Name = "txtH03"
        Me.txtH03.Top = 0.5729167!
        Me.txtH03.Width = 0.472441!
        '
        'txtH04
        '
        Me.txtH04.Height = 0.1574803!
        Me.txtH04.Left = 2.072917!
        Me.txtH04.Name = "txtH04"
        Me.txtH04.Top = 0.5729167!
        Me.txtH04.Width = 0.472441!
        '
        'txtH05
        '
        Me.txtH05.Height = 0.1574803!
        Me.txtH05.Left = 2.5625!
        Me.txtH05.Name = "txtH05"
        Me.txtH05.Top = 0.5729167!
        Me.txtH05.Width = 0.472441!
        '
        'txtH06
        '
        Me.txtH06.Height = 0.1574803!
        Me.txtH06.Left = 3.052083!
        Me.txtH06.Name = "txtH06"
        Me.txtH06.Top = 0.5729167!
        Me.txtH06.Width = 0.472441!
        '
        'txtH07
        '
        Me.txtH07.Height = 0.1574803!
        Me.txtH07.Left = 3.541666!
        Me.txtH07.Name = "txtH07"
        Me.txtH07.Top = 0.5729167!
        Me.txtH07.Width = 0.472441!
        '
        'txtH08
        '
        Me.txtH08.Height = 0.1574803!
        Me.txtH08.Left = 4.03125!
        Me.txtH08.Name = "txtH08"
        Me.txtH08.Top = 0.5729167!
        Me.txtH08.Width = 0.472441!
        '
        'txtH09
        '
        Me.txtH09.Height = 0.1574803!
        Me.txtH09.Left = 4.520833!
        Me.txtH09.Name = "txtH09"
        Me.txtH09.Top = 0.5729167!
        Me.txtH09.Width = 0.472441!
        '
        'txtH10
        '
        Me.txtH10.Height = 0.1574803!
        Me.txtH10.Left = 5.010416!
        Me.txtH10.Name = "txtH10"
        Me.txtH10.Top = 0.5729167!
        Me.txtH10.Width = 0.472441!
    End Sub
End Class
