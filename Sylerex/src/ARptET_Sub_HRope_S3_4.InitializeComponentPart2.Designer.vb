Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.txtT1Dip50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox802 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tsd63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox824 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Tse63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox846 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2To60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox867 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT2Dip60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox888 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tsd63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox910 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Tse63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox932 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3To60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox953 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT3Dip60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox974 = New DataDynamics.ActiveReports.TextBox
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.txtT4Tsd43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tsd63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox996 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Tse63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1018 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4To60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1040 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT4Dip60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1061 = New DataDynamics.ActiveReports.TextBox
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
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
        CType(Me.TextBox1037, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtT3Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT3Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tsd21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Tse21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4To20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT4Dip20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox324, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.TextBox346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox434, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub

End Class
