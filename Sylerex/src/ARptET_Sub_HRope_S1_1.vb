' Declares the designer-managed half of an ActiveReports 3 report class: a page header, a detail
' section and a page footer, two numbered series of text boxes plus a line, and private state made
' up of DataTables, references to two forms, a flag and a counter. The WithEvents declarations let
' event handlers bind to sections and controls with Handles clauses. Disposal defers entirely to
' the base report.
Imports System.Windows.Forms
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S1_1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The sections are Private but WithEvents, so their formatting events can be handled inside
    ''' this class.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' The text boxes are Friend, so other code in the same assembly can read or set their values
    ''' directly.
    ''' </summary>
    Friend WithEvents txtT1To02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1To20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip01 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip02 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip03 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip04 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip05 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip06 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip07 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip08 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip09 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip10 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip11 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip12 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip13 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip14 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip15 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip16 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip17 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip18 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip19 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip20 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox66 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line

#Region "private変数"
    ''' <summary>
    ''' Each report instance holds its own DataTable references.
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
    ''' ReadOnly means this can only be assigned in a declaration or a constructor, so its value
    ''' stays fixed for the life of the report.
    ''' </summary>
    Private ReadOnly _printTani As Boolean
    ''' <summary>
    ''' Starts at zero when the report is created.
    ''' </summary>
    Private _fetchCount As Integer

#End Region

    ''' <summary>
    ''' Passes the disposing flag straight to the base report and releases nothing of its own, so
    ''' the DataTables and form references above are not disposed here.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
