' Declares the controls and state of a report that inherits from DataDynamics ActiveReports'
' ActiveReport3 base class. It holds three numbered series of text box controls, three further
' text boxes and a line control. It also holds eight DataTable fields, references to the
' FrmSylerexMain and FrmESPT forms, a read-only flag and an integer counter. The class is Partial,
' so these members merge with any other declarations of the same class in the assembly.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S1_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The Tse series runs from 11 to 21, eleven boxes, with no 01 to 10. WithEvents lets methods
    ''' attach to these controls' events through Handles clauses, so renaming a field means renaming
    ''' it in those clauses too.
    ''' </summary>
    Friend WithEvents txtT2Tse11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Tse21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox110 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The To series covers 01 to 20, twenty boxes, and sits between TextBox110 and TextBox131.
    ''' </summary>
    Friend WithEvents txtT2To01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2To20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox131 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The Dip series covers 01 to 20, twenty boxes, and sits between TextBox131 and TextBox152.
    ''' </summary>
    Friend WithEvents txtT2Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT2Dip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox152 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Because it is Friend, this line control can be reached from any code in the same assembly,
    ''' like the text boxes above.
    ''' </summary>
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line

    ''' <summary>
    ''' Each DataTable field starts as Nothing until it is assigned, so touching its members before
    ''' then throws a NullReferenceException.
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
    ''' Both form references start as Nothing and stay that way until they are assigned.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    Private _IstFrmESPT As FrmESPT


    ''' <summary>
    ''' ReadOnly means this flag can be set only in its declaration or in a constructor of this
    ''' class; with neither, it stays False.
    ''' </summary>
    Private ReadOnly _printTani As Boolean

    ''' <summary>
    ''' As an Integer field, the counter starts at 0 for each new report instance.
    ''' </summary>
    Private _fetchCount As Integer

End Class
