Partial Public Class ARptET_Sub_HRope_S3_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ARptET_Sub_HRope_S3_1))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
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
        Me.TextBox1037 = New DataDynamics.ActiveReports.TextBox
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
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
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
        Me.TextBox346 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo2 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition2 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox370 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse40 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse42 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox392 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox413 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip21 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip22 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip23 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip24 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip25 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip26 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip27 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip28 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip29 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip30 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip31 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip32 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip33 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip34 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip35 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip36 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip37 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip38 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip39 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip40 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox434 = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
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
        Me.TextBox714 = New DataDynamics.ActiveReports.TextBox
        Me.txtJyoutaiNo3 = New DataDynamics.ActiveReports.TextBox
        Me.txtPosition3 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tsd63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox738 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse60 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse61 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse62 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Tse63 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox760 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To49 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To50 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To51 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To52 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To53 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To54 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To55 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To56 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To57 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To58 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To59 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1To60 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox781 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip41 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip42 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip43 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip44 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip45 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip46 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip47 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip48 = New DataDynamics.ActiveReports.TextBox
        Me.txtT1Dip49 = New DataDynamics.ActiveReports.TextBox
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
        Me.Line9 = New DataDynamics.ActiveReports.Line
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
        CType(Me.TextBox714, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJyoutaiNo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tsd63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox738, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Tse63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1To60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox781, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtT1Dip60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox802, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.ColumnSpacing = 0.0!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
    End Sub
End Class
