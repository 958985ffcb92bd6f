' Declares an ActiveReports 3 report class that holds its layout controls as Friend WithEvents
' fields: two lines, one page break and many text boxes, most of them in series that share a
' prefix and a two-digit number. It also holds private state: several DataTables, references to
' two form instances, a Boolean flag and an Integer counter. The DesignerGenerated attribute marks
' the class as managed by the report designer, so the control fields must stay in step with the
' designer layout. Every private field starts at its type default (Nothing, False or 0) until code
' assigns it.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S3_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' These are line controls drawn on the report. WithEvents lets handlers attach to them through
    ''' Handles clauses, and Friend scope makes them reachable from any code in the same assembly;
    ''' both hold for every control field below.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' There are twenty-one text boxes with zero-padded suffixes 01 to 21. The txtT1Tsd, txtT1Tse
    ''' and txtT3Tsd series below use the same 01 to 21 run, so each suffix here has one counterpart
    ''' of the same number in each of those series.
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
    Friend WithEvents TextBox1037 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT1Tsd series runs 01 to 21 with no gaps, matching the txtTNo suffixes one for one.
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
    ''' The txtT1Tse series also runs 01 to 21. Its suffixes line up with txtT1Tsd and txtTNo.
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
    ''' Only suffixes 01 to 03 are declared for txtT1To, so any name built from this prefix with a
    ''' higher number has no field here.
    ''' </summary>
    Friend WithEvents txtT1To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT2Tse series is declared only for suffixes 13 to 21, nine fields, rather than
    ''' starting at 01 like the T1 series.
    ''' </summary>
    Friend WithEvents txtT2Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox110 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT2To series runs 01 to 20, one shorter than the 21-member series above. Suffix 21 has
    ''' no field for this prefix.
    ''' </summary>
    Friend WithEvents txtT2To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox131 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT2Dip series runs 01 to 20, matching the length of txtT2To.
    ''' </summary>
    Friend WithEvents txtT2Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox152 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT3Tsd series runs 01 to 21 and repeats the numbering of txtT1Tsd.
    ''' </summary>
    Friend WithEvents txtT3Tsd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT4Dip series starts at 47 and ends at 60, fourteen fields, so its numbers do not line
    ''' up with the 01-based series above.
    ''' </summary>
    Friend WithEvents txtT4Dip47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox1061 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' An ActiveReports PageBreak control starts a new page at its vertical position within its
    ''' section. Moving it in the layout changes where the output splits across pages.
    ''' </summary>
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    ''' <summary>
    ''' Each of these four fields stands alone. txtT2Tse52 and txtT2Dip49 carry numbers outside the
    ''' 13 to 21 and 01 to 20 ranges declared for their prefixes above. txtT1Dip07 and txtT4Tsd28
    ''' have no series of the same prefix at all.
    ''' </summary>
    Friend WithEvents txtT1Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Tsd28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip49 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The DataTable fields start as Nothing. Reading rows or columns from one before it is
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Private _dtSylerex As DataTable                   '延線端情報データテーブル
    Private _dtTsxh As DataTable                    '事故送電線名情報データーテーブル（親レポート送り）
    Private _dtTsx As DataTable                     '事故送電線電圧情報データテーブル
    Private _dtTsh As DataTable                     '健全送電線電圧情報データテーブル
    ''' <summary>
    ''' The E-suffixed table and its plain twin carry the same label (塔脚 here, クロス点 for the pair
    ''' below). They are still separate fields, so assigning one leaves the other Nothing.
    ''' </summary>
    Private _dtTohE As DataTable                  '塔脚
    Private _dtToh As DataTable                  '塔脚
    Private _dtDipE As DataTable               'クロス点
    Private _dtDip As DataTable               'クロス点
    ''' <summary>
    ''' These hold references to two form instances and are Nothing until assigned. While they are
    ''' set, those form objects stay reachable for as long as the report object is.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    Private _IstFrmESPT As FrmESPT
    ''' <summary>
    ''' _printTani starts as False and _fetchCount starts at 0, the Visual Basic defaults for
    ''' Boolean and Integer, so any logic reading them before assignment sees those values.
    ''' </summary>
    Private _printTani As Boolean
    Private _fetchCount As Integer

End Class
