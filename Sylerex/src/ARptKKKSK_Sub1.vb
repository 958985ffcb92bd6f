' Declares the designer-held layout of an ActiveReports 3 report, including its page header,
' detail and page footer sections and the text boxes placed in them, plus private fields for a
' main-form reference and five DataTables. Control events can be handled through WithEvents, and
' the Friend text boxes can be filled by other code in the same assembly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKKKSK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Dim _IstFrmMain As FrmSylerexMain
    ''' <summary>
    ''' Each DataTable field starts as Nothing until something assigns it, so any code that reads
    ''' one needs it set first or it will throw a NullReferenceException.
    ''' </summary>
    Dim _dtSylerex As DataTable
    Dim _dtAd As DataTable
    Dim _dtAe As DataTable
    Dim _dtA As DataTable
    Dim _dtFi As DataTable

#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' This override adds no cleanup of its own and only passes the disposing flag on to the
    ''' ActiveReport3 base, which releases the report's resources.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' The sections are declared WithEvents so that handlers can bind to their events, such as
    ''' Detail.Format, through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Two runs of Friend text boxes follow, each ending with an extra plainly numbered box.
    ''' Renaming any of them breaks Handles clauses and outside references that use the name.
    ''' </summary>
    Friend WithEvents txtA04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF21 As DataDynamics.ActiveReports.TextBox
#End Region

End Class
