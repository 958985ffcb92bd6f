''' <summary>
''' A grid that can draw 1-based row numbers in the row headers and can turn Enter into a move down
''' or across. Enter is caught in two places: ProcessDialogKey takes it as a dialog key, and
''' ProcessDataGridViewKey takes it as a grid key. In the second, Shift+Enter reverses the
''' direction. Cell validation is kept from nesting, and on losing focus the current row is
''' committed to the bound data source.
''' </summary>
Public Class DataGridView_Cust

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    Private _ShowNumber As Boolean = False
    <System.ComponentModel.DefaultValue(False), System.ComponentModel.Category("表示2"), _
    System.ComponentModel.Description("行番号を振るかどうかを指定します。")> _
    Public Property ShowRowNumber() As Boolean
        Get
            Return _ShowNumber
        End Get
        Set(ByVal Value As Boolean)
            _ShowNumber = Value
        End Set
    End Property

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub DataGridView_Cust_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) _
        Handles Me.RowPostPaint
        If Not ShowRowNumber Then Exit Sub

        ' The width is the header width minus 4, so the right-aligned number keeps a small gap
        ' from the header's edge.
        Dim rect As New Drawing.Rectangle( _
            e.RowBounds.Location.X, e.RowBounds.Location.Y, _
            RowHeadersWidth - 4, Rows.Item(e.RowIndex).Height)

        ' RowIndex is 0-based, so row 0 is labelled "1".
        TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), _
            RowHeadersDefaultCellStyle.Font, rect, _
            RowHeadersDefaultCellStyle.ForeColor, _
            TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)
    End Sub

    Public Enum EnterMode_Type
        None
        LeftRight
        UpDown
    End Enum
    Private _EnterFocus As EnterMode_Type = EnterMode_Type.None
    <System.ComponentModel.Description("Enterキーによるフォーカスの上下、左右の移動を有効にします。"), _
        System.ComponentModel.Category("動作2")> _
    Public Property EnterFocus() As EnterMode_Type
        Get
            Return _EnterFocus
        End Get
        Set(ByVal Value As EnterMode_Type)
            _EnterFocus = Value
        End Set
    End Property
    ''' <summary>
    ''' The designer finds this method and ResetEnterFocus by name: the property is written out only
    ''' when it is not None, and Reset sets it back to None.
    ''' </summary>
    Private Function ShouldSerializeEnterFocus() As Boolean
        Return Not EnterFocus.Equals(EnterMode_Type.None)
    End Function
    Private Sub ResetEnterFocus()
        _EnterFocus = EnterMode_Type.None
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If EnterFocus = EnterMode_Type.UpDown Then
            If (keyData And Keys.KeyCode) = Keys.Enter Then
                ' keyData is passed on whole, so any modifiers stay with the down-key handling.
                Return ProcessDownKey(keyData)
            End If
        ElseIf EnterFocus = EnterMode_Type.LeftRight Then
            If (keyData And Keys.KeyCode) = Keys.Enter Then
                ' Re-entering with Tab does not match Enter, so that call falls through to the
                ' base class.
                Return ProcessDialogKey(Keys.Tab)
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
    ''' <summary>
    ''' CellValidating のハンドラが EndEdit を呼ぶと（FrmPowerLineDataMainte）、Mono では同じセルの
    ''' 検証が際限なく繰り返されるため、入れ子になった検証は行わない。
    ''' </summary>
    Private _inCellValidating As Boolean
    Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
        If _inCellValidating Then Return
        _inCellValidating = True
        Try
            MyBase.OnCellValidating(e)
        Finally
            ' Finally clears the guard even if a handler throws, so later validations are not
            ' skipped.
            _inCellValidating = False
        End Try
    End Sub
    ''' <summary>
    ''' グリッドを離れるとき、現在の行をデータソースに確定する（.NET のグリッドと同じ）。Mono の
    ''' グリッドはバインドした時の行を別の行が選ばれるまで編集中のままにし、各画面はボタンの
    ''' クリックでテーブルを読むため。
    ''' </summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        MyBase.OnLeave(e)
        ' Runs only when the grid is bound; EndCurrentEdit commits pending edits through the
        ' binding manager for this source and member.
        If DataSource IsNot Nothing Then BindingContext(DataSource, DataMember).EndCurrentEdit()
    End Sub
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        If EnterFocus = EnterMode_Type.UpDown Then
            If e.KeyCode = Keys.Enter Then
                ' Any modifier state other than Shift alone, such as Ctrl+Enter, moves down. Only
                ' e.KeyCode is passed on, so modifiers are dropped.
                If e.Modifiers <> Keys.Shift Then
                    Return ProcessDownKey(e.KeyCode)
                Else
                    Return ProcessUpKey(e.KeyCode)
                End If
            End If
        ElseIf EnterFocus = EnterMode_Type.LeftRight Then
            If e.KeyCode = Keys.Enter Then
                If e.Modifiers <> Keys.Shift Then
                    Return ProcessDialogKey(Keys.Tab)
                Else
                    Return ProcessDialogKey(Keys.Tab Or Keys.Shift)
                End If
            End If
        End If
        Return MyBase.ProcessDataGridViewKey(e)
    End Function
End Class
