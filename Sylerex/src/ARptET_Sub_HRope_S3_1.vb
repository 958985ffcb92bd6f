' Declares the controls and data fields of an ActiveReports 3 report. The controls include a Tse
' pair, two parallel text-box series (To and Dip) that each run 41 through 60, a few standalone
' boxes and one line. Each control is Friend WithEvents, so other code in the assembly can reach
' it, and any Handles clause on it follows the field when the field is reassigned. The DataTable
' fields are class-level state that code in the class shares while the report runs.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S3_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'DataDynamics.ActiveReports component
    Friend WithEvents txtT1Tse62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Tse63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox760 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The To series runs 41 through 60 without gaps, twenty boxes in all. Keep that range matched
    ''' with the Dip series so each numbered To box has a Dip box with the same number.
    ''' </summary>
    Friend WithEvents txtT1To41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox781 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Dip series covers the same 41–60 range as the To series, index for index. For example,
    ''' txtT1Dip45 pairs with txtT1To45.
    ''' </summary>
    Friend WithEvents txtT1Dip41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox802 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Line9 is a Line control rather than a TextBox, so it draws a rule on the report and has no
    ''' text value to set.
    ''' </summary>
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line

#Region "メンバ変数"
    ''' <summary>
    ''' No code here assigns this table, so it stays Nothing until set. Touching Rows before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim _dtSylerex As DataTable

    ''' <summary>
    ''' The three special-processing tables sit side by side and are independent. Any of them can be
    ''' empty or still Nothing while the others hold data.
    ''' </summary>
    Dim _dtTsxh As DataTable                          '帳票印刷用に取得した特殊加工QSWHのデータを保持
    Dim _dtTsx As DataTable                           '帳票印刷用に取得した特殊加工QSWのデータを保持
    Dim _dtTsh As DataTable                           '帳票印刷用に取得した特殊加工QWのデータを保持

    ''' <summary>
    ''' The E suffix marks the end-data table of each pair. The unsuffixed table holds the
    ''' intermediate data of the same kind.
    ''' </summary>
    Dim _dtTohE As DataTable                          '帳票印刷用に取得した撚線 末端データを保持
    Dim _dtToh As DataTable                           '帳票印刷用に取得した撚線 途中データを保持

    ''' <summary>
    ''' The assembly tables follow the same end/intermediate pairing as the strand tables above.
    ''' </summary>
    Dim _dtDipE As DataTable                          '帳票印刷用に取得した集合 末端データを保持
    Dim _dtDip As DataTable                           '帳票印刷用に取得した集合 途中データを保持

    ' 帳票印刷の入力データ保持用


    Private _IstFrmMain As FrmSylerexMain

    ' 親のフォーム保持用
    Private _IstFrmESPT As FrmESPT

    ' 帳票印刷用のデータテーブル生成哲の単位設定保持用
    Private _printTani As Boolean

    '読込処理対象カウンタ
    Private _fetchCount As Integer

#End Region
End Class
