''' <summary>
''' Holds the shared text values that the program uses for table and grid column names, dictionary
''' keys, drop-down items and database file locations, plus a set of fixed marker strings. ClsDB
''' builds its database paths from PLCDATA_DIR and the three mdb names. It also names the composed
''' type column of the wire and power-line tables with WIRE_DT_CN_SYUBETSU_FULL and
''' PL_DT_CN_SYUBETSU_FULL. The aliases in its span query produce the same texts as the S01 and R_KE
''' grid constants. Code matching on these values sees only the text, so constants with equal text,
''' such as the many "No" entries, address the same column wherever they are applied. The private
''' constructor leaves the class as a holder of Const and Shared members only.
''' </summary>
Public Class ClsCH

    ''' <summary>true:期間制限あり</summary>
    Public Const TRIAL_PERIOD As Boolean = False

    ''' <summary>線路名</summary>
    Public Const LINENAME As String = "LineName"
    ''' <summary>制御コード</summary>
    Public Const CONTROLCODE As String = "ControlCode"
    ''' <summary>レコードキー</summary>
    Public Const KEY As String = "Key"

    ''' <summary>単位系[SI]</summary>
    Public Const TANI_SI As String = "SI単位系 [ kN ]"
    ''' <summary>単位系[CGS]</summary>
    Public Const TANI_CGS As String = "CGS単位系 [ kgf ]"

    ''' <summary>PLCDataフォルダ[絶対パス]</summary>
    Public Const PLCDATA_DIR As String = "C:/PLCData/"
    ''' <summary>延線施工mdbファイル</summary>
    Public Const SYLEREX_MDBNAME As String = "SylerexSekou.mdb"
    ''' <summary>ワイヤマスターmdbファイル</summary>
    Public Const WIRE_MDBNAME As String = "Wire.mdb"
    ''' <summary>電力線マスターmdbファイル</summary>
    Public Const POWERLINE_MDBNAME As String = "PowerLine.mdb"

    ''' <summary>キー[string]</summary>
    Public Const WIRE_DT_CN_KEY As String = "Key"
    ''' <summary>No.[string]</summary>
    Public Const WIRE_DT_CN_NO As String = "No"
    ''' <summary>種別[string]("OPGW" など、重複可)</summary>
    Public Const WIRE_DT_CN_SYUBETSU As String = "種別"
    ''' <summary>線種[string]("7/4" など、重複可)</summary>
    Public Const WIRE_DT_CN_SENSYU As String = "線種"
    ''' <summary>径[double?][mm]</summary>
    Public Const WIRE_DT_CN_KEI As String = "径"
    ''' <summary>上層素線径[double?][mm]</summary>
    Public Const WIRE_DT_CN_SOSENKEI As String = "上層素線径"
    ''' <summary>計算断面積[double?][mm2]</summary>
    Public Const WIRE_DT_CN_CALCDANMENSEKI As String = "計算断面積"
    ''' <summary>切断荷重[double?][kN]</summary>
    Public Const WIRE_DT_CN_SETSUDANKAJYU_SI As String = "切断荷重_SI"
    ''' <summary>切断荷重[double?][kgf]</summary>
    Public Const WIRE_DT_CN_SETSUDANKAJYU_CGS As String = "切断荷重_CGS"
    ''' <summary>単位重量[double?][kg/km]</summary>
    Public Const WIRE_DT_CN_TANIJYUURYOU As String = "単位重量"
    ''' <summary>種別[string]:データベースに存在しないが、実質的な種別値</summary>
    Public Const WIRE_DT_CN_SYUBETSU_FULL As String = "合成種別名"

    ''' <summary>キー[string]</summary>
    Public Const PL_DT_CN_KEY As String = "Key"
    ''' <summary>No.[string]</summary>
    Public Const PL_DT_CN_NO As String = "No"
    ''' <summary>種別[string]("ACSR" など、重複可)</summary>
    Public Const PL_DT_CN_SYUBETSU As String = "種別"
    ''' <summary>サイズ[string]("360" など、重複可)</summary>
    Public Const PL_DT_CN_SIZE As String = "サイズ"
    ''' <summary>弾性係数_SI[double?][kN/mm2]</summary>
    Public Const PL_DT_CN_DANSEIKEISUU_SI As String = "弾性係数_SI"
    ''' <summary>弾性係数_CGS[double?][kgf/mm2]</summary>
    Public Const PL_DT_CN_DANSEIKEISUU_CGS As String = "弾性係数_CGS"
    ''' <summary>線膨張係数[double?][1/℃]例:0.00002299</summary>
    Public Const PL_DT_CN_SENBOUTYOUKEISUU As String = "線膨張係数"
    ''' <summary>合計断面積[double?][mm2]</summary>
    Public Const PL_DT_CN_GOUKEIDANMENSEKI As String = "合計断面積"
    ''' <summary>直径[double?][mm]</summary>
    Public Const PL_DT_CN_TYOKKEI As String = "直径"
    ''' <summary>重量[double?][kg]</summary>
    Public Const PL_DT_CN_JYUURYOU As String = "重量"
    ''' <summary>張力[double?][kN]</summary>
    Public Const PL_DT_CN_TYORYOKU_SI As String = "張力_SI"
    ''' <summary>張力[double?][kgf]</summary>
    Public Const PL_DT_CN_TYORYOKU_CGS As String = "張力_CGS"
    ''' <summary>種別[string]:データベースに存在しないが、実質的な種別値</summary>
    Public Const PL_DT_CN_SYUBETSU_FULL As String = "合成種別名"

    ''' <summary>No.</summary>
    Public Const S01_E1_DGV_CN_NO As String = "No"
    ''' <summary>鉄塔番号</summary>
    Public Const S01_E1_DGV_CN_TNO As String = "鉄塔番号"
    ''' <summary>L1</summary>
    Public Const S01_E1_DGV_CN_L1 As String = "L1"
    ''' <summary>L2</summary>
    Public Const S01_E1_DGV_CN_L2 As String = "L2"
    ''' <summary>L3</summary>
    Public Const S01_E1_DGV_CN_L3 As String = "L3"
    ''' <summary>θ（°）</summary>
    Public Const S01_E1_DGV_CN_SHITA1 As String = "θ(°)"
    ''' <summary>θ(’)</summary>
    Public Const S01_E1_DGV_CN_SHITA2 As String = "θ(’)"


    ''' <summary>No.</summary>
    Public Const S01_E2_DGV_CN_NO As String = "No"
    ''' <summary>No～No</summary>
    Public Const S01_E2_DGV_CN_NONO As String = "No～No"
    ''' <summary>H</summary>
    Public Const S01_E2_DGV_CN_H As String = "H"
    ''' <summary>S</summary>
    Public Const S01_E2_DGV_CN_S As String = "S"
    ''' <summary>a</summary>
    Public Const S01_E2_DGV_CN_A As String = "a"
    ''' <summary>b</summary>
    Public Const S01_E2_DGV_CN_B As String = "b"
    ''' <summary>c</summary>
    Public Const S01_E2_DGV_CN_C As String = "c"
    ''' <summary>δ</summary>
    Public Const S01_E2_DGV_CN_Delta As String = "δ"

#Region "データソース辞書キー"

    ''' <summary>引きワイヤOR付けワイヤの選択</summary>
    Public Const S02_DT_CN_DIRECTION As String = "引きワイヤOR付けワイヤの選択"
    ''' <summary>ワイヤOR電力線の選択</summary>
    Public Const S02_DT_CN_WD As String = "ワイヤOR電力線の選択"
    ''' <summary>ワイヤOR電力線の種別の選択DataRow</summary>
    Public Const S02_DT_CN_WD_SYUBETSU As String = "ワイヤOR電力線の種別の選択DataRow"
    ''' <summary>延線時使用アームの選択</summary>
    Public Const S02_DT_CN_ARM As String = "延線時使用アームの選択"

#End Region

#Region "データグリッドビューカラム辞書キー"

    ''' <summary>引き方向選択</summary>
    Public Const S02_DGV_DIRECTION As String = "clmDirection"
    ''' <summary>ワイヤOR電力線の選択</summary>
    Public Const S02_DGV_WD As String = "clmWD"
    ''' <summary>ワイヤ種別OR電力線種別の選択</summary>
    Public Const S02_DGV_WD_SYUBETSU As String = "clmWDSyubetsu"
    ''' <summary>アーム選択</summary>
    Public Const S02_DGV_ARM As String = "clmArm"

#End Region


#Region "データグリッドビュードロップダウンリスト要素"

    ''' <summary>(a)</summary>
    Public Const S02_DCITEM_DIRECTION_A As String = "(a)"
    ''' <summary>(b)</summary>
    Public Const S02_DCITEM_DIRECTION_B As String = "(b)"
    ''' <summary>(c)</summary>
    Public Const S02_DCITEM_DIRECTION_C As String = "(c)"
    ''' <summary>(d)</summary>
    Public Const S02_DCITEM_DIRECTION_D As String = "(d)"
    ''' <summary>(e)</summary>
    Public Const S02_DCITEM_DIRECTION_E As String = "(e)"

    ''' <summary>ロープ</summary>
    Public Const S02_DCITEM_WD_1WIRE As String = "ロープ"
    ''' <summary>電力線</summary>
    Public Const S02_DCITEM_WD_2PL As String = "電力線"

    ''' <summary>GW</summary>
    Public Const S02_DCITEM_ARM_1GW As String = "GW"
    ''' <summary>C1(仮)</summary>
    Public Const S02_DCITEM_ARM_2C1 As String = "C1"
    ''' <summary>C2(仮)</summary>
    Public Const S02_DCITEM_ARM_2C2 As String = "C2"
    ''' <summary>C3(仮)</summary>
    Public Const S02_DCITEM_ARM_2C3 As String = "C3"

#End Region

#Region "S03-データソース辞書キー"

    ''' <summary>支持点高低差条件</summary>
    Public Const S03_DT_CN_SKOUTEISA As String = "支持点高低差条件"
    ''' <summary>Cウェイト+延線ヨーク等重量</summary>
    Public Const S03_DT_CN_CWEY_WEIGHT As String = "Cウェイト+延線ヨーク等重量"
    ''' <summary>使用金車重量</summary>
    Public Const S03_DT_CN_KINSYA_MAXWEIGHT As String = "使用金車重量"
    ''' <summary>アーム負担作業員重量</summary>
    Public Const S03_DT_CN_ARM_HUTANJYUURYOU As String = "アーム負担作業員重量"
    ''' <summary>金車抵抗係数(電力線)</summary>
    Public Const S03_DT_CN_KINSYA_TKEISUU_PL As String = "金車抵抗係数(電力線)"
    ''' <summary>金車抵抗係数(ワイヤ)</summary>
    Public Const S03_DT_CN_KINSYA_TKEISUU_WR As String = "金車抵抗係数(ワイヤ)"
    ''' <summary>金車種別</summary>
    Public Const S03_DT_CN_KINSYA_SYUBETSU As String = "金車種別"
    ''' <summary>同時延線条数</summary>
    Public Const S03_DT_CN_DOUJIJYOUSUU As String = "同時延線条数"
    ''' <summary>延線ワイヤロープ安全率</summary>
    Public Const S03_DT_CN_EWR_ANZENRITSU As String = "延線ワイヤロープ安全率"
    ''' <summary>金車コード安全率</summary>
    Public Const S03_DT_CN_KINSYA_CODE_ANZENRITSU As String = "金車コード安全率"

#End Region

#Region "S03-H-01-1必要延線張力-データソース辞書キー"

    ''' <summary>検　討　条　件</summary>
    Public Const NEEDST_DT_CN_KENTOU As String = "検討条件"
    ''' <summary>Toh</summary>
    Public Const NEEDST_DT_CN_TOH As String = "Toh"
    ''' <summary>Tdh</summary>
    Public Const NEEDST_DT_CN_TDH As String = "Tdh"
    ''' <summary>TdHチェック済み数値</summary>
    Public Const H_HOSEI_TDH As String = "TdhHoseiH"
    ''' <summary>Td1</summary>
    Public Const NEEDST_DT_CN_TD1 As String = "Td1"
    ''' <summary>Td2</summary>
    Public Const NEEDST_DT_CN_TD2 As String = "Td2"
    ''' <summary>Td3</summary>
    Public Const NEEDST_DT_CN_TD3 As String = "Td3"
    ''' <summary>Td4</summary>
    Public Const NEEDST_DT_CN_TD4 As String = "Td4"

#End Region

#Region "S03-H-02-1必要延線張力-データソース辞書キー"

    ''' <summary>No～No</summary>
    Public Const ENSENST_DT_CN_NONO As String = "No～No"
    ''' <summary>Toh1</summary>
    Public Const ENSENST_DT_CN_TO1 As String = "Toh1"
    ''' <summary>Toh2</summary>
    Public Const ENSENST_DT_CN_TO2 As String = "Toh2"
    ''' <summary>Toh3</summary>
    Public Const ENSENST_DT_CN_TO3 As String = "Toh3"
    ''' <summary>Toh4</summary>
    Public Const ENSENST_DT_CN_TO4 As String = "Toh4"
    ''' <summary>Toh0</summary>
    Public Const ENSENST_DT_CN_TOO As String = "Toh0"
    ''' <summary>＊</summary>
    Public Const ENSENST_DT_CN_RIKAKU As String = "＊"
    ''' <summary>Toh</summary>
    Public Const ENSENST_DT_CN_TOH As String = "Toh"
    ''' <summary>Tsh0</summary>
    Public Const ENSENST_DT_CN_TSH0 As String = "Tsh0"
    ''' <summary>Tsx0</summary>
    Public Const ENSENST_DT_CN_TSX0 As String = "Tsx0"

#End Region

#Region "S03-Y-02 延線引留金具選定表-データソース辞書キー"

    ''' <summary>
    ''' Column texts for the S03-Y-02 table. Its tower-number column is "No", whereas
    ''' KARIAGE_DT_CN_TNO below uses "鉄塔番号", so a table built with one set's number column is not
    ''' found under the other's text.
    ''' </summary>
    Public Const ENSENSHIJI_DT_CN_TNO As String = "No"
    ''' <summary>
    ''' Ts1 to Ts4 form a run of four columns that differ only in their final digit, with Te
    ''' standing outside that run; renaming one of them breaks any match on the old text.
    ''' </summary>
    Public Const ENSENSHIJI_DT_CN_TS1 As String = "Ts1"
    Public Const ENSENSHIJI_DT_CN_TS2 As String = "Ts2"
    Public Const ENSENSHIJI_DT_CN_TS3 As String = "Ts3"
    Public Const ENSENSHIJI_DT_CN_TS4 As String = "Ts4"
    Public Const ENSENSHIJI_DT_CN_TE As String = "Te"

#End Region

#Region "S04-H-01 裸線状態の検討-データソース辞書キー"

    ''' <summary>
    ''' Column texts for the S04-H-01 table, arranged as two groups of three: Vw, Vt and V with
    ''' suffix 1, then the same three with suffix 2.
    ''' </summary>
    Public Const UDEGANE_DT_CN_TNO As String = "No"
    Public Const UDEGANE_DT_CN_VW1 As String = "Vw1"
    Public Const UDEGANE_DT_CN_VT1 As String = "Vt1"
    ''' <summary>
    ''' "V1" and "V2" recur in the DROPETENSION and KINSYA_YHURE sets, so only the table they are
    ''' applied to separates these constants from those.
    ''' </summary>
    Public Const UDEGANE_DT_CN_V1 As String = "V1"
    Public Const UDEGANE_DT_CN_VW2 As String = "Vw2"
    Public Const UDEGANE_DT_CN_VT2 As String = "Vt2"
    Public Const UDEGANE_DT_CN_V2 As String = "V2"
#End Region

#Region "S04-H-02 金車台付けロープの計算-データソース辞書キー"

    ''' <summary>
    ''' Column texts for the S04-H-02 table, with V, H and G carrying suffix 1 and then suffix 2, in
    ''' the same two-group layout as the S04-H-01 set.
    ''' </summary>
    Public Const DROPETENSION_DT_CN_TNO As String = "No"
    Public Const DROPETENSION_DT_CN_V1 As String = "V1"
    Public Const DROPETENSION_DT_CN_H1 As String = "H1"
    Public Const DROPETENSION_DT_CN_G1 As String = "G1"
    Public Const DROPETENSION_DT_CN_V2 As String = "V2"
    Public Const DROPETENSION_DT_CN_H2 As String = "H2"
    Public Const DROPETENSION_DT_CN_G2 As String = "G2"

    ''' <summary>
    ''' Keys for the S04-H-02 safety-factor values, apart from the per-tower columns above. The same
    ''' four texts are declared again as K_DROPE_ANRITSU_* below, so both sets address identical
    ''' keys, and the two sets stay equal only while each change is made in both places.
    ''' </summary>
    Public Const DROPE_ANRITSU_DT_CN_KIND As String = "金車台付けロープ(安)"
    Public Const DROPE_ANRITSU_DT_CN_SKAJYUU As String = "金車台付けロープの切断荷重(安)"
    Public Const DROPE_ANRITSU_DT_CN_MAXKDROPE_T As String = "最大金車台付けロープ張力(安)"
    Public Const DROPE_ANRITSU_DT_CN_ANRITSU As String = "金車台付けロープ安全率(安)"

#End Region

#Region "S04-H-03 金車のふれ角の検討-データソース辞書キー"

    Public Const KINSYA_YHURE_DT_CN_TNO As String = "No"
    Public Const KINSYA_YHURE_DT_CN_V1 As String = "V1"
    Public Const KINSYA_YHURE_DT_CN_H1 As String = "H1"
    Public Const KINSYA_YHURE_DT_CN_I1 As String = "I1"
    Public Const KINSYA_YHURE_DT_CN_V2 As String = "V2"
    Public Const KINSYA_YHURE_DT_CN_H2 As String = "H2"
    Public Const KINSYA_YHURE_DT_CN_I2 As String = "I2"


#End Region

#Region "S04-K-02 馬力・延線並列速度の検討-カテナリー線長の変化-データソース辞書キー"

    ''' <summary>
    ''' Column texts for the catenary-length table, in two parallel groups: ARH1, ARH2, ARH and FIH,
    ''' then ART1, ART2, ART and FIT, where the H and T endings pair each column with its
    ''' counterpart.
    ''' </summary>
    Public Const KATENARY_DT_CN_TNO As String = "No"
    Public Const KATENARY_DT_CN_ARH1 As String = "ARH1"
    Public Const KATENARY_DT_CN_ARH2 As String = "ARH2"
    Public Const KATENARY_DT_CN_ARH As String = "ARH"
    Public Const KATENARY_DT_CN_FIH As String = "FIH"
    Public Const KATENARY_DT_CN_ART1 As String = "ART1"
    Public Const KATENARY_DT_CN_ART2 As String = "ART2"
    Public Const KATENARY_DT_CN_ART As String = "ART"
    Public Const KATENARY_DT_CN_FIT As String = "FIT"

#End Region

#Region "S04-K-02 馬力・延線並列速度の検討-巻き取り速度・必要馬力-データソース辞書キー"

    ''' <summary>
    ''' Column texts for the winding-speed table. The constant names do not follow their texts: TA1
    ''' holds "Th", DIP1 "dh" and YHA1 "Lh", and the suffix-2 names hold the "t" forms "Tt", "dt"
    ''' and "Lt". Any lookup matches on these texts, not on the names.
    ''' </summary>
    Public Const CHIDO_DT_CN_TNO As String = "No"
    Public Const CHIDO_DT_CN_TA1 As String = "Th"
    Public Const CHIDO_DT_CN_DIP1 As String = "dh"
    ''' <summary>
    ''' SITH and SITT hold "Shitah" and "Shitat", completing the h/t pairing of the two four-column
    ''' groups.
    ''' </summary>
    Public Const CHIDO_DT_CN_SITH As String = "Shitah"
    Public Const CHIDO_DT_CN_YHA1 As String = "Lh"
    Public Const CHIDO_DT_CN_TA2 As String = "Tt"
    Public Const CHIDO_DT_CN_DIP2 As String = "dt"
    Public Const CHIDO_DT_CN_SITT As String = "Shitat"
    Public Const CHIDO_DT_CN_YHA2 As String = "Lt"

#End Region

#Region "L 計算結果-観測径間のみ-"

#Region "L-01 計算例-データグリッドビュー定数-"

    ''' <summary>No.</summary>
    Public Const R_KE1_DGV_CN_NO As String = "No"
    ''' <summary>鉄塔番号</summary>
    Public Const R_KE1_DGV_CN_TNO As String = "鉄塔番号"
    ''' <summary>L1</summary>
    Public Const R_KE1_DGV_CN_L1 As String = "L1"
    ''' <summary>L2</summary>
    Public Const R_KE1_DGV_CN_L2 As String = "L2"
    ''' <summary>L3</summary>
    Public Const R_KE1_DGV_CN_L3 As String = "L3"
    ''' <summary>θ（°）[double]</summary>
    Public Const R_KE1_DGV_CN_SHITA1 As String = "θ(°)"
    ''' <summary>θ(’)[double]</summary>
    Public Const R_KE1_DGV_CN_SHITA2 As String = "θ(’)"

    ''' <summary>θ(°')[string]</summary>
    Public Const R_KE1_DGV_CN_SHITA As String = "θ(°')"

#End Region

#Region "L-01 計算例-データグリッドビュー定数-"

    ''' <summary>No～No[string]</summary>
    Public Const R_KE2_DGV_CN_NONO As String = "No～No"
    ''' <summary>H</summary>
    Public Const R_KE2_DGV_CN_H As String = "H"
    ''' <summary>S</summary>
    Public Const R_KE2_DGV_CN_S As String = "S"
    ''' <summary>a</summary>
    Public Const R_KE2_DGV_CN_A As String = "a"
    ''' <summary>b</summary>
    Public Const R_KE2_DGV_CN_B As String = "b"
    ''' <summary>Tko</summary>
    Public Const R_KE2_DGV_CN_TKO As String = "Tko"
    ''' <summary>d</summary>
    Public Const R_KE2_DGV_CN_D As String = "d"

#End Region

#End Region

    ''' <summary>
    ''' No instance can be created; every member is Const or Shared ReadOnly and is reached through
    ''' the class name, as ClsDB does with ClsCH.PLCDATA_DIR and the mdb names.
    ''' </summary>
    Private Sub New()
    End Sub

#Region "S01-仮上げ初期量 S01-データソース辞書キー"

    ''' <summary>支持点高低差</summary>
    Public Const KS01_DT_CN_SKOUTEISA As String = "支持点高低差"
    ''' <summary>使用金車重量</summary>
    Public Const KS01_DT_CN_KINSYA_WEIGHT As String = "使用金車重量"
    ''' <summary>作業員重量</summary>
    Public Const KS01_DT_CN_SAGYOUIN_WEIGHT As String = "作業員重量"
    ''' <summary>電力線</summary>
    Public Const KS01_DT_CN_POWERLINE As String = "電力線"
    ''' <summary>同時仮上げ条数</summary>
    Public Const KS01_DT_CN_DOUJI_ENSENSUU As String = "同時仮上げ条数"
    ''' <summary>金車コードの安全率</summary>
    Public Const KS01_DT_CN_KINSYACODE_ANRITSU As String = "金車コードの安全率"

#End Region

#Region "S02-仮上げ初期量 S02-データソース辞書キー"

    ''' <summary>仮上げアーム</summary>
    Public Const KS02_DT_CN_KARIAGE_ARM As String = "仮上げアーム"
    ''' <summary>仮上げ方向</summary>
    Public Const KS02_DT_CN_KARIAGE_HOUKOU As String = "仮上げ方向"
    ''' <summary>仮上げ開始径間番号</summary>
    Public Const KS02_DT_CN_KARIAGE_START_KNO As String = "仮上げ開始径間番号"
    ''' <summary>仮上げ時(後)観測径間番号</summary>
    Public Const KS02_DT_CN_KARIAGE_KANSOKU_KNO As String = "仮上げ時(後)観測径間番号"
    ''' <summary>仮上げ径間緊線張力_CGS</summary>
    Public Const KS02_DT_CN_KANSOKU_KEIKAN_KINSENT_CGS As String = "仮上げ径間緊線張力_CGS"
    ''' <summary>仮上げ径間緊線張力_SI</summary>
    Public Const KS02_DT_CN_KANSOKU_KEIKAN_KINSENT_SI As String = "仮上げ径間緊線張力_SI"
    ''' <summary>観測温度</summary>
    Public Const KS02_DT_CN_KANSOKU_TEMP As String = "観測温度"

#End Region

#Region "K-01 裸線状態の検討"

    ''' <summary>仮上げ張力/緊線張力</summary>
    Public Const KS02_DT_CN_KARIAGE_KINSEN_T As String = "仮上げ張力/緊線張力"

#End Region

#Region "K-02 金車台付けロープの計算"

    ''' <summary>仮上げ時(後)金車抵抗係数</summary>
    Public Const KS02_DT_CN_KARIAGE_KINSYA_TEIKOU As String = "仮上げ時(後)金車抵抗係数"

#End Region

#Region "K-03 仮上げ時の強度計算 K-01-1-データソース辞書キー"

    ''' <summary>
    ''' Column texts for the K-03 K-01-1 table. The tower-number column here is "鉄塔番号", the same
    ''' text as S01_E1_DGV_CN_TNO and R_KE1_DGV_CN_TNO, and unlike the "No" used by the S03 and S04
    ''' sets.
    ''' </summary>
    Public Const KARIAGE_DT_CN_TNO As String = "鉄塔番号"
    ''' <summary>
    ''' TF is followed by Vw, Vt and V, which are the unsuffixed forms of the texts that the
    ''' S04-H-01 set carries with suffixes 1 and 2.
    ''' </summary>
    Public Const K_UDEGANE_DT_CN_TF As String = "TF"
    Public Const K_UDEGANE_DT_CN_VW As String = "Vw"
    Public Const K_UDEGANE_DT_CN_VT As String = "Vt"
    Public Const K_UDEGANE_DT_CN_V As String = "V"

#End Region

#Region "K-03 仮上げ時の強度計算 K-02-1-データソース辞書キー"

    ''' <summary>
    ''' "V" is held by three constants here (K_UDEGANE, K_DAITSUKE_ROPE and K_KINSYA_HUREKAKU) and
    ''' "H" by two, so these constants can be told apart only by the table they are applied to.
    ''' </summary>
    Public Const K_DAITSUKE_ROPE_DT_CN_V As String = "V"
    Public Const K_DAITSUKE_ROPE_DT_CN_H As String = "H"
    Public Const K_DAITSUKE_ROPE_DT_CN_G As String = "G"

#End Region

#Region "K-03-02仮上げ時の強度計算-金車台付けロープ-データソース辞書キー"

    ''' <summary>
    ''' These four texts equal the DROPE_ANRITSU_* values above, character for character, so either
    ''' set finds the same keys.
    ''' </summary>
    Public Const K_DROPE_ANRITSU_DT_CN_KIND As String = "金車台付けロープ(安)"
    Public Const K_DROPE_ANRITSU_DT_CN_SKAJYUU As String = "金車台付けロープの切断荷重(安)"
    Public Const K_DROPE_ANRITSU_DT_CN_MAXKDROPE_T As String = "最大金車台付けロープ張力(安)"
    Public Const K_DROPE_ANRITSU_DT_CN_ANRITSU As String = "金車台付けロープ安全率(安)"

#End Region

#Region "K-03-03 仮上げ時の強度計算-金車のふれ角、器具強度-データソース辞書キー"

    ''' <summary>
    ''' The K-03-03 set uses "η" as its third column, where the S04-H-03 set uses "I1" and "I2".
    ''' </summary>
    Public Const K_KINSYA_HUREKAKU_DT_CN_V As String = "V"
    Public Const K_KINSYA_HUREKAKU_DT_CN_H As String = "H"
    Public Const K_KINSYA_HUREKAKU_DT_CN_E As String = "η"

#End Region

#Region "K-03-04 仮上げ時の強度計算-カテナリー線長の変化-データソース辞書キー"

    ''' <summary>
    ''' Greek-letter texts αd, αe, α and φ. Matching depends on these exact non-ASCII characters, so
    ''' the source encoding must keep them intact.
    ''' </summary>
    Public Const K_KATENARY_DT_CN_ALPHAD As String = "αd"
    Public Const K_KATENARY_DT_CN_ALPHAE As String = "αe"
    Public Const K_KATENARY_DT_CN_ALPHA As String = "α"
    Public Const K_KATENARY_DT_CN_FAI As String = "φ"

#End Region

#Region "CwPos_ConstantArray"

    ''' <summary>
    ''' A run of the ellipsis character alone, the same fill character that follows the marker in
    ''' each CwPos entry.
    ''' </summary>
    Public Shared ReadOnly CwPosAllHiki As String = "………………………………………………………………………………………………………………………………………………………………………………………………………"

    ''' <summary>
    ''' A run of hyphens alone, the same character that precedes the marker in each CwPos entry.
    ''' </summary>
    Public Shared ReadOnly CwPosAllTsuke As String = "-----------------------------------------------------------------------------------------------------------------------------------------------------"

    ''' <summary>
    ''' Twenty-one strings, index 0 to 20. Each is a hyphen run, one "*" and then an ellipsis run.
    ''' The marker sits further right in each later entry: index 0 has two hyphens before it, index
    ''' 1 has ten, index 2 has seventeen, and so on. An index outside 0 to 20 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Shared ReadOnly CwPos() As String = {"--*…………………………………………………………………………………………………………………………………………………………………………………………………",
                                                "----------*………………………………………………………………………………………………………………………………………………………………………………………",
                                                "-----------------*………………………………………………………………………………………………………………………………………………………………………………",
                                                "------------------------*……………………………………………………………………………………………………………………………………………………………………",
                                                "-------------------------------*……………………………………………………………………………………………………………………………………………………………",
                                                "--------------------------------------*…………………………………………………………………………………………………………………………………………………",
                                                "---------------------------------------------*…………………………………………………………………………………………………………………………………………",
                                                "----------------------------------------------------*………………………………………………………………………………………………………………………………",
                                                "-----------------------------------------------------------*………………………………………………………………………………………………………………………",
                                                "------------------------------------------------------------------*……………………………………………………………………………………………………………",
                                                "-------------------------------------------------------------------------*……………………………………………………………………………………………………",
                                                "--------------------------------------------------------------------------------*…………………………………………………………………………………………",
                                                "---------------------------------------------------------------------------------------*…………………………………………………………………………………",
                                                "----------------------------------------------------------------------------------------------*………………………………………………………………………",
                                                "-----------------------------------------------------------------------------------------------------*………………………………………………………………",
                                                "------------------------------------------------------------------------------------------------------------*……………………………………………………",
                                                "-------------------------------------------------------------------------------------------------------------------*……………………………………………",
                                                "--------------------------------------------------------------------------------------------------------------------------*…………………………………",
                                                "---------------------------------------------------------------------------------------------------------------------------------*…………………………",
                                                "----------------------------------------------------------------------------------------------------------------------------------------*………………",
                                                "-----------------------------------------------------------------------------------------------------------------------------------------------*………"}

#End Region

End Class
