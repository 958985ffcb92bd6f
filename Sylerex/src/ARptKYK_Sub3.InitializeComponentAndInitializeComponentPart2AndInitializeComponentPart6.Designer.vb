Partial Public Class ARptKYK_Sub3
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
        Me.TextBox26 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox49 = New DataDynamics.ActiveReports.TextBox
        Me.txtV63 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition3 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo3 = New DataDynamics.ActiveReports.TextBox
        Me.txtH43 = New DataDynamics.ActiveReports.TextBox
        Me.txtH44 = New DataDynamics.ActiveReports.TextBox
        Me.txtH45 = New DataDynamics.ActiveReports.TextBox
        Me.txtH46 = New DataDynamics.ActiveReports.TextBox
        Me.txtH47 = New DataDynamics.ActiveReports.TextBox
        Me.txtH48 = New DataDynamics.ActiveReports.TextBox
        Me.txtH49 = New DataDynamics.ActiveReports.TextBox
        Me.txtH50 = New DataDynamics.ActiveReports.TextBox
        Me.txtH51 = New DataDynamics.ActiveReports.TextBox
        Me.txtH52 = New DataDynamics.ActiveReports.TextBox
        Me.txtH53 = New DataDynamics.ActiveReports.TextBox
        Me.txtH54 = New DataDynamics.ActiveReports.TextBox
        Me.txtH55 = New DataDynamics.ActiveReports.TextBox
        Me.txtH56 = New DataDynamics.ActiveReports.TextBox
        Me.txtH57 = New DataDynamics.ActiveReports.TextBox
        Me.txtH58 = New DataDynamics.ActiveReports.TextBox
        Me.txtH59 = New DataDynamics.ActiveReports.TextBox
        Me.txtH60 = New DataDynamics.ActiveReports.TextBox
        Me.txtH61 = New DataDynamics.ActiveReports.TextBox
        Me.txtH62 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox74 = New DataDynamics.ActiveReports.TextBox
        Me.txtH63 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox97 = New DataDynamics.ActiveReports.TextBox
        Me.txtE63 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtV63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtH63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE63, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Line1, Me.txtTNo01, Me.txtTNo02, Me.txtTNo03, Me.txtTNo04, Me.txtTNo05, Me.txtTNo06, Me.txtTNo07, Me.txtTNo08, Me.txtTNo09, Me.txtTNo10, Me.txtTNo11, Me.txtTNo12, Me.txtTNo13, Me.txtTNo14, Me.txtTNo15, Me.txtTNo16, Me.txtTNo17, Me.txtTNo18, Me.txtTNo19, Me.txtTNo20, Me.txtTNo21, Me.Line2, Me.TextBox1, Me.txtV01, Me.txtV02, Me.txtV03, Me.txtV04, Me.txtV05, Me.txtV06, Me.txtV07, Me.txtV08, Me.txtV09, Me.txtV10, Me.txtV11, Me.txtV12, Me.txtV13, Me.txtV14, Me.txtV15, Me.txtV16, Me.txtV17, Me.txtV18, Me.txtV19, Me.txtV20, Me.TextBox2, Me.txtV21, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtH01, Me.txtH02, Me.txtH03, Me.txtH04, Me.txtH05, Me.txtH06, Me.txtH07, Me.txtH08, Me.txtH09, Me.txtH10, Me.txtH11, Me.txtH12, Me.txtH13, Me.txtH14, Me.txtH15, Me.txtH16, Me.txtH17, Me.txtH18, Me.txtH19, Me.txtH20, Me.TextBox23, Me.txtH21, Me.txtE01, Me.txtE02, Me.txtE03, Me.txtE04, Me.txtE05, Me.txtE06, Me.txtE07, Me.txtE08, Me.txtE09, Me.txtE10, Me.txtE11, Me.txtE12, Me.txtE13, Me.txtE14, Me.txtE15, Me.txtE16, Me.txtE17, Me.txtE18, Me.txtE19, Me.txtV38, Me.txtV39, Me.txtV40, Me.txtV41, Me.TextBox47, Me.txtV42, Me.Line6, Me.txtPosition2, Me.txtJyoutaiNo2, Me.txtH22, Me.txtH23, Me.txtH24, Me.txtH25, Me.txtH26, Me.txtH27, Me.txtH28, Me.txtH29, Me.txtH30, Me.txtH31, Me.txtH32, Me.txtH33, Me.txtH34, Me.txtH35, Me.txtH36, Me.txtH37, Me.txtH38, Me.txtH39, Me.txtH40, Me.txtH41, Me.TextBox71, Me.txtH42, Me.txtE22, Me.txtE23, Me.txtE24, Me.txtE25, Me.txtE26, Me.txtE27, Me.txtE28, Me.txtE29, Me.txtE30, Me.txtE31, Me.txtE32, Me.txtE33, Me.txtE34, Me.txtE35, Me.txtE36, Me.txtE37, Me.txtE38, Me.txtE39, Me.txtE40, Me.txtE41, Me.TextBox93, Me.txtE42, Me.Line4, Me.txtTNo43, Me.txtTNo44, Me.txtTNo45, Me.txtTNo46, Me.txtTNo47, Me.txtTNo48, Me.txtTNo49, Me.txtTNo50, Me.txtTNo51, Me.txtTNo52, Me.txtTNo53, Me.txtTNo54, Me.txtTNo55, Me.txtTNo56, Me.txtTNo57, Me.txtTNo58, Me.txtTNo59, Me.txtTNo60, Me.txtTNo61, Me.txtTNo62, Me.txtTNo63, Me.Line7, Me.TextBox26, Me.txtV43, Me.txtV44, Me.txtV45, Me.txtV46, Me.txtV47, Me.txtV48, Me.txtV49, Me.txtV50, Me.txtV51, Me.txtV52, Me.txtV53, Me.txtV54, Me.txtV55, Me.txtV56, Me.txtV57, Me.txtV58, Me.txtV59, Me.txtV60, Me.txtV61, Me.txtV62, Me.TextBox49, Me.txtV63, Me.txtPosition3, Me.txtJyoutaiNo3, Me.txtH43, Me.txtH44, Me.txtH45, Me.txtH46, Me.txtH47, Me.txtH48, Me.txtH49, Me.txtH50, Me.txtH51, Me.txtH52, Me.txtH53, Me.txtH54, Me.txtH55, Me.txtH56, Me.txtH57, Me.txtH58, Me.txtH59, Me.txtH60, Me.txtH61, Me.txtH62, Me.TextBox74, Me.txtH63, Me.txtE43, Me.txtE44, Me.txtE45, Me.txtE46, Me.txtE47, Me.txtE48, Me.txtE49, Me.txtE50, Me.txtE51, Me.txtE52, Me.txtE53, Me.txtE54, Me.txtE55, Me.txtE56, Me.txtE57, Me.txtE58, Me.txtE59, Me.txtE60, Me.txtE61, Me.txtE62, Me.TextBox97, Me.txtE63, Me.txtE20, Me.TextBox45, Me.txtE21, Me.txtTNo22, Me.txtTNo23, Me.txtTNo24, Me.txtTNo25, Me.txtTNo26, Me.txtTNo27, Me.txtTNo28, Me.txtTNo29, Me.txtTNo30, Me.txtTNo31, Me.txtTNo32, Me.txtTNo33, Me.txtTNo34, Me.txtTNo35, Me.txtTNo36, Me.txtTNo37, Me.txtTNo38, Me.txtTNo39, Me.txtTNo40, Me.txtTNo41, Me.txtTNo42, Me.Line5, Me.TextBox25, Me.txtV22, Me.txtV23, Me.txtV24, Me.txtV25, Me.txtV26, Me.txtV27, Me.txtV28, Me.txtV29, Me.txtV30, Me.txtV31, Me.txtV32, Me.txtV33, Me.txtV34, Me.txtV35, Me.txtV36, Me.txtV37})
        Me.Detail.Height = 2.8484!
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
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0031305!
        Me.Line1.Width = 10.90158!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.90158!
        Me.Line1.Y1 = 0.0031305!
        Me.Line1.Y2 = 0.0031305!
        '
        'txtTNo01
        '
        Me.txtTNo01.Height = 0.1574803!
        Me.txtTNo01.Left = 0.6041667!
        Me.txtTNo01.Name = "txtTNo01"
        Me.txtTNo01.Top = 0.0231305!
        Me.txtTNo01.Width = 0.472441!
        '
        'txtTNo02
        '
        Me.txtTNo02.Height = 0.1574803!
        Me.txtTNo02.Left = 1.09375!
        Me.txtTNo02.Name = "txtTNo02"
        Me.txtTNo02.Top = 0.0231305!
        Me.txtTNo02.Width = 0.472441!
        '
        'txtTNo03
        '
        Me.txtTNo03.Height = 0.1574803!
        Me.txtTNo03.Left = 1.583333!
        Me.txtTNo03.Name = "txtTNo03"
        Me.txtTNo03.Top = 0.0231305!
        Me.txtTNo03.Width = 0.472441!
        '
        'txtTNo04
        '
        Me.txtTNo04.Height = 0.1574803!
        Me.txtTNo04.Left = 2.072917!
        Me.txtTNo04.Name = "txtTNo04"
        Me.txtTNo04.Top = 0.0231305!
        Me.txtTNo04.Width = 0.472441!
        '
        'txtTNo05
        '
        Me.txtTNo05.Height = 0.1574803!
        Me.txtTNo05.Left = 2.5625!
        Me.txtTNo05.Name = "txtTNo05"
        Me.txtTNo05.Top = 0.0231305!
        Me.txtTNo05.Width = 0.472441!
        '
        'txtTNo06
        '
        Me.txtTNo06.Height = 0.1574803!
        Me.txtTNo06.Left = 3.052083!
        Me.txtTNo06.Name = "txtTNo06"
        Me.txtTNo06.Top = 0.0231305!
        Me.txtTNo06.Width = 0.472441!
        '
        'txtTNo07
        '
        Me.txtTNo07.Height = 0.1574803!
        Me.txtTNo07.Left = 3.541666!
        Me.txtTNo07.Name = "txtTNo07"
        Me.txtTNo07.Top = 0.0231305!
        Me.txtTNo07.Width = 0.472441!
        '
        'txtTNo08
        '
        Me.txtTNo08.Height = 0.1574803!
        Me.txtTNo08.Left = 4.03125!
        Me.txtTNo08.Name = "txtTNo08"
        Me.txtTNo08.Top = 0.0231305!
        Me.txtTNo08.Width = 0.472441!
        '
        'txtTNo09
        '
        Me.txtTNo09.Height = 0.1574803!
        Me.txtTNo09.Left = 4.520833!
        Me.txtTNo09.Name = "txtTNo09"
        Me.txtTNo09.Top = 0.0231305!
        Me.txtTNo09.Width = 0.472441!
        '
        'txtTNo10
        '
        Me.txtTNo10.Height = 0.1574803!
        Me.txtTNo10.Left = 5.010416!
        Me.txtTNo10.Name = "txtTNo10"
        Me.txtTNo10.Top = 0.0231305!
        Me.txtTNo10.Width = 0.472441!
        '
        'txtTNo11
        '
        Me.txtTNo11.Height = 0.1574803!
        Me.txtTNo11.Left = 5.5!
        Me.txtTNo11.Name = "txtTNo11"
        Me.txtTNo11.Top = 0.0231305!
        Me.txtTNo11.Width = 0.472441!
        '
        'txtTNo12
        '
        Me.txtTNo12.Height = 0.1574803!
        Me.txtTNo12.Left = 5.989583!
        Me.txtTNo12.Name = "txtTNo12"
        Me.txtTNo12.Top = 0.0231305!
        Me.txtTNo12.Width = 0.472441!
        '
        'txtTNo13
        '
        Me.txtTNo13.Height = 0.1574803!
        Me.txtTNo13.Left = 6.479166!
        Me.txtTNo13.Name = "txtTNo13"
        Me.txtTNo13.Top = 0.0231305!
        Me.txtTNo13.Width = 0.472441!
        '
        'txtTNo14
        '
        Me.txtTNo14.Height = 0.1574803!
        Me.txtTNo14.Left = 6.96875!
        Me.txtTNo14.Name = "txtTNo14"
        Me.txtTNo14.Top = 0.0231305!
        Me.txtTNo14.Width = 0.472441!
        '
        'txtTNo15
        '
        Me.txtTNo15.Height = 0.1574803!
        Me.txtTNo15.Left = 7.458333!
        Me.txtTNo15.Name = "txtTNo15"
        Me.txtTNo15.Top = 0.0231305!
        Me.txtTNo15.Width = 0.472441!
        '
        'txtTNo16
        '
        Me.txtTNo16.Height = 0.1574803!
        Me.txtTNo16.Left = 7.947916!
        Me.txtTNo16.Name = "txtTNo16"
        Me.txtTNo16.Top = 0.0231305!
        Me.txtTNo16.Width = 0.472441!
        '
        'txtTNo17
        '
        Me.txtTNo17.Height = 0.1574803!
        Me.txtTNo17.Left = 8.437499!
        Me.txtTNo17.Name = "txtTNo17"
        Me.txtTNo17.Top = 0.0231305!
        Me.txtTNo17.Width = 0.472441!
        '
        'txtTNo18
        '
        Me.txtTNo18.Height = 0.1574803!
        Me.txtTNo18.Left = 8.927083!
        Me.txtTNo18.Name = "txtTNo18"
        Me.txtTNo18.Top = 0.0231305!
        Me.txtTNo18.Width = 0.472441!
        '
        'txtTNo19
        '
        Me.txtTNo19.Height = 0.1574803!
        Me.txtTNo19.Left = 9.416666!
        Me.txtTNo19.Name = "txtTNo19"
        Me.txtTNo19.Top = 0.0231305!
        Me.txtTNo19.Width = 0.472441!
        '
        'txtTNo20
        '
        Me.txtTNo20.Height = 0.1574803!
        Me.txtTNo20.Left = 9.906249!
        Me.txtTNo20.Name = "txtTNo20"
        Me.txtTNo20.Top = 0.0231305!
        Me.txtTNo20.Width = 0.472441!
        '
        'txtTNo21
        '
        Me.txtTNo21.Height = 0.1574803!
        Me.txtTNo21.Left = 10.39583!
        Me.txtTNo21.Name = "txtTNo21"
        Me.txtTNo21.Top = 0.0231305!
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
        Me.TextBox1.Top = 0.0231305!
        Me.TextBox1.Width = 0.472441!
        '
        'txtV01
        '
        Me.txtV01.Height = 0.1574803!
        Me.txtV01.Left = 0.6041667!
        Me.txtV01.Name = "txtV01"
        Me.txtV01.Top = 0.39252!
        Me.txtV01.Width = 0.472441!
        '
        'txtV02
        '
        Me.txtV02.Height = 0.1574803!
        Me.txtV02.Left = 1.09375!
        Me.txtV02.Name = "txtV02"
        Me.txtV02.Top = 0.39252!
        Me.txtV02.Width = 0.472441!
        '
        'txtV03
        '
        Me.txtV03.Height = 0.1574803!
        Me.txtV03.Left = 1.583333!
        Me.txtV03.Name = "txtV03"
        Me.txtV03.Top = 0.39252!
        Me.txtV03.Width = 0.472441!
        '
        'txtV04
        '
        Me.txtV04.Height = 0.1574803!
        Me.txtV04.Left = 2.072917!
        Me.txtV04.Name = "txtV04"
        Me.txtV04.Top = 0.39252!
        Me.txtV04.Width = 0.472441!
        '
        'txtV05
        '
        Me.txtV05.Height = 0.1574803!
        Me.txtV05.Left = 2.5625!
        Me.txtV05.Name = "txtV05"
        Me.txtV05.Top = 0.39252!
        Me.txtV05.Width = 0.472441!
        '
        'txtV06
        '
        Me.txtV06.Height = 0.1574803!
        Me.txtV06.Left = 3.052083!
        Me.txtV06.Name = "txtV06"
        Me.txtV06.Top = 0.39252!
        Me.txtV06.Width = 0.472441!
        '
        'txtV07
        '
        Me.txtV07.Height = 0.1574803!
        Me.txtV07.Left = 3.541666!
        Me.txtV07.Name = "txtV07"
        Me.txtV07.Top = 0.39252!
        Me.txtV07.Width = 0.472441!
        '
        'txtV08
        '
        Me.txtV08.Height = 0.1574803!
        Me.txtV08.Left = 4.03125!
        Me.txtV08.Name = "txtV08"
        Me.txtV08.Top = 0.39252!
        Me.txtV08.Width = 0.472441!
        '
        'txtV09
        '
        Me.txtV09.Height = 0.1574803!
        Me.txtV09.Left = 4.520833!
        Me.txtV09.Name = "txtV09"
        Me.txtV09.Top = 0.39252!
        Me.txtV09.Width = 0.472441!
        '
        'txtV10
        '
        Me.txtV10.Height = 0.1574803!
        Me.txtV10.Left = 5.010416!
        Me.txtV10.Name = "txtV10"
        Me.txtV10.Top = 0.39252!
        Me.txtV10.Width = 0.472441!
        '
        'txtV11
        '
        Me.txtV11.Height = 0.1574803!
        Me.txtV11.Left = 5.5!
        Me.txtV11.Name = "txtV11"
        Me.txtV11.Top = 0.39252!
        Me.txtV11.Width = 0.472441!
        '
        'txtV12
        '
        Me.txtV12.Height = 0.1574803!
        Me.txtV12.Left = 5.989583!
        Me.txtV12.Name = "txtV12"
        Me.txtV12.Top = 0.39252!
        Me.txtV12.Width = 0.472441!
        '
        'txtV13
        '
        Me.txtV13.Height = 0.1574803!
        Me.txtV13.Left = 6.479166!
        Me.txtV13.Name = "txtV13"
        Me.txtV13.Top = 0.39252!
        Me.txtV13.Width = 0.472441!
        '
        'txtV14
        '
        Me.txtV14.Height = 0.1574803!
        Me.txtV14.Left = 6.96875!
        Me.txtV14.Name = "txtV14"
        Me.txtV14.Top = 0.39252!
        Me.txtV14.Width = 0.472441!
        '
        'txtV15
        '
        Me.txtV15.Height = 0.1574803!
        Me.txtV15.Left = 7.458333!
        Me.txtV15.Name = "txtV15"
        Me.txtV15.Top = 0.39252!
        Me.txtV15.Width = 0.472441!
        '
        'txtV16
        '
        Me.txtV16.Height = 0.1574803!
        Me.txtV16.Left = 7.947916!
        Me.txtV16.Name = "txtV16"
        Me.txtV16.Top = 0.39252!
        Me.txtV16.Width = 0.472441!
        '
        'txtV17
        '
        Me.txtV17.Height = 0.1574803!
        Me.txtV17.Left = 8.437499!
        Me.txtV17.Name = "txtV17"
        Me.txtV17.Top = 0.39252!
        Me.txtV17.Width = 0.472441!
        '
        'txtV18
        '
        Me.txtV18.Height = 0.1574803!
        Me.txtV18.Left = 8.927083!
        Me.txtV18.Name = "txtV18"
        Me.txtV18.Top = 0.39252!
        Me.txtV18.Width = 0.472441!
        '
        'txtV19
        '
        Me.txtV19.Height = 0.1574803!
        Me.txtV19.Left = 9.416666!
        Me.txtV19.Name = "txtV19"
        Me.txtV19.Top = 0.39252!
        Me.txtV19.Width = 0.472441!
        '
        'txtV20
        '
        Me.txtV20.Height = 0.1574803!
        Me.txtV20.Left = 9.906249!
        Me.txtV20.Name = "txtV20"
        Me.txtV20.Top = 0.39252!
        Me.txtV20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Top = 0.39252!
        Me.TextBox2.Width = 0.472441!
        '
        'txtV21
        '
        Me.txtV21.Height = 0.1574803!
        Me.txtV21.Left = 10.39583!
        Me.txtV21.Name = "txtV21"
        Me.txtV21.Top = 0.39252!
        Me.txtV21.Width = 0.472441!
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
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtE31
        '
        Me.txtE31.Left = 5.010416!
        Me.txtE31.Name = "txtE31"
        Me.txtE31.Top = 1.7!
        Me.txtE31.Width = 0.472441!
        '
        'txtE32
        '
        Me.txtE32.Height = 0.1574803!
        Me.txtE32.Left = 5.5!
        Me.txtE32.Name = "txtE32"
        Me.txtE32.Top = 1.7!
        Me.txtE32.Width = 0.472441!
        '
        'txtE33
        '
        Me.txtE33.Height = 0.1574803!
        Me.txtE33.Left = 5.989583!
        Me.txtE33.Name = "txtE33"
        Me.txtE33.Top = 1.7!
        Me.txtE33.Width = 0.472441!
        '
        'txtE34
        '
        Me.txtE34.Height = 0.1574803!
        Me.txtE34.Left = 6.479166!
        Me.txtE34.Name = "txtE34"
        Me.txtE34.Top = 1.7!
        Me.txtE34.Width = 0.472441!
        '
        'txtE35
        '
        Me.txtE35.Height = 0.1574803!
        Me.txtE35.Left = 6.96875!
        Me.txtE35.Name = "txtE35"
        Me.txtE35.Top = 1.7!
        Me.txtE35.Width = 0.472441!
        '
        'txtE36
        '
        Me.txtE36.Height = 0.1574803!
        Me.txtE36.Left = 7.458333!
        Me.txtE36.Name = "txtE36"
        Me.txtE36.Top = 1.7!
        Me.txtE36.Width = 0.472441!
        '
        'txtE37
        '
        Me.txtE37.Height = 0.1574803!
        Me.txtE37.Left = 7.947916!
        Me.txtE37.Name = "txtE37"
        Me.txtE37.Top = 1.7!
        Me.txtE37.Width = 0.472441!
        '
        'txtE38
        '
        Me.txtE38.Height = 0.1574803!
        Me.txtE38.Left = 8.437499!
        Me.txtE38.Name = "txtE38"
        Me.txtE38.Top = 1.7!
        Me.txtE38.Width = 0.472441!
        '
        'txtE39
        '
        Me.txtE39.Height = 0.1574803!
        Me.txtE39.Left = 8.927083!
        Me.txtE39.Name = "txtE39"
        Me.txtE39.Top = 1.7!
        Me.txtE39.Width = 0.472441!
        '
        'txtE40
        '
        Me.txtE40.Height = 0.1574803!
        Me.txtE40.Left = 9.416666!
        Me.txtE40.Name = "txtE40"
        Me.txtE40.Top = 1.7!
        Me.txtE40.Width = 0.472441!
        '
        'txtE41
        '
        Me.txtE41.Height = 0.1574803!
        Me.txtE41.Left = 9.906249!
        Me.txtE41.Name = "txtE41"
        Me.txtE41.Top = 1.7!
        Me.txtE41.Width = 0.472441!
        '
        'TextBox93
        '
        Me.TextBox93.Height = 0.1574803!
        Me.TextBox93.Left = 0.0!
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Top = 1.7!
        Me.TextBox93.Width = 0.472441!
        '
        'txtE42
        '
        Me.txtE42.Height = 0.1574803!
        Me.txtE42.Left = 10.39583!
        Me.txtE42.Name = "txtE42"
        Me.txtE42.Top = 1.7!
        Me.txtE42.Width = 0.472441!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 1.896027!
        Me.Line4.Width = 10.90158!
        Me.Line4.X1 = 0.0!
        Me.Line4.X2 = 10.90158!
        Me.Line4.Y1 = 1.896027!
        Me.Line4.Y2 = 1.896027!
        '
        'txtTNo43
        '
        Me.txtTNo43.Height = 0.1574803!
        Me.txtTNo43.Left = 0.6041667!
        Me.txtTNo43.Name = "txtTNo43"
        Me.txtTNo43.Top = 1.916027!
        Me.txtTNo43.Width = 0.472441!
        '
        'txtTNo44
        '
        Me.txtTNo44.Height = 0.1574803!
        Me.txtTNo44.Left = 1.09375!
        Me.txtTNo44.Name = "txtTNo44"
        Me.txtTNo44.Top = 1.916027!
        Me.txtTNo44.Width = 0.472441!
        '
        'txtTNo45
        '
        Me.txtTNo45.Height = 0.1574803!
        Me.txtTNo45.Left = 1.583333!
        Me.txtTNo45.Name = "txtTNo45"
        Me.txtTNo45.Top = 1.916027!
        Me.txtTNo45.Width = 0.472441!
        '
        'txtTNo46
        '
        Me.txtTNo46.Height = 0.1574803!
        Me.txtTNo46.Left = 2.072917!
        Me.txtTNo46.Name = "txtTNo46"
        Me.txtTNo46.Top = 1.916027!
        Me.txtTNo46.Width = 0.472441!
        '
        'txtTNo47
        '
        Me.txtTNo47.Height = 0.1574803!
        Me.txtTNo47.Left = 2.5625!
        Me.txtTNo47.Name = "txtTNo47"
        Me.txtTNo47.Top = 1.916027!
        Me.txtTNo47.Width = 0.472441!
        '
        'txtTNo48
        '
        Me.txtTNo48.Height = 0.1574803!
        Me.txtTNo48.Left = 3.052083!
        Me.txtTNo48.Name = "txtTNo48"
        Me.txtTNo48.Top = 1.916027!
        Me.txtTNo48.Width = 0.472441!
        '
        'txtTNo49
        '
        Me.txtTNo49.Height = 0.1574803!
        Me.txtTNo49.Left = 3.541666!
        Me.txtTNo49.Name = "txtTNo49"
        Me.txtTNo49.Top = 1.916027!
        Me.txtTNo49.Width = 0.472441!
        '
        'txtTNo50
        '
        Me.txtTNo50.Height = 0.1574803!
        Me.txtTNo50.Left = 4.03125!
        Me.txtTNo50.Name = "txtTNo50"
        Me.txtTNo50.Top = 1.916027!
        Me.txtTNo50.Width = 0.472441!
        '
        'txtTNo51
        '
        Me.txtTNo51.Height = 0.1574803!
        Me.txtTNo51.Left = 4.520833!
        Me.txtTNo51.Name = "txtTNo51"
        Me.txtTNo51.Top = 1.916027!
        Me.txtTNo51.Width = 0.472441!
        '
        'txtTNo52
        '
        Me.txtTNo52.Height = 0.1574803!
        Me.txtTNo52.Left = 5.010416!
        Me.txtTNo52.Name = "txtTNo52"
        Me.txtTNo52.Top = 1.916027!
        Me.txtTNo52.Width = 0.472441!
        '
        'txtTNo53
        '
        Me.txtTNo53.Height = 0.1574803!
        Me.txtTNo53.Left = 5.5!
        Me.txtTNo53.Name = "txtTNo53"
        Me.txtTNo53.Top = 1.916027!
        Me.txtTNo53.Width = 0.472441!
        '
        'txtTNo54
        '
        Me.txtTNo54.Height = 0.1574803!
        Me.txtTNo54.Left = 5.989583!
        Me.txtTNo54.Name = "txtTNo54"
        Me.txtTNo54.Top = 1.916027!
        Me.txtTNo54.Width = 0.472441!
        '
        'txtTNo55
        '
        Me.txtTNo55.Height = 0.1574803!
        Me.txtTNo55.Left = 6.479166!
        Me.txtTNo55.Name = "txtTNo55"
        Me.txtTNo55.Top = 1.916027!
        Me.txtTNo55.Width = 0.472441!
        '
        'txtTNo56
        '
        Me.txtTNo56.Height = 0.1574803!
        Me.txtTNo56.Left = 6.96875!
        Me.txtTNo56.Name = "txtTNo56"
        Me.txtTNo56.Top = 1.916027!
        Me.txtTNo56.Width = 0.472441!
        '
        'txtTNo57
        '
        Me.txtTNo57.Height = 0.1574803!
        Me.txtTNo57.Left = 7.458333!
        Me.txtTNo57.Name = "txtTNo57"
        Me.txtTNo57.Top = 1.916027!
        Me.txtTNo57.Width = 0.472441!
        '
        'txtTNo58
        '
        Me.txtTNo58.Height = 0.1574803!
        Me.txtTNo58.Left = 7.947916!
        Me.txtTNo58.Name = "txtTNo58"
        Me.txtTNo58.Top = 1.916027!
        Me.txtTNo58.Width = 0.472441!
        '
        'txtTNo59
        '
        Me.txtTNo59.Height = 0.1574803!
        Me.txtTNo59.Left = 8.437499!
        Me.txtTNo59.Name = "txtTNo59"
        Me.txtTNo59.Top = 1.916027!
        Me.txtTNo59.Width = 0.472441!
        '
        'txtTNo60
        '
        Me.txtTNo60.Height = 0.1574803!
        Me.txtTNo60.Left = 8.927083!
        Me.txtTNo60.Name = "txtTNo60"
        Me.txtTNo60.Top = 1.916027!
        Me.txtTNo60.Width = 0.472441!
        '
        'txtTNo61
        '
        Me.txtTNo61.Height = 0.1574803!
        Me.txtTNo61.Left = 9.416666!
        Me.txtTNo61.Name = "txtTNo61"
        Me.txtTNo61.Top = 1.916027!
        Me.txtTNo61.Width = 0.472441!
        '
        'txtTNo62
        '
        Me.txtTNo62.Height = 0.1574803!
        Me.txtTNo62.Left = 9.906249!
        Me.txtTNo62.Name = "txtTNo62"
        Me.txtTNo62.Top = 1.916027!
        Me.txtTNo62.Width = 0.472441!
        '
        'txtTNo63
        '
        Me.txtTNo63.Height = 0.1574803!
        Me.txtTNo63.Left = 10.39583!
        Me.txtTNo63.Name = "txtTNo63"
        Me.txtTNo63.Top = 1.916027!
        Me.txtTNo63.Width = 0.472441!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.265417!
        Me.Line7.Width = 10.90158!
        Me.Line7.X1 = 0.0!
        Me.Line7.X2 = 10.90158!
        Me.Line7.Y1 = 2.265417!
        Me.Line7.Y2 = 2.265417!
        '
        'TextBox26
        '
        Me.TextBox26.Height = 0.1574803!
        Me.TextBox26.Left = 0.0!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Top = 1.916027!
        Me.TextBox26.Width = 0.472441!
        '
        'txtV43
        '
        Me.txtV43.Height = 0.1574803!
        Me.txtV43.Left = 0.6041667!
        Me.txtV43.Name = "txtV43"
        Me.txtV43.Top = 2.285417!
        Me.txtV43.Width = 0.472441!
        '
        'txtV44
        '
        Me.txtV44.Height = 0.1574803!
        Me.txtV44.Left = 1.09375!
        Me.txtV44.Name = "txtV44"
        Me.txtV44.Top = 2.285417!
        Me.txtV44.Width = 0.472441!
        '
        'txtV45
        '
        Me.txtV45.Height = 0.1574803!
        Me.txtV45.Left = 1.583333!
        Me.txtV45.Name = "txtV45"
        Me.txtV45.Top = 2.285417!
        Me.txtV45.Width = 0.472441!
        '
        'txtV46
        '
        Me.txtV46.Height = 0.1574803!
        Me.txtV46.Left = 2.072917!
        Me.txtV46.Name = "txtV46"
        Me.txtV46.Top = 2.285417!
        Me.txtV46.Width = 0.472441!
        '
        'txtV47
        '
        Me.txtV47.Height = 0.1574803!
        Me.txtV47.Left = 2.5625!
        Me.txtV47.Name = "txtV47"
    End Sub
End Class
