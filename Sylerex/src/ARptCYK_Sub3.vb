' Declares part of a partial ActiveReports report class: text box controls exposed with events,
' plus private fields holding a reference to the main form, a Boolean flag and five DataTables.
Imports System
Imports System.Collections
Imports System.Data
Imports System.Data.SqlClient

Imports Sylerex.FrmSylerexMain

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptCYK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' WithEvents lets handler methods attach to these text boxes through Handles clauses.
    ''' </summary>
    Friend WithEvents txtTNoGF54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox69 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNoGF63 As DataDynamics.ActiveReports.TextBox

    ' パラメータ
    Private _IstFrmMain As FrmSylerexMain
    ''' <summary>
    ''' A Boolean field, so it starts as False until something assigns it.
    ''' </summary>
    Private _printTani As Boolean

    ''' <summary>
    ''' This table and the four below start as Nothing, so any code that reads them must run after
    ''' they are assigned.
    ''' </summary>
    Private _dtSylerex As DataTable

    Private _dtT As DataTable
    Private _dtDip As DataTable
    Private _dtSit As DataTable
    Private _dtL As DataTable

End Class
