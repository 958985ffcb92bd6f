' Declares the fields of an ActiveReports 3 report class. They are numbered TextBox controls in
' four series (Tsd, Tse, To and Dip), four generically named text boxes between the series, one
' Line, and private state. That state is eight DataTables, references to the main form and to a
' parent report, a read-only output flag and a row counter. The class declares no methods, so
' every value here is set and read by other members of the same class.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S1_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Friend WithEvents fields can be reached from anywhere in the assembly, and members of this
    ''' class can bind their events with Handles clauses. Assigning a new control to one of these
    ''' fields moves those handlers to the new control. Only numbers 20 and 21 of the Tsd series are
    ''' declared.
    ''' </summary>
    Friend WithEvents txtT3Tsd20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tsd21 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The generic names step by the size of the series between them: 174 to 196 is 22, which is
    ''' the 21 Tse boxes plus one. 196 to 217 and 217 to 238 are 21 each, which is 20 boxes plus
    ''' one.
    ''' </summary>
    Friend WithEvents TextBox174 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Tse series runs from 01 to 21, which is one more box than the To and Dip series. Code
    ''' that maps column indexes onto these boxes must not assume the series are the same length.
    ''' </summary>
    Friend WithEvents txtT3Tse01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Tse21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox196 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The To series runs from 01 to 20 with no 21st box. An index of 21 therefore has no To
    ''' control to match it.
    ''' </summary>
    Friend WithEvents txtT3To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3To20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox217 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Dip series also stops at 20 and has the same length as the To series above it.
    ''' </summary>
    Friend WithEvents txtT3Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT3Dip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox238 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This is the only non-TextBox control declared here.
    ''' </summary>
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line

    ''' <summary>
    ''' None of these tables has an initializer, so each one is Nothing until a member of this class
    ''' assigns it.
    ''' </summary>
    Private _dtSylerex As System.Data.DataTable       'テクシュハイタイデータテーブル
    Private _dtTsxh As System.Data.DataTable        'テクシュハイタイX軸高さデータセット
    Private _dtTsx As System.Data.DataTable         'テクシュハイタイX軸データセット
    Private _dtTsh As System.Data.DataTable         'テクシュハイタイ高さデータセット
    ''' <summary>
    ''' The names ending in E are paired with a name that has no E: _dtTohE with _dtToh, and _dtDipE
    ''' with _dtDip.
    ''' </summary>
    Private _dtTohE As System.Data.DataTable        'トウフツ垂下スパン高さデータテーブル
    Private _dtToh As System.Data.DataTable         'トウフツ垂下スパン高さデータセット
    Private _dtDipE As System.Data.DataTable        'DIP値(D)データテーブル
    Private _dtDip As System.Data.DataTable         'DIP値(D)データセット

    ''' <summary>
    ''' This reference and the parent report reference below are assigned from outside the field
    ''' list. They stay Nothing until then, and using them before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain             ' メインフォームのインスタンス
    Private _IstFrmESPT As FrmESPT                  '親帳票のインスタンス
    ''' <summary>
    ''' A ReadOnly field can only be assigned in its declaration or in a constructor of this class.
    ''' With no initializer, it is False unless a constructor sets it.
    ''' </summary>
    Private ReadOnly _printTani As Boolean          '出力単位

#Region " フィールド定義 "
    ''' <summary>
    ''' As an Integer field, it starts at 0 for each new report instance.
    ''' </summary>
    Private _fetchCount As Integer                  '行カウント
#End Region

End Class
