' Declares the layout members of an ActiveReports 3 report: page header, detail and page footer
' sections, a run of text boxes, and private fields holding two form references, a Boolean flag
' and four DataTables. Dispose only forwards to the base report.
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKDRT_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach handlers to these sections' events.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Friend access lets code in the same assembly set these text boxes directly.
    ''' </summary>
    Friend WithEvents txtG04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG21 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Dispose does not clear these form references.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    Private _IstFrmK_EKDRT As FrmK_EKDRT
    Private _printTani As Boolean
    ''' <summary>
    ''' All four tables start as Nothing until assigned.
    ''' </summary>
    Private _dtSylerex As DataTable
    Private _dtV As DataTable
    Private _dtY As DataTable
    Private _dtG As DataTable

    ''' <summary>
    ''' Adds no cleanup of its own, so the tables and forms above are not disposed here.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
