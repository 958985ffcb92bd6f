Partial Public Class ARptET_Sub_HRope_S1_2
    Inherits DataDynamics.ActiveReports.ActiveReport3
    'ActiveReport はデザイナを実行するために必要です
    'メソッドを使用して変更できます。コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET_Sub_HRope_S1_2))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtJyoutaiNo = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox66 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox88 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse20 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse21 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox110 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox131 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip01 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip02 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip03 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip04 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip05 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip06 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip07 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip08 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip09 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip10 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip11 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip12 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip13 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip14 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip15 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip16 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip17 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip18 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip19 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip20 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox152 = New DataDynamics.ActiveReports.TextBox
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.GroupHeader1 = New DataDynamics.ActiveReports.GroupHeader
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
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.TextBox1037 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo13 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo14 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo15 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo16 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo17 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo18 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo19 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo20 = New DataDynamics.ActiveReports.TextBox
        Me.txtTNo21 = New DataDynamics.ActiveReports.TextBox
        Me.GroupFooter1 = New DataDynamics.ActiveReports.GroupFooter
        CType(Me.txtJyoutaiNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT2Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox152, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox1037, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTNo21, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtJyoutaiNo, Me.txtPosition, Me.txtT1Tsd01, Me.txtT1Tsd02, Me.txtT1Tsd03, Me.txtT1Tsd04, Me.txtT1Tsd05, Me.txtT1Tsd06, Me.txtT1Tsd07, Me.txtT1Tsd08, Me.txtT1Tsd09, Me.txtT1Tsd10, Me.txtT1Tsd11, Me.txtT1Tsd12, Me.txtT1Tsd13, Me.txtT1Tsd14, Me.txtT1Tsd15, Me.txtT1Tsd16, Me.txtT1Tsd17, Me.txtT1Tsd18, Me.txtT1Tsd19, Me.txtT1Tsd20, Me.txtT1Tsd21, Me.TextBox22, Me.txtT1Tse01, Me.txtT1Tse02, Me.txtT1Tse03, Me.txtT1Tse04, Me.txtT1Tse05, Me.txtT1Tse06, Me.txtT1Tse07, Me.txtT1Tse08, Me.txtT1Tse09, Me.txtT1Tse10, Me.txtT1Tse11, Me.txtT1Tse12, Me.txtT1Tse13, Me.txtT1Tse14, Me.txtT1Tse15, Me.txtT1Tse16, Me.txtT1Tse17, Me.txtT1Tse18, Me.txtT1Tse19, Me.txtT1Tse20, Me.txtT1Tse21, Me.TextBox44, Me.txtT1To01, Me.txtT1To02, Me.txtT1To03, Me.txtT1To04, Me.txtT1To05, Me.txtT1To06, Me.txtT1To07, Me.txtT1To08, Me.txtT1To09, Me.txtT1To10, Me.txtT1To11, Me.txtT1To12, Me.txtT1To13, Me.txtT1To14, Me.txtT1To15, Me.txtT1To16, Me.txtT1To17, Me.txtT1To18, Me.txtT1To19, Me.txtT1To20, Me.TextBox45, Me.txtT1Dip01, Me.txtT1Dip02, Me.txtT1Dip03, Me.txtT1Dip04, Me.txtT1Dip05, Me.txtT1Dip06, Me.txtT1Dip07, Me.txtT1Dip08, Me.txtT1Dip09, Me.txtT1Dip10, Me.txtT1Dip11, Me.txtT1Dip12, Me.txtT1Dip13, Me.txtT1Dip14, Me.txtT1Dip15, Me.txtT1Dip16, Me.txtT1Dip17, Me.txtT1Dip18, Me.txtT1Dip19, Me.txtT1Dip20, Me.TextBox66, Me.txtT2Tsd01, Me.txtT2Tsd02, Me.txtT2Tsd03, Me.txtT2Tsd04, Me.txtT2Tsd05, Me.txtT2Tsd06, Me.txtT2Tsd07, Me.txtT2Tsd08, Me.txtT2Tsd09, Me.txtT2Tsd10, Me.txtT2Tsd11, Me.txtT2Tsd12, Me.txtT2Tsd13, Me.txtT2Tsd14, Me.txtT2Tsd15, Me.txtT2Tsd16, Me.txtT2Tsd17, Me.txtT2Tsd18, Me.txtT2Tsd19, Me.txtT2Tsd20, Me.txtT2Tsd21, Me.TextBox88, Me.txtT2Tse01, Me.txtT2Tse02, Me.txtT2Tse03, Me.txtT2Tse04, Me.txtT2Tse05, Me.txtT2Tse06, Me.txtT2Tse07, Me.txtT2Tse08, Me.txtT2Tse09, Me.txtT2Tse10, Me.txtT2Tse11, Me.txtT2Tse12, Me.txtT2Tse13, Me.txtT2Tse14, Me.txtT2Tse15, Me.txtT2Tse16, Me.txtT2Tse17, Me.txtT2Tse18, Me.txtT2Tse19, Me.txtT2Tse20, Me.txtT2Tse21, Me.TextBox110, Me.txtT2To01, Me.txtT2To02, Me.txtT2To03, Me.txtT2To04, Me.txtT2To05, Me.txtT2To06, Me.txtT2To07, Me.txtT2To08, Me.txtT2To09, Me.txtT2To10, Me.txtT2To11, Me.txtT2To12, Me.txtT2To13, Me.txtT2To14, Me.txtT2To15, Me.txtT2To16, Me.txtT2To17, Me.txtT2To18, Me.txtT2To19, Me.txtT2To20, Me.TextBox131, Me.txtT2Dip01, Me.txtT2Dip02, Me.txtT2Dip03, Me.txtT2Dip04, Me.txtT2Dip05, Me.txtT2Dip06, Me.txtT2Dip07, Me.txtT2Dip08, Me.txtT2Dip09, Me.txtT2Dip10, Me.txtT2Dip11, Me.txtT2Dip12, Me.txtT2Dip13, Me.txtT2Dip14, Me.txtT2Dip15, Me.txtT2Dip16, Me.txtT2Dip17, Me.txtT2Dip18, Me.txtT2Dip19, Me.txtT2Dip20, Me.TextBox152, Me.Line3})
        Me.Detail.Height = 1.677083!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtJyoutaiNo
        '
        Me.txtJyoutaiNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtJyoutaiNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtJyoutaiNo.Height = 0.1496063!
        Me.txtJyoutaiNo.Left = 0.0!
        Me.txtJyoutaiNo.Name = "txtJyoutaiNo"
        Me.txtJyoutaiNo.Style = "text-align: center; "
        Me.txtJyoutaiNo.Text = "(@)"
        Me.txtJyoutaiNo.Top = 0.04166667!
        Me.txtJyoutaiNo.Width = 0.472441!
        '
        'txtPosition
        '
        Me.txtPosition.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPosition.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPosition.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.RightColor = System.Drawing.Color.Black
        Me.txtPosition.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.Border.TopColor = System.Drawing.Color.Black
        Me.txtPosition.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPosition.CanGrow = False
        Me.txtPosition.Height = 0.1496063!
        Me.txtPosition.Left = 0.6041668!
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Style = "color: Black; text-align: left; font-size: 10pt; white-space: nowrap; "
        Me.txtPosition.Text = Nothing
        Me.txtPosition.Top = 0.04166667!
        Me.txtPosition.Width = 10.26378!
        '
        'txtT1Tsd01
        '
        Me.txtT1Tsd01.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd01.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd01.Height = 0.1496063!
        Me.txtT1Tsd01.Left = 0.6041667!
        Me.txtT1Tsd01.Name = "txtT1Tsd01"
        Me.txtT1Tsd01.Style = "text-align: center; "
        Me.txtT1Tsd01.Text = Nothing
        Me.txtT1Tsd01.Top = 0.1852363!
        Me.txtT1Tsd01.Width = 0.472441!
        '
        'txtT1Tsd02
        '
        Me.txtT1Tsd02.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd02.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd02.Height = 0.1496063!
        Me.txtT1Tsd02.Left = 1.09375!
        Me.txtT1Tsd02.Name = "txtT1Tsd02"
        Me.txtT1Tsd02.Style = "text-align: center; "
        Me.txtT1Tsd02.Text = Nothing
        Me.txtT1Tsd02.Top = 0.1852363!
        Me.txtT1Tsd02.Width = 0.472441!
        '
        'txtT1Tsd03
        '
        Me.txtT1Tsd03.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd03.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd03.Height = 0.1496063!
        Me.txtT1Tsd03.Left = 1.583333!
        Me.txtT1Tsd03.Name = "txtT1Tsd03"
        Me.txtT1Tsd03.Style = "text-align: center; "
        Me.txtT1Tsd03.Text = Nothing
        Me.txtT1Tsd03.Top = 0.1852363!
        Me.txtT1Tsd03.Width = 0.472441!
        '
        'txtT1Tsd04
        '
        Me.txtT1Tsd04.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd04.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd04.Height = 0.1496063!
        Me.txtT1Tsd04.Left = 2.072917!
        Me.txtT1Tsd04.Name = "txtT1Tsd04"
        Me.txtT1Tsd04.Style = "text-align: center; "
        Me.txtT1Tsd04.Text = Nothing
        Me.txtT1Tsd04.Top = 0.1852363!
        Me.txtT1Tsd04.Width = 0.472441!
        '
        'txtT1Tsd05
        '
        Me.txtT1Tsd05.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd05.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd05.Height = 0.1496063!
        Me.txtT1Tsd05.Left = 2.5625!
        Me.txtT1Tsd05.Name = "txtT1Tsd05"
        Me.txtT1Tsd05.Style = "text-align: center; "
        Me.txtT1Tsd05.Text = Nothing
        Me.txtT1Tsd05.Top = 0.1852363!
        Me.txtT1Tsd05.Width = 0.472441!
        '
        'txtT1Tsd06
        '
        Me.txtT1Tsd06.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd06.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd06.Height = 0.1496063!
        Me.txtT1Tsd06.Left = 3.052083!
        Me.txtT1Tsd06.Name = "txtT1Tsd06"
        Me.txtT1Tsd06.Style = "text-align: center; "
        Me.txtT1Tsd06.Text = Nothing
        Me.txtT1Tsd06.Top = 0.1852363!
        Me.txtT1Tsd06.Width = 0.472441!
        '
        'txtT1Tsd07
        '
        Me.txtT1Tsd07.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd07.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd07.Height = 0.1496063!
        Me.txtT1Tsd07.Left = 3.541667!
        Me.txtT1Tsd07.Name = "txtT1Tsd07"
        Me.txtT1Tsd07.Style = "text-align: center; "
        Me.txtT1Tsd07.Text = Nothing
        Me.txtT1Tsd07.Top = 0.1852363!
        Me.txtT1Tsd07.Width = 0.472441!
        '
        'txtT1Tsd08
        '
        Me.txtT1Tsd08.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd08.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd08.Height = 0.1496063!
        Me.txtT1Tsd08.Left = 4.03125!
        Me.txtT1Tsd08.Name = "txtT1Tsd08"
        Me.txtT1Tsd08.Style = "text-align: center; "
        Me.txtT1Tsd08.Text = Nothing
        Me.txtT1Tsd08.Top = 0.1852363!
        Me.txtT1Tsd08.Width = 0.472441!
        '
        'txtT1Tsd09
        '
        Me.txtT1Tsd09.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd09.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd09.Height = 0.1496063!
        Me.txtT1Tsd09.Left = 4.520833!
        Me.txtT1Tsd09.Name = "txtT1Tsd09"
        Me.txtT1Tsd09.Style = "text-align: center; "
        Me.txtT1Tsd09.Text = Nothing
        Me.txtT1Tsd09.Top = 0.1852363!
        Me.txtT1Tsd09.Width = 0.472441!
        '
        'txtT1Tsd10
        '
        Me.txtT1Tsd10.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd10.Height = 0.1496063!
        Me.txtT1Tsd10.Left = 5.010417!
        Me.txtT1Tsd10.Name = "txtT1Tsd10"
        Me.txtT1Tsd10.Style = "text-align: center; "
        Me.txtT1Tsd10.Text = Nothing
        Me.txtT1Tsd10.Top = 0.1852363!
        Me.txtT1Tsd10.Width = 0.472441!
        '
        'txtT1Tsd11
        '
        Me.txtT1Tsd11.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd11.Height = 0.1496063!
        Me.txtT1Tsd11.Left = 5.5!
        Me.txtT1Tsd11.Name = "txtT1Tsd11"
        Me.txtT1Tsd11.Style = "text-align: center; "
        Me.txtT1Tsd11.Text = Nothing
        Me.txtT1Tsd11.Top = 0.1852363!
        Me.txtT1Tsd11.Width = 0.472441!
        '
        'txtT1Tsd12
        '
        Me.txtT1Tsd12.Border.BottomColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.LeftColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.RightColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Border.TopColor = System.Drawing.Color.Black
        Me.txtT1Tsd12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtT1Tsd12.Height = 0.1496063!
        Me.txtT1Tsd12.Left = 5.989583!
        Me.txtT1Tsd12.Name = "txtT1Tsd12"
        Me.txtT1Tsd12.Style = "text-align: center; "
        Me.txtT1Tsd12.Text = Nothing
        Me.txtT1Tsd12.Top = 0.1852363!
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
