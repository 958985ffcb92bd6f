' Declares the layout side of an ActiveReports 3 report: its page header, detail and page footer
' sections, the text boxes placed on them, and fields for the owning main form, a Boolean flag and
' four DataTables. Dispose hands straight to the base report, so this class releases none of these
' fields itself. Option Explicit On makes every variable in the file need a declaration.
Option Explicit On

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptKYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    Protected Overloads Overrides Sub Dispose( _
                ByVal disposing As Boolean)
        ' Only the base class does any cleanup here; the disposing flag is passed on unchanged,
        ' with no work before or after the call.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' The sections are held WithEvents, so any method with a matching Handles clause is bound to
    ''' their events automatically.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or set these boxes directly, not only
    ''' this report.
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
    Friend WithEvents txtE22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox93 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtE42 As DataDynamics.ActiveReports.TextBox

#Region " プロパティ定義 "

    ''' <summary>
    ''' This holds the FrmSylerexMain form the report works from. The type is fixed, so only that form
    ''' can be stored here.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain          ' 元フォーム

    ''' <summary>
    ''' Dim at class level makes this field Private; as a Boolean it reads False until something
    ''' assigns it.
    ''' </summary>
    Dim _printTani As Boolean
    '往管一覧表DB用
    Private _dtSylerex As System.Data.DataTable   '往管一覧表
    ''' <summary>
    ''' Like the table above, each of these starts as Nothing and must be assigned before any row is
    ''' read from it.
    ''' </summary>
    Private _dtV As System.Data.DataTable       'V
    Private _dtY As System.Data.DataTable       'Y
    Private _dtE As System.Data.DataTable       'E


    ' Fetch回数

#End Region

End Class
