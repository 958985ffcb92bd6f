Partial Public Class ARptCYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'メモ: Windows フォーム デザイナを使用して修正できます。  
    'コード エディタを使って修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptCYK_Sub1))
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
        Me.txtSit01 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit02 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit03 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit04 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit05 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit06 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit07 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit08 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit09 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit10 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit11 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit12 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit13 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit14 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit15 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit16 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit17 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit18 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit19 = New DataDynamics.ActiveReports.TextBox
        Me.txtSit20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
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
        Me.TextBox24 = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxH01 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH02 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH03 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH04 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH05 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH06 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH07 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH08 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH09 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH10 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH11 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH12 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH13 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH14 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH15 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH16 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH17 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH18 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH19 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxH20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox25 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.txtLmaxT01 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT02 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT03 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT04 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT05 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT06 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT07 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT08 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT09 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT10 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT11 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT12 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT13 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT14 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT15 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT16 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT17 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT18 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT19 = New DataDynamics.ActiveReports.TextBox
        Me.txtLmaxT20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox47 = New DataDynamics.ActiveReports.TextBox
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.txtTNoGF01 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF02 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF03 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF04 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF05 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF06 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF07 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF08 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF09 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF10 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF11 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF12 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF17 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNoGF21 = New DataDynamics.ActiveReports.TextBox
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
        CType(Me.txtSit01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSit20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxH20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLmaxT20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNoGF21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtT01, Me.txtT02, Me.txtT03, Me.txtT04, Me.txtT05, Me.txtT06, Me.txtT07, Me.txtT08, Me.txtT09, Me.txtT10, Me.txtT11, Me.txtT12, Me.txtT13, Me.txtT14, Me.txtT15, Me.txtT16, Me.txtT17, Me.txtT18, Me.txtT19, Me.txtT20, Me.TextBox2, Me.Line3, Me.txtPosition, Me.txtJyoutaiNo, Me.txtDip01, Me.txtDip02, Me.txtDip03, Me.txtDip04, Me.txtDip05, Me.txtDip06, Me.txtDip07, Me.txtDip08, Me.txtDip09, Me.txtDip10, Me.txtDip11, Me.txtDip12, Me.txtDip13, Me.txtDip14, Me.txtDip15, Me.txtDip16, Me.txtDip17, Me.txtDip18, Me.txtDip19, Me.txtDip20, Me.TextBox23, Me.txtSit01, Me.txtSit02, Me.txtSit03, Me.txtSit04, Me.txtSit05, Me.txtSit06, Me.txtSit07, Me.txtSit08, Me.txtSit09, Me.txtSit10, Me.txtSit11, Me.txtSit12, Me.txtSit13, Me.txtSit14, Me.txtSit15, Me.txtSit16, Me.txtSit17, Me.txtSit18, Me.txtSit19, Me.txtSit20, Me.TextBox45, Me.txtL01, Me.txtL02, Me.txtL03, Me.txtL04, Me.txtL05, Me.txtL06, Me.txtL07, Me.txtL08, Me.txtL09, Me.txtL10, Me.txtL11, Me.txtL12, Me.txtL13, Me.txtL14, Me.txtL15, Me.txtL16, Me.txtL17, Me.txtL18, Me.txtL19, Me.txtL20, Me.TextBox24})
        Me.Detail.Height = 0.9375!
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
        Me.txtT01.Style = "text-align: center; "
        Me.txtT01.Text = Nothing
        Me.txtT01.Top = 0.1841864!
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
        Me.txtT02.Style = "text-align: center; "
        Me.txtT02.Text = Nothing
        Me.txtT02.Top = 0.1841864!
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
        Me.txtT03.Style = "text-align: center; "
        Me.txtT03.Text = Nothing
        Me.txtT03.Top = 0.1841864!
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
        Me.txtT04.Style = "text-align: center; "
        Me.txtT04.Text = Nothing
        Me.txtT04.Top = 0.1841864!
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
        Me.txtT05.Style = "text-align: center; "
        Me.txtT05.Text = Nothing
        Me.txtT05.Top = 0.1841864!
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
        Me.txtT06.Style = "text-align: center; "
        Me.txtT06.Text = Nothing
        Me.txtT06.Top = 0.1841864!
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
        Me.txtT07.Style = "text-align: center; "
        Me.txtT07.Text = Nothing
        Me.txtT07.Top = 0.1841864!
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
        Me.txtT08.Style = "text-align: center; "
        Me.txtT08.Text = Nothing
        Me.txtT08.Top = 0.1841864!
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
        Me.txtT09.Style = "text-align: center; "
        Me.txtT09.Text = Nothing
        Me.txtT09.Top = 0.1841864!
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
        Me.txtT10.Style = "text-align: center; "
        Me.txtT10.Text = Nothing
        Me.txtT10.Top = 0.1841864!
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
        Me.txtT11.Left = 5.739583!
        Me.txtT11.Name = "txtT11"
        Me.txtT11.Style = "text-align: center; "
        Me.txtT11.Text = Nothing
        Me.txtT11.Top = 0.1841864!
        Me.txtT11.Width = 0.472441!
        '
        'txtT12
        '
        Me.txtT12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT12.Height = 0.1496063!
        Me.txtT12.Left = 6.229167!
        Me.txtT12.Name = "txtT12"
        Me.txtT12.Style = "text-align: center; "
        Me.txtT12.Text = Nothing
        Me.txtT12.Top = 0.1841864!
        Me.txtT12.Width = 0.472441!
        '
        'txtT13
        '
        Me.txtT13.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT13.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT13.Border.RightColor = System.Drawing.Color.Black
        Me.txtT13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT13.Border.TopColor = System.Drawing.Color.Black
        Me.txtT13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT13.Height = 0.1496063!
        Me.txtT13.Left = 6.71875!
        Me.txtT13.Name = "txtT13"
        Me.txtT13.Style = "text-align: center; "
        Me.txtT13.Text = Nothing
        Me.txtT13.Top = 0.1841864!
        Me.txtT13.Width = 0.472441!
        '
        'txtT14
        '
        Me.txtT14.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT14.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT14.Border.RightColor = System.Drawing.Color.Black
        Me.txtT14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT14.Border.TopColor = System.Drawing.Color.Black
        Me.txtT14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT14.Height = 0.1496063!
        Me.txtT14.Left = 7.208333!
        Me.txtT14.Name = "txtT14"
        Me.txtT14.Style = "text-align: center; "
        Me.txtT14.Text = Nothing
        Me.txtT14.Top = 0.1841864!
        Me.txtT14.Width = 0.472441!
        '
        'txtT15
        '
        Me.txtT15.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT15.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT15.Border.RightColor = System.Drawing.Color.Black
        Me.txtT15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT15.Border.TopColor = System.Drawing.Color.Black
        Me.txtT15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT15.Height = 0.1496063!
        Me.txtT15.Left = 7.697917!
        Me.txtT15.Name = "txtT15"
        Me.txtT15.Style = "text-align: center; "
        Me.txtT15.Text = Nothing
        Me.txtT15.Top = 0.1841864!
        Me.txtT15.Width = 0.472441!
        '
        'txtT16
        '
        Me.txtT16.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT16.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT16.Border.RightColor = System.Drawing.Color.Black
        Me.txtT16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT16.Border.TopColor = System.Drawing.Color.Black
        Me.txtT16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT16.Height = 0.1496063!
        Me.txtT16.Left = 8.1875!
        Me.txtT16.Name = "txtT16"
        Me.txtT16.Style = "text-align: center; "
        Me.txtT16.Text = Nothing
        Me.txtT16.Top = 0.1841864!
        Me.txtT16.Width = 0.472441!
        '
        'txtT17
        '
        Me.txtT17.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT17.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT17.Border.RightColor = System.Drawing.Color.Black
        Me.txtT17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT17.Border.TopColor = System.Drawing.Color.Black
        Me.txtT17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT17.Height = 0.1496063!
        Me.txtT17.Left = 8.677085!
        Me.txtT17.Name = "txtT17"
        Me.txtT17.Style = "text-align: center; "
        Me.txtT17.Text = Nothing
        Me.txtT17.Top = 0.1841864!
        Me.txtT17.Width = 0.472441!
        '
        'txtT18
        '
        Me.txtT18.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT18.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT18.Border.RightColor = System.Drawing.Color.Black
        Me.txtT18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT18.Border.TopColor = System.Drawing.Color.Black
        Me.txtT18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT18.Height = 0.1496063!
        Me.txtT18.Left = 9.166668!
        Me.txtT18.Name = "txtT18"
        Me.txtT18.Style = "text-align: center; "
        Me.txtT18.Text = Nothing
        Me.txtT18.Top = 0.1841864!
        Me.txtT18.Width = 0.472441!
        '
        'txtT19
        '
        Me.txtT19.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT19.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT19.Border.RightColor = System.Drawing.Color.Black
        Me.txtT19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT19.Border.TopColor = System.Drawing.Color.Black
        Me.txtT19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT19.Height = 0.1496063!
        Me.txtT19.Left = 9.656251!
        Me.txtT19.Name = "txtT19"
        Me.txtT19.Style = "text-align: center; "
        Me.txtT19.Text = Nothing
        Me.txtT19.Top = 0.1841864!
        Me.txtT19.Width = 0.472441!
        '
        'txtT20
        '
        Me.txtT20.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT20.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT20.Border.RightColor = System.Drawing.Color.Black
        Me.txtT20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT20.Border.TopColor = System.Drawing.Color.Black
        Me.txtT20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT20.Height = 0.1496063!
        Me.txtT20.Left = 10.14583!
        Me.txtT20.Name = "txtT20"
        Me.txtT20.Style = "text-align: center; "
        Me.txtT20.Text = Nothing
        Me.txtT20.Top = 0.1841864!
        Me.txtT20.Width = 0.472441!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox2.Border.RightColor = System.Drawing.Color.Black
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
