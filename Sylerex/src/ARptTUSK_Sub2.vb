#Region "用途"
' ============================================================================================
' 使用しているプロジェクト　：　DRSS
' プログラム名（日本語名）　：　
' プログラム名( 英語名 )　　：　ARptTUSK_Sub.vb　
' 用途　　　　　　　　　　　：　
' 更新日付　  / バージョン／　　　　　　内容
' 2017/07/20　/3.06　　　　　弐号機篇の取外しのSubReportのため新規作成
' ============================================================================================
#End Region

#Region "名前空間定義"
Imports System.Data.OleDb
Imports Sylerex.Funcs
Imports Sylerex.Const
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptTUSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Declares the designer half of a partial ActiveReports 3 report class: its page header,
    ''' detail and page footer sections and the text boxes and line placed in them. It also holds
    ''' private references to two forms, a unit-printing flag and two DataTables. Dispose adds
    ''' nothing of its own and passes cleanup straight to the ActiveReport3 base.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' WithEvents on these Friend text boxes lets code in this class handle their events with
    ''' Handles clauses, and Friend scope lets other code in the same assembly set their values
    ''' directly.
    ''' </summary>
    Friend WithEvents txtV26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtV42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPosition2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJyoutaiNo2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line

    'メインフォーム格納用
    Private _IstFrmMain As FrmSylerexMain
    'メインフォーム保持用
    Private _IstFrmK_ETUSK As FrmK_ETUSK

    '単位印字用　　ELR追加　20131121
    Private _printTani As Boolean

    ''' <summary>
    ''' バフ張力格納用データテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private _dtV As DataTable
    ''' <summary>
    ''' 線名マスタのデータテーブル
    ''' </summary>
    ''' <remarks></remarks>
    Private _dtSylerex As DataTable

    ''' <summary>
    ''' Overrides only to pass the disposing flag through unchanged, so any release of resources is
    ''' left entirely to the ActiveReport3 base.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
