' Declares the layout controls and working state of an ActiveReports 3 report class. The page is
' split into header, detail and footer sections. The controls form three parallel blocks, each
' holding 21 numbered txtTNo boxes, 21 numbered txtV boxes, one generic TextBox, a txtPosition
' box, a txtJyoutaiNo box and separator lines. Alongside the controls sit references to two caller
' forms, a flag, three DataTables and an Integer counter, none of which is assigned in this class
' body. The Dispose override only forwards to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptTUSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The three section fields are WithEvents, so section events can be bound to them with Handles
    ''' clauses; reassigning a field moves those bindings to the new instance.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Line1 is the separator declared with the first block; Line2, Line4 and Line3 with Line6 open
    ''' the other three groups of declarations.
    ''' </summary>
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtTNo01 to txtTNo21 make up the first block. In every block the suffix runs from 21*(k-1)+1
    ''' to 21*k, so block 2 is 22 to 42 and block 3 is 43 to 63.
    ''' </summary>
    Private WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo14 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo15 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo17 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo18 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line2 comes straight after the last first-block TNo box and before the first-block V boxes,
    ''' so it is grouped with that V row.
    ''' </summary>
    Private WithEvents Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' TextBox1 keeps its default name and falls outside the numbered series, so any lookup by name
    ''' must use the literal name.
    ''' </summary>
    Private WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtV01 to txtV21 use the same suffixes as txtTNo01 to txtTNo21, so a V box and a TNo box
    ''' with equal numbers belong to the same column of a block.
    ''' </summary>
    Private WithEvents txtV01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV11 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV12 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV13 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV14 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV15 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV16 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV17 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV18 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV19 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox2 is declared between txtV20 and txtV21. Field order here does not follow the
    ''' numbering, so locate controls by name, not by their position in this list.
    ''' </summary>
    Private WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtPosition and txtJyoutaiNo close the first block; the second and third blocks repeat them
    ''' with suffixes 2 and 3.
    ''' </summary>
    Private WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line4 starts the second group of declarations, just as Line1 starts the first.
    ''' </summary>
    Private WithEvents Line4 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtTNo22 to txtTNo42 continue the numbering where the first block stopped, so the suffix
    ''' rises across blocks instead of restarting at 01.
    ''' </summary>
    Private WithEvents txtTNo22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo28 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo29 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo30 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo31 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo32 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo33 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo34 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo35 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo36 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo37 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo38 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo39 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo40 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo41 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line5 takes the same place in the second block that Line2 takes in the first.
    ''' </summary>
    Private WithEvents Line5 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' TextBox24 is the second block's counterpart of TextBox1, although its number does not match
    ''' the block's suffix range.
    ''' </summary>
    Private WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtV22 to txtV42 pair with txtTNo22 to txtTNo42 by equal suffix.
    ''' </summary>
    Private WithEvents txtV22 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV23 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV24 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV25 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV26 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV27 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV28 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV29 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV30 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV31 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV32 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV33 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV34 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV35 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV36 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV37 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV38 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV39 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV40 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV41 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox45 sits between txtV41 and txtV42, mirroring where TextBox2 sits in the first block.
    ''' </summary>
    Private WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The suffix 2 on this box and on txtJyoutaiNo2 marks them as the second block's copies of
    ''' txtPosition and txtJyoutaiNo.
    ''' </summary>
    Private WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line3 and Line6 are declared together ahead of the third block, one line earlier than in the
    ''' first two blocks.
    ''' </summary>
    Private WithEvents Line3 As DataDynamics.ActiveReports.Line
    Private WithEvents Line6 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtTNo43 to txtTNo63 make up the third block, so the three blocks together cover suffixes 01
    ''' to 63 with no gaps.
    ''' </summary>
    Private WithEvents txtTNo43 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo44 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo45 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo46 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo47 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo48 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo49 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo50 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo51 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo52 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo53 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo54 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo55 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo56 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo57 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo58 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo59 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo60 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo61 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo62 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtTNo63 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Line7 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Line7 takes the same place in the third block that Line2 and Line5 take in the first two
    ''' blocks.
    ''' </summary>
    Private WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtV43 to txtV63 pair with txtTNo43 to txtTNo63 by equal suffix.
    ''' </summary>
    Private WithEvents txtV43 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV44 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV45 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV46 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV47 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV48 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV49 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV50 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV51 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV52 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV53 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV54 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV55 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV56 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV57 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV58 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV59 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV60 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV61 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV62 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox47 sits between txtV62 and txtV63, the third block's copy of the TextBox2 and
    ''' TextBox45 placement.
    ''' </summary>
    Private WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtV63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtPosition3 and txtJyoutaiNo3 close the third block, completing the per-block set of
    ''' position and JyoutaiNo boxes.
    ''' </summary>
    Private WithEvents txtPosition3 As DataDynamics.ActiveReports.TextBox
    Private WithEvents txtJyoutaiNo3 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Holds a reference to a caller form and stays Nothing until assigned, so any use must follow
    ''' that assignment.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain          '呼び出し元(FrmMain) のインスタンス
    ''' <summary>
    ''' A second caller reference, independent of _IstFrmMain; either may be Nothing, depending on
    ''' which one gets assigned.
    ''' </summary>
    Private _IstFrmK_ETUSK As FrmK_ETUSK          '呼び出し元(FrmK_ETUSK) のインスタンス

    ''' <summary>
    ''' A Boolean field starts as False, so the default behaviour is the "not printed" case until
    ''' the field is set.
    ''' </summary>
    Private _printTani As Boolean           '単位を印刷するか？
    ''' <summary>
    ''' All three DataTable fields start as Nothing. Any code that reads rows from them has to run
    ''' after they are assigned, or it will raise a NullReferenceException.
    ''' </summary>
    Private _dtV As System.Data.DataTable       'V値をストアするデータテーブル
    ''' <summary>
    ''' Kept separate from _dtV, so the two tables can have different row sets and schemas.
    ''' </summary>
    Private _dtSylerex As System.Data.DataTable       '線番,管径,線長 をストアするデータテーブル
    ''' <summary>
    ''' The comment states that this table is built ahead of time for the detail rows, so it has to
    ''' be filled before the Detail section uses it.
    ''' </summary>
    Private _dtSource As System.Data.DataTable      '帳票にセットするデータテーブルを作成しておく(明細用)

    ''' <summary>
    ''' Starts at 0 like every Integer field. Any counting through it has to reset it per run,
    ''' because nothing in this class body sets it back to 0.
    ''' </summary>
    Private _fetchCount As Integer

    ''' <summary>
    ''' Passes the disposing flag straight to ActiveReport3. The DataTable fields and form
    ''' references are not released here, so their cleanup rests on the base class and the garbage
    ''' collector.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
