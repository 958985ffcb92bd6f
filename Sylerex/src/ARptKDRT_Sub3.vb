<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKDRT_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Declared WithEvents, so any method in this class with a Handles clause on this field is
    ''' attached to whichever control the field holds. Assigning a new TextBox moves those handlers
    ''' to the new control. Friend access lets any code in the same assembly set the box's text or
    ''' layout.
    ''' </summary>
    Friend WithEvents txtV62 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The order in which fields are declared does not decide where a box prints. Position comes
    ''' from the control's own location and the section it is added to.
    ''' </summary>
    Friend WithEvents TextBox49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV63 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo3 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' txtH43 through txtH63 are 21 separate fields, not an array. Code that fills them must name
    ''' each one or find it through its section's controls. TextBox74 is declared between txtH62 and
    ''' txtH63.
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
    Friend WithEvents TextBox74 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The G run uses the same numbers as the H run, 43 to 63, with TextBox97 declared between
    ''' txtG62 and txtG63. A change to one run's numbering does not carry over to the other.
    ''' </summary>
    Friend WithEvents txtG43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox97 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG63 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Both form references are Nothing until assigned. Any member that reads them first raises a
    ''' NullReferenceException.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    Private _IstFrmK_EKDRT As FrmK_EKDRT

    '単位の印刷フラグ
    Private _printTani As Boolean
    ''' <summary>
    ''' All seven tables are Nothing until assigned. Each of _dtV, _dtY and _dtG has a ...Source
    ''' field of the same type. The two fields of a pair are separate references, and nothing
    ''' declared here keeps them in step.
    ''' </summary>
    Private _dtSylerex As System.Data.DataTable
    ''' <summary>
    ''' _dtV, _dtY and _dtG are Private, so only this class can assign them, and that includes its
    ''' other partial declarations. Because they share the DataTable type with _dtSylerex, any of
    ''' them can be passed where a DataTable is expected.
    ''' </summary>
    Private _dtV As System.Data.DataTable
    Private _dtY As System.Data.DataTable
    Private _dtG As System.Data.DataTable

End Class
