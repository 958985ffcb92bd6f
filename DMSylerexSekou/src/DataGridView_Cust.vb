' Adds keyboard navigation options and a minimum-row guard on Delete to a DataGridView.
' ProcessDialogKey and ProcessDataGridViewKey read EnterFocus, RightLeftFocus and
' TabStopNotReadOnly to decide how Enter, Tab, Right and Left move the current cell. When
' TabStopNotReadOnly is off, they reuse the grid's own down, up and Tab moves. When it is on, they
' call NextCell and PreviousCell, which step only through visible, non-read-only columns and
' visible rows. When those helpers find no further cell, ProcessDataGridViewKey hands focus to the
' next or previous control on the form, and OnKeyDown checks NotDeleteRowCount before Delete
' reaches the base grid.
Option Strict Off

Imports System.Windows.Forms
Imports Gslsn08.Win.Forms

Public Class DataGridView_Cust

    Public Shadows Enum EnterMode_Type
        None
        LeftRight
        UpDown
    End Enum

    Public Enum RightLeftMode_Type
        None
        LeftRight
    End Enum

    Private _EnterFocus As EnterMode_Type = EnterMode_Type.None
    Private _RightLeftFocus As RightLeftMode_Type = RightLeftMode_Type.None

    ''' <summary>
    ''' Zero means no limit, because OnKeyDown only applies the guard when the value is greater than
    ''' zero.
    ''' </summary>
    Private _NotDeleteRowCount As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.ComponentModel.Description("Enterキーによるフォーカスの上下、左右の移動を有効にします。")> _
    <System.ComponentModel.Category("キー")> _
    Public Shadows Property EnterFocus() As EnterMode_Type
        Get
            Return _EnterFocus
        End Get
        Set(ByVal value As EnterMode_Type)
            _EnterFocus = value
        End Set
    End Property

    ''' <summary>
    ''' The designer finds ShouldSerialize and Reset methods by name, so EnterFocus is written to
    ''' designer code only when it differs from None, and Reset restores None.
    ''' </summary>
    Private Function ShouldSerializeEnterFocus() As Boolean
        Return EnterFocus.Equals(EnterMode_Type.None) = False
    End Function

    Private Sub ResetEnterFocus()
        _EnterFocus = EnterMode_Type.None
    End Sub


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

    ''' <summary>
    ''' Same designer pattern as for EnterFocus: RightLeftFocus is serialized only when it is not
    ''' None.
    ''' </summary>
    Private Function ShouldSerializeRightLeftFocus() As Boolean
        Return RightLeftFocus.Equals(RightLeftMode_Type.None) = False
    End Function

    Private Sub ResetRightLeftFocus()
        _RightLeftFocus = RightLeftMode_Type.None
    End Sub


    ''' <summary>
    ''' Branches first on TabStopNotReadOnly. When it is off, UpDown Enter goes to ProcessDownKey,
    ''' while LeftRight Enter and Right/Left call this method again as Tab or Shift+Tab; those keys
    ''' match none of the custom cases and so reach MyBase. When it is on, Enter, Tab and the arrows
    ''' call NextCell or PreviousCell directly and return False, and nothing here moves focus off
    ''' the grid when no further cell exists.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        If Me.TabStopNotReadOnly = False Then
            If EnterFocus = EnterMode_Type.UpDown Then
                ' Masking with Keys.KeyCode drops the modifiers, so Shift+Enter also matches and
                ' is passed to ProcessDownKey with its Shift bit.
                If (keyData And Keys.KeyCode) = Keys.Enter Then
                    Return ProcessDownKey(keyData)
                End If
            ElseIf EnterFocus = EnterMode_Type.LeftRight Then
                If (keyData And Keys.KeyCode) = Keys.Enter Then
                    Return ProcessDialogKey(Keys.Tab)
                End If
            End If

            If RightLeftFocus = RightLeftMode_Type.LeftRight Then

                If Keys.Right = (keyData And Keys.KeyCode) Then
                    Return ProcessDialogKey(Keys.Tab)
                ElseIf Keys.Left = (keyData And Keys.KeyCode) Then
                    Return ProcessDialogKey(Keys.Tab Or Keys.Shift)
                End If
            End If

            Return MyBase.ProcessDialogKey(keyData)

        ElseIf Me.TabStopNotReadOnly = True Then
            If EnterFocus = EnterMode_Type.UpDown Then
                If (keyData And Keys.KeyCode) = Keys.Enter Then
                    ' In this branch both Enter modes do the same thing: move to the next editable
                    ' cell in row order.
                    NextCell()
                    Return False
                End If
            ElseIf EnterFocus = EnterMode_Type.LeftRight Then
                If ((keyData And Keys.KeyCode) = Keys.Enter) Then
                    NextCell()
                    Return False
                End If
            End If

            ' Tab is taken over so it stops only on editable cells; only an exact Shift modifier
            ' goes backwards, so for example Ctrl+Shift+Tab still moves forward.
            If ((keyData And Keys.KeyCode) = Keys.Tab) Then
                If (keyData And Keys.Modifiers) = Keys.Shift Then
                    PreviousCell()
                Else
                    NextCell()
                End If
                Return False
            End If

            If RightLeftFocus = RightLeftMode_Type.LeftRight Then

                If Keys.Right = (keyData And Keys.KeyCode) Then
                    NextCell()
                    Return False
                ElseIf Keys.Left = (keyData And Keys.KeyCode) Then
                    PreviousCell()
                    Return False
                End If
            End If

            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function


    ''' <summary>
    ''' Follows the same decision tree as ProcessDialogKey but works from KeyEventArgs, where
    ''' Shift+Enter is honoured: UpDown sends it to ProcessUpKey and LeftRight sends it as
    ''' Shift+Tab. In the TabStopNotReadOnly branch, a False from NextCell or PreviousCell moves
    ''' focus to the next or previous tab-stop control on the form, wrapping around, so the user can
    ''' leave the grid from its last or first editable cell.
    ''' </summary>
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean

        If Me.TabStopNotReadOnly = False Then
            If EnterFocus = EnterMode_Type.UpDown Then
                If e.KeyCode = Keys.Enter Then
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

            If RightLeftFocus = RightLeftMode_Type.LeftRight Then

                If Keys.Right = e.KeyCode Then
                    Return ProcessDialogKey(Keys.Tab)
                ElseIf Keys.Left = e.KeyCode Then
                    Return ProcessDialogKey(Keys.Tab Or Keys.Shift)
                End If
            End If

            Return MyBase.ProcessDataGridViewKey(e)

        ElseIf Me.TabStopNotReadOnly = True Then

            ' This cast requires the grid's top-level control to be a Form; its ActiveControl is
            ' the starting point for SelectNextControl.
            Dim F As Form = CType(Me.TopLevelControl, Form)

            If EnterFocus = EnterMode_Type.UpDown Then

                If e.KeyCode = Keys.Enter Then

                    If e.Modifiers <> Keys.Shift Then
                        If NextCell() = False Then
                            ' The arguments are forward, tab stops only, nested controls included,
                            ' and wrap at the end of the tab order.
                            Me.TopLevelControl.SelectNextControl(F.ActiveControl, True, True, True, True)
                        End If
                        ' This branch returns here, so the base call at the end does not handle
                        ' the same Enter again.
                        e.Handled = True
                        Return True
                    Else
                        If PreviousCell() = False Then
                            Me.TopLevelControl.SelectNextControl(F.ActiveControl, False, True, True, True)
                        End If
                        e.Handled = True
                        Return True
                    End If

                End If

            ElseIf EnterFocus = EnterMode_Type.LeftRight Then
                If e.KeyCode = Keys.Enter Then
                    If e.Modifiers <> Keys.Shift Then
                        If NextCell() = False Then
                            Me.TopLevelControl.SelectNextControl(F.ActiveControl, True, True, True, True)
                        End If
                        Return False
                    Else
                        If PreviousCell() = False Then
                            Me.TopLevelControl.SelectNextControl(F.ActiveControl, False, True, True, True)
                        End If
                        Return False
                    End If
                End If
            End If

            ' The Shift test uses e.Modifiers <> Keys.Shift, so any other modifier combination
            ' with Tab moves forward.
            If e.KeyCode = Keys.Tab Then
                If e.Modifiers <> Keys.Shift Then
                    If NextCell() = False Then
                        Me.TopLevelControl.SelectNextControl(F.ActiveControl, True, True, True, True)
                    End If
                    Return False
                Else
                    If PreviousCell() = False Then
                        Me.TopLevelControl.SelectNextControl(F.ActiveControl, False, True, True, True)
                    End If
                    Return False
                End If
            End If

            If RightLeftFocus = RightLeftMode_Type.LeftRight Then

                If Keys.Right = e.KeyCode Then
                    If NextCell() = False Then
                        Me.TopLevelControl.SelectNextControl(F.ActiveControl, True, True, True, True)
                    End If
                    Return False
                ElseIf Keys.Left = e.KeyCode Then
                    If PreviousCell() = False Then
                        Me.TopLevelControl.SelectNextControl(F.ActiveControl, False, True, True, True)
                    End If
                    Return False
                End If
            End If

            Return MyBase.ProcessDataGridViewKey(e)
        End If

    End Function

    <System.ComponentModel.Description("入力された行数より少ない行数に出来ないようにします。")> _
    <System.ComponentModel.Category("キー")> _
    Public Property NotDeleteRowCount() As Integer
        Get
            Return _NotDeleteRowCount
        End Get
        Set(ByVal Value As Integer)

            ' A negative value shows an error box and leaves the previous limit in place.
            If Value < 0 Then
                MessageBoxCust.Show("負の値は指定できません。", "正の整数を入力してください。", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Property
            End If

            _NotDeleteRowCount = Value
        End Set
    End Property

    ''' <summary>
    ''' The designer writes NotDeleteRowCount to code only when it is non-zero, and Reset sets it
    ''' back to zero.
    ''' </summary>
    Private Function ShouldSerializeNotDeleteRowCount() As Boolean
        Return NotDeleteRowCount.Equals(0) = False
    End Function

    Private Sub ResetNotDeleteRowCount()
        _NotDeleteRowCount = 0
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

        ' KeyData must equal Keys.Delete exactly, so Delete pressed with any modifier skips this
        ' check.
        If e.KeyData = Keys.Delete AndAlso NotDeleteRowCount > 0 Then

            ' Blocks the key when deleting the selected rows would leave fewer rows than the
            ' limit. Example: 5 rows, 2 selected, limit 4: 5 - 2 = 3 < 4, so the message is shown.
            If Rows.Count - SelectedRows.Count < NotDeleteRowCount Then

                MessageBoxCust.Show("レコードを【" & NotDeleteRowCount & "行】以下にすることはできません。", _
                                        "行削除上限オーバー", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                ' Returning before MyBase.OnKeyDown means the base handler and KeyDown subscribers
                ' never see this key press.
                Exit Sub

            End If

        End If

        MyBase.OnKeyDown(e)
    End Sub

    ''' <summary>
    ''' Starts False, which matches the DefaultValue attribute, so the designer does not write False
    ''' to code.
    ''' </summary>
    Private _TabStopNotReadOnly As Boolean = False
    <System.ComponentModel.Description("ReadOnlyでないカラムのみにTabStopを行うかどうか。")> _
    <System.ComponentModel.Category("動作2")> _
    <System.ComponentModel.DefaultValue(False)> _
    Public Property TabStopNotReadOnly() As Boolean
        Get
            Return _TabStopNotReadOnly
        End Get
        Set(ByVal value As Boolean)
            _TabStopNotReadOnly = value
        End Set
    End Property

    'レコードが存在するかのcheck
    Private Function ExistenceRecord() As Boolean

        If Rows.Count < 0 Then
            Return False
        End If
        Return True
    End Function

    'VisibleTrue第一行番号を取得
    Private Function VisibleRowFirst() As Integer
        ' Returns -1 when no row is visible, including when the grid has no rows.
        For C = 0 To Rows.Count - 1
            If Rows.Item(C).Visible = True Then
                Return C
            End If
        Next
        Return -1
    End Function

    'VisibleTrue最終行番号を取得
    Private Function VisibleRowLast() As Integer
        ' Scans from the bottom, so it returns the highest visible row index, or -1 when there is
        ' none.
        For C = Rows.Count - 1 To 0 Step -1
            If Rows.Item(C).Visible = True Then
                Return C
            End If
        Next
        Return -1
    End Function

    'Visible=True ReadOnly=False の次の Columns Index を返す
    Private Function NextColumnIndex(ByVal crCIndex As Integer) As Integer
        Dim colMAXIndex As Integer = Columns.Count - 1

        ' Scans the columns to the right of the current one first, then wraps from column 0 up to
        ' and including the current column. The current column is returned when it is the only
        ' editable one, and -1 only when no column is both visible and not read-only. Example:
        ' editable columns 1 and 3, current 3: nothing lies to the right, the wrap finds 1, and
        ' NextCell treats that as a move to the next row.
        For C2 = crCIndex + 1 To colMAXIndex
            If Columns.Item(C2).Visible = True AndAlso _
                Columns.Item(C2).ReadOnly = False Then
                Return C2
            End If
        Next

        For C3 = 0 To crCIndex
            If Columns.Item(C3).Visible = True AndAlso _
                Columns.Item(C3).ReadOnly = False Then
                Return C3
            End If
        Next

        Return -1
    End Function

    'Visible=True ReadOnly=False の前の Columns Index を返す
    Private Function PreColumnIndex(ByVal crCIndex As Integer) As Integer
        Dim colMAXIndex As Integer = Columns.Count - 1

        ' Mirrors NextColumnIndex: it scans left, then wraps from the last column down to and
        ' including the current one. Example: editable columns 1 and 3, current 1: column 0 fails,
        ' the wrap returns 3, and PreviousCell treats that as a move to the previous row.
        For C2 = crCIndex - 1 To 0 Step -1
            If Columns.Item(C2).Visible = True AndAlso _
                Columns.Item(C2).ReadOnly = False Then
                Return C2
            End If
        Next

        For C3 = colMAXIndex To crCIndex Step -1
            If Columns.Item(C3).Visible = True AndAlso _
                Columns.Item(C3).ReadOnly = False Then
                Return C3
            End If
        Next

        Return -1
    End Function

    'Row Visible=True の相対的な次の Index を返す
    Private Function NextRowIndex(ByVal crRIndex As Integer) As Integer
        Dim rowMAXIndex As Integer = Rows.Count - 1

        ' Returns -1 when no row is visible or the current row is the last visible one. Otherwise
        ' the loop ends at V, which is visible, so it returns a row. Example: rows 0-4 with row 3
        ' hidden, current 2: V = 4, row 3 is skipped, and 4 is returned.
        Dim V As Integer = VisibleRowLast()
        If V <> -1 Then
            If crRIndex <> V Then
                For C = crRIndex + 1 To V
                    If Rows.Item(C).Visible = True Then
                        Return C
                    End If
                Next

            End If
        End If

        Return -1
    End Function

    'Row Visible=True の相対的な前の Index を返す
    Private Function PreRowIndex(ByVal crRIndex As Integer) As Integer
        Dim rowMAXIndex As Integer = Rows.Count - 1

        ' Mirrors NextRowIndex: returns -1 when the current row is the first visible one,
        ' otherwise the nearest visible row above it.
        Dim V As Integer = VisibleRowFirst()
        If V <> -1 Then
            If crRIndex <> V Then
                For C = crRIndex - 1 To 0 Step -1
                    If Rows.Item(C).Visible = True Then
                        Return C
                    End If
                Next

            End If
        End If

        Return -1
    End Function

    'VisibleTrue,ReadOnly=False 次のセル 編集可能箇所
    Private Function NextCell() As Boolean
        ' True tells ProcessDataGridViewKey that the move stayed inside the grid. An exception
        ' from the CurrentCell assignment is swallowed and True is still returned.
        Dim crCIndex, crRIndex As Integer
        Dim NextCIndex, NextRIndex As Integer

        ' Both indexes come from CurrentCell, so without one there is no cell to move to.
        If Me.CurrentCell Is Nothing Then
            Return False
        End If
        crCIndex = Me.CurrentCell.ColumnIndex
        NextCIndex = NextColumnIndex(crCIndex)

        crRIndex = Me.CurrentCell.RowIndex
        NextRIndex = NextRowIndex(crRIndex)


        ' False in these cases: no current cell, no editable column exists, the current column is
        ' the only editable one, or a move to the next row is needed while on the last visible
        ' row. Callers then move focus off the grid.
        If NextCIndex = -1 Then
            Return False
        End If

        If NextCIndex > -1 Then

            ' A larger column index means the next editable cell is in the same row. A smaller one
            ' means the column scan wrapped, so the move goes to that column in the next visible
            ' row, when there is one.
            If crCIndex < NextCIndex Then
                Try
                    Me.CurrentCell = Me(NextCIndex, crRIndex)
                Catch ex As Exception
                End Try
                Return True

            ElseIf crCIndex > NextCIndex AndAlso NextRIndex > -1 Then
                Try
                    Me.CurrentCell = Me(NextCIndex, NextRIndex)
                Catch ex As Exception
                End Try
                Return True

            End If
        End If

        Return False

    End Function

    'VisibleTrue,ReadOnly=False 前のセル 編集可能箇所
    Private Function PreviousCell() As Boolean
        ' Mirrors NextCell going backwards; False means there is no earlier editable cell, and the
        ' caller then moves focus to the previous control.
        Dim crCIndex, crRIndex As Integer
        Dim PreCIndex, PreRIndex As Integer

        If Me.CurrentCell Is Nothing Then
            Return False
        End If
        crCIndex = Me.CurrentCell.ColumnIndex
        PreCIndex = PreColumnIndex(crCIndex)

        crRIndex = Me.CurrentCell.RowIndex
        PreRIndex = PreRowIndex(crRIndex)


        If PreCIndex = -1 Then
            Return False
        End If

        If PreCIndex > -1 Then

            ' A smaller column index keeps the move in the same row. A larger one means the scan
            ' wrapped, so the move goes to that column in the previous visible row, when there is
            ' one.
            If crCIndex > PreCIndex Then
                Try
                    Me.CurrentCell = Me(PreCIndex, crRIndex)
                Catch ex As Exception
                End Try
                Return True

            ElseIf crCIndex < PreCIndex AndAlso PreRIndex > -1 Then
                Try
                    Me.CurrentCell = Me(PreCIndex, PreRIndex)
                Catch ex As Exception
                End Try
                Return True

            End If
        End If

        Return False

    End Function

End Class
