Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Declares
Imports Constants
Imports Common
Imports CASTCommon
Imports MainteCommon
Imports Microsoft.VisualBasic.Compatibility


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' GroupHeader and GroupFooter are ActiveReports sections: the header prints before each group
    ''' of rows and the footer prints after it. WithEvents lets a method with a Handles clause on
    ''' GroupHeader1 or GroupFooter1 receive that section's events, such as Format. If the field is
    ''' given a new section object, VB detaches those handlers from the old object and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' The Line fields in this class carry the numbers 1, 2, 3, 5, 6, 7 and 12. The suffix is only
    ''' part of a name and is not a count of lines or a drawing order. Line controls draw rules and
    ''' hold no text.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' First-block tower row: 21 boxes, txtTNo01 to txtTNo21. That is one more than each per-span
    ''' row of 20 in this block.
    ''' </summary>
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Friend makes this box, and every other control field here, reachable from any class in the
    ''' same assembly, so such code can set its Text directly. Renaming a field breaks any such
    ''' caller when it is compiled.
    ''' </summary>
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
    ''' <summary>
    ''' Line2 and TextBox1 come between txtTNo18 and txtTNo19 in the list. txtTNo19 to txtTNo21
    ''' below still complete the same tower row, so a change meant for the whole row must reach all
    ''' 21 names.
    ''' </summary>
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' First-block per-span rows hold 20 boxes each, numbered 01 to 20. This covers txtT, txtDip,
    ''' txtSit and txtL here, and txtLmaxH and txtLmaxT further down.
    ''' </summary>
    Friend WithEvents txtT01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The suffixes are padded to two digits. A name built from a number must pad it, so 7 gives
    ''' txtT07 and 12 gives txtT12. An unpadded txtT7 matches no field in this class.
    ''' </summary>
    Friend WithEvents txtT02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox2 and Line3 follow the txtT run, in the same way that TextBox1 and Line2 break into
    ''' the tower row. Generically named boxes such as TextBox2, TextBox23 and TextBox48 carry no
    ''' number that ties them to a span.
    ''' </summary>
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' Each block has one txtPosition and one txtJyoutaiNo. The second block uses txtPosition2 and
    ''' txtJyoutaiNo2.
    ''' </summary>
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Unlike the 20-box rows, txtJyoutaiNo is a single box, so it can show only one value for the
    ''' whole first block.
    ''' </summary>
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtDip01 to txtDip20 form the first block's Dip row. The second block repeats this row as
    ''' txtDip21 to txtDip40, with each suffix 20 higher, so first-block box 05 pairs by number with
    ''' txtDip25.
    ''' </summary>
    Friend WithEvents txtDip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Only txtSit01 to txtSit05 are declared at this point in the list. The names that follow
    ''' switch to the txtT prefix.
    ''' </summary>
    Friend WithEvents txtSit01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtT37 to txtT40 use the txtT prefix with numbers from the 21 to 40 range of the
    ''' second-block rows. Counting 37 to 40 gives 4 boxes.
    ''' </summary>
    Friend WithEvents txtT37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtPosition2 and txtJyoutaiNo2 open the second block. From here the per-span rows use
    ''' suffixes 21 to 40, which are the first block's 01 to 20 plus 20: span 1 is 21 and span 20 is
    ''' 40.
    ''' </summary>
    Friend WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This run skips 22, because txtDip22 is declared near the end of the list. Find a control by
    ''' its name, not by its place here.
    ''' </summary>
    Friend WithEvents txtDip21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtDip40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox71 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtSit21 to txtSit40 are declared as one full run of 20, in order, unlike the txtSit names
    ''' of the first block above.
    ''' </summary>
    Friend WithEvents txtSit21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox92 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtL21 to txtL40 are declared in one unbroken run of 40 - 21 + 1 = 20 boxes. That matches
    ''' the 20-box width of the other second-block span rows.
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
    ''' TextBox113, Line6 and Line7 separate the txtL run from the txtLmax rows in the list. They
    ''' hold no span number.
    ''' </summary>
    Friend WithEvents TextBox113 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The txtLmaxH names fall into two runs. The first, 01 to 04, uses first-block numbers. From
    ''' txtLmaxH30 onward the names use numbers in the second-block range.
    ''' </summary>
    Friend WithEvents txtLmaxH01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH04 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtLmaxH30 to txtLmaxH40 count 40 - 30 + 1 = 11 boxes. With the 4 above, that makes 15
    ''' txtLmaxH fields in this class.
    ''' </summary>
    Friend WithEvents txtLmaxH30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox137 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtLmaxT21 to txtLmaxT40 are 20 boxes, numbered in the second block's 21 to 40 range. They
    ''' are declared as one unbroken run.
    ''' </summary>
    Friend WithEvents txtLmaxT21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox158 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The second-block tower row starts at 22, not 21: txtTNoGF22 to txtTNoGF42 is 42 - 22 + 1 =
    ''' 21 boxes. That is one more than the second block's 20-box span rows, just as the first block
    ''' pairs 21 tower boxes with 20-box rows.
    ''' </summary>
    Friend WithEvents txtTNoGF22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF38 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox176 breaks into the tower row in the list. txtTNoGF39 and txtTNoGF40 after it still
    ''' belong to the same run from 22 to 42.
    ''' </summary>
    Friend WithEvents TextBox176 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF40 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtTNoGF42 is declared before txtTNoGF41. Only the name ties a box to its place in the row.
    ''' </summary>
    Friend WithEvents txtTNoGF42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Declared out of sequence, as is txtTNoGF41 below. Field order has no effect on layout or
    ''' binding.
    ''' </summary>
    Friend WithEvents txtDip22 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtTNoGF41 fills the one number left open between txtTNoGF40 and txtTNoGF42, which closes
    ''' the 21-box run from 22 to 42.
    ''' </summary>
    Friend WithEvents txtTNoGF41 As DataDynamics.ActiveReports.TextBox

#Region "プライベート変数"

    ''' <summary>
    ''' This reference keeps the form object reachable for as long as the report is.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain             'フォームインスタンス

    ''' <summary>
    ''' As a Boolean it holds only two states and is False until set.
    ''' </summary>
    Private _printTani As Boolean                   '印刷時の単位(T/L競合時)

    ''' <summary>
    ''' The DataTable and ArrayList fields are Nothing until assigned. Using a member on one before
    ''' that throws NullReferenceException.
    ''' </summary>
    Private _dtSylerex As DataTable                   '鉄塔仮設置管理テーブル

    ''' <summary>
    ''' The working tables and the Source tables below are separate fields with the same
    ''' description. The declarations alone do not make one a copy of the other.
    ''' </summary>
    Private _dtT As DataTable                       'T断面性能計算用テーブル
    ''' <summary>
    ''' _dtDip, _dtSit and _dtL share their prefixes with the txtDip, txtSit and txtL box rows, but
    ''' nothing declared here binds a table to a row. Each field holds one DataTable reference at a
    ''' time. Assigning a new table replaces only that reference, and any other holder of the old
    ''' table keeps it.
    ''' </summary>
    Private _dtDip As DataTable                     'Dip断面性能計算用テーブル
    ''' <summary>
    ''' _dtSit differs from _dtDip only in name and comment. Both are typed DataTable, so a table
    ''' meant for one can be assigned to the other without any compile error.
    ''' </summary>
    Private _dtSit As DataTable                     'Sit断面性能計算用テーブル
    ''' <summary>
    ''' _dtL is the last of the four table fields. As Private fields, all four are reachable only
    ''' from inside ARptCYK_Sub2, unlike the Friend controls above, which any class in the assembly
    ''' can reach.
    ''' </summary>
    Private _dtL As DataTable                       'L断面性能計算用テーブル

#End Region

End Class
