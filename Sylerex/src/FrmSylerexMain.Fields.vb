' Declares the main form's shared state and its event-bound controls, and builds the form; the
' DataTables start empty, the two arrays each hold five slots (indexes 0 to 4, one per slot from
' 引込 to 附属4), and all flags start False.
Partial Public Class FrmSylerexMain
    Inherits System.Windows.Forms.Form

#Region " フィールド"

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations on it work before a
    ''' value is assigned.
    ''' </summary>
    Private _ControlCode As String = ""
    Private _LineName As String = ""

    Private _dtS02 As New DataTable
    Private _dtS03 As New DataTable

    ''' <summary>
    ''' 引込～附属4に紐付くS02のテーブルを格納する配列
    ''' </summary>
    Private _aryS02SourceDt(4) As DataTable
    ''' <summary>
    ''' 開かれているファイルの中に指定された配線記号が含まれるデータ行を格納する配列
    ''' </summary>
    Private _aryS02OpenFileDr(4) As DataRow

    ''' <summary>
    ''' 指示点補正用
    ''' </summary>
    Private _dtShijitenHosei As New DataTable

    '送り位置判断用
    Private _JyoukenZu01OpenFlag As Boolean = False
    Private _JyoukenZu02OpenFlag As Boolean = False

#End Region

#Region " 画面項目定義 "


#Region "単位設定 -----------------------------------------------------------"

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses on this control receive its events; assigning a
    ''' new instance moves those handlers to it.
    ''' </summary>
    Private WithEvents gpbTani As System.Windows.Forms.GroupBox

    Private WithEvents rdoCgs As System.Windows.Forms.RadioButton
    Private WithEvents rdoSi As System.Windows.Forms.RadioButton

    Private WithEvents tspTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tspSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tspAutoSaveSetting As System.Windows.Forms.ToolStripMenuItem

#End Region

#Region "基本ファイル設定 -----------------------------------------------------------"

    Private WithEvents btnFileOpen As System.Windows.Forms.Button
#End Region

#Region "柱上変圧器指示点 --------------------------1～3"

#End Region

#End Region

#Region " プロパティ"

    Private _flagLoad As Boolean = False
    Private _loadFilePath As String = ""
    Private _flagClose As Boolean = False

#End Region

    ''' <summary>
    ''' Field initializers above run before InitializeComponent, so the DataTables and flags already
    ''' exist when the controls are created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
