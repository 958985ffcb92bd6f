<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Friend WithEvents txtT1To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox45 sits between the To and Dip runs. Its name is a bare number that follows no
    ''' T-block pattern, so code that finds boxes by a prefix such as txtT1To or txtT1Dip will not
    ''' reach it.
    ''' </summary>
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Dip run has 20 boxes per page, the same as To. Page two continues it at 21 to 40.
    ''' </summary>
    Friend WithEvents txtT1Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox66 closes the T1 Dip run. Like TextBox45, its name has no T-block prefix, so a lookup
    ''' by prefix and index skips it.
    ''' </summary>
    Friend WithEvents TextBox66 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The T2 block repeats the T1 layout: Tsd 21, Tse 21, To 20, Dip 20, which is 82 boxes per
    ''' block per page. With three blocks that is 246 figure boxes per page and 492 over both pages.
    ''' </summary>
    Friend WithEvents txtT2Tsd01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This Tsd run has 21 boxes, txtT2Tsd01 to txtT2Tsd21, one more than each To or Dip run. A
    ''' loop sized for the 20 To boxes would leave txtT2Tsd21 untouched.
    ''' </summary>
    Friend WithEvents txtT2Tsd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tsd21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox88 separates the Tsd and Tse runs of the T2 block. It carries a number-only name, so
    ''' a lookup by T2 prefix does not match it.
    ''' </summary>
    Friend WithEvents TextBox88 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The T2 Tse suffixes start at 01. Box n therefore matches entry n directly, with no offset;
    ''' for example, entry 7 goes to txtT2Tse07.
    ''' </summary>
    Friend WithEvents txtT2Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse11 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The T3 Tse run is numbered 26 to 42, which is 17 boxes. The suffix alone, not the box's
    ''' place in the list, decides which entry it holds: entry 26 maps to txtT3Tse26, and entry 1
    ''' matches no box here.
    ''' </summary>
    Friend WithEvents txtT3Tse26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox564 ends the T3 Tse run. It follows the same bare-number naming as the other
    ''' separators between runs.
    ''' </summary>
    Friend WithEvents TextBox564 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The page-two T3 To run covers 21 to 40, with an offset of +20.
    ''' </summary>
    Friend WithEvents txtT3To21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' With the +20 offset, the 15th entry on this page lands in txtT3To35. An index computed
    ''' without the offset, such as 15, names txtT3To15, which is not among the T3 To boxes declared
    ''' in this class.
    ''' </summary>
    Friend WithEvents txtT3To22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To40 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox585 separates the T3 To and Dip runs. It has no T-block prefix, so it stays outside
    ''' any prefix-and-index lookup.
    ''' </summary>
    Friend WithEvents TextBox585 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The page-two T3 Dip run covers 21 to 40, with an offset of +20.
    ''' </summary>
    Friend WithEvents txtT3Dip21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The T3 Dip suffixes line up one-for-one with the T3 To suffixes, 21 to 40. A row whose To
    ''' value goes to txtT3To28 therefore has txtT3Dip28 as its Dip counterpart by name.
    ''' </summary>
    Friend WithEvents txtT3Dip22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip40 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox606 follows the last T3 Dip box. It keeps the bare-number naming of the other
    ''' separators.
    ''' </summary>
    Friend WithEvents TextBox606 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line6 is a Line control, not a TextBox, and has no Text property. Code that walks the
    ''' report's controls and uses DirectCast to treat each one as a TextBox throws
    ''' InvalidCastException when it reaches this one, so it must test the type first.
    ''' </summary>
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line

#Region "メンバー変数"

    ''' <summary>宣言された設定データを保持します。</summary>
    Private _dtSylerex As DataTable

    ''' <summary>施工情報を保持します。</summary>
    Private _dtTsxh As DataTable

    ''' <summary>送コイル情報を保持します。</summary>
    Private _dtTsx As DataTable

    ''' <summary>送ハンガー情報を保持します。</summary>
    Private _dtTsh As DataTable

    ''' <summary>添架状態変更後情報を保持します。</summary>
    Private _dtTohE As DataTable

    ''' <summary>添架情報を保持します。</summary>
    Private _dtToh As DataTable

    ''' <summary>電柱情報(状態変更後)を保持します。</summary>
    Private _dtDipE As DataTable

    ''' <summary>電柱情報を保持します。</summary>
    Private _dtDip As DataTable

    ''' <summary>
    ''' ArrayList stores items as Object. Every item read back needs a cast, and an item of the
    ''' wrong type is only caught at that cast, not when it is added.
    ''' </summary>
    Private _AryTettouNo As ArrayList

    ''' <summary>
    ''' Twelve source tables, one per figure group. The T-digit and group name in each field match
    ''' the box prefixes; for example, _dtTo2Source matches txtT2To01 to txtT2To40 by name. All
    ''' twelve are Nothing until assigned, so reading rows from one before it is set throws
    ''' NullReferenceException.
    ''' </summary>
    Private _dtTsd1Source As DataTable
    ''' <summary>
    ''' These source tables are plain, non-ReadOnly fields, unlike _printTani. Any member of the
    ''' class can therefore reassign them after construction.
    ''' </summary>
    Private _dtTsd2Source As DataTable
    Private _dtTsd3Source As DataTable
    Private _dtTse1Source As DataTable
    Private _dtTse2Source As DataTable
    Private _dtTse3Source As DataTable
    ''' <summary>
    ''' The To sources are kept per T-digit, as are the Tsd, Tse and Dip sources. A single box run
    ''' is matched by name to exactly one of the twelve tables; for example, txtT1To04 to txtT1To20
    ''' match _dtTo1Source.
    ''' </summary>
    Private _dtTo1Source As DataTable
    Private _dtTo2Source As DataTable
    Private _dtTo3Source As DataTable
    Private _dtDip1Source As DataTable
    Private _dtDip2Source As DataTable
    Private _dtDip3Source As DataTable

    ''' <summary>呼び出し元フォームを保持します。</summary>
    Private _IstFrmMain As FrmSylerexMain

    ''' <summary>[INXS稼働中は未使用]呼び出し元フォームを保持します。</summary>
    Private _IstFrmESPT As FrmESPT

    ''' <summary>帳票に単位を表示する場合、True</summary>
    Private ReadOnly _printTani As Boolean


#End Region
    ''' <summary>
    ''' Declared outside the member region and never initialized here, so every new report instance
    ''' starts it at 0, the Visual Basic default for Integer. Being Private, only members of this
    ''' class, in this file or its other partial files, can change it.
    ''' </summary>
    Private _fetchCount As Integer

End Class
