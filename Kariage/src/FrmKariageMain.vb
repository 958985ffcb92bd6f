' Designer-side part of the main form: it declares the menu items, group boxes, radio buttons and
' label as WithEvents controls and holds the form's data fields. Dispose releases the designer's
' component container before handing off to the base Form. The DataTable fields and the one
' DataRow field carry data between other members of the class, and a Shared field keeps one form
' reference for the whole type.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmKariageMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Form is disposed even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose call and only if one was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tspFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpbFile As System.Windows.Forms.GroupBox
    Friend WithEvents tspFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspFileOverWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoPrintCgs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPrintSi As System.Windows.Forms.RadioButton
    Friend WithEvents tspSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tspAutoSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblTkoCN As System.Windows.Forms.Label

   '■定数

   '■変数
   '電線データ
   Private _dtWire As DataTable
   '架線データ
   Private _dtPowerLine As DataTable
   'ファイル読込時一時記憶用
   Private _aryDrOpenFilePowerLine As DataRow

   '狩上引上計算データ （CgS単位用）
   '狩上引上計算データ （SI単位用）

   '指示テンプレートS01用データテーブル
   '指示テンプレートS02用データテーブル

   '初期チェック用
   Private Shared _IstFrmKariageMain As FrmKariageMain
   'フォームタイトル
   Private ReadOnly _formTitle As String
   'ファイル読込パス（ｘｍｌファイル）

   '狩上チェックフラグ（False:狩上単体　True:狩上引上計算）
   '単位選択チェックフラグ（True:CgS単位　False:SI単位）

   '全てのフォームを閉じたときの処理

End Class
