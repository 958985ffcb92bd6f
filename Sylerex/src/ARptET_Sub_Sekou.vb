' Declares the designer-generated layout of an ActiveReports 3 report: a page header, a detail
' section and a page footer, one group header and footer pair, and the text boxes and lines placed
' in them. Most value boxes come in parallel sets of five, one with a Hiki or H prefix and four
' numbered T1 to T4 (Tsuke1 to Tsuke4), so each row of the printed table has one box per column.
' Beside the controls, the class keeps references to two application forms, a DataTable and a
' Boolean flag for the report code to use. Dispose only hands off to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_Sekou
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'Windows フォーム デザイナで必要です。
    'デザイナのみを使用して変更できます。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    ''' <summary>
    ''' Declared WithEvents, so handlers with a Handles clause can bind to this section's events,
    ''' such as its Format event.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' Private like PageHeader and Detail, so only this class can reach the page-level sections,
    ''' while the controls below are Friend and can be reached anywhere in the assembly.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The report's only group header and footer pair; what they break on is set by the group's own
    ''' properties, not by this declaration.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents txtMainTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtKentouKoutei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtHikiArm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuke1Arm As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The lin2, lin3 and lin4 names each run from _1 to _3, a grid of nine Line controls declared
    ''' apart from Line1 to Line16.
    ''' </summary>
    Friend WithEvents lin2_1 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin2_2 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin2_3 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin3_1 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin3_2 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin3_3 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin4_1 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin4_2 As DataDynamics.ActiveReports.Line
    Friend WithEvents lin4_3 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtTsuke2Arm to txtTsuke4Arm continue the Arm column from txtTsuke1Arm, and txtHikiArm heads
    ''' the same set.
    ''' </summary>
    Friend WithEvents txtTsuke2Arm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuke3Arm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuke4Arm As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The LineName boxes follow the same five-column order as the Arm boxes: Hiki first, then
    ''' Tsuke1 to Tsuke4.
    ''' </summary>
    Friend WithEvents txtHikiLineName As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuke1LineName As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuke2LineName As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuke3LineName As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTsuke4LineName As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKinsya As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox4 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox5 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox6 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The boxes ending in Value appear to hold single figures, unlike the five-column sets around
    ''' them.
    ''' </summary>
    Friend WithEvents txtCwEyWeightValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKinsyaValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKinsyaPlValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKinsyaWrValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSagyouinValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox7 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox8 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox9 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox10 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Starts the J row, filled by the H, T1, T2, T3 and T4 boxes; the S, A, N, W and SK rows below
    ''' repeat this five-box order with their own suffix letter.
    ''' </summary>
    Friend WithEvents txtHJ As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1J As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2J As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3J As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4J As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4S As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHA As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1A As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2A As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3A As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4A As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHN As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1N As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2N As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3N As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4N As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHW As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1W As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2W As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3W As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4W As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtColumnSKajyuu As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The SK row keeps its column heading in a named box, txtColumnSKajyuu, where the other rows
    ''' use numbered TextBox headings.
    ''' </summary>
    Friend WithEvents txtHSK As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1SK As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2SK As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3SK As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4SK As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSylerexRopeAnritsuValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtKinsyaCodeAnritsuValue As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' One total box of its own, not part of any five-column set.
    ''' </summary>
    Friend WithEvents txtTwireWeightSum As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' FrmSylerexMain
    ''' </summary>
    ''' <remarks></remarks>
    Private _IstFrmMain As FrmSylerexMain
    ''' <summary>
    ''' Typed as FrmESPT, unlike _IstFrmMain, which holds a FrmSylerexMain; nothing in this
    ''' declaration sets either reference.
    ''' </summary>
    Private _IstFrmESPT As FrmESPT

    ''' <summary>
    ''' 作制データを保持するデータテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private _dtWPLData As DataTable
    ''' <summary>
    ''' 単位表示を行うかどうか(初期値False) 
    ''' </summary>
    ''' <remarks></remarks>
    Private _printTani As Boolean

    'Form にコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The override adds nothing of its own, so the base ActiveReport3 releases the sections
        ' and controls declared above; any extra cleanup has to go around this call, which must
        ' still run so that the base resources are freed.
        MyBase.Dispose(disposing)
    End Sub
End Class
