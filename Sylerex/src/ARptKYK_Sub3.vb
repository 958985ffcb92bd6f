' A report class built on ActiveReports 3 that declares text box fields and private state: a
' reference to the main form, a Boolean flag and four DataTables. Being Partial, it can be split
' over several source files. Friend WithEvents lets each box be reached from anywhere in the
' assembly and bound to handlers with Handles clauses.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナで生成されたコード "

    ''' <summary>
    ''' txtV62 and txtV63 are separated by TextBox49; this is the same pattern the H and E runs
    ''' below use for their last two numbers.
    ''' </summary>
    Friend WithEvents txtV62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo3 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtH43 to txtH63 form a run of 21 boxes whose suffixes match txtE43 to txtE63 one for one,
    ''' so a change to one numbered H box usually has an E partner with the same suffix.
    ''' </summary>
    Friend WithEvents txtH43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH62 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox74 sits between txtH62 and txtH63, just as TextBox97 sits between txtE62 and txtE63.
    ''' </summary>
    Friend WithEvents TextBox74 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox97 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE63 As DataDynamics.ActiveReports.TextBox

#End Region

#Region "Private"
    ''' <summary>
    ''' Private, so only this class, in any of its partial files, can assign it; until then it holds
    ''' Nothing.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    ''' <summary>
    ''' A Boolean field starts as False until it is set.
    ''' </summary>
    Private _printTani As Boolean
    ''' <summary>
    ''' Each of these four DataTable fields starts as Nothing, so code that reads them must run
    ''' after they are assigned.
    ''' </summary>
    Private _dtSylerex As DataTable
    Private _dtV As DataTable
    Private _dtY As DataTable
    Private _dtE As DataTable
#End Region
End Class
