' Declares the design-time controls and private state of a report class built on ActiveReports 3.
' The controls are Friend WithEvents fields: three Line objects, one PageBreak, and TextBox fields
' that mostly come in numbered series grouped by a T1, T2 or T3 prefix. Every series except
' txtT1To01–03 is followed by one TextBox with a plain numeric name. Below the controls are eight
' DataTable fields, two form references, a Boolean and an Integer. All of these are private and
' none is initialized here, so each starts at its type's default (Nothing, False or 0) in every
' new report instance.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Declaring a control WithEvents lets methods attach to its events through a Handles clause.
    ''' Assigning a different object to the field moves those handlers to the new object. Friend
    ''' access means any code in the same assembly can reach the control, not just this class.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The txtTNo series runs 01 to 21, so it has 21 boxes. That count matches txtT1Tsd01–21,
    ''' txtT1Tse01–21 and txtT3Tsd22–42 (42 − 22 + 1 = 21). Keep these series the same length when
    ''' adding or removing a box from any one of them.
    ''' </summary>
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox1037, txtJyoutaiNo and txtPosition are single boxes that belong to no numbered
    ''' series. TextBox1037 is the one that directly follows the txtTNo series, the same way the
    ''' other series are each followed by one numerically named box.
    ''' </summary>
    Friend WithEvents TextBox1037 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1Tsd series is numbered 01–21, giving 21 boxes, and it is followed by the single
    ''' TextBox22.
    ''' </summary>
    Friend WithEvents txtT1Tsd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1Tse series repeats the 01–21 numbering of txtT1Tsd, so each index appears once in
    ''' both series. It is followed by the single TextBox44.
    ''' </summary>
    Friend WithEvents txtT1Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox44 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1To series has only three boxes, 01–03. The T2 fields that follow do not begin at
    ''' 01: their numbering starts at 21 or 39.
    ''' </summary>
    Friend WithEvents txtT1To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT2Tse series holds only four boxes, 39 to 42, and is followed by the single
    ''' TextBox478.
    ''' </summary>
    Friend WithEvents txtT2Tse39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox478 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT2To series runs 21–40, giving 40 − 21 + 1 = 20 boxes. It is followed by the single
    ''' TextBox499.
    ''' </summary>
    Friend WithEvents txtT2To21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox499 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT2Dip series uses the same 21–40 range as txtT2To, so each index from 21 through 40
    ''' appears once in both series. It is followed by the single TextBox520.
    ''' </summary>
    Friend WithEvents txtT2Dip21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox520 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT3Tsd series runs 22–42, giving 21 boxes, the same count as txtT1Tsd01–21 shifted up
    ''' by 21. It is followed by the single TextBox542.
    ''' </summary>
    Friend WithEvents txtT3Tsd22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox542 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT3Tse series has two separate ranges: 22–25 (4 boxes) and 53–63 (11 boxes), for 15 in
    ''' total. No field exists for indices 26 through 52. The series is followed by the single
    ''' TextBox932.
    ''' </summary>
    Friend WithEvents txtT3Tse22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox932 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT3To series runs 41–60, giving 20 boxes. Its numbering continues directly after
    ''' txtT2To21–40. It is followed by the single TextBox953.
    ''' </summary>
    Friend WithEvents txtT3To41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox953 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT3Dip series shares the 41–60 range of txtT3To and continues after txtT2Dip21–40. It
    ''' holds 20 boxes and is followed by the single TextBox974.
    ''' </summary>
    Friend WithEvents txtT3Dip41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox974 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line9 is the third Line field, after Line1 and Line2. PageBreak1 is an ActiveReports
    ''' PageBreak control, which starts a new page at its position within its section when the
    ''' report renders.
    ''' </summary>
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak

    ''' <summary>
    ''' The eight DataTable fields are declared without an initializer, so each holds Nothing until
    ''' some method of this class assigns a table. Reading rows or columns from one before that
    ''' assignment raises a NullReferenceException.
    ''' </summary>
    Private _dtSylerex As DataTable
    Private _dtTsxh As DataTable
    Private _dtTsx As DataTable
    Private _dtTsh As DataTable
    ''' <summary>
    ''' _dtTohE and _dtToh are separate fields, as are _dtDipE and _dtDip. Assigning one field of a
    ''' pair leaves the other unchanged.
    ''' </summary>
    Private _dtTohE As DataTable
    Private _dtToh As DataTable
    Private _dtDipE As DataTable
    Private _dtDip As DataTable

    ''' <summary>
    ''' Both form references start as Nothing in every new instance. Because they are Private, only
    ''' members of this class can set them or read them.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    Private _IstFrmESPT As FrmESPT

    ''' <summary>
    ''' _printTani starts as False in each new report instance because it has no initializer.
    ''' </summary>
    Private _printTani As Boolean
    ''' <summary>
    ''' _fetchCount is an instance field starting at 0. Each new report object therefore begins its
    ''' own count, and separate instances never share a value.
    ''' </summary>
    Private _fetchCount As Integer

End Class
