Imports System.Data
Imports Gsyn
Imports Cls
Imports Cls.clsDiag

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKS_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Each of these fields is declared Friend WithEvents, so any code in the same assembly can
    ''' read or replace the control. Any method with a Handles clause naming the field is attached
    ''' to whatever control the field holds at that moment, and assigning a different control moves
    ''' those handlers to it. Like every reference field, each starts as Nothing, so touching a box
    ''' before a control is assigned to it throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents txtV09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox25 closes the txtV run, which here spans txtV09 through txtV21. Each of the six full
    ''' rows that follow (G, E, Ad, Ae, A, F) also ends with one generic TextBox field. Those
    ''' closing numbers step by 22: 25, 47, 69, 91, 113, 135, 157. For example, 25 + 22 = 47, which
    ''' matches 21 prefixed boxes plus the closing box per row.
    ''' </summary>
    Friend WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtG row runs from txtG01 to txtG21 with two-digit suffixes. Any name built as a string
    ''' to find one of these boxes needs the zero padding, as in "txtG" &amp; i.ToString("00"). A
    ''' name such as "txtG1" matches no field here.
    ''' </summary>
    Friend WithEvents txtG01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox47 ends the G row but carries a generic name instead of the txtG prefix, so a search
    ''' or loop keyed on "txtG" never reaches it.
    ''' </summary>
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The E row keeps the same 01 to 21 layout as G, so an index from 1 to 21 covers each of these
    ''' full rows exactly. An index of 0 or 22 has no matching field in any of them.
    ''' </summary>
    Friend WithEvents txtE01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox69 closes the E row; 47 + 22 = 69 keeps the step seen above.
    ''' </summary>
    Friend WithEvents TextBox69 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Ad and Ae rows share their first letter with the txtA row below. A prefix match on
    ''' "txtA" alone therefore also catches every txtAd and txtAe box. Match the full prefix
    ''' followed directly by two digits to pick only one row.
    ''' </summary>
    Friend WithEvents txtAd01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAd21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox91 closes the Ad row, again 22 above the previous closing box.
    ''' </summary>
    Friend WithEvents TextBox91 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtAe01 to txtAe21 differ from the txtAd row only in the third letter. A typo between the
    ''' two compiles cleanly and fills the wrong row.
    ''' </summary>
    Friend WithEvents txtAe01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtAe21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox113 closes the Ae row.
    ''' </summary>
    Friend WithEvents TextBox113 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is the third row in a row starting with the letter A. Its boxes are the only ones named
    ''' txtA followed straight by digits.
    ''' </summary>
    Friend WithEvents txtA01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox135 closes the A row, 113 + 22.
    ''' </summary>
    Friend WithEvents TextBox135 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The F prefix is used again further down for txtF30 to txtF42. A suffix alone shows which
    ''' block an F box sits in only by its number range: 01 to 21 here, 30 and above in the later
    ''' run.
    ''' </summary>
    Friend WithEvents txtF01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox157 ends the F row and is the last closing box that follows the step of 22.
    ''' </summary>
    Friend WithEvents TextBox157 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtL has 20 boxes per block, like txtT and txtDip: txtL01 to txtL20 here and txtL21 to
    ''' txtL40 in the second block.
    ''' </summary>
    Friend WithEvents txtL01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtL02 to txtL08 continue the first txtL run directly after txtL01, with the same two-digit
    ''' suffix form as every other row.
    ''' </summary>
    Friend WithEvents txtL02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL08 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtF30 to txtF42 are 13 boxes (42 − 30 + 1) declared between the two txtL runs. Position in
    ''' this list therefore does not follow one prefix per run, so search by name rather than by
    ''' where a field sits.
    ''' </summary>
    Friend WithEvents txtF30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox231 closes the txtF30 to txtF42 run. Its number lies 74 above TextBox157, not 22, so
    ''' the step from the first block does not carry over to these later runs.
    ''' </summary>
    Friend WithEvents TextBox231 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtL21 to txtL40 form the second txtL run, 20 boxes (40 − 21 + 1), declared back to back
    ''' with no other prefix in between.
    ''' </summary>
    Friend WithEvents txtL21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL40 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox252 ends the txtL21 to txtL40 run. Since 252 − 231 = 21, the gap equals those 20
    ''' boxes plus this closing one.
    ''' </summary>
    Friend WithEvents TextBox252 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line14 to Line22 are nine ActiveReports Line controls rather than text boxes, so they draw
    ''' lines and have no text to fill. WithEvents on them matters only if some method handles one
    ''' of their events.
    ''' </summary>
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line20 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line21 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line22 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtA30 belongs to the second block's txtA row, between txtA29 and txtA31, even though it is
    ''' declared here after the Line fields rather than within that run.
    ''' </summary>
    Friend WithEvents txtA30 As DataDynamics.ActiveReports.TextBox

#Region "変数"

    ''' <summary>
    ''' A Boolean field starts as False, so a report whose mode is never set runs in the merged (統合)
    ''' mode described by the comment.
    ''' </summary>
    Dim _printTani As Boolean           ' 単位印字モード(True：単位毎に印刷 False:統合)

    ''' <summary>
    ''' Class-level Dim makes this and the other fields in this region Private to the class, across
    ''' all its partial parts. The DataTable and ArrayList fields are Nothing until assigned.
    ''' </summary>
    Dim _dtSylerex As DataTable

    ' 元データ
    Dim _dtV As DataTable
    ''' <summary>
    ''' _dtV through _dtA each share their letter code with one box row above (V, G, E, Ad, Ae, A).
    ''' When tracing where a box's value comes from, start with the table that has the same code.
    ''' </summary>
    Dim _dtG As DataTable
    Dim _dtE As DataTable
    Dim _dtAd As DataTable
    ''' <summary>
    ''' _dtAd and _dtAe differ from each other and from _dtA only in their last letters, the same
    ''' trap as the box prefixes: a text search for "_dtA" also finds both of the others.
    ''' </summary>
    Dim _dtAe As DataTable
    Dim _dtA As DataTable
    ''' <summary>
    ''' This pair is named Fi, while the matching-looking box row is named txtF. Search for both
    ''' spellings when tracing it.
    ''' </summary>
    Dim _dtFi As DataTable
    ''' <summary>
    ''' Reading Rows or Columns on one of these tables while it is still Nothing throws a
    ''' NullReferenceException. Check IsNot Nothing, or make sure the table is assigned first,
    ''' before any code reads from it.
    ''' </summary>
    Dim _dtT As DataTable
    ''' <summary>
    ''' _dtDip is the only table here whose code is longer than two letters, so a search for "_dtD"
    ''' finds only this one.
    ''' </summary>
    Dim _dtDip As DataTable
    ''' <summary>
    ''' _dtL shares its letter with both the txtL01 run and the txtL21 to txtL40 run, so tracing its
    ''' use means checking boxes in both blocks.
    ''' </summary>
    Dim _dtL As DataTable

#End Region

End Class
