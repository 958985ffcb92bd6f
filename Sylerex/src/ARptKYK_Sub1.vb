' Declares the designer half of a partial ActiveReports 3 report class: its page header, detail
' and page footer sections, its text box controls, and private fields for a main form reference, a
' unit-printing flag and four DataTables. The Dispose override only forwards to the base report.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKYK_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to this section's events.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Friend access lets code in the same assembly read or set these text boxes directly.
    ''' </summary>
    Friend WithEvents txtE04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE21 As DataDynamics.ActiveReports.TextBox

#Region "変数"
    Private _IstFrmMain As FrmSylerexMain             'メインフォーム
    ''' <summary>
    ''' Holds whether unit text is printed.
    ''' </summary>
    Private _printTani As Boolean                   '単位印字するかどうか
    Private _dtSylerex As DataTable                   '表示するデータのDataTable
    Private _dtV As DataTable
    Private _dtY As DataTable
    Private _dtE As DataTable

#End Region

    ''' <summary>
    ''' Only forwards to the base report, so the DataTables and form reference held in these fields
    ''' are not disposed here.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
