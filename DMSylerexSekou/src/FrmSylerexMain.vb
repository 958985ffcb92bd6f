' A form for entering and editing one line's tower and span data, keyed by a control code, and
' saving it through OleDb. One DataTable is shared by two DataViews: the tower grid in the left
' panel and the span grid in the right panel each show a different column subset of the same rows.
' The last row always stands for the end point "(E)"; it is hidden in the tower grid but visible
' in the span grid. Busy flags make the grid event handlers ignore programmatic changes. Saving
' writes one SQL statement per changed row plus a Master row in one transaction, then reloads from
' the database.
Imports System.Data.OleDb
Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms

Public Class FrmSylerexMain

    ''' <summary>
    ''' The single source of truth for both grids: each row holds a tower's fields (L1–L3, angles)
    ''' and the span that ends at that tower (H, S, a, b), with the extra final row carrying the
    ''' span into "(E)".
    ''' </summary>
    Private _dtSylerex As DataTable = New DataTable
    ''' <summary>
    ''' Both views wrap _dtSylerex without a filter or sort, so row index r in dgvTettou and
    ''' dgvJyuudan refers to the same DataRow; RowEnter, validation and TettouDecide2 all rely on
    ''' this index alignment.
    ''' </summary>
    Private _dvTettou As DataView = New DataView
    Private _dvJyuudan As DataView = New DataView

    ''' <summary>
    ''' True while the rows were built by NewEntry and have never been saved; it decides between
    ''' INSERT and UPDATE for the Master row and whether a "Key" column exists. DataUpdate2 turns it
    ''' False after a successful save.
    ''' </summary>
    Private _NewData As Boolean
    Private ReadOnly _ControlCode As String
    Private _LineName As String
    ''' <summary>
    ''' Becomes the form's DialogResult when it closes, so the caller can tell whether anything was
    ''' saved during the session: No from the constructor, Yes after any successful save.
    ''' </summary>
    Private _reNew As DialogResult

    ' 最大行数
    Private Const _maxRowCount As Integer = 59

    ' 鉄塔数
    Private _TettouCount As Integer
    ''' <summary>
    ''' Busy flags read through IsNewMaking, IsResetting and IsDeleting; while one is True, RowEnter
    ''' and the tower grid's CellValueChanged and CellValidating handlers return early so bulk table
    ''' changes do not trigger cell fixes or grid syncing.
    ''' </summary>
    Private _NewMaking As Boolean = False
    Private _Resetting As Boolean = False
    Private _Deleting As Boolean = False

    '***** 20150801 ***** Add Start
    '新規時の除く鉄塔数の初期値
    Private Shared _TettouCountNew As Integer
    '***** 20150801 ***** Add End

#Region "UIイベント"
    ''' <summary>
    ''' 閉じるボタンClick
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 延線施工入力Form終了時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmSylerexMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Defaults to Yes so that a form with no pending edits closes without asking.
        Dim result As DialogResult = Windows.Forms.DialogResult.Yes

        ' DRowState also commits any pending row edit, so a value typed but not yet confirmed
        ' still counts as unsaved.
        If DRowState() Then
            result = MessageBoxCust.Show("現在の内容は編集後、保存されていません。" & Environment.NewLine & _
                                         "このまま終了してもよろしいですか？", _
                            "終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        End If

        If result = DialogResult.No Then
            e.Cancel = True
            Exit Sub
        End If

        ' Only reached when closing goes ahead; a cancelled close leaves DialogResult untouched.
        Me.DialogResult = _reNew

    End Sub

#End Region

#Region "メソッド　置き場"

    ''' <summary>
    ''' Sub New
    ''' </summary>
    ''' <param name="newData"></param>
    ''' <param name="ctrlCode"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal newData As Boolean, ByVal ctrlCode As String, Optional ByVal lineName As String = "")
        InitializeComponent()
        ' The control code is read-only for the form's lifetime; every new row, query and Master
        ' update uses it.
        _NewData = newData
        _ControlCode = ctrlCode
        _LineName = lineName

        If newData Then
            Me.Text = "延線施工データの新規登録"
        Else
            Me.Text = "延線施工データの編集"
        End If

        ' Stays No unless DataUpdate2 completes a save.
        _reNew = Windows.Forms.DialogResult.No

    End Sub

    ''' <summary>
    ''' Form_Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmSylerexMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.icon

        ' NewEntry runs with _NewMaking set so that cell events raised while binding the freshly
        ' built table are ignored.
        If _NewData Then
            _NewMaking = True
            NewEntry()
            _NewMaking = False
        Else
            ' If the database read fails, the whole application exits rather than showing an empty
            ' editor.
            If Not SelectDataRead() Then
                Application.Exit()
                Exit Sub
            End If
        End If

        ' Both grids must have at least one row here; the row-count guards on deletion keep two
        ' towers plus the end row.
        dgvTettou.CurrentCell = dgvTettou.Item("鉄塔番号", 0)
        dgvJyuudan.CurrentCell = dgvJyuudan.Item("H(ｍ)", 0)

        txtLineName.Focus()
        ' キーイベント動作可
        Me.KeyPreview = True

    End Sub
#End Region

#Region "メソッド　DataGridView表示"

    ''' <summary>
    ''' データを取得するメソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SelectDataRead() As Boolean
        '接続
        Dim cn As New OleDb.OleDbConnection()
        ' Loads every row for _ControlCode, ordered by No, into _dtSylerex, then binds both views
        ' and formats both grids. It returns False after showing an error if the query fails, in
        ' which case nothing is bound.
        cn.ConnectionString = CnName
        Dim cmd As OleDb.OleDbCommand = cn.CreateCommand()

        Dim da As New OleDbDataAdapter(cmd)

        Try
            Dim sql As String
            ' Database columns are aliased to the display names that the rest of the form uses as
            ' column keys; NewEntry builds a table with the same names, minus "Key", so both code
            ' paths can share the grid setup.
            sql = "SELECT"
            sql &= " SylerexSekou.Key AS [Key],"
            sql &= " SylerexSekou.No AS [No],"
            sql &= " SylerexSekou.TettouNo AS [鉄塔番号],"
            sql &= " SylerexSekou.L1 AS [L1(ｍ)],"
            sql &= " SylerexSekou.L2 AS [L2(ｍ)],"
            sql &= " SylerexSekou.L3 AS [L3(ｍ)],"
            sql &= " SylerexSekou.Shita1 AS [θ(°)],"
            sql &= " SylerexSekou.Shita2 AS [θ(’)],"
            sql &= " SylerexSekou.NoToNo AS [鉄塔～鉄塔],"
            sql &= " SylerexSekou.H AS [H(ｍ)],"
            sql &= " SylerexSekou.S AS [S(ｍ)],"
            sql &= " SylerexSekou.a AS [a(ｍ)],"
            sql &= " SylerexSekou.b AS [b(ｍ)],"
            sql &= " SylerexSekou.ControlCode AS [ControlCode]"
            sql &= " FROM SylerexSekou WHERE ControlCode = @ControlCode"
            sql &= " ORDER BY [No]"

            cmd.CommandText = sql
            ' OleDb binds parameters by position, so the single parameter matches the single
            ' placeholder regardless of its name.
            cmd.Parameters.Add("@ControlCode", OleDb.OleDbType.WChar).Value = _ControlCode

            ' The data adapter opens and closes the connection itself, so no explicit Open is
            ' needed.
            da.Fill(_dtSylerex)

        Catch ex As Exception
            ' The connection is still disposed in the Finally block after this early return.
            MessageBoxCust.Show(SylerexSekouMdbName & "へのアクセスに失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            da.Dispose()
        End Try

        ' Binding happens only after a successful read; the tower grid is set up first and its
        ' last row is hidden by DgvVisibleChange.
        _dtSylerex.TableName = "延線情報"

        _dvTettou.Table = _dtSylerex
        dgvTettou.DataSource = _dvTettou
        DgvSetting(dgvTettou)
        DgvTettouSetting()
        DgvVisibleChange()
        gpbRowEdit.Enabled = True
        txtLineName.Text = _LineName


        ' The span view wraps the same table, so edits in either grid change the same DataRow
        ' objects.
        _dvJyuudan.Table = _dtSylerex
        dgvJyuudan.DataSource = _dvJyuudan
        DgvSetting(dgvJyuudan)
        DgvJyuudanSetting()

        ' The span grid starts greyed out because editing begins in the tower panel.
        DgvBackGraundColor(dgvJyuudan, False)

        Return True
    End Function

    ''' <summary>
    ''' 新規作成時に、ひな形データを返す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NewEntry()
        '***** 20150519 編集取消不可 *****
        btnDgvReset.Enabled = False

        ' Builds the template table for a new line; it has no "Key" column because keys are
        ' assigned by the database on insert, which is why the grid setup hides "Key" only in edit
        ' mode.
        Dim dt As DataTable = New DataTable
        dt.Columns.Add("No", GetType(Integer))
        dt.Columns.Add("鉄塔番号", GetType(String))
        dt.Columns.Add("L1(ｍ)", GetType(String))
        dt.Columns.Add("L2(ｍ)", GetType(String))
        dt.Columns.Add("L3(ｍ)", GetType(String))
        dt.Columns.Add("θ(°)", GetType(String))
        dt.Columns.Add("θ(’)", GetType(String))
        dt.Columns.Add("鉄塔～鉄塔", GetType(String))
        dt.Columns.Add("H(ｍ)", GetType(String))
        dt.Columns.Add("S(ｍ)", GetType(String))
        dt.Columns.Add("a(ｍ)", GetType(String))
        dt.Columns.Add("b(ｍ)", GetType(String))
        dt.Columns.Add("ControlCode", GetType(String))

        '***** 20150801 ***** Upd Start
        Dim dr As DataRow
        Dim sr As Integer
        Dim er As Integer

        ' TettouCountNew towers plus one end row; for example, TettouCountNew = 3 gives rows No
        ' 1–3 as blank towers and row No 4 as the "(E)" end row.
        sr = 1
        er = TettouCountNew + 1
        '***** 20150801 ***** Upd End

        For r As Integer = sr To er
            dr = dt.NewRow

            dr = dt.NewRow

            ' The end row has dashes in the tower-only fields and the "―(E)―" marker; its span
            ' fields (H, S, a, b) are still editable in the span grid.
            If r = TettouCountNew + 1 Then
                dr("No") = r
                dr("鉄塔番号") = "―(E)―"
                dr("L1(ｍ)") = "―"
                dr("L2(ｍ)") = "―"
                dr("L3(ｍ)") = "―"
                dr("θ(°)") = "―"
                dr("θ(’)") = "―"
                dr("鉄塔～鉄塔") = ""
                dr("H(ｍ)") = "0.0"
                dr("S(ｍ)") = ""
                dr("a(ｍ)") = "0.0"
                dr("b(ｍ)") = "0.0"
                dr("ControlCode") = _ControlCode
            Else
                ' Blank tower number and zero measurements; S stays empty so that
                ' CheckValueJyuudan forces the user to enter it before saving.
                dr("No") = r
                dr("鉄塔番号") = ""
                dr("L1(ｍ)") = "0.0"
                dr("L2(ｍ)") = "0.0"
                dr("L3(ｍ)") = "0.0"
                dr("θ(°)") = "0"
                dr("θ(’)") = "0"
                dr("鉄塔～鉄塔") = ""
                dr("H(ｍ)") = "0.0"
                dr("S(ｍ)") = ""
                dr("a(ｍ)") = "0.0"
                dr("b(ｍ)") = "0.0"
                dr("ControlCode") = _ControlCode
            End If


            dt.Rows.Add(dr)
        Next
        ' All template rows remain in the Added state, since AcceptChanges is not called, so
        ' DRowState reports changes and the first save inserts every row.
        _dtSylerex = dt
        _dtSylerex.TableName = "延線情報"

        _dvTettou.Table = _dtSylerex
        dgvTettou.DataSource = _dvTettou
        DgvSetting(dgvTettou)
        DgvTettouSetting()
        DgvVisibleChange()

        _dvJyuudan.Table = _dtSylerex
        dgvJyuudan.DataSource = _dvJyuudan
        DgvSetting(dgvJyuudan)
        DgvJyuudanSetting()

        ' The binding and formatting steps mirror the tail of SelectDataRead.
        DgvBackGraundColor(dgvJyuudan, False)
    End Sub

#Region "Propertyシャドウ"
    ''' <summary>
    ''' Exposes the live table rather than a copy, so callers see later edits.
    ''' </summary>
    Public ReadOnly Property DtSylerex() As DataTable
        Get
            Return _dtSylerex
        End Get
    End Property

    Public ReadOnly Property LineName() As String
        Get
            Return _LineName
        End Get
    End Property

    ''' <summary>
    ''' The number of towers is the row count minus the end row; this value is passed to the report.
    ''' Deleted rows still present in the table would be counted, which is why Print runs only after
    ''' a save.
    ''' </summary>
    Public ReadOnly Property TettouCount() As Integer
        Get
            _TettouCount = DtSylerex.Rows.Count - 1

            Return _TettouCount
        End Get
    End Property

    ''' <summary>
    ''' The setters only change the backing field; callers set True before a bulk operation and
    ''' False after it.
    ''' </summary>
    Private Property IsNewMaking() As Boolean
        Get
            Return _NewMaking
        End Get
        Set(ByVal value As Boolean)
            _NewMaking = value
        End Set
    End Property

    Private Property IsResetting() As Boolean
        Get
            Return _Resetting
        End Get
        Set(ByVal value As Boolean)
            _Resetting = value
        End Set
    End Property

    Private Property IsDeleting() As Boolean
        Get
            Return _Deleting
        End Get
        Set(ByVal value As Boolean)
            _Deleting = value
        End Set
    End Property

    '***** 20150801 ***** Add Start
    Public Shared Property TettouCountNew() As Integer
        Get
            ' Shared across all instances; the caller must set it before a new-data form loads,
            ' because NewEntry reads it to size the template.
            Return _TettouCountNew
        End Get
        Set(ByVal value As Integer)
            _TettouCountNew = value
        End Set
    End Property
    '***** 20150801 ***** Add End

#End Region

#End Region

#Region "DataGridViewの操作に関わるメソッド・イベント置き場"

#Region "KeyDown"
    ''' <summary>
    ''' Deleteが押された場合のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles dgvTettou.KeyDown, dgvJyuudan.KeyDown
        ' Delete in the tower grid removes the current tower after two checks; Delete in the span
        ' grid is swallowed so rows can only be removed from the tower side.
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)

        If e.KeyData = Keys.Delete Then
            If dgv Is dgvTettou Then
                ' 鉄塔が2基以下なら削除はできない(2基以下で縦断情報編集に映ると鉄塔間の追加が出来ない)
                If dgvTettou.Rows.Count = 3 Then
                    MessageBoxCust.Show("鉄塔を2基より少なくする事は出来ません。", "行の削除", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    e.Handled = True
                    Exit Sub
                End If
                Dim ans As DialogResult = MessageBoxCust.Show("選択行を削除します。よろしいですか？", "選択行の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ans = DialogResult.No Then
                    e.Handled = True
                    Exit Sub
                Else
                    ' The current row index is taken before deletion because RowDelete,
                    ' TettouDecide2 and GyouNo all need the position the removed row had.
                    Dim cRIndex As Integer = dgvTettou.CurrentRow.Index
                    Dim last As Boolean = False

                    ' Rows.Count - 2 is the last visible tower, just above the hidden end row;
                    ' deleting it requires moving the current cell explicitly.
                    If cRIndex = dgvTettou.Rows.Count - 2 Then
                        last = True
                    End If

                    ' IsDeleting blocks RowEnter and the cell handlers while rows vanish and the
                    ' span labels are rewritten.
                    IsDeleting = True
                    RowDelete(last)
                    TettouDecide2(cRIndex)
                    IsDeleting = False

                    ' GyouNo starts renumbering at its argument minus one, so passing cRIndex + 1
                    ' renumbers from the deleted position; for example, deleting index 2 gives the
                    ' rows from index 2 onward No 3, 4, and so on.
                    GyouNo(cRIndex + 1, dgvTettou)

                    e.Handled = True
                    Exit Sub
                End If
            ElseIf dgv Is dgvJyuudan Then
                ' Marking the key as handled stops the grid's own Delete processing in the span
                ' grid.
                e.Handled = True
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' 入力後方向キーを押した時に、次方向へのCurrentCellを指定する
    ''' </summary>
    ''' <param name="dgv"></param>
    ''' <param name="e"></param>
    ''' <param name="rightCellMove"></param>
    ''' <remarks></remarks>
    Private Sub DgvCellFocusControl(ByVal dgv As DataGridView_Cust, ByVal e As System.Windows.Forms.KeyEventArgs, ByVal rightCellMove As Boolean)

        ' Wraps arrow-key movement across row ends: rightward from the last editable column moves
        ' to the first editable column of the next row, and leftward from the first moves to the
        ' last of the previous row. On row 0 it moves focus to the previous control.
        Dim checkRt As Integer
        Dim checkLt As Integer
        Dim checkRtJ As Integer
        Dim checkLtJ As Integer

        If dgv Is dgvTettou Then

            If rightCellMove Then
                checkRt = dgv.Columns("θ(’)").Index

                If dgv.CurrentCell.ColumnIndex.Equals(checkRt) Then
                    ' The tower grid stops at Rows.Count - 2 because the row below is the hidden
                    ' end row.
                    If dgv.Rows.Count - 2 <> dgv.CurrentRow.Index Then
                        dgv.CurrentCell = dgv.Item("鉄塔番号", dgv.CurrentRow.Index + 1)
                        e.Handled = True
                    End If
                End If
            Else
                checkLt = dgv.Columns("鉄塔番号").Index

                If dgv.CurrentCell.ColumnIndex.Equals(checkLt) Then

                    ' Moving left from the first cell of row 0 leaves the grid instead of staying
                    ' put.
                    If 0 <> dgv.CurrentRow.Index Then
                        dgv.CurrentCell = dgv.Item("θ(’)", dgv.CurrentRow.Index - 1)
                        e.Handled = True
                    ElseIf 0 = dgv.CurrentRow.Index Then
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                        e.Handled = True
                    End If

                End If

            End If
        ElseIf dgv Is dgvJyuudan Then
            If rightCellMove Then
                checkRtJ = dgv.Columns("b(ｍ)").Index

                If dgv.CurrentCell.ColumnIndex.Equals(checkRtJ) Then
                    ' The span grid allows wrapping down to Rows.Count - 1 because its end row is
                    ' visible and editable.
                    If dgv.Rows.Count - 1 <> dgv.CurrentRow.Index Then
                        dgv.CurrentCell = dgv.Item("H(ｍ)", dgv.CurrentRow.Index + 1)
                        e.Handled = True
                    End If
                End If
            Else
                checkLtJ = dgv.Columns("H(ｍ)").Index

                If dgv.CurrentCell.ColumnIndex.Equals(checkLtJ) Then

                    If 0 <> dgv.CurrentRow.Index Then
                        dgv.CurrentCell = dgv.Item("b(ｍ)", dgv.CurrentRow.Index - 1)
                        e.Handled = True
                    ElseIf 0 = dgv.CurrentRow.Index Then
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                        e.Handled = True
                    End If

                End If
            End If

        End If

    End Sub
#End Region

#Region "Scroll"
    ''' <summary>
    ''' 縦断DGV行選択時に、鉄塔DGVの選択前後行を選択する（鉄塔間選択時用）
    ''' setJyoukenRowが行われている場合は動かない
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                Handles dgvTettou.RowEnter, dgvJyuudan.RowEnter
        ' Bulk deletes and resets move the current row many times; syncing during them would point
        ' at rows that are being removed.
        If IsDeleting Then
            Exit Sub
        End If
        If IsResetting Then
            Exit Sub
        End If
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        ' Mono では CurrentCell の設定の後で RowEnter が発生するため、バインド中は縦断DGVに
        ' まだその行がないことがある
        If dgv.CurrentCell Is Nothing OrElse dgvJyuudan.RowCount <= e.RowIndex Then
            Exit Sub
        End If

        ' Entering a tower row selects the same index in the span grid, so the span ending at that
        ' tower is highlighted.
        If dgv Is dgvTettou Then
            ' A control reports Enabled as False when its containing panel is disabled, so only
            ' the grid in the active panel drives the other; this stops the two RowEnter handlers
            ' from ping-ponging.
            If dgv.Enabled Then
                dgvJyuudan.CurrentCell = dgvJyuudan.Item("H(ｍ)", e.RowIndex)
            End If
        ElseIf dgv Is dgvJyuudan Then
            If dgv.Enabled Then
                ' The span grid's last row has no visible counterpart in the tower grid, so the
                ' tower grid selects the tower just before "(E)" instead.
                If e.RowIndex = dgvJyuudan.RowCount - 1 Then
                    '***** 20150618 Mod Start
                    ',e.rowIndexに"０"を代入されるケースがあるため想定で作成
                    If e.RowIndex <> 0 Then
                        dgvTettou.CurrentCell = dgvTettou.Item("No", e.RowIndex - 1)
                    End If
                    '***** 20150618 Mod End
                Else
                    dgvTettou.CurrentCell = dgvTettou.Item("No", e.RowIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 縦断と鉄塔のスクロールを連動させる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvMain_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) _
                Handles dgvTettou.Scroll, dgvJyuudan.Scroll
        ' Keeps both grids scrolled to the same first row so that matching indexes line up side by
        ' side.
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        Dim FstRIndex As Integer

        If dgv Is dgvTettou Then
            FstRIndex = dgvTettou.FirstDisplayedScrollingRowIndex
            dgvJyuudan.FirstDisplayedScrollingRowIndex = (FstRIndex)
        ElseIf dgv Is dgvJyuudan Then
            FstRIndex = dgvJyuudan.FirstDisplayedScrollingRowIndex
            dgvTettou.FirstDisplayedScrollingRowIndex = (FstRIndex)
        End If
    End Sub
#End Region

#Region "BackGraundColor"
    ''' <summary>
    ''' Shows which panel is editable: editable columns turn white in the active grid and silver in
    ''' the inactive one. The span grid's b column is left alone because it is always read-only and
    ''' silver.
    ''' </summary>
    Private Sub DgvBackGraundColor(ByRef dgv As DataGridView_Cust, ByVal enbl As Boolean)
        If dgv Is dgvTettou Then
            If enbl Then
                dgv.Columns("鉄塔番号").DefaultCellStyle.BackColor = Color.White
                ' DgvRowStateColor runs between the column colours so that per-cell colours for
                ' newly added towers override the column default.
                DgvRowStateColor()
                dgv.Columns("L1(ｍ)").DefaultCellStyle.BackColor = Color.White
                dgv.Columns("L2(ｍ)").DefaultCellStyle.BackColor = Color.White
                dgv.Columns("L3(ｍ)").DefaultCellStyle.BackColor = Color.White
                dgv.Columns("θ(°)").DefaultCellStyle.BackColor = Color.White
                dgv.Columns("θ(’)").DefaultCellStyle.BackColor = Color.White
            ElseIf enbl = False Then
                dgv.Columns("鉄塔番号").DefaultCellStyle.BackColor = Color.Silver
                DgvRowStateColor(False)
                dgv.Columns("L1(ｍ)").DefaultCellStyle.BackColor = Color.Silver
                dgv.Columns("L2(ｍ)").DefaultCellStyle.BackColor = Color.Silver
                dgv.Columns("L3(ｍ)").DefaultCellStyle.BackColor = Color.Silver
                dgv.Columns("θ(°)").DefaultCellStyle.BackColor = Color.Silver
                dgv.Columns("θ(’)").DefaultCellStyle.BackColor = Color.Silver
            End If
        ElseIf dgv Is dgvJyuudan Then
            If enbl Then
                dgv.Columns("H(ｍ)").DefaultCellStyle.BackColor = Color.White
                dgv.Columns("S(ｍ)").DefaultCellStyle.BackColor = Color.White
                dgv.Columns("a(ｍ)").DefaultCellStyle.BackColor = Color.White
            ElseIf enbl = False Then
                dgv.Columns("H(ｍ)").DefaultCellStyle.BackColor = Color.Silver
                dgv.Columns("S(ｍ)").DefaultCellStyle.BackColor = Color.Silver
                dgv.Columns("a(ｍ)").DefaultCellStyle.BackColor = Color.Silver
            End If
        End If
    End Sub
    Private Sub DgvRowStateColor(Optional ByVal enbl As Boolean = True)
        ' Skipped in new-data mode because every row there is Added, so the highlight would mark
        ' every row.
        If Not _NewData Then
            Dim dgvtRow As DataGridViewRow
            Dim drRow As DataRow
            Dim drvRow As DataRowView

            For r As Integer = 0 To dgvTettou.Rows.Count - 1
                dgvtRow = dgvTettou.Rows(r)
                drvRow = CType(dgvtRow.DataBoundItem, DataRowView)
                drRow = drvRow.Row
                ' Only rows added since the last load or save get the highlight on their tower
                ' number cell; it turns silver while the tower panel is inactive.
                If drRow.RowState = DataRowState.Added Then
                    If enbl Then
                        dgvtRow.Cells("鉄塔番号").Style.BackColor = Color.FromArgb(250, 204, 141)
                    ElseIf enbl = False Then
                        dgvtRow.Cells("鉄塔番号").Style.BackColor = Color.Silver
                    End If

                End If
            Next
        End If
    End Sub
#End Region

#Region "DgvSetting・路肩の表示切替等"
    Private Sub DgvSetting(ByRef dgv As DataGridView_Cust)
        '共通設定
        With dgv
            ' Shared grid settings: fixed sizes, full-row selection, no user-added rows (rows come
            ' only from the add and insert buttons) and IME input disabled.
            .AllowUserToResizeRows = False
            .AllowUserToResizeColumns = False
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .RowHeadersWidth = 24
            .DefaultCellStyle.SelectionForeColor = Color.Black
            ' With user row-adding off, Rows.Count equals the view's row count, which the "- 1"
            ' and "- 2" index arithmetic depends on.
            .AllowUserToAddRows = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(255, 224, 187)
            .MultiSelect = False
            .ImeMode = Windows.Forms.ImeMode.Disable
        End With
    End Sub

    Private Sub DgvTettouSetting()
        With dgvTettou
            'Visible Setting
            '***** 20150401 Mod Start *****
            If Not _NewData Then
                ' Loaded data has a "Key" column; the new-data template does not, so hiding it
                ' there would fail on a missing column.
                .Columns("Key").Visible = False
            End If
            '***** 20150401 Mod End *****

            .Columns("鉄塔～鉄塔").Visible = False
            ' Span fields are hidden here and edited in dgvJyuudan against the same rows.
            .Columns("H(ｍ)").Visible = False
            .Columns("S(ｍ)").Visible = False
            .Columns("a(ｍ)").Visible = False
            .Columns("b(ｍ)").Visible = False
            .Columns("ControlCode").Visible = False

            'Column Width
            .Columns("No").Width = 50
            .Columns("鉄塔番号").Width = 70
            .Columns("L1(ｍ)").Width = 60
            .Columns("L2(ｍ)").Width = 60
            .Columns("L3(ｍ)").Width = 60
            .Columns("θ(°)").Width = 40
            .Columns("θ(’)").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            For Each column As DataGridViewColumn In .Columns
                If column Is .Columns("No") OrElse column Is .Columns("鉄塔番号") Then
                    column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next

            '最大入力文字数制限
            DirectCast(.Columns("鉄塔番号"), DataGridViewTextBoxColumn).MaxInputLength = 6
            ' Input length limits: 6 characters for tower numbers, 4 for lengths such as "30.0"
            ' and 2 for the degree and minute fields.
            DirectCast(.Columns("L1(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            DirectCast(.Columns("L2(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            DirectCast(.Columns("L3(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 4
            DirectCast(.Columns("θ(°)"), DataGridViewTextBoxColumn).MaxInputLength = 2
            DirectCast(.Columns("θ(’)"), DataGridViewTextBoxColumn).MaxInputLength = 2


            'ReadOnly Setting
            .Columns("No").ReadOnly = True
            ' No is maintained by GyouNo and the insert/add code, so users cannot type it.
            .Columns("No").DefaultCellStyle.BackColor = Color.Silver

            'SotMode&NonWrap
            For Each column As DataGridViewColumn In .Columns
                ' Sorting is disabled because a sorted view would break the index alignment
                ' between the two grids and the "last row is the end row" rule.
                column.SortMode = DataGridViewColumnSortMode.NotSortable
                column.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            Next
        End With
    End Sub

    Private Sub DgvJyuudanSetting()
        With dgvJyuudan
            'Visible Setting
            '***** 20150401 Mod Start *****
            If Not _NewData Then
                ' The same "Key" guard as in DgvTettouSetting.
                .Columns("Key").Visible = False
            End If
            '***** 20150401 Mod End *****

            .Columns("No").Visible = False
            ' Tower fields are hidden; the span grid shows the computed span label plus H, S, a
            ' and b.
            .Columns("鉄塔番号").Visible = False
            .Columns("L1(ｍ)").Visible = False
            .Columns("L2(ｍ)").Visible = False
            .Columns("L3(ｍ)").Visible = False
            .Columns("θ(°)").Visible = False
            .Columns("θ(’)").Visible = False
            .Columns("ControlCode").Visible = False

            'Column Width
            .Columns("鉄塔～鉄塔").Width = 120
            .Columns("H(ｍ)").Width = 65
            .Columns("S(ｍ)").Width = 65
            .Columns("a(ｍ)").Width = 65
            .Columns("b(ｍ)").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            ' ColumnHeader Alignment
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '***** 20150401 Add Start *****
            .Columns("鉄塔～鉄塔").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            '***** 20150401 Add End *****

            .Columns("H(ｍ)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("S(ｍ)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("a(ｍ)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("b(ｍ)").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight


            '最大入力文字数制限
            DirectCast(.Columns("H(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 7
            DirectCast(.Columns("S(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 7
            DirectCast(.Columns("a(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 7
            DirectCast(.Columns("b(ｍ)"), DataGridViewTextBoxColumn).MaxInputLength = 7

            'ReadOnly Setting
            .Columns("鉄塔～鉄塔").ReadOnly = True
            ' The span label is computed by TettouDecide2 and b is derived from S and a in
            ' Check_A, so both are read-only.
            .Columns("b(ｍ)").ReadOnly = True

            '***** 20150401 Mod Start *****
            .Columns("鉄塔～鉄塔").DefaultCellStyle.BackColor = Color.Silver
            '***** 20150401 Mod End *****

            .Columns("b(ｍ)").DefaultCellStyle.BackColor = Color.Silver

            'SotMode&NonWrap
            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
                column.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            Next
        End With
    End Sub

#End Region

#Region "CellEnter//CellLeave"
    ''' <summary>
    ''' セルの青選択色を任意に設定するためのイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles dgvTettou.CellEnter, dgvJyuudan.CellEnter
        ' Gives the focused cell its own selection colour inside the full-row selection; CellLeave
        ' clears it so only one cell keeps it.
        Dim dgv As DataGridView = CType(sender, DataGridView)

        dgv.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
    End Sub

    Private Sub dgv_CellLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles dgvTettou.CellLeave, dgvJyuudan.CellLeave
        Dim dgv As DataGridView = CType(sender, DataGridView)

        ' Setting Nothing lets the cell fall back to the grid's default selection colour.
        dgv.CurrentCell.Style.SelectionBackColor = Nothing
    End Sub
#End Region

#Region "Cell・Row表示・非表示処理"
    Private Sub DgvVisibleChange()

        ' Hides the final row (the "(E)" end row) in the tower grid and shows every other row; it
        ' is rerun after each add, insert, delete, reset and save because row visibility is not
        ' kept in step by the binding.
        For r As Integer = 0 To dgvTettou.RowCount - 1

            If r = dgvTettou.RowCount - 1 Then
                dgvTettou.Rows.Item(r).Visible = False
            Else
                dgvTettou.Rows.Item(r).Visible = True
            End If

        Next

    End Sub
#End Region

#Region "btnDgvEditReset"
    ''' <summary>
    ''' 変更した内容を取消し、元のデータに戻す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDgvReset_Click(sender As System.Object, e As System.EventArgs) Handles btnDgvReset.Click
        ' Reverts all unsaved row edits to the last loaded or saved state.
        Dim dt As DataTable = _dtSylerex

        ' Exits silently when every row is Unchanged; otherwise the first changed row stops the
        ' scan and the prompt is shown. With no rows at all the loop body never runs, so the
        ' prompt still appears.
        For i As Integer = 0 To dt.Rows.Count - 1
            Select Case dt.Rows(i).RowState
                Case Is <> DataRowState.Unchanged
                    Exit For
                Case Else
                    If i = dt.Rows.Count - 1 Then
                        Exit Sub
                    End If
            End Select
        Next

        Dim result As DialogResult = MessageBoxCust.Show("保存後の編集内容を取り消します。よろしいですか？", "編集内容の取り消し", MessageBoxButtons.YesNo _
                                                         , MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If result = DialogResult.Yes Then
            ' IsResetting suppresses the row-sync and cell handlers while RejectChanges restores,
            ' removes and reinserts rows.
            IsResetting = True
            ' RejectChanges drops Added rows, restores Deleted ones and reverts Modified values;
            ' the line name text box is not affected.
            dt.RejectChanges()
            dgvTettou.CurrentCell = dgvTettou.Item("No", 0)
            dgvJyuudan.CurrentCell = dgvJyuudan.Item("鉄塔～鉄塔", 0)
            IsResetting = False

            ' Row visibility must be recomputed because the last row may have changed.
            DgvVisibleChange()

            MessageBoxCust.Show("編集内容を取り消しました", "取り消し完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf result = DialogResult.No Then
            Exit Sub
        End If

    End Sub
#End Region

#Region "btnRowDelete"
    ''' <summary>
    ''' レコードの削除を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btnRowDelete.Click
        ' Same rule as the Delete key: three rows means two towers plus the end row, the minimum
        ' allowed.
        If dgvTettou.Rows.Count = 3 Then
            MessageBoxCust.Show("鉄塔を2基より少なくする事は出来ません。", "行の削除", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim result As DialogResult = MessageBoxCust.Show("選択行を削除します。よろしいですか？", "選択行の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.No Then
            Exit Sub
        Else
            Dim cRIndex As Integer = dgvTettou.CurrentRow.Index
            Dim last As Boolean = False


            ' The last visible tower sits at Rows.Count - 2, just above the hidden end row.
            If cRIndex = dgvTettou.Rows.Count - 2 Then
                last = True
            End If

            IsDeleting = True
            ' 行の削除
            RowDelete(last)
            ' 削除後、前の行の鉄塔間を再表示
            TettouDecide2(cRIndex)
            IsDeleting = False
            ' 行Noの連番を再度表示する
            GyouNo(cRIndex + 1, dgvTettou)

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' 行の削除処理を行う
    ''' </summary>
    ''' <param name="last"></param>
    ''' <remarks></remarks>
    Private Sub RowDelete(ByVal last As Boolean)
        ' Deletes the DataRow behind each grid's current row (RowEnter normally keeps both grids
        ' on the same index), then repositions the current cell if the deleted tower was the last
        ' one and rehides the end row.
        Dim drtv As DataRowView
        Dim dr As DataRow

        Dim drjv As DataRowView
        Dim drj As DataRow

        Dim dgvtRow As DataGridViewRow
        Dim dgvjRow As DataGridViewRow

        dgvtRow = dgvTettou.CurrentRow
        drtv = CType(dgvtRow.DataBoundItem, DataRowView)
        dr = drtv.Row

        dgvjRow = dgvJyuudan.CurrentRow
        drjv = CType(dgvjRow.DataBoundItem, DataRowView)
        drj = drjv.Row


        ' Delete removes an Added row outright and marks a loaded row as Deleted, so it leaves the
        ' views but MakeSQL can still issue a DELETE for it.
        dr.Delete()
        drj.Delete()

        ' After deleting the last tower, the cursor moves to the new last tower and its span; it
        ' must not land on the end row.
        If last Then
            dgvTettou.CurrentCell = dgvTettou.Item("No", dgvTettou.Rows.Count - 2)
            dgvJyuudan.CurrentCell = dgvJyuudan.Item("鉄塔～鉄塔", dgvJyuudan.Rows.Count - 2)
        End If

        DgvVisibleChange()
    End Sub

    ''' <summary>
    ''' DataGridView表示時にNoに連番を再度振る
    ''' </summary>
    ''' <param name="CRIndex"></param>
    ''' <param name="dgv"></param>
    ''' <remarks></remarks>
    Private Sub GyouNo(ByVal CRIndex As Integer, ByVal dgv As DataGridView, Optional ByVal del As Boolean = True)
        ' Writes No = index + 1 into the "No" cells from the starting row to the end, including
        ' the end row, then commits the current row's edit. del = True starts one row before
        ' CRIndex.
        If dgv.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dgvRow As DataGridViewRow = dgv.CurrentRow
        Dim drVi As DataRowView = DirectCast(dgvRow.DataBoundItem, DataRowView)
        Dim dr As DataRow = drVi.Row

        Dim dgvLastR As Integer = dgv.RowCount - 1
        ' With del True the loop starts at CRIndex - 1; with del False it starts at CRIndex. The
        ' add and insert buttons pass the position of the new row with del False.
        If del Then
            For r As Integer = CRIndex - 1 To dgvLastR
                dgv.Rows(r).Cells("No").Value = r + 1
            Next
        ElseIf del = False Then
            For r As Integer = CRIndex To dgvLastR
                dgv.Rows(r).Cells("No").Value = r + 1
            Next
        End If

        ' EndEdit pushes the grid-written values into the DataRow so that the RowState reflects
        ' them.
        dr.EndEdit()
    End Sub
#End Region

#Region "btnRowAdd"
    ''' <summary>
    ''' 新レコードを末尾に追加
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRowAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnRowAdd.Click
        ' _dvTettou.Count includes the end row, so the limit of 59 rows allows 58 towers, which is
        ' the figure shown in the message.
        If _dvTettou.Count >= _maxRowCount Then
            MessageBoxCust.Show("登録可能な鉄塔数は【" & (_maxRowCount - 1).ToString & " 基】までです。", "行追加数の上限オーバー")
            Exit Sub
        End If

        Dim dgvRow As DataGridViewRow = dgvTettou.CurrentRow
        Dim drvRow As DataRowView = DirectCast(dgvRow.DataBoundItem, DataRowView)
        Dim dRow As DataRow = drvRow.Row

        Dim dt As DataTable = _dtSylerex
        ' cRIndex is the end row's position in the view; lRIndex is its position in the table,
        ' which can differ when Deleted rows are still held in the table.
        Dim cRIndex As Integer = _dvTettou.Count - 1
        Dim lRIndex As Integer = _dtSylerex.Rows.Count - 1


        ' Inserting at the end row's table position pushes the end row down, so the new tower
        ' becomes the last tower and the span labels from that point are rebuilt.
        InsertRow(dt, lRIndex)
        GyouNo(cRIndex, dgvTettou, False)
        TettouDecide2(cRIndex)
        ' Mono では行の表示・非表示がインデックスに残るため、新しい行が最終行の表示を引き継いでしまう
        DgvVisibleChange()

        ' RowCount - 2 is the new tower, just above the hidden end row.
        dgvTettou.CurrentCell = dgvTettou.Item(dgvTettou.Columns("鉄塔番号").Index, dgvTettou.RowCount - 2)
        dgvTettou.Focus()

        DgvCurrentCellColor(dgvTettou.CurrentCell)

    End Sub

    Private Sub DgvCurrentCellColor(ByVal cell As DataGridViewCell)
        ' Marks the tower number cell of a newly added or inserted row; the colour is set on that
        ' cell's own style, so it stays until the grid is rebound.
        cell.Style.BackColor = Color.FromArgb(248, 255, 185)
    End Sub

    Private Sub AddRows(Optional ByVal AddCount As Integer = 1)
        ' Appends a blank tower row numbered after the current grid rows; it appends after the end
        ' row rather than before it.
        Dim dt As DataTable = _dtSylerex
        Dim dr As DataRow = dt.NewRow

        For i As Integer = 1 To AddCount

            ' For a single call, No continues the sequence: with 5 grid rows the new row gets No
            ' 6.
            dr("No") = dgvTettou.Rows.Count + 1
            dr("鉄塔番号") = ""
            dr("L1(ｍ)") = "0.0"
            dr("L2(ｍ)") = "0.0"
            dr("L3(ｍ)") = "0.0"
            dr("θ(°)") = "0"
            dr("θ(’)") = "0"
            dr("鉄塔～鉄塔") = ""
            dr("H(ｍ)") = "0.0"
            dr("S(ｍ)") = ""
            dr("a(ｍ)") = "0.0"
            dr("b(ｍ)") = "0.0"
            dr("ControlCode") = _ControlCode

            dt.Rows.Add(dr)

        Next

    End Sub
#End Region

#Region "btnRowInsert"
    ''' <summary>
    ''' 選択行の上に行を新規で追加
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnRowInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnRowInsert.Click
        ' The same 58-tower limit as btnRowAdd.
        If _dvTettou.Count >= _maxRowCount Then
            MessageBoxCust.Show("登録可能な鉄塔数は【" & (_maxRowCount - 1).ToString & " 基】までです。", "行追加数の上限オーバー")
            Exit Sub
        End If

        ' An empty grid has no current row to insert above, so the row goes at table position 0.
        If dgvTettou.Rows.Count = 0 Then
            InsertRow(_dtSylerex)
            Exit Sub
        End If

        If dgvTettou.CurrentRow Is Nothing Then
            MessageBoxCust.Show("挿入位置が不明です。レコードを選択して下さい。", "挿入位置不確定", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim dgvtRow As DataGridViewRow = dgvTettou.CurrentRow
        Dim drvRow As DataRowView = DirectCast(dgvtRow.DataBoundItem, DataRowView)
        Dim dRow As DataRow = drvRow.Row

        Dim dt As DataTable = _dtSylerex
        Dim cRIndex As Integer = dgvTettou.CurrentRow.Index
        ' The table position is looked up through the DataRow because Deleted rows still in the
        ' table shift table indexes away from grid indexes.
        Dim lRIndex As Integer = dt.Rows.IndexOf(dRow)


        ' InsertAt at the current row's table position puts the new row above it; GyouNo and
        ' TettouDecide2 then renumber and relabel from that position down.
        InsertRow(dt, lRIndex)
        GyouNo(cRIndex, dgvTettou, False)
        TettouDecide2(cRIndex)

        DgvVisibleChange()

        ' After the insert, the new row occupies the old current index, so focus goes to its tower
        ' number cell.
        dgvTettou.CurrentCell = dgvTettou.Item(dgvTettou.Columns("鉄塔番号").Index, cRIndex)
        dgvTettou.Focus()

        DgvCurrentCellColor(dgvTettou.CurrentCell)

    End Sub

    Private Sub InsertRow(ByVal dt As DataTable, Optional ByVal cRow As Integer = 0)
        Dim dr As DataRow

        ' Builds a blank tower row and places it at table position cRow; its No is provisional and
        ' gets replaced when GyouNo renumbers the rows.
        dr = dt.NewRow

        dr("No") = cRow
        dr("鉄塔番号") = ""
        dr("L1(ｍ)") = "0.0"
        dr("L2(ｍ)") = "0.0"
        dr("L3(ｍ)") = "0.0"
        dr("θ(°)") = "0"
        dr("θ(’)") = "0"
        dr("鉄塔～鉄塔") = ""
        dr("H(ｍ)") = "0.0"
        dr("S(ｍ)") = ""
        dr("a(ｍ)") = "0.0"
        dr("b(ｍ)") = "0.0"
        dr("ControlCode") = _ControlCode

        ' Table order is what the unsorted views display, so the insert position decides where the
        ' row appears.
        dt.Rows.InsertAt(dr, cRow)
    End Sub
#End Region

#Region "Validate"
    ''' <summary>
    ''' DB更新前の入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckTettouNoBlank() As Boolean
        ' Checks every row, including the end row, for an empty tower number; the first hit gets
        ' focus (when the grid is usable) and a message with its 1-based row number.
        For r As Integer = 0 To dgvTettou.RowCount - 1
            If dgvTettou.Rows.Item(r).Cells("鉄塔番号").Value.ToString = "" Then
                If dgvTettou.Enabled Then
                    dgvTettou.Focus()
                    dgvTettou.CurrentCell = dgvTettou.Item("鉄塔番号", r)
                End If
                MessageBoxCust.Show("【" & (r + 1).ToString & "行目】の鉄塔番号が未入力です。", "鉄塔番号の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next

        Return True
    End Function

    Private Function CheckValueJyuudan() As Boolean
        ' Every span, including the last one into "(E)", must have S entered before saving; a
        ' blank S is the only state this check rejects.
        For Each row As DataGridViewRow In dgvJyuudan.Rows
            If row.Cells("S(ｍ)").Value.ToString = "" Then
                Dim rc As String = (row.Index + 1).ToString
                dgvJyuudan.CurrentCell = dgvJyuudan.Item("S(ｍ)", row.Index)
                If dgvJyuudan.Enabled Then
                    dgvJyuudan.Focus()
                End If
                MessageBoxCust.Show("縦断条件の【" & rc & "行目の「S(ｍ)」】に未入力の項目が存在します。", _
                                    "データの未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next

        Return True
    End Function

    Private Function CheckLineNameNoInput() As Boolean
        ' Runs first in CheckBeforeUpdate, so an empty name is reported before any grid check.
        If txtLineName.Text = "" Then
            txtLineName.Focus()
            MessageBoxCust.Show("線路名が未入力です。線路名を入力してください。", "線路名未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        Return True
    End Function

    Private Function CheckLineNameDuplication() As Boolean
        ' The same name is allowed only on the Master row that carries this form's own control
        ' code, so renaming a line to its current name passes.
        Dim dt As DataTable = DtMaster
        For r As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(r)("LineName").ToString = txtLineName.Text Then
                If dt.Rows(r)("ControlCode").ToString <> _ControlCode Then
                    txtLineName.Focus()
                    MessageBoxCust.Show("入力されている線路名は既に保存されています。" & Environment.NewLine & _
                                        "異なる線路名を入力してください。", "線路名の重複", _
                                         MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    Private Function CheckBeforeUpdate() As Boolean
        ' Checks run in order: name present, name unique, tower numbers present, S values present;
        ' the first failure focuses the offending input and stops the save.
        If Not CheckLineNameNoInput() Then
            Return False
        End If

        If Not CheckLineNameDuplication() Then
            Return False
        End If

        If Not CheckTettouNoBlank() Then
            Return False
        End If

        If Not CheckValueJyuudan() Then
            Return False
        End If

        Return True
    End Function


    Private Function CheckTNoRepeat(ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) As Boolean
        ' An empty tower number is not a duplicate here; blanks are caught at save time by
        ' CheckTettouNoBlank.
        If e.FormattedValue.ToString = "" Then
            Return True
        End If

        For r As Integer = 0 To dgvTettou.RowCount - 1
            ' The typed text is normalised with NumHalfConvert before being compared with the
            ' stored values of every other row; the row being edited is skipped so re-entering its
            ' own value passes.
            If e.RowIndex <> r AndAlso NumHalfConvert(e.FormattedValue.ToString) = dgvTettou.Rows(r).Cells("鉄塔番号").Value.ToString Then
                MessageBoxCust.Show("鉄塔番号【" & NumHalfConvert(e.FormattedValue.ToString) & "】は既に存在します。", _
                                    "鉄塔番号の重複", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next

        Return True
    End Function

    Private Function CheckTNoValue(ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) As Boolean
        ' Permits only characters that Char.IsDigit or Char.IsLetter accept, plus '-'; the first
        ' other character rejects the value.
        Dim chars() As Char = e.FormattedValue.ToString.ToCharArray

        For Each c As Char In chars
            If Char.IsDigit(c) OrElse c = "-"c OrElse Char.IsLetter(c) Then
            Else
                MessageBoxCust.Show("鉄塔番号には「数字」「ハイフン」「アルファベット」以外は使用できません。", "許容外文字の入力", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Next

        Return True
    End Function

    Private Sub dgvTettou_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTettou.CellValueChanged
        ' Skipped during bulk operations and for header rows (negative row index).
        If IsNewMaking OrElse IsResetting OrElse IsDeleting Then
        Else
            If Not e.RowIndex < 0 Then
                Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
                Dim dgvCell As DataGridViewCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
                If dgv.Columns("鉄塔番号") Is dgv.Columns(e.ColumnIndex) Then
                    Exit Sub
                End If

                ' A cleared numeric tower cell is refilled with "0.0", so L1–L3 and the angles are
                ' never stored blank.
                If dgv.Columns("鉄塔番号") IsNot dgv.Columns(e.ColumnIndex) Then
                    If dgvCell.Value.ToString = "" Then
                        dgvCell.Value = "0.0"
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub dgvTettou_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvTettou.CellValidating
        ' Rejects bad tower-grid input by reverting the cell (CancelEdit) and keeping focus on it
        ' (e.Cancel).
        If IsNewMaking OrElse IsResetting OrElse IsDeleting Then
        Else
            Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
            Dim dgvCell As DataGridViewCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)
            Dim canC As Boolean = False
            ' 鉄塔番号のバリデーションを先行で行っています。
            If dgv.Columns("鉄塔番号") IsNot dgv.Columns(e.ColumnIndex) AndAlso String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
                ' An emptied numeric cell is reverted to its previous value rather than saved as
                ' blank.
                e.Cancel = True
                dgv.CancelEdit()
                Exit Sub
            ElseIf dgv.Columns("鉄塔番号") Is dgv.Columns(e.ColumnIndex) Then
                ' Both tower-number checks run, so a value can raise both the duplicate and the
                ' bad-character messages before it is rejected.
                If CheckTNoRepeat(e) = False Then
                    canC = True
                End If
                If CheckTNoValue(e) = False Then
                    canC = True
                End If
            Else
                Dim srcStr As String
                If dgv.Columns("L1(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
                    srcStr = NumHalfConvert(e.FormattedValue.ToString())
                    ' L1–L3 accept 0.0 to 30.0; the last CheckValueScope argument is False for
                    ' these length columns and True for the angle columns.
                    canC = Not CheckValueScope(srcStr, "0.0", "30.0", False)
                ElseIf dgv.Columns("L2(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
                    srcStr = NumHalfConvert(e.FormattedValue.ToString())
                    canC = Not CheckValueScope(srcStr, "0.0", "30.0", False)
                ElseIf dgv.Columns("L3(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
                    srcStr = NumHalfConvert(e.FormattedValue.ToString())
                    canC = Not CheckValueScope(srcStr, "0.0", "30.0", False)
                ElseIf dgv.Columns("θ(°)") Is dgv.Columns(e.ColumnIndex) Then
                    srcStr = NumHalfConvert(e.FormattedValue.ToString())
                    ' Degrees accept 0–99 and minutes accept 0–59.
                    canC = Not CheckValueScope(srcStr, "0", "99", True)
                ElseIf dgv.Columns("θ(’)") Is dgv.Columns(e.ColumnIndex) Then
                    srcStr = NumHalfConvert(e.FormattedValue.ToString())
                    canC = Not CheckValueScope(srcStr, "0", "59", True)
                End If
            End If
            ' canC stays False for columns the branches above do not cover, such as No.
            If canC Then
                dgv.CancelEdit()
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub dgvTettou_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvTettou.CellEndEdit
        ' Normalises the committed tower-grid value and writes it into the DataRow in a canonical
        ' text form.
        Dim num As Decimal

        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)

        Dim dgvRow As DataGridViewRow = dgv.Rows(e.RowIndex)
        Dim dvRow As DataRowView = DirectCast(dgvRow.DataBoundItem, DataRowView)
        Dim dr As DataRow = dvRow.Row
        ' The parse result gates the numeric columns only; tower numbers are stored as text
        ' whether or not they parse.
        Dim blnCnvtNumFlg As Boolean = Decimal.TryParse(NumHalfConvert(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()), num)

        If dgv.Columns(e.ColumnIndex) Is dgv.Columns("鉄塔番号") Then
            ' After a tower number changes, TettouDecide2 rebuilds the span labels from this row
            ' down, because this tower appears in its own span label and in the next one.
            dr.Item("鉄塔番号") = NumHalfConvert(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString)
            '***** 20150618 Mod Start
            '②鉄塔番号変更時、鉄塔間設定処理を追加
            TettouDecide2(e.RowIndex)
            '***** 20150618 Mod End
        End If
        If blnCnvtNumFlg Then
            If dgv.Columns(e.ColumnIndex) Is dgv.Columns("L1(ｍ)") Then
                ' The length is passed through MyRoundDown to one decimal and formatted as "0.0";
                ' for example, an entry of 5 is stored as "5.0".
                dr.Item("L1(ｍ)") = MyRoundDown(num, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L2(ｍ)") Then
                dr.Item("L2(ｍ)") = MyRoundDown(num, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("L3(ｍ)") Then
                dr.Item("L3(ｍ)") = MyRoundDown(num, 1, True, "小数点以下は1桁までです。").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("θ(°)") Then
                ' Angles are stored as the parsed number's text, without a forced decimal place.
                dr.Item("θ(°)") = NumHalfConvert(num.ToString)
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("θ(’)") Then
                dr.Item("θ(’)") = NumHalfConvert(num.ToString)
            End If
        End If
    End Sub
    Private Sub dgvJyuudan_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJyuudan.CellValueChanged
        ' Refills an emptied H, a or b cell with "0.0"; S is exempt because a blank S means "not
        ' entered" and is checked at save time.
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        Dim dgvCell As DataGridViewCell = dgv.Rows(e.RowIndex).Cells(e.ColumnIndex)

        If dgv.Columns("鉄塔～鉄塔") IsNot dgv.Columns(e.ColumnIndex) Then
            If dgv.Columns("S(ｍ)") IsNot dgv.Columns(e.ColumnIndex) Then
                If dgvCell.Value.ToString = "" Then
                    dgvCell.Value = "0.0"
                End If
            End If
        End If
    End Sub
    Private Sub dgvJyuudan_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvJyuudan.CellValidating
        ' Validates span-grid input; the matching tower-grid DataRow is passed to the S, a and b
        ' checks so they can update dependent values on it.
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)
        ' Relies on index alignment: the tower grid row at the same index is bound to the same
        ' table row.
        Dim dgvRow As DataGridViewRow = dgvTettou.Rows(e.RowIndex)
        Dim dvRow As DataRowView = DirectCast(dgvRow.DataBoundItem, DataRowView)
        Dim dr As DataRow = dvRow.Row

        ' A disabled grid (tower panel active) skips validation.
        If dgv.Enabled Then

            Dim checkErr As Boolean = False
            If dgv.Columns("H(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
                Dim srcStr As String
                srcStr = NumHalfConvert(e.FormattedValue.ToString())
                ' H accepts -500.0 to 500.0.
                checkErr = Not CheckValueScope(srcStr, "-500.0", "500.0", False)
            ElseIf dgv.Columns("S(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
                checkErr = Not Check_S(e, dr)
            ElseIf dgv.Columns("a(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
                checkErr = Not Check_A(e, dr)
            ElseIf dgv.Columns("b(ｍ)") Is dgv.Columns(e.ColumnIndex) Then
                checkErr = Not Check_B(e, dr)
            End If
            If checkErr Then
                dgv.CancelEdit()
                e.Cancel = True
                Exit Sub
            End If

        End If

    End Sub

    Private Sub dgvJyuudan_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvJyuudan.CellEndEdit
        Dim num As Decimal
        Dim blnCnvtNumFlg As Boolean

        ' Writes the committed span value into the DataRow behind each grid's row at this index,
        ' formatted to one decimal.
        Dim dgv As DataGridView_Cust = CType(sender, DataGridView_Cust)

        Dim jyoukenRow As DataGridViewRow = dgv.Rows(e.RowIndex)
        Dim jyoukenDvRow As DataRowView = DirectCast(jyoukenRow.DataBoundItem, DataRowView)
        Dim jyoukenDr As DataRow = jyoukenDvRow.Row

        ' The tower-grid row at the same index is used as the second target; both grids are bound
        ' to the same table.
        Dim tettouRow As DataGridViewRow = dgvTettou.Rows(e.RowIndex)
        Dim tettouDvRow As DataRowView = DirectCast(tettouRow.DataBoundItem, DataRowView)
        Dim tettouDr As DataRow = tettouDvRow.Row

        ' dgvJyuudan_CellValueChanged turns blank H, a and b into "0.0", so a blank value here
        ' normally comes from S; S is then cleared in both rows and nothing is parsed.
        If NumHalfConvert(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()) = "" Then

            blnCnvtNumFlg = False
            jyoukenDr.Item("S(ｍ)") = ""
            tettouDr.Item("S(ｍ)") = ""

        Else
            blnCnvtNumFlg = Decimal.TryParse(NumHalfConvert(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()), num)

        End If

        If blnCnvtNumFlg Then
            If dgv.Columns(e.ColumnIndex) Is dgv.Columns("H(ｍ)") Then
                ' 文字変換、丸め処理
                jyoukenDr.Item("H(ｍ)") = MyRoundDown(num, 1, True, "小数点以下は1桁までです。").ToString("0.0")
                ' The tower-side copy uses MyRoundDown with its message flag False, so the same
                ' rounding is not reported twice.
                tettouDr.Item("H(ｍ)") = MyRoundDown(num, 1, False, "").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("S(ｍ)") Then
                jyoukenDr.Item("S(ｍ)") = MyRoundDown(num, 1, True, "小数点以下は1桁までです。").ToString("0.0")
                tettouDr.Item("S(ｍ)") = MyRoundDown(num, 1, False, "").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("a(ｍ)") Then
                jyoukenDr.Item("a(ｍ)") = MyRoundDown(num, 1, True, "小数点以下は1桁までです。").ToString("0.0")
                tettouDr.Item("a(ｍ)") = MyRoundDown(num, 1, False, "").ToString("0.0")
            ElseIf dgv.Columns(e.ColumnIndex) Is dgv.Columns("b(ｍ)") Then
                ' b is read-only in the grid; it is normally set by Check_A, and this branch only
                ' reformats it.
                jyoukenDr.Item("b(ｍ)") = MyRoundDown(num, 1, False, "").ToString("0.0")
                tettouDr.Item("b(ｍ)") = MyRoundDown(num, 1, False, "").ToString("0.0")
            End If
        End If
    End Sub

    ''' <summary>
    ''' S(ｍ)に関連する入力チェック
    ''' </summary>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check_S(ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs, ByRef drTettou As DataRow) As Boolean

        ' Validates a new S. Values outside 10.0–2000.0 are rejected; an unchanged value (compared
        ' numerically, so "100" equals "100.0") is accepted with no side effects. Any other value
        ' resets a and b to 0.0 on the grid and on the tower row.
        Dim congen As String = dgvJyuudan.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString()
        Dim inputedS As String = NumHalfConvert(e.FormattedValue.ToString())
        Dim cellAv As String = dgvJyuudan.Rows(e.RowIndex).Cells("a(ｍ)").Value.ToString()
        Dim cellBv As String = dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value.ToString()

        ' The range check also runs on empty input, so whether a blank S can be entered depends on
        ' CheckValueScope.
        If Not CheckValueScope(inputedS, "10.0", "2000.0", False) Then
            Return False
        Else
            ' A blank entry on a blank cell is treated as unchanged.
            If inputedS = "" Then
                If inputedS = congen Then
                    Return True
                End If
            Else
                If congen <> "" Then
                    If Decimal.Parse(inputedS) = Decimal.Parse(congen) Then
                        Return True
                    End If
                End If
            End If
            ' Changing S invalidates the split into a and b, so both restart at 0.0; the user must
            ' re-enter a, which recomputes b.
            If inputedS = "" Then
                ' S(ｍ)に数値の無いままに、他の列が変更された場合は内部の桁に合わせて表示のみを変更する(この状態では内部データは""のまま)
                dgvJyuudan.Rows(e.RowIndex).Cells("a(ｍ)").Value = "0.0"
                dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value = "0.0"
                drTettou("a(ｍ)") = "0.0"
                drTettou("b(ｍ)") = "0.0"

            ElseIf inputedS <> congen Then
                ' S(ｍ)の変更は、a(ｍ)及びb(ｍ)をリセットする
                dgvJyuudan.Rows(e.RowIndex).Cells("a(ｍ)").Value = "0.0"
                dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value = "0.0"
                drTettou("a(ｍ)") = "0.0"
                drTettou("b(ｍ)") = "0.0"
            End If
            Return True
        End If
    End Function

    ''' <summary>
    ''' a(ｍ)に関連する入力チェック
    ''' </summary>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check_A(ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs, ByRef drTettou As DataRow) As Boolean

        ' Validates a and derives b = S - a. S must be entered first, and a must lie between 0.0
        ' and S - 0.1, so b stays at least 0.1.
        Dim sCongen As String = dgvJyuudan.Rows(e.RowIndex).Cells("S(ｍ)").Value.ToString()
        Dim congen As String = dgvJyuudan.Rows(e.RowIndex).Cells("a(ｍ)").Value.ToString()
        Dim inputedA As String = NumHalfConvert(e.FormattedValue.ToString())
        Dim cellBv As String = dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value.ToString()

        ''内部的なデータ比較での完了を先に行う
        If NumberOf(inputedA) Then
            ' A numeric entry equal to the current a is accepted at once, without recomputing b.
            If Decimal.Parse(congen) = Decimal.Parse(inputedA) Then
                Return True
            End If
        End If

        ''条件(2)入力済とする
        If sCongen <> "" Then
            ' The upper bound is S - 0.1 formatted with one decimal; for S = 100.0 the limit
            ' passed is "99.9".
            If Not CheckValueScope(inputedA, "0.0", Format((Convert.ToDouble(CDec(sCongen)) - 0.1), "#########.0"), False) Then
                Return False
            End If
        ElseIf sCongen = "" Then
            ' a cannot be set before S, because b is derived from S.
            MessageBoxCust.Show("【S(ｍ)】の値を先に入力してください。", "【S(ｍ)】の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        ' Zero or blank a resets b to 0.0.
        If inputedA = "" OrElse Decimal.Parse(inputedA) = 0 Then
            ' a(ｍ)に数値の無いままに、他の列が変更された場合は内部の桁に合わせて表示のみを変更する(この状態では内部データは0のまま)
            dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value = "0.0"
            drTettou("b(ｍ)") = "0.0"
        ElseIf inputedA <> congen Then
            ' An a that rounds to zero at one decimal is treated as zero for b.
            If MyRoundDown(Decimal.Parse(inputedA), 1, False, "") = 0 Then
                '小数点以下の丸め計算で0になる場合は、b(ｍ)を0にする
                dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value = "0.0"
                drTettou("b(ｍ)") = "0.0"
            Else
                '↓ここは小数点以下の処理の関数を通したもの
                Dim s As String = (MyRoundDown(Decimal.Parse(sCongen), 1, False, "") - MyRoundDown(Decimal.Parse(inputedA), 1, False, "")).ToString("0.0")
                ' Both values are rounded before subtracting; for S = 100.0 and a = 30.5, b
                ' becomes "69.5" on the grid and on the tower row.
                dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value = s
                drTettou("b(ｍ)") = s
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' b(ｍ)に関連する入力チェック
    ''' </summary>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check_B(ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs, ByRef drTettou As DataRow) As Boolean
        ' Applies the b rules: numeric only, S must be entered, and b must agree with S and a:
        ' when a is 0, b may be 0 or S; when a equals S only 0 is allowed; otherwise only S - a.
        Dim sCongen As String = dgvJyuudan.Rows(e.RowIndex).Cells("S(ｍ)").Value.ToString()
        Dim aCongen As String = dgvJyuudan.Rows(e.RowIndex).Cells("a(ｍ)").Value.ToString()
        Dim bCongen As String = dgvJyuudan.Rows(e.RowIndex).Cells("b(ｍ)").Value.ToString()
        Dim inputedB As String = NumHalfConvert(e.FormattedValue.ToString())

        ''決定（仮）の条件
        ' ※入力可能条件…① b = 0 もしくは S、②それ以外。
        ' and S入力済であること。
        '内部処理のための数値変換
        If Not NumberOf(inputedB) Then
            ' Rejects non-numeric text before the Decimal.Parse calls below.
            MessageBoxCust.Show("数値のみ入力してください。", "値が数値ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If
        ''内部的なデータ比較での完了を先に行う
        If Decimal.Parse(bCongen) = Decimal.Parse(inputedB) Then
            ' Re-entering the current b is accepted, which also lets focus leave an untouched
            ' cell.
            Return True
        End If

        ''条件(2)入力済とする
        If sCongen = "" Then
            ' S(ｍ)の未入力を確認
            MessageBoxCust.Show("【S(ｍ)】の値を先に入力してください。", "【S(ｍ)】の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Else
            ' メインの条件動作として分ける
            If Decimal.Parse(aCongen) = 0 Then
                ' With a = 0 the span is all b or none; for example, S = 120.0 allows b = 0 or
                ' 120.0.
                If Decimal.Parse(inputedB) = 0 OrElse Decimal.Parse(inputedB) = Decimal.Parse(sCongen) Then
                    Return True
                Else
                    MessageBoxCust.Show("入力できるのは【0】及び【" + sCongen + "】です。", "入力値が範囲外です。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
            ElseIf Decimal.Parse(aCongen) <> 0 Then
                ' With a equal to S nothing is left for b.
                If Decimal.Parse(aCongen) = Decimal.Parse(sCongen) Then
                    MessageBoxCust.Show("入力できるのは【0】のみです。", "入力値が範囲外です。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                ElseIf aCongen <> sCongen Then
                    ' With a between 0 and S, the message reports the only allowed b; for S =
                    ' 120.0 and a = 20.0 it shows 100.0.
                    MessageBoxCust.Show("入力できるのは【" + (Decimal.Parse(sCongen) - Decimal.Parse(aCongen)).ToString() + "】のみです。", "入力値が範囲外です。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
            End If
        End If
    End Function
#End Region

#Region "btnDecide(縦断編集)"
    ''' <summary>
    ''' Switches from tower editing to span editing. Tower numbers must all be filled first, since
    ''' they form the span labels shown in the span grid.
    ''' </summary>
    Private Sub btnDecide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles btnDecide.Click
        'Treminate condition
        If Not CheckTettouNoBlank() Then
            Exit Sub  ''鉄塔番号の入力チェック
        End If

        'View Setting
        '***** 20150402 　Add Start *****
        spcSylerex.Panel1.Enabled = False
        ' Only one panel is enabled at a time; RowEnter uses each grid's Enabled state to decide
        ' which grid drives the row syncing.
        spcSylerex.Panel2.Enabled = True

        DgvSetting(dgvJyuudan)  '鉄塔編集時に変更したDgvJyuudan用Style(MasterRowSelect)の再設定
        DgvJyuudanSetting()     '鉄塔編集時に上書きしてしまうColWとSortMode（非対応）を再設定
        DgvBackGraundColor(dgvTettou, False)
        DgvBackGraundColor(dgvJyuudan, True)

        '***** 20150402 　Add End *****

        txtLineName.TabStop = False
        ' Editing starts at H of the first span, and the line name box is removed from the tab
        ' order while spans are edited.
        dgvJyuudan.CurrentCell = dgvJyuudan.Item("H(ｍ)", 0)
        dgvJyuudan.Select()
    End Sub

    '(TettouDecisionが必要なケース)
    'Entry以外のCreate時処理(NewEntry,EntryClack追加、LoadClackDelete、縦断編集押下後の逆操作後)
    Private Sub TettouDecide()
        ' Rebuilds every span label from table order, skipping Deleted rows; for towers A and B
        ' followed by the end row, the labels become "(D)～A", "A～B" and "B～(E)". It does nothing
        ' when DRowState finds no changes.
        If Not DRowState() Then
            Exit Sub
        End If

        ' "(D)" stands in as the start point of the first span.
        Dim downStreamNo As String = "(D)"

        For r As Integer = 0 To _dtSylerex.Rows.Count - 1
            ' A Deleted row's values cannot be read or written, so it is skipped and the previous
            ' tower carries over to the next live row.
            If _dtSylerex.Rows(r).RowState <> DataRowState.Deleted Then
                If r = _dtSylerex.Rows.Count - 1 Then
                    _dtSylerex.Rows(r)("鉄塔～鉄塔") = downStreamNo & "～" & "(E)"
                Else
                    _dtSylerex.Rows(r)("鉄塔～鉄塔") = downStreamNo & "～" & _dtSylerex.Rows(r)("鉄塔番号").ToString
                    downStreamNo = _dtSylerex.Rows(r)("鉄塔番号").ToString
                End If
            End If
        Next
    End Sub

    ''(TettouDecisionが必要なケース)
    ''縦断編集押下後、レコードを変更した場合
    ''縦断編集押下後、行の追加・挿入を行った場合
    ''縦断編集押下後、行の削除を行った場合
    ''(TettouDecisionが不要なケース)
    ''縦断編集押下後、GridViewの中で鉄塔番号をダブルクリック＞入力中
    ''（TettouDecision処理②）
    Private Sub TettouDecide2(ByVal cRIndex As Integer)
        ' Rebuilds span labels from view position cRIndex down to the end, starting from the tower
        ' number just above cRIndex (or "(D)" for the first row). It does nothing when DRowState
        ' reports no changes.
        If Not DRowState() Then
            Exit Sub
        End If

        Dim downStreamNom As String
        ' The label of the first row always starts at "(D)".
        If cRIndex = 0 Then
            downStreamNom = "(D)"
        Else
            downStreamNom = _dvTettou.Item(cRIndex - 1).Item("鉄塔番号").ToString
        End If

        ' Walks the view rather than the table, so Deleted rows are already excluded and positions
        ' match grid indexes.
        For r As Integer = cRIndex To _dvTettou.Count - 1
            If r = _dvTettou.Count - 1 Then
                _dvTettou.Item(r).Item("鉄塔～鉄塔") = downStreamNom & "～" & "(E)"
                ' Both views wrap the same table, so the second assignment sets the same field of
                ' the same row.
                _dvJyuudan.Item(r).Item("鉄塔～鉄塔") = downStreamNom & "～" & "(E)"
            Else
                _dvTettou.Item(r).Item("鉄塔～鉄塔") = downStreamNom & "～" & _dvTettou.Item(r).Item("鉄塔番号").ToString
                _dvJyuudan.Item(r).Item("鉄塔～鉄塔") = downStreamNom & "～" & _dvTettou.Item(r).Item("鉄塔番号").ToString
                downStreamNom = _dvTettou.Item(r).Item("鉄塔番号").ToString
            End If
        Next
    End Sub

#End Region

#Region "btnTettouTwSet(鉄塔編集)"
    ''' <summary>
    ''' Switches back to tower editing: the tower panel is enabled, the span panel greyed out, and
    ''' the line name box returns to the tab order.
    ''' </summary>
    Private Sub btnTettouTwSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles btnTettouTwSet.Click
        ' Reverses btnDecide_Click's panel state.
        spcSylerex.Panel1.Enabled = True
        spcSylerex.Panel2.Enabled = False

        DgvBackGraundColor(dgvTettou, True)
        DgvBackGraundColor(dgvJyuudan, False)
        txtLineName.TabStop = True

        dgvTettou.CurrentCell = dgvTettou.Item("鉄塔番号", 0)
        dgvTettou.Select()

    End Sub
#End Region

#Region "Test用"
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click

    End Sub

    Private Sub btnTest2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest2.Click

        For r As Integer = 0 To _dtSylerex.Rows.Count - 1

        Next

    End Sub

    Private Sub btnCheckDtSylerex_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckDtSylerex.Click
        ' Opens a modeless viewer owned by this form, kept out of the taskbar.
        Dim window As New FrmDtSylerexView()
        window.ShowInTaskbar = False

        window.Show(Me)
    End Sub

#End Region

#Region "spcEnsen関連"
    Private Sub spcSylerex_SplitterMoving(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterCancelEventArgs) Handles spcSylerex.SplitterMoving
        ' Cancelling every move keeps the split between the tower and span panels fixed.
        e.Cancel = True
    End Sub
#End Region

#Region "String操作関数置き場"
    Private Sub StringCheck(ByVal textBox As TextBox_Cust)
        ' Clears the text box entirely if it contains any character other than a digit or '-'.
        Dim chars() As Char = textBox.Text.ToCharArray

        For Each c As Char In chars
            If Char.IsDigit(c) OrElse c = "-"c Then
            Else
                textBox.Clear()
                Exit Sub
            End If
        Next

    End Sub
#End Region

#Region "btnEntry//DataUpdate"
    Private Sub btnEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles btnEntry.Click
        ' Saves with confirmation and result messages.
        DataUpdate(True)
    End Sub

    Private Function DRowState() As Boolean
        ' Reports True when the line name text differs from the loaded or saved name, or when any
        ' row is not Unchanged; it stops at the first changed row.
        Dim state As Boolean = False
        If txtLineName.Text <> _LineName Then
            state = True
        End If

        For Each dr As DataRow In _dtSylerex.Rows
            ' EndEdit commits a row still in edit mode, so its RowState reflects values typed into
            ' the grid.
            dr.EndEdit()
            If dr.RowState = DataRowState.Unchanged Then
            Else
                state = True
                Exit For
            End If
        Next

        Return state
    End Function

    Private Function DRowState2() As Integer()
        ' Returns four counts: index 0 is 1 if the line name changed, and indexes 1–3 count Added,
        ' Modified and Deleted rows.
        Dim DrStates(3) As Integer
        If txtLineName.Text <> _LineName Then
            DrStates(0) = 1
        End If

        For Each dr As DataRow In _dtSylerex.Rows
            dr.EndEdit()
            If dr.RowState = DataRowState.Unchanged Then
            Else
                If dr.RowState = DataRowState.Added Then
                    DrStates(1) += 1
                ElseIf dr.RowState = DataRowState.Modified Then
                    DrStates(2) += 1
                ElseIf dr.RowState = DataRowState.Deleted Then
                    DrStates(3) += 1
                End If
            End If
        Next

        Return DrStates
    End Function
    Private Function DataUpdate(Optional ByVal dlgMsg As Boolean = True) As Boolean
        ' With nothing changed, it reports success without touching the database, so Print can
        ' still go ahead.
        If Not DRowState() Then
            If dlgMsg = True Then
                MessageBoxCust.Show("保存するデータはありません。", "保存不要", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Return True
        End If

        ' Validation failures return False, which stops a save started from Print.
        If Not CheckBeforeUpdate() Then
            Return False
        End If

        Dim result As DialogResult = DialogResult.Yes

        ' With dlgMsg False (the print path) the save runs without asking.
        If dlgMsg Then
            result = MessageBoxCust.Show("保存処理を行いますか？", "データの保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        End If
        If result = Windows.Forms.DialogResult.Yes Then
            ' A fresh connection and command are used for each save; the command receives its
            ' transaction after Open and BeginTransaction succeed.
            Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection
            cn.ConnectionString = CnName

            Dim cmd As OleDb.OleDbCommand
            cmd = New OleDb.OleDbCommand

            Dim tran As OleDb.OleDbTransaction

            Try
                cn.Open()
                ' Everything below shares one transaction, so the row statements and the Master
                ' statement commit or roll back together.
                tran = cn.BeginTransaction()
            Catch ex As Exception
                MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cn.Close()
                cn.Dispose()
                cmd.Dispose()
                Return False
            End Try

            ' DataUpdate2 owns commit and rollback; the caller disposes the connection, command
            ' and transaction in either case.
            cmd.Connection = cn
            cmd.Transaction = tran


            '1.SylerexSekouの処理
            ' 成否にかかわらず接続・コマンド・トランザクションを解放してから結果を返す
            Dim saved As Boolean = DataUpdate2(cmd, dlgMsg)
            cn.Close()
            cn.Dispose()
            cmd.Dispose()
            tran.Dispose()
            Return saved

        End If

    End Function

    Private Function DataUpdate2(ByRef cmd As OleDb.OleDbCommand, Optional ByVal dlgMsg As Boolean = True) As Boolean
        Try
            'Sqlの実行
            For Each dr As DataRow In _dtSylerex.Rows
                ' MakeSQL returns an empty string for Unchanged rows, so only changed rows
                ' execute.
                cmd.CommandText = MakeSQL(dr)
                If cmd.CommandText <> "" Then
                    cmd.ExecuteNonQuery()
                End If
            Next

            ' Parameters are added only after the row loop, whose statements embed their values
            ' directly. OleDb binds by position, so adding @LineName before @ControlCode matches
            ' the placeholder order of both Master statements.
            cmd.Parameters.Add("@LineName", OleDb.OleDbType.WChar)
            cmd.Parameters.Add("@ControlCode", OleDb.OleDbType.WChar)

            cmd.Parameters("@LineName").Value = txtLineName.Text
            cmd.Parameters("@ControlCode").Value = _ControlCode

            ' INSERT for a new line, UPDATE of the name otherwise.
            cmd.CommandText = MakeSQLMaster()
            cmd.ExecuteNonQuery()

            'コミット
            cmd.Transaction.Commit()

            ' After commit, AcceptChanges marks all rows Unchanged and drops Deleted ones, and the
            ' saved name becomes the new baseline for DRowState.
            _dtSylerex.AcceptChanges()
            _LineName = txtLineName.Text

            '***** 20150805 Add Start *****
            'DB更新処理の後の再表示を行う
            DgvVisibleChange()
            '***** 20150805 Add End *****

        Catch ex As Exception
            '****************************************************
            'ロールバック
            '****************************************************
            cmd.Transaction.Rollback()

            ' On any failure the table keeps its pending changes, so the user can fix the problem
            ' and save again.
            MessageBoxCust.Show("保存処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & _
                                Environment.NewLine & ex.Message, "保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

        ' Owner must be a FrmSylerexTop. With any other owner, or none, this line throws after the
        ' data has already been committed.
        ReadMasterTable(CType(Owner, FrmSylerexTop).lbxLineName)
        '***** 20150618 Mod Start *****
        DataReload()
        '***** 20150618 Mod End *****
        _NewData = False
        ' Signals to the caller, through FormClosing, that data was saved during this session.
        _reNew = DialogResult.Yes

        If dlgMsg Then
            MessageBoxCust.Show("保存が完了しました。", "保存成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Return True

    End Function

    Private Sub DataReload()
        ' Reloads the rows just saved so that inserted rows get their database keys, then returns
        ' the form to tower-editing mode.
        _dtSylerex.Clear()
        ' Mono のグリッドはバインド済みのテーブルに追加した列（Key）を表示しないため、バインドし直す
        dgvTettou.DataSource = Nothing : dgvJyuudan.DataSource = Nothing
        ' If the reload fails, SelectDataRead shows its error and returns False, but the rest of
        ' this method still runs.
        SelectDataRead()
        ' Called while _NewData is still True, SelectDataRead's grid setup skips hiding "Key", so
        ' the column is hidden explicitly here.
        dgvTettou.Columns("Key").Visible = False
        dgvJyuudan.Columns("Key").Visible = False

        '***** Add 20150331 Start *****
        spcSylerex.Panel1.Enabled = True
        ' After a save, editing resumes in the tower panel, matching the initial layout.
        spcSylerex.Panel2.Enabled = False
        DgvBackGraundColor(dgvTettou, True)
        DgvBackGraundColor(dgvJyuudan, False)
        txtLineName.TabStop = True

        '***** Add 20150331 End *****


    End Sub

    Private Function MakeSQL(ByVal row As DataRow) As String
        Dim sql As String = ""
        ' Builds the statement for one row from its RowState: DELETE, UPDATE or INSERT, or an
        ' empty string when the row is Unchanged. String values go through SqlText; No and Key are
        ' written as numbers.
        row.EndEdit()

        If row.RowState = DataRowState.Deleted Then
            sql = "DELETE FROM SylerexSekou"
            ' A Deleted row's current values cannot be read, so its key comes from the Original
            ' version.
            sql &= " WHERE [Key] = " & row("Key", DataRowVersion.Original).ToString
        ElseIf row.RowState = DataRowState.Modified Then
            sql = "UPDATE SylerexSekou SET"
            sql &= " [No] = " & row("No").ToString & ","
            sql &= " [TettouNo] = '" & SqlText(row("鉄塔番号")) & "',"
            sql &= " [L1] = '" & SqlText(row("L1(ｍ)")) & "',"
            sql &= " [L2] = '" & SqlText(row("L2(ｍ)")) & "',"
            sql &= " [L3] = '" & SqlText(row("L3(ｍ)")) & "',"
            sql &= " [Shita1] = '" & SqlText(row("θ(°)")) & "',"
            sql &= " [Shita2] = '" & SqlText(row("θ(’)")) & "',"
            sql &= " [NoToNo] = '" & SqlText(row("鉄塔～鉄塔")) & "',"
            sql &= " [H] = '" & SqlText(row("H(ｍ)")) & "',"
            sql &= " [S] = '" & SqlText(row("S(ｍ)")) & "',"
            sql &= " [a] = '" & SqlText(row("a(ｍ)")) & "',"
            sql &= " [b] = '" & SqlText(row("b(ｍ)")) & "'"
            ' Rows are matched on the database key loaded by SelectDataRead.
            sql &= " WHERE [Key] = " & row("Key").ToString
        ElseIf row.RowState = DataRowState.Added Then
            ' Key is omitted so the database assigns it; DataReload reads it back afterwards.
            sql = "INSERT INTO SylerexSekou([No], [TettouNo], [L1], [L2], [L3], [Shita1], [Shita2], [NoToNo], [H], [S], [a], [b], [ControlCode])"
            sql &= " VALUES("
            sql &= row("No").ToString & ","
            sql &= "'" & SqlText(row("鉄塔番号")) & "',"
            sql &= "'" & SqlText(row("L1(ｍ)")) & "',"
            sql &= "'" & SqlText(row("L2(ｍ)")) & "',"
            sql &= "'" & SqlText(row("L3(ｍ)")) & "',"
            sql &= "'" & SqlText(row("θ(°)")) & "',"
            sql &= "'" & SqlText(row("θ(’)")) & "',"
            sql &= "'" & SqlText(row("鉄塔～鉄塔")) & "',"
            sql &= "'" & SqlText(row("H(ｍ)")) & "',"
            sql &= "'" & SqlText(row("S(ｍ)")) & "',"
            sql &= "'" & SqlText(row("a(ｍ)")) & "',"
            sql &= "'" & SqlText(row("b(ｍ)")) & "',"
            sql &= "'" & SqlText(row("ControlCode")) & "'"
            sql &= ")"
        End If

        Return sql
    End Function

    Private Function SqlText(ByVal value As Object) As String
        ' Doubles single quotes so the value can sit inside a quoted SQL literal; for example, A'1
        ' becomes A''1.
        Return value.ToString.Replace("'", "''")
    End Function

    Private Function MakeSQLMaster() As String
        Dim sql As String = ""

        ' _NewData is still True during the first save of a new line, so its Master row is
        ' inserted; later saves update the name.
        If _NewData Then
            sql = "INSERT INTO Master([LineName], [ControlCode]) VALUES(@LineName, @ControlCode)"
        Else
            sql = "UPDATE Master SET [LineName] = @LineName WHERE [ControlCode] = @ControlCode"
        End If

        Return sql
    End Function

#End Region

#Region "btnPrint//Report"
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles btnPrint.Click

        ' Checked only while the tower panel is active: added or deleted towers mean new or
        ' changed spans whose S, a and b have not been entered yet.
        If spcSylerex.Panel1.Enabled = True Then
            Dim DrStates As Integer() = DRowState2()

            ' DrStates index 1 counts Added rows and index 3 counts Deleted rows; a separate
            ' message is chosen for each combination.
            If DrStates(1) > 0 AndAlso DrStates(3) > 0 Then
                MessageBoxCust.Show("鉄塔の追加と削除が行われています。鉄塔情報を確定して、" & Environment.NewLine & _
                                     "縦断条件を入力してから印刷を行ってください。", _
                                     "鉄塔が追加、削除されています", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            ElseIf DrStates(1) > 0 Then
                MessageBoxCust.Show("鉄塔の追加が行われています。鉄塔情報を確定して、" & Environment.NewLine & _
                                     "縦断条件を入力してから印刷を行ってください。", _
                                      "鉄塔が追加されています", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            ElseIf DrStates(3) > 0 Then
                MessageBoxCust.Show("鉄塔の削除が行われています。鉄塔情報を確定して、" & Environment.NewLine & _
                                      "縦断条件を確認してから印刷を行ってください。", _
                                      "鉄塔が削除されています", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        ' Printing always saves first, so the report is built from saved data.
        Dim result As DialogResult = MessageBoxCust.Show("印刷を開始する場合、保存されていないデータは自動的に保存されます。" & Environment.NewLine & _
                                                                                    "印刷を開始してもよろしいですか？", "印刷の開始", _
                                                         MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = Windows.Forms.DialogResult.Yes Then
            ' A failed validation or save aborts printing.
            If Not DataUpdate(False) Then
                Exit Sub
            End If

            Print()
        End If
    End Sub

    Private Function Print() As Boolean
        ' The report receives the reloaded table, the saved line name and the tower count, which
        ' excludes the end row.
        Dim report As New FrmReport(_dtSylerex, LineName, TettouCount)
        Try
            report.ShowInTaskbar = False
            report.ShowDialog(Me)
        Catch ex As Exception
            MessageBoxCust.Show(ex.Message)
        Finally
            report.Dispose()
        End Try
    End Function
#End Region

#Region "btnJyoukenZu01"
    'frmTettouJyoukenZu.vbから流用
    Private Sub btnJyoukenZu01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles btnJyoukenZu01.Click
        ' Opens the diagram window only when OpenUp is False, as a modeless window owned by this
        ' form.
        If Not DlgTettouJyoukenZu.OpenUp Then
            Dim tettouJyoukenZu As New DlgTettouJyoukenZu
            tettouJyoukenZu.ShowInTaskbar = False   '追加
            tettouJyoukenZu.Show(Me)                '追加
        End If
    End Sub

    Private Sub btnJyoukenZu02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                    Handles btnJyoukenZu02.Click
        If Not DlgJyuudanJyoukenZu.OpenUp Then
            Dim jyuudanJyoukenZu As New DlgJyuudanJyoukenZu
            jyuudanJyoukenZu.ShowInTaskbar = False   '追加
            jyuudanJyoukenZu.Show(Me)                '追加
        End If
    End Sub
#End Region

#End Region

    Private Sub txtLineName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLineName.Validating

        ' Focus stays in the box while the count from Str.StringByteReturn exceeds 60.
        If Str.StringByteReturn(txtLineName.Text) > 60 Then
            MessageBoxCust.Show("半角60文字以内で入力してください。", "文字数オーバー", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If

    End Sub
End Class
