Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARptKKKSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Friend makes these text boxes reachable from any code in the same assembly, not only from
    ''' this report. WithEvents lets methods in any part of this Partial class handle their events
    ''' through a Handles clause. If one of these fields is assigned a new object, Visual Basic
    ''' moves those handlers from the old object to the new one.
    ''' </summary>
    Friend WithEvents txtA49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA62 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' TextBox98 breaks the txtA numbering between txtA62 and txtA63, but it is declared the same
    ''' way as its neighbours, so it can be read or handled like them.
    ''' </summary>
    Friend WithEvents TextBox98 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtF series covers txtF43 to txtF63, which is 21 numbers, while the txtA series covers
    ''' txtA49 to txtA63, which is 15. TextBox121 sits between txtF62 and txtF63, just as TextBox98
    ''' does in the txtA series.
    ''' </summary>
    Friend WithEvents txtF43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox121 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF63 As DataDynamics.ActiveReports.TextBox

    '画面インスタンス
    Dim _IstFrmMain As FrmSylerexMain

    ''' <summary>
    ''' These are class-level fields and hold Nothing until something assigns them. Reading Rows or
    ''' Columns on one that was never set throws a NullReferenceException. Being Private, they can
    ''' be set only by code in this class, including its other Partial parts.
    ''' </summary>
    Private _dtSylerex As DataTable
    ''' <summary>
    ''' _dtAd, _dtAe, _dtA and _dtFi are separate fields, so assigning one table leaves the others
    ''' unchanged. Any code that reads one of them must first make sure that particular field has
    ''' been set.
    ''' </summary>
    Private _dtAd As DataTable
    Private _dtAe As DataTable
    Private _dtA As DataTable
    Private _dtFi As DataTable

End Class
