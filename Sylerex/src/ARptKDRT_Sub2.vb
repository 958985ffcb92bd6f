' Declares the designer half of an ActiveReports report: its page header, detail and page footer
' sections, the text boxes placed in them, and private fields that hold two form references, a
' flag and four data tables. No values are assigned in these declarations, so every field starts
' as Nothing or False.
Imports System.IO                                   'ファイル出力時に必要
Imports System.Text                                 'ファイル出力時に必要
Imports System.Data.SqlClient
Imports Sylerex.FrmK_EKDRT

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKDRT_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only the base report's cleanup runs; the form references and data tables below are
        ' neither cleared nor disposed here, so they stay reachable while the report object lives.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Declaring the sections WithEvents lets this class attach handlers to their events by name
    ''' with Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' The text boxes are Friend, so code in the same assembly can set their values directly.
    ''' </summary>
    Friend WithEvents txtH33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox71 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtH42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox93 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtG42 As DataDynamics.ActiveReports.TextBox

#Region " メンバ "
    ''' <summary>
    ''' Typed references to the main form and to FrmK_EKDRT; they are Nothing until assigned, so any
    ''' code that reads them must set them first.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain             'メモリー使用量改善
    Private _IstFrmK_EKDRT As FrmK_EKDRT            'メモリー使用量改善

    Private _printTani As Boolean                          '2019/07/19 追加
    ''' <summary>
    ''' These tables are Nothing until assigned, so reading their rows before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private _dtSylerex As DataTable                          '2019/07/25 追加
    Private _dtV As DataTable                              '2019/07/25 追加
    Private _dtY As DataTable                              '2019/07/25 追加
    Private _dtG As DataTable                              '2019/07/25 追加
#End Region

End Class
