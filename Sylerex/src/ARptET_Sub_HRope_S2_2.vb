' Declares one part of an ActiveReports report class built on ActiveReport3. It holds a
' designer-region set of text boxes and a line, plus private report state: eight DataTable fields,
' references to two forms, a read-only flag and an integer counter. Nothing here assigns these
' fields, so each one keeps its default value until other code of the class sets it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S2_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReports デザイナで生成されたコード "

    ''' <summary>
    ''' The txtT2To boxes run from 31 to 40 without a gap. WithEvents lets their events be handled
    ''' through Handles clauses, and Friend lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents txtT2To31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox499 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT2Dip boxes run from 21 to 40, which makes twenty boxes against ten in the To series
    ''' above.
    ''' </summary>
    Friend WithEvents txtT2Dip21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox520 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line

#End Region

    ''' <summary>
    ''' Each of these DataTable fields is Nothing until assigned, so code that reads one must run
    ''' after it has been set.
    ''' </summary>
    Private _dtSylerex As DataTable
    Private _dtTsxh As DataTable
    Private _dtTsx As DataTable
    Private _dtTsh As DataTable
    Private _dtTohE As DataTable
    Private _dtToh As DataTable
    Private _dtDipE As DataTable
    Private _dtDip As DataTable

    ''' <summary>
    ''' Both form references are declared but never created here, so they hold Nothing until
    ''' assigned.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    Private _IstFrmESPT As FrmESPT

    ''' <summary>
    ''' Being ReadOnly, this can be set only in its declaration or in a constructor of this class;
    ''' otherwise it stays False.
    ''' </summary>
    Private ReadOnly _printTani As Boolean

    ''' <summary>
    ''' Starts at 0 as an Integer default.
    ''' </summary>
    Private _fetchCount As Integer

End Class
