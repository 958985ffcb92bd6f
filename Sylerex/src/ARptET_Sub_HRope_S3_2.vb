' Declares part of a report class built on ActiveReports' ActiveReport3: twelve numbered text
' boxes, one more text box and a line, all declared WithEvents, plus private state made up of
' eight data tables, references to two forms, a flag and a counter. Nothing in this part assigns
' or reads any of them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S3_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Friend WithEvents txtT2Dip49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox888 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line

    ''' <summary>
    ''' These eight DataTable fields start as Nothing until some code assigns them.
    ''' </summary>
    Private _dtSylerex As DataTable
    Private _dtTsxh As DataTable
    Private _dtTsx As DataTable
    Private _dtTsh As DataTable
    Private _dtTohE As DataTable
    Private _dtToh As DataTable
    Private _dtDipE As DataTable
    Private _dtDip As DataTable

    Private _IstFrmMain As FrmSylerexMain
    Private _IstFrmESPT As FrmESPT
    ''' <summary>
    ''' A Boolean field starts as False.
    ''' </summary>
    Private _printTani As Boolean

    ''' <summary>
    ''' An Integer field starts at zero.
    ''' </summary>
    Private _fetchCount As Integer

End Class
