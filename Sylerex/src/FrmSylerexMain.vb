' Declares part of a form: it disposes designer-owned components and holds WithEvents fields for a
' grid of custom combo boxes (WD, Select, Arm) and a label for each of the Hiki and Tsuke1 to
' Tsuke4 rows. It also holds wire, power line and Sylerex data tables, arrays typed to group such
' labels and combo boxes, and a shared field of its own type. A read-only title and the _Pref flag
' sit alongside these fields.
Imports Cls

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSylerexMain
    Inherits System.Windows.Forms.Form

    'Form は、Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base form's disposal run even if disposing the component
        ' container throws.
        Try
            ' The container is released only on explicit disposal, not from a finalizer, and only
            ' when the designer created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class must run last so the form's handle and child controls are released
            ' after the owned components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbFile As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tspFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspFileOverWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlpSylerexType As System.Windows.Forms.TableLayoutPanel
#Region "Designer変数"
    ''' <summary>
    ''' The combo boxes come in triples per row (WD, Select, Arm), matching the three combo box
    ''' arrays declared below.
    ''' </summary>
    Friend WithEvents cmbHikiWD As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbHikiSelect As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbHikiArm As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke1WD As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke1Select As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke1Arm As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke2WD As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke2Select As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke2Arm As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke3WD As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke3Select As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke3Arm As DMPowerLine.ComboBox_Cust
    ''' <summary>
    ''' One label per row; the Tsuke4 row's combo triple is declared after the labels rather than
    ''' with the other triples.
    ''' </summary>
    Friend WithEvents lblHiki As System.Windows.Forms.Label
    Friend WithEvents lblTsuke1 As System.Windows.Forms.Label
    Friend WithEvents lblTsuke2 As System.Windows.Forms.Label
    Friend WithEvents lblTsuke3 As System.Windows.Forms.Label
    Friend WithEvents lblTsuke4 As System.Windows.Forms.Label
    Friend WithEvents cmbTsuke4WD As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke4Select As DMPowerLine.ComboBox_Cust
    Friend WithEvents cmbTsuke4Arm As DMPowerLine.ComboBox_Cust
#End Region

#Region "定数"

#Region "プログラム名"
#End Region

#End Region

#Region "テーブル(DataTable)"
    ''' <summary>ワイヤーのデータテーブル</summary>
    Private _dtWire As DataTable
    ''' <summary>パワーラインのデータテーブル</summary>
    Private _dtPowerLine As DataTable
    ''' <summary>延線テーブル</summary>
    Private _dtSylerex As DataTable
#End Region

#Region "設計書2"
#Region "つり具詳細配列"
    ''' <summary>ラベル-向きに使用</summary>
    Private _aryS02Directions() As Label
    ''' <summary>コンボボックス-WD・WR</summary>
    Private _aryS02WD() As DMPowerLine.ComboBox_Cust
    ''' <summary>コンボボックス-種別(パワーライン・ワイヤー)</summary>
    Private _aryS02SyubetsuPL_Wire() As DMPowerLine.ComboBox_Cust
    ''' <summary>コンボボックス-アーム</summary>
    Private _aryS02Arm() As DMPowerLine.ComboBox_Cust
#End Region
#End Region

#Region "設計書3"
#End Region

#Region "シングルトン"
    ''' <summary>
    ''' Being Shared, this field holds at most one FrmSylerexMain reference for all instances.
    ''' </summary>
    Private Shared _IstFrmSylerexMain As FrmSylerexMain
#End Region

#Region "フォームタイトル"
    ''' <summary>フォームタイトル</summary>
    Private ReadOnly _formTitle As String
#End Region

#Region "フラグ"
#End Region

#Region "設定"
#End Region

#Region "その他"
    ''' <summary>コンボボックスの初期値呼び出しタイミングに使用</summary>
    Private _Pref As Boolean
#End Region

End Class
