<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptCYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The page sections are Private while the group sections and text boxes are Friend. Other code
    ''' in the assembly can therefore reach the groups and fields but not these three sections.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    ''' <summary>
    ''' ActiveReports prints the detail section once for each record of the report's data source, so
    ''' a control placed here repeats per record, while the page header and footer print once per
    ''' page.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    ''' <summary>
    ''' The page footer is printed at the foot of every page. Being Private, it can be reached only
    ''' from members of this class, including its other partial parts.
    ''' </summary>
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' WithEvents is what lets Handles clauses bind to these controls. Removing it from a field
    ''' breaks at compile time any handler declared against that field.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DataDynamics.ActiveReports.GroupHeader
    ''' <summary>
    ''' GroupHeader1 and GroupFooter1 form a single group level: ActiveReports prints the header
    ''' before a group's records and this footer after the group's last record. A second group level
    ''' would need its own header and footer pair.
    ''' </summary>
    Friend WithEvents GroupFooter1 As DataDynamics.ActiveReports.GroupFooter
    ''' <summary>
    ''' The 01–20 suffix is the span index shared by every row family below (T, Dip, Sit, L, LmaxH,
    ''' LmaxT), so a control with a given suffix in one family lines up with the same suffix in the
    ''' others. Adding or removing a column means doing it in every family together.
    ''' </summary>
    Friend WithEvents txtT01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Index 02 here lines up with txtDip02, txtSit02, txtL02, txtLmaxH02 and txtLmaxT02. A value
    ''' meant for span slot 2 must go to the control with the same suffix in each family, or the
    ''' columns will show values from different spans side by side.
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
    ''' <summary>
    ''' No txtT21 exists, so 20 is the highest index the T family can show. The same limit holds for
    ''' the Dip, Sit, L, LmaxH and LmaxT families, each of which also ends at 20.
    ''' </summary>
    Friend WithEvents txtT20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox2 is not part of any indexed family. The 2 in its name is not a span index and has no
    ''' link to txtT02 or txtDip02.
    ''' </summary>
    Friend WithEvents TextBox2 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line controls draw rules on the page and hold no data. Their numbers, Line1 to Line7, have
    ''' no tie to the span indexes.
    ''' </summary>
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtPosition is a single control outside the indexed families. It holds one value where each
    ''' family holds twenty, and adding span columns does not touch it.
    ''' </summary>
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtJyoutaiNo is also a lone control, like txtPosition. Changing the span column count leaves
    ''' it alone.
    ''' </summary>
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Dip family starts at 01, matching txtT01, so its index counts from 1 and not from 0.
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
    ''' <summary>
    ''' txtDip20 closes the Dip family at the same index, 20, that closes the T family.
    ''' </summary>
    Friend WithEvents txtDip20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox23 is declared between the Dip and Sit families but belongs to neither. Its suffix,
    ''' 23, is above 20, so it cannot be a span index. Field order in a class has no effect on where
    ''' controls print.
    ''' </summary>
    Friend WithEvents TextBox23 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Sit family follows the same 01 to 20 numbering. txtSit01 pairs with txtT01 and txtDip01.
    ''' </summary>
    Friend WithEvents txtSit01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSit20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox45 is a lone text box outside any family. Its 45 is not a span index.
    ''' </summary>
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' In the L family, index n is filled for the same span slot as txtTn. For example, txtL05 goes
    ''' with txtT05.
    ''' </summary>
    Friend WithEvents txtL01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox24 sits between the L and LmaxH families in declaration order only. It is not a
    ''' member of either.
    ''' </summary>
    Friend WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line4 and Line5 are plain line controls with no data binding in this class.
    ''' </summary>
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' LmaxH and LmaxT are two separate families of twenty controls each. A value written to
    ''' txtLmaxH07 has its counterpart at txtLmaxT07, not at any other index.
    ''' </summary>
    Friend WithEvents txtLmaxH01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxH20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox25 is not part of the LmaxH family, even though it is declared just after txtLmaxH20.
    ''' </summary>
    Friend WithEvents TextBox25 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line6 is a line control with no index tie to the LmaxH or LmaxT columns.
    ''' </summary>
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The LmaxT family restarts at 01. Its index n goes with txtLmaxHn and txtTn, not with the
    ''' number of its line in the file.
    ''' </summary>
    Friend WithEvents txtLmaxT01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtLmaxT20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox47 is another lone text box. The number in its name is outside the 01 to 20 span
    ''' range.
    ''' </summary>
    Friend WithEvents TextBox47 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line7 is the last line control declared. The line controls are numbered Line1 to Line7 but
    ''' are not declared in that order.
    ''' </summary>
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' This set runs to 21, one more than the span columns, because twenty spans are bounded by
    ''' twenty-one towers. With 20 spans, the towers at their ends number 21.
    ''' </summary>
    Friend WithEvents txtTNoGF01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Because this set runs to 21, each span index n from 1 to 20 has a slot n and a slot n + 1
    ''' here. For example, for n = 20 the pair is txtTNoGF20 and txtTNoGF21, so the last span still
    ''' has both ends.
    ''' </summary>
    Friend WithEvents txtTNoGF02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF17 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox20 is declared between txtTNoGF17 and txtTNoGF18 but is not in the txtTNoGF set. Its
    ''' suffix, 20, does not refer to txtTNoGF20.
    ''' </summary>
    Friend WithEvents TextBox20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtTNoGF21 is the only index 21 in its set. No span family has a 21, so this slot has no
    ''' partner column in the T, Dip, Sit, L, LmaxH or LmaxT rows.
    ''' </summary>
    Friend WithEvents txtTNoGF21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line1 is a line control declared after the txtTNoGF set. It holds no data.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' This set follows the same 21-slot rule as txtTNoGF. The two sets are separate controls, so a
    ''' value or layout change in one does not carry over to the other.
    ''' </summary>
    Friend WithEvents txtTNo01 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtTNo set counts from 01 to 21 like txtTNoGF. For n = 1, the pair txtTNo01 and txtTNo02
    ''' goes with span index 1.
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
    ''' Line2 is declared in the middle of the txtTNo run. Declaration order does not affect layout.
    ''' </summary>
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' TextBox1 sits between txtTNo18 and txtTNo19 in the file but is not in the txtTNo set.
    ''' </summary>
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo20 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtTNo21 is the last slot of the txtTNo set, matching txtTNoGF21 in the other 21-slot set.
    ''' </summary>
    Friend WithEvents txtTNo21 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Dispose below calls only the base class, so this form reference, the DataTables and the
    ''' ArrayLists are never disposed by this class.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    '単位出力
    Private _printTani As Boolean

    'DB用
    Private _dtSylerex As DataTable
    ''' <summary>
    ''' The DataTable fields are Nothing until assigned, so touching one before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private _dtT As DataTable
    ''' <summary>
    ''' Like the other table fields, _dtDip is Private. Only members of this class can assign it,
    ''' whereas the Friend text boxes can be written from anywhere in the assembly.
    ''' </summary>
    Private _dtDip As DataTable
    ''' <summary>
    ''' _dtSit follows the same access rule as _dtDip: it is set only from within this class.
    ''' </summary>
    Private _dtSit As DataTable
    ''' <summary>
    ''' _dtL is the last of the four per-family table fields. This class declares no table fields
    ''' for the LmaxH, LmaxT, txtTNo or txtTNoGF controls.
    ''' </summary>
    Private _dtL As DataTable
    'レポート項目決定用

    'ActiveReport はクラス定義を上書きします。
    'コンポーネント デザイナを使用して変更する場合を除き、
    '変更しないでください。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        'MyBase.Dispose は、ActiveReport によるクリーンアップ コードに必要です
        MyBase.Dispose(disposing)
    End Sub
End Class
