' Declares an ActiveReports report type derived from ActiveReport3 whose fields are its drawing
' controls plus some private state. The controls fall into two parallel groups. Each group has a
' pair of Line controls, a numbered run of txtTNo boxes, a state-number box and a position box,
' and runs of txtT1Tsd, txtT1Tse and txtT4Dip boxes. The second group continues the numbering of
' the first instead of restarting it. Eight DataTable fields, two form references, a Boolean flag
' and a fetch counter form the state that members of this class share. No logic runs here; it only
' declares what the class's members fill and read.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Line1 and Line2 are declared here, and Line4 and Line5 further down. Like every control
    ''' field in the class, they are Friend, so any code in the same assembly can reach them. They
    ''' are also WithEvents, so assigning a new instance to the field moves any Handles-bound event
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' txtTNo01 through txtTNo21 make up the first group's 21 numbered boxes. The second group
    ''' starts at txtTNo22, so a box at position n here has its counterpart named n + 21; for
    ''' example, txtTNo05 pairs with txtTNo26.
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
    ''' TextBox1037, TextBox22, TextBox44, TextBox324 and the other TextBox-numbered fields do not
    ''' follow the txt-prefix-plus-index pattern. Code that builds control names from a prefix and
    ''' an index will therefore never reach them.
    ''' </summary>
    Friend WithEvents TextBox1037 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtJyoutaiNo and txtPosition are single boxes in the first group. Their second-group twins
    ''' are named txtJyoutaiNo2 and txtPosition2, without a numbered offset, so code that pairs the
    ''' two groups must handle these two names separately.
    ''' </summary>
    Friend WithEvents txtJyoutaiNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtT1Tsd01 to txtT1Tsd21 match the 21 txtTNo boxes one to one. The second group's txtT1Tsd22
    ''' to txtT1Tsd42 is also 21 long, so the n to n + 21 mapping holds for this run too.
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
    ''' txtT1Tse01 to txtT1Tse21 are 21 boxes, but the second group's run is txtT1Tse22 to
    ''' txtT1Tse39, which is 18 boxes. The n + 21 mapping therefore has a target only for txtT1Tse01
    ''' through txtT1Tse18.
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
    ''' Only three txtT1To boxes are declared, 01 to 03, and none appear in the second group.
    ''' </summary>
    Friend WithEvents txtT1To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To03 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT4Dip run in this group starts at 15 and holds six boxes, 15 to 20, while the second
    ''' group holds twelve, 29 to 40. Adding 21 does not map between them: 15 + 21 = 36 exists in
    ''' the second group, but 20 + 21 = 41 does not.
    ''' </summary>
    Friend WithEvents txtT4Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox324 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line4 and Line5 are the second group's counterparts of Line1 and Line2; no Line3 field is
    ''' declared.
    ''' </summary>
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The second group continues from 22 to 42, giving 42 txtTNo boxes in total, twice the first
    ''' group's 21.
    ''' </summary>
    Friend WithEvents txtTNo22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox346 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tsd42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox370 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT4Dip40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox692 As DataDynamics.ActiveReports.TextBox

#Region "Member Variables"

    ''' <summary>
    ''' These DataTable fields are plain Dim declarations at class level, so they are Private to
    ''' this class and start as Nothing. Any member that reads rows from one before it has been
    ''' assigned raises a NullReferenceException.
    ''' </summary>
    Dim _dtSylerex As DataTable
    Dim _dtTsxh As DataTable
    Dim _dtTsx As DataTable
    Dim _dtTsh As DataTable
    ''' <summary>
    ''' _dtTohE and _dtDipE sit beside _dtToh and _dtDip under the same name plus an E suffix. Each
    ''' is its own field, so assigning one leaves the other Nothing until it is set as well.
    ''' </summary>
    Dim _dtTohE As DataTable
    Dim _dtToh As DataTable
    Dim _dtDipE As DataTable
    Dim _dtDip As DataTable

    'バインド元　テーブル　内部変数

    ''' <summary>
    ''' メイン側のフォームのインスタンス
    ''' </summary>
    Dim _IstFrmMain As FrmSylerexMain

    ''' <summary>
    ''' _IstFrmESPT holds a FrmESPT form alongside the main-form reference above. Both are private
    ''' and start as Nothing, so whichever one a member reads must be set before that member runs.
    ''' </summary>
    Dim _IstFrmESPT As FrmESPT

    ''' <summary>
    ''' _printTani has no initializer, so it is False until something in the class sets it, and any
    ''' branch on it takes its False path by default.
    ''' </summary>
    Dim _printTani As Boolean

    ''' <summary>
    ''' 状態Noの取得件数
    ''' </summary>
    Dim _fetchCount As Integer

#End Region

End Class
