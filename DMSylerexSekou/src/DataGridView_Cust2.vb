' Adds optional row numbering in the row headers, a minimum-row guard on Delete, and keyboard
' navigation options to a DataGridView. RowPostPaint draws each row's 1-based number and resizes
' the header to fit the row count, and OnKeyDown runs the Delete guard before the base handler.
' ProcessDialogKey maps Enter, Shift+Enter, Right and Left according to EnterFocus and
' RightLeftFocus. It sends them either to the grid's own down, up and Tab moves or, when
' TabStopNotReadOnly is set, to NextCellMove and PreviousCellMove. Those use NextCell and
' PreviousCell, which scan row by row for the nearest visible, non-read-only cell without
' wrapping.
Option Strict Off

Imports System.Windows.Forms
Imports System.Drawing
Imports Gslsn08.Win.Forms

Public Class DataGridView_Cust2

#Region "属性"

    Public Enum EnterMode_Type
        None
        LeftRight
        UpDown
    End Enum

    Public Enum RightLeftMode_Type
        None
        LeftRight
    End Enum

    Private _ShowNumber As Boolean = False
    ''' <summary>
    ''' Unsigned, so a negative limit cannot be stored; zero turns the Delete guard off.
    ''' </summary>
    Private _NotDeleteRowCount As UInt32 = 0
    Private _TabStopNotReadOnly As Boolean = False

    <System.ComponentModel.DefaultValue(False)> _
    <System.ComponentModel.Description("行番号を振るかどうかを指定します。")> _
    <System.ComponentModel.Category("表示2")> _
    Public Property ShowRowNumber() As Boolean
        Get
            Return _ShowNumber
        End Get
        Set(ByVal Value As Boolean)
            _ShowNumber = Value
        End Set
    End Property

    <System.ComponentModel.Category("キー")> _
    <System.ComponentModel.Description("入力された行数より少ない行数に出来ないようにします。")> _
    Public Property NotDeleteRowCount() As UInt32
        Get
            Return _NotDeleteRowCount
        End Get
        Set(ByVal Value As UInt32)
            _NotDeleteRowCount = Value
        End Set
    End Property


    <System.ComponentModel.DefaultValue(False)> _
    <System.ComponentModel.Description("ReadOnlyでないセルのみにTabStopを行うかどうか。")> _
    <System.ComponentModel.Category("動作2")> _
    Public Property TabStopNotReadOnly() As Boolean
        Get
            Return _TabStopNotReadOnly
        End Get
        Set(ByVal value As Boolean)
            _TabStopNotReadOnly = value
        End Set
    End Property


    Private _EnterFocus As EnterMode_Type = EnterMode_Type.None
    Private _RightLeftFocus As RightLeftMode_Type = RightLeftMode_Type.None

    <System.ComponentModel.Description("Enterキーによるフォーカスの上下、左右の移動を有効にします。")> _
    <System.ComponentModel.Category("キー")> _
    Public Property EnterFocus() As EnterMode_Type
        Get
            Return _EnterFocus
        End Get
        Set(ByVal value As EnterMode_Type)
            _EnterFocus = value
        End Set
    End Property

    <System.ComponentModel.Description("Right,Leftキーによるフォーカスの左右での改行移動を有効にします。")> _
    <System.ComponentModel.Category("キー")> _
    Public Property RightLeftFocus() As RightLeftMode_Type
        Get
            Return _RightLeftFocus
        End Get
        Set(ByVal value As RightLeftMode_Type)
            _RightLeftFocus = value
        End Set
    End Property

#End Region

    Private Function ShouldSerializeNotDeleteRowCount() As Boolean
        Return NotDeleteRowCount.Equals(0) = False
    End Function

    Private Sub ResetNotDeleteRowCount()
        _NotDeleteRowCount = 0
    End Sub

    ''' <summary>
    ''' The designer finds these ShouldSerialize and Reset methods by name; each property is written
    ''' to designer code only when it differs from None, and Reset restores None.
    ''' </summary>
    Private Function ShouldSerializeEnterFocus() As Boolean
        Return EnterFocus.Equals(EnterMode_Type.None) = False
    End Function

    Private Sub ResetEnterFocus()
        _EnterFocus = EnterMode_Type.None
    End Sub

    Private Function ShouldSerializeRightLeftFocus() As Boolean
        Return RightLeftFocus.Equals(RightLeftMode_Type.None) = False
    End Function

    Private Sub ResetRightLeftFocus()
        _RightLeftFocus = RightLeftMode_Type.None
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' RowPostPaint fires after each row has been painted, so the number is drawn on top of the
    ''' finished row header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub DataGridView_Cust2_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles MyBase.RowPostPaint

        Call RowNoView(e)

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Runs before MyBase.OnKeyDown so that a blocked Delete is already marked as handled when
        ' the base handler sees it.
        Call NotDeleteInputCountRowCount(e)

        MyBase.OnKeyDown(e)

    End Sub

    ''' <summary>
    ''' Every TabStopNotReadOnly branch returns True after NextCellMove or PreviousCellMove, even
    ''' when no cell was found, so the key counts as handled and focus stays in the grid. Without
    ''' that option, UpDown Enter uses ProcessDownKey, or ProcessUpKey when the modifier is exactly
    ''' Shift. LeftRight Enter and Right/Left call this method again as Tab or Shift+Tab, which
    ''' match no custom case and fall through to MyBase.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        If _EnterFocus = EnterMode_Type.UpDown Then
            If ((keyData And Keys.KeyCode) = Keys.Enter) Then
                If (keyData And Keys.Modifiers) <> Keys.Shift Then
                    If _TabStopNotReadOnly = False Then
                        Return ProcessDownKey(keyData)
                    Else
                        NextCellMove()
                        Return True
                    End If
                Else
                    If _TabStopNotReadOnly = False Then
                        Return ProcessUpKey(keyData)
                    Else
                        PreviousCellMove()
                        Return True
                    End If
                End If
            End If
        ElseIf _EnterFocus = EnterMode_Type.LeftRight Then
            If ((keyData And Keys.KeyCode) = Keys.Enter) Then
                If (keyData And Keys.Modifiers) <> Keys.Shift Then
                    If _TabStopNotReadOnly = False Then
                        Return ProcessDialogKey(Keys.Tab)
                    Else
                        NextCellMove()
                        Return True
                    End If
                Else
                    If _TabStopNotReadOnly = False Then
                        Return ProcessDialogKey(Keys.Tab Or Keys.Shift)
                    Else
                        PreviousCellMove()
                        Return True
                    End If
                End If
            End If
        End If

        If _RightLeftFocus = RightLeftMode_Type.LeftRight Then
            If ((keyData And Keys.KeyCode) = Keys.Right) Then
                If _TabStopNotReadOnly = False Then
                    Return ProcessDialogKey(Keys.Tab)
                Else
                    NextCellMove()
                    Return True
                End If
            ElseIf ((keyData And Keys.KeyCode) = Keys.Left) Then
                If _TabStopNotReadOnly = False Then
                    Return ProcessDialogKey(Keys.Tab Or Keys.Shift)
                Else
                    PreviousCellMove()
                    Return True
                End If
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean

    End Function

#Region "private function"

    Private Sub RowNoView(ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs)

        ' Numbers are drawn only when row headers are shown and ShowRowNumber is on.
        If Me.RowHeadersVisible = False Then
            Return
        End If

        If _ShowNumber = False Then
            Return
        End If

        ' The text box covers the row header with a 4-pixel margin on the right, and the number is
        ' right-aligned and vertically centered in it.
        Dim rect As New Rectangle(e.RowBounds.Location.X, e.RowBounds.Location.Y, Me.RowHeadersWidth - 4, Me.Rows(e.RowIndex).Height)

        TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), Me.RowHeadersDefaultCellStyle.Font, rect, Me.RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)

        ' Widens the header by 5 pixels for each extra digit in RowCount, from 33 for up to 9
        ' rows. Example: 150 rows gives 43. A count of one million or more leaves the width
        ' unchanged.
        With Me
            Select Case .RowCount
                Case 0 To 9
                    .RowHeadersWidth = 33
                Case 10 To 99
                    .RowHeadersWidth = 38
                Case 100 To 999
                    .RowHeadersWidth = 43
                Case 1000 To 9999
                    .RowHeadersWidth = 48
                Case 10000 To 99999
                    .RowHeadersWidth = 53
                Case 100000 To 999999
                    .RowHeadersWidth = 58
            End Select
        End With
    End Sub

    Private Sub NotDeleteInputCountRowCount(ByVal e As KeyEventArgs)

        ' Blocks the key when removing the selected rows would leave fewer rows than the limit.
        ' Example: 10 rows, 8 selected, limit 3: 10 - 8 = 2 < 3, so the message is shown. A Delete
        ' with any modifier is not checked.
        If e.KeyData = Keys.Delete AndAlso _NotDeleteRowCount > 0 Then

            If Rows.Count - SelectedRows.Count < NotDeleteRowCount Then

                MessageBoxCust.Show("レコードを【" & NotDeleteRowCount & "行】以下にすることはできません。", _
                                    "行削除上限オーバー", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                ' Marks the key as handled before MyBase.OnKeyDown runs in the caller.
                e.Handled = True

                Exit Sub

            End If

        End If

    End Sub

    ''' <summary>
    ''' Searches forward from the current cell: first the rest of the current row to the right, then
    ''' each later row from column 0. Returns Nothing past the last row, with no wrap to the top.
    ''' Returns Nothing when CurrentRow or CurrentCell is not set.
    ''' </summary>
    Private Function NextCell() As DataGridViewCell

        If CurrentRow Is Nothing OrElse CurrentCell Is Nothing Then
            Return Nothing
        End If

        ' A cell counts as visible only when its row and column are both visible, so hidden rows
        ' and columns are skipped and read-only cells are passed over.
        For R As Integer = CurrentRow.Index To Rows.Count - 1
            If CurrentRow.Index = R Then
                For C As Integer = CurrentCell.ColumnIndex + 1 To Columns.Count - 1
                    If CurrentCell.ColumnIndex + 1 > Columns.Count - 1 Then
                        Exit For
                    ElseIf Rows(R).Cells(C).Visible = True AndAlso Rows(R).Cells(C).ReadOnly = False Then
                        Return Rows(R).Cells(C)
                    End If
                Next
            ElseIf CurrentRow.Index < R Then
                For C As Integer = 0 To Columns.Count - 1
                    If Rows(R).Cells(C).Visible = True AndAlso Rows(R).Cells(C).ReadOnly = False Then
                        Return Rows(R).Cells(C)
                    End If
                Next
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Mirrors NextCell going backwards: it checks the cells left of the current one in the current
    ''' row, then each earlier row from its last column. It returns Nothing before row 0 or when
    ''' there is no current row or cell.
    ''' </summary>
    Private Function PreviousCell() As DataGridViewCell

        If CurrentRow Is Nothing OrElse CurrentCell Is Nothing Then
            Return Nothing
        End If

        For R As Integer = CurrentRow.Index To 0 Step -1
            If CurrentRow.Index = R Then
                For C As Integer = CurrentCell.ColumnIndex - 1 To 0 Step -1
                    If CurrentCell.ColumnIndex < 0 Then
                        Exit For
                    ElseIf Rows(R).Cells(C).Visible = True AndAlso Rows(R).Cells(C).ReadOnly = False Then
                        Return Rows(R).Cells(C)
                    End If
                Next
            ElseIf CurrentRow.Index > R Then
                For C As Integer = ColumnCount - 1 To 0 Step -1
                    If Rows(R).Cells(C).Visible = True AndAlso Rows(R).Cells(C).ReadOnly = False Then
                        Return Rows(R).Cells(C)
                    End If
                Next
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Every call in this file leaves nextCtrl at False, so when NextCell finds nothing the current
    ''' cell stays put. With True, focus moves to the next tab-stop control after the grid. The Form
    ''' cast runs on every call and requires the top-level control to be a Form, and exceptions from
    ''' the CurrentCell assignment are swallowed.
    ''' </summary>
    Private Sub NextCellMove(Optional ByVal nextCtrl As Boolean = False)

        Dim NextCell As DataGridViewCell = Me.NextCell()

        Dim F As Form = CType(Me.TopLevelControl, Form)

        If NextCell Is Nothing Then
            If nextCtrl = True Then
                Me.TopLevelControl.SelectNextControl(Me, True, True, True, True)
                F.ActiveControl.Focus()

            End If
        Else
            Try
                Me.CurrentCell = NextCell
            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Mirrors NextCellMove: with preCtrl True, a missing previous cell sends focus to the control
    ''' before the grid; every call here uses the default False.
    ''' </summary>
    Private Sub PreviousCellMove(Optional ByVal preCtrl As Boolean = False)

        Dim PreviousCell As DataGridViewCell = Me.PreviousCell()

        Dim F As Form = CType(Me.TopLevelControl, Form)

        If PreviousCell Is Nothing Then
            If preCtrl = True Then
                Me.TopLevelControl.SelectNextControl(Me, False, True, True, True)
                F.ActiveControl.Focus()

            End If
        Else
            Try
                Me.CurrentCell = PreviousCell
            Catch ex As Exception

            End Try

        End If

    End Sub

#End Region

End Class
