' Provides an editing screen for a table of power line records. On load, mod2 imports the data,
' the table is wrapped in a DataView and bound to the grid, and DgvSetting then sets up the grid's
' layout and the table's null rules. Adds, inserts, deletes and cell edits change only the
' in-memory DataTable, which tracks them through each row's RowState. The save button reads those
' row states, turns them into DELETE, UPDATE and INSERT statements for ModIO.DataUpdate, and then
' reloads the table. The form's DialogResult tells the caller whether a save succeeded before the
' form closed.
Imports Gslsn08.Win.Forms

Public Class FrmPowerLineDataMainte
    ''' <summary>
    ''' Working table that the grid edits. It is replaced on load and after every successful save,
    ''' and its per-row RowState is what the reset, save and close logic all read.
    ''' </summary>
    Dim _dtPowerLineData As New DataTable
    ''' <summary>
    ''' A single view kept for the form's lifetime; only its Table is swapped, so the grid's
    ''' DataSource never has to be reassigned.
    ''' </summary>
    Dim _dvPowerLineData As New DataView
    ''' <summary>
    ''' Becomes the form's DialogResult when it closes; it stays No until a save succeeds.
    ''' </summary>
    Dim _reNew As DialogResult
    Public ReadOnly Property DtPowerLine() As DataTable
        Get
            ' Returns a copy, so callers get the data and row states without being able to change
            ' the table the grid is bound to.
            Return Me._dtPowerLineData.Copy
        End Get
    End Property
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _reNew = DialogResult.No
        '起動時には更新がないことを宣言する
    End Sub
    Private Sub FrmPowerLineDataMainte_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close path, including the window's close box, so any result set elsewhere
        ' is overwritten and the caller sees Yes only after a successful save in this session.
        Me.DialogResult = _reNew
    End Sub
    Private Sub FrmPowerLineDataMainte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//フォームのアイコンを設定
        Me.Icon = My.Resources.icon
        ' The import must run before mod2.DtPowerLineData is read, or the table taken on the next
        ' line would not reflect the database.
        mod2.ImportsDtPoweLineData()
        '//データベースから読込
        _dtPowerLineData = mod2.DtPowerLineData
        '//電力線データメンテテーブル取り込み
        _dvPowerLineData.Table = _dtPowerLineData

        ' Binding generates the grid columns from the table columns, so DgvSetting, which looks
        ' columns up by name, must run after this line.
        Me.dgvPowerLineData.DataSource = _dvPowerLineData
        '//電力線メンテデータの取り込み
        '//↓Dgvの設定
        DgvSetting()
    End Sub
    ''' <summary>
    ''' Configures grid appearance and also the table's AllowDBNull rules. It is called after each
    ''' binding because the grid may regenerate its columns when the view's table changes; a lookup
    ''' by a name that the table lacks returns Nothing and fails.
    ''' </summary>
    Private Sub DgvSetting()
        With dgvPowerLineData
            'dataGridView1設定
            .AllowUserToResizeRows = False
            .AllowUserToResizeColumns = False
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

            .DefaultCellStyle.SelectionForeColor = Color.Black
            ' With no blank new-row line, Rows.Count equals the visible data rows, which
            ' RowDelete1 relies on when refusing to delete the last row.
            .AllowUserToAddRows = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(255, 224, 187)

            '列幅設定
            .Columns("種別").Width = 120
            .Columns("サイズ").Width = 96
            .Columns("弾性係数_SI").Width = 131
            .Columns("弾性係数_CGS").Width = 102
            .Columns("線膨張係数").Width = 102
            .Columns("合計断面積").Width = 77
            .Columns("直径").Width = 59
            .Columns("重量").Width = 71
            .Columns("張力_SI").Width = 70
            ' The last column takes whatever width remains after the fixed widths above.
            .Columns("張力_CGS").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            'データグリッドビュー上の表示フォーマット設定
            .Columns("弾性係数_SI").DefaultCellStyle.Format = "0.00"
            .Columns("弾性係数_CGS").DefaultCellStyle.Format = "0.00"
            .Columns("線膨張係数").DefaultCellStyle.Format = "0.00"
            .Columns("合計断面積").DefaultCellStyle.Format = "0.000"
            .Columns("直径").DefaultCellStyle.Format = "0.00"
            .Columns("重量").DefaultCellStyle.Format = "0.00000"
            .Columns("張力_SI").DefaultCellStyle.Format = "0.000"

            '列名の中の文字が自動的に改行されないようにする
            For Each c As DataGridViewColumn In .Columns
                .ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.False
            Next c

            'dtgの各列がソート不可とする
            For Each c As DataGridViewColumn In .Columns
                c.SortMode = DataGridViewColumnSortMode.NotSortable
            Next c

            ' Key stays nullable because new rows never set it and the INSERT built in ArraySQL
            ' omits it; every other column rejects DBNull.
            For i As Integer = 0 To _dtPowerLineData.Columns.Count - 1
                '//------------------------------------
                '//Key以外はAllowDBNull無し
                '//-----------------------------------
                If _dtPowerLineData.Columns(i) Is _dtPowerLineData.Columns("Key") Then
                    _dtPowerLineData.Columns(i).AllowDBNull = True
                Else
                    _dtPowerLineData.Columns(i).AllowDBNull = False
                End If
            Next i

            ' Key is hidden but is still read by ArraySQL to target DELETE and UPDATE statements.
            .Columns("Key").Visible = False

            '//セル内容の表示位置を設定
            For Each addCol As DataGridViewColumn In Me.dgvPowerLineData.Columns
                ' No is centred, 種別 keeps the default alignment, and every other column is
                ' right-aligned.
                If addCol Is .Columns("No") Then
                    addCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ElseIf addCol Is .Columns("種別") Then
                    '//NOP
                Else
                    '//右寄せ
                    addCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next addCol

        End With
    End Sub
    ''' <summary>
    ''' Saves pending edits. It asks for confirmation only when at least one row is not Unchanged;
    ''' otherwise it only reports that there is nothing to update.
    ''' </summary>
    Private Sub btnCsvExprot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCsvExprot.Click
        '//更新するテーブルがあるか
        Dim isUnchanged As Boolean = Check_dtPowerLineData()
        If isUnchanged = False Then
            Dim ret As DialogResult = MessageBoxCust.Show("更新してもよろしいですか？", "電力線のデータ更新", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If ret = DialogResult.No Then
                Exit Sub
            ElseIf ret = DialogResult.Yes Then
                '//データベースとの差異を検証し、SQLを生成する
                If ModIO.DataUpdate(mod2._CnPowerLineName, ArraySQL(_dtPowerLineData), True) Then
                    '//更新されたテーブルを再インポート
                    mod2.ImportsDtPoweLineData()
                    '//後処理
                    _dtPowerLineData.Clear()
                    ' The freshly imported table replaces the old one under the same view, and
                    ' DgvSetting reapplies the null rules and column layout to it.
                    _dtPowerLineData = mod2.DtPowerLineData
                    _dvPowerLineData.Table = _dtPowerLineData
                    DgvSetting()
                    ' Records that the database changed, so FormClosing reports Yes to the caller.
                    _reNew = DialogResult.Yes
                End If
            End If
        ElseIf isUnchanged = True Then
            MessageBoxCust.Show("更新する内容はありません。", "更新不要", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Builds one SQL statement per changed row, in table order; rows in the Unchanged or Detached
    ''' state produce nothing. For example, a deleted row with Key 7 gives "DELETE FROM
    ''' PowerLineData WHERE [Key] = 7". A Modified row always rewrites all ten value columns,
    ''' whichever cells were edited, and an Added row omits Key, leaving that value to the database.
    ''' </summary>
    Private Function ArraySQL(ByVal dt As DataTable) As ArrayList
        Dim arySql As New ArrayList
        Dim sql As String = ""
        For i As Integer = 0 To dt.Rows.Count - 1
            If dt.Rows(i).RowState = DataRowState.Deleted Then
                sql = "DELETE FROM PowerLineData"
                ' A Deleted row's current values cannot be read, so its Key is taken from the
                ' Original version.
                sql += " WHERE [Key] = " & dt.Rows(i)("Key", DataRowVersion.Original).ToString
                arySql.Add(sql)

            ElseIf dt.Rows(i).RowState = DataRowState.Modified Then
                sql = "UPDATE PowerLineData SET"
                ' 種別 is the only quoted value, and its single quotes are doubled, so O'Neil
                ' becomes 'O''Neil'; numeric columns are written with ToString and no quotes.
                sql += " [種別] = '" & dt.Rows(i)("種別").ToString.Replace("'", "''") & "',"
                sql += " [サイズ] = " & dt.Rows(i)("サイズ").ToString & ","
                sql += " [弾性係数_SI] = " & dt.Rows(i)("弾性係数_SI").ToString & ","
                sql += " [弾性係数_CGS] = " & dt.Rows(i)("弾性係数_CGS").ToString & ","
                sql += " [線膨張係数] = " & dt.Rows(i)("線膨張係数").ToString & ","
                sql += " [合計断面積] = " & dt.Rows(i)("合計断面積").ToString & ","
                sql += " [直径] = " & dt.Rows(i)("直径").ToString & ","
                sql += " [重量] = " & dt.Rows(i)("重量").ToString & ","
                sql += " [張力_SI] = " & dt.Rows(i)("張力_SI").ToString & ","
                sql += " [張力_CGS] = " & dt.Rows(i)("張力_CGS").ToString
                sql += " WHERE [Key] = " & dt.Rows(i)("Key").ToString
                arySql.Add(sql)

            ElseIf dt.Rows(i).RowState = DataRowState.Added Then
                sql = "INSERT INTO PowerLineData([種別], [サイズ],"
                sql += " [弾性係数_SI], [弾性係数_CGS], [線膨張係数], [合計断面積],"
                sql += " [直径], [重量], [張力_SI], [張力_CGS])"
                sql += " VALUES("
                sql += "'" + dt.Rows(i)("種別").ToString.Replace("'", "''") + "',"
                sql += dt.Rows(i)("サイズ").ToString + ","
                sql += dt.Rows(i)("弾性係数_SI").ToString + ","
                sql += dt.Rows(i)("弾性係数_CGS").ToString + ","
                sql += dt.Rows(i)("線膨張係数").ToString + ","
                sql += dt.Rows(i)("合計断面積").ToString + ","
                sql += dt.Rows(i)("直径").ToString + ","
                sql += dt.Rows(i)("重量").ToString + ","
                sql += dt.Rows(i)("張力_SI").ToString + ","
                sql += dt.Rows(i)("張力_CGS").ToString
                sql += ")"
                arySql.Add(sql)
            End If
        Next
        Return arySql
    End Function
    ''' <summary>
    ''' Reverts every unsaved edit. The loop looks for the first row that is not Unchanged and
    ''' returns silently when every row is Unchanged; with zero rows the loop does not run, so the
    ''' confirmation is shown.
    ''' </summary>
    Private Sub btnDgvReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDgvReset.Click
        '//編集内容の取消
        Dim _dtRset As DataTable
        ' This is the same table instance, not a copy, so RejectChanges acts directly on the bound
        ' data.
        _dtRset = _dtPowerLineData
        For i As Integer = 0 To _dtRset.Rows.Count - 1
            '//編集用データのrowの状態を検査
            If _dtRset.Rows(i).RowState = DataRowState.Unchanged Then
                '//もし変更がない行なら次のセルを検査する
            Else
                '変更のある行があれば処理を行う
                Exit For
            End If
            ' Reached only while every row so far is Unchanged. With 3 unchanged rows, the check
            ' at i = 2 returns; if row 1 were modified, Exit For would leave at i = 1 before this
            ' check.
            If i = _dtRset.Rows.Count - 1 Then
                Return
            End If
        Next i
        Dim ret As DialogResult = MessageBoxCust.Show("変更を取り消しますがよろしいですか？", "変更の取り消し", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If ret = DialogResult.Yes Then
            '//OKなら内容を初期化
            _dtRset.RejectChanges()   'データセット内容取消し
            MessageBoxCust.Show("変更を取り消しました", "取り消し完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf ret = DialogResult.No Then
            'No
        End If
    End Sub
    Private Sub btnRowDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowDelete.Click
        'Delキー同様に行削除を行う
        RowDelete1()
    End Sub
    ''' <summary>
    ''' Applies the delete guards in order: a multi-row selection is refused, deleting the only
    ''' remaining visible row is refused, the user must confirm, and there must be a current row.
    ''' Only then does RowDelete2 run.
    ''' </summary>
    Private Sub RowDelete1()
        Dim cRow As Integer
        If dgvPowerLineData.SelectedRows.Count > 1 Then
            MessageBoxCust.Show("削除は1行毎に行ってください。", "複数行選択エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf dgvPowerLineData.Rows.Count = 1 Then
            ' The view hides Deleted rows, so this count is the number of visible rows, which
            ' keeps at least one record in the table.
            MessageBoxCust.Show("全てのデータを削除することはできません。", "電力線の削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim ret As DialogResult = MessageBoxCust.Show("選択行を削除します。よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If ret = DialogResult.No Then
                Exit Sub
            Else
                Dim rowCount As Integer = dgvPowerLineData.Rows.Count
                '//残りの行数を把握
                If rowCount = 0 Then
                    MessageBoxCust.Show("削除する行が存在しません。", "行削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    If dgvPowerLineData.CurrentRow Is Nothing Then
                        MessageBoxCust.Show("削除したいレコードを選択して下さい。", "行削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        cRow = dgvPowerLineData.CurrentCell.RowIndex + 1

                        RowDelete2()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deletes the data row behind the grid's current row. An Added row is removed outright; any
    ''' other row stays in the table as Deleted, so ArraySQL later emits a DELETE for it.
    ''' </summary>
    Private Sub RowDelete2()
        '//選択された行を消す
        Dim addrow As DataGridViewRow
        addrow = dgvPowerLineData.CurrentRow '現在の行
        Dim rView As DataRowView = CType(addrow.DataBoundItem, DataRowView)
        Dim dtrow As DataRow
        dtrow = rView.Row
        dtrow.Delete()
        dtrow.EndEdit()
    End Sub
    Private Sub btnRowAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowAdd.Click
        ' With sorting disabled and rows appended to the table, the new row is the last grid row,
        ' and focus moves to its 種別 cell so it can be edited.
        AddRows()
        '//フォーカスを移動!!
        dgvPowerLineData.CurrentCell = dgvPowerLineData(dgvPowerLineData.Columns("種別").Index, dgvPowerLineData.RowCount - 1)
    End Sub
    ''' <summary>
    ''' Appends AddCount rows with preset values. Each value lies within the range that
    ''' CellValidating checks for its column, for example サイズ 1 in 1 to 3000 and 張力_CGS 500 in 500
    ''' to 50000, and 種別 "PowerLine" is 9 bytes, within the 10-byte limit.
    ''' </summary>
    Private Sub AddRows(Optional ByVal AddCount As Integer = 1)
        Dim dtRows As DataTable
        dtRows = _dtPowerLineData
        Dim dtRow As DataRow
        dtRow = dtRows.NewRow
        '/// 追加を繰り返す
        '/////////////////////////////////////////////////////
        For x As Integer = 1 To AddCount
            dtRow = dtRows.NewRow
            dtRow("種別") = "PowerLine"
            dtRow("サイズ") = 1
            dtRow("弾性係数_SI") = 10D
            dtRow("弾性係数_CGS") = 1D
            dtRow("線膨張係数") = 5D
            dtRow("合計断面積") = 1D
            dtRow("直径") = 2D
            dtRow("重量") = 0.01D
            dtRow("張力_SI") = 5D
            dtRow("張力_CGS") = 500
            dtRows.Rows.Add(dtRow)
        Next
    End Sub
    ''' <summary>
    ''' Inserts a new row above the current one; with no rows at all, it inserts at table position
    ''' 0.
    ''' </summary>
    Private Sub btnRowInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRowInsert.Click
        '//選択された行の一つ上に1行挿入する
        If dgvPowerLineData.Rows.Count = 0 Then
            InsertRow(_dtPowerLineData)
        Else
            If dgvPowerLineData.CurrentRow Is Nothing Then
                '//行を選択して下さい
                MessageBoxCust.Show("挿入位置が不明です。レコードを選択して下さい。", "挿入位置不確定", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                '//基準行を求める//
                Dim addrow As DataGridViewRow
                addrow = dgvPowerLineData.CurrentRow '現在の行
                Dim rView As DataRowView = CType(addrow.DataBoundItem, DataRowView)
                Dim dtrow As DataRow
                dtrow = rView.Row

                Dim tb As DataTable = _dtPowerLineData
                Dim cCell As Integer = dgvPowerLineData.CurrentRow.Index  '行方向 1,2,3,4,5
                ' Deleted rows stay in the table but are hidden from the grid, so the grid index
                ' cannot serve as a table position. The table index of the bound row is looked up
                ' instead.
                Dim cRow As Integer = tb.Rows.IndexOf(dtrow)

                InsertRow(tb, cRow)

                '// フォーカスの移動!
                dgvPowerLineData.CurrentCell = dgvPowerLineData(dgvPowerLineData.Columns("No").Index, cCell)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Creates a placeholder row with zero values and a bracketed 種別, then places it at table index
    ''' cRow.
    ''' </summary>
    Private Sub InsertRow(ByVal tb As DataTable, Optional ByVal cRow As Integer = 0)
        Dim dtRow As DataRow = tb.NewRow
        dtRow("種別") = "《PowerLine》"
        dtRow("サイズ") = 0
        dtRow("弾性係数_SI") = 0D
        dtRow("弾性係数_CGS") = 0D
        dtRow("線膨張係数") = 0D
        dtRow("合計断面積") = 0D
        dtRow("直径") = 0D
        dtRow("重量") = 0D
        dtRow("張力_SI") = 0D
        dtRow("張力_CGS") = 0
        tb.Rows.InsertAt(dtRow, cRow)
    End Sub
    ''' <summary>
    ''' Only format errors produce a message; other exception types raised by the grid get no
    ''' message here.
    ''' </summary>
    Private Sub dgvPowerLineData_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvPowerLineData.DataError
        '//値の形式が違います　エラー
        '例外情報の取得
        If TypeOf e.Exception Is System.FormatException Then
            '例外レポート
            MessageBoxCust.Show("入力値の形式が正しくありません。" + System.Environment.NewLine + _
            "正しい値を入力して下さい。", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = False
        End If
    End Sub
    ''' <summary>
    ''' Takes over the Delete key. Handled is set in both branches, so the grid's own row deletion
    ''' does not run and the key goes through RowDelete1's checks instead.
    ''' </summary>
    Private Sub dgvPowerLineData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvPowerLineData.KeyDown
        '//DataGridView上においてKey_Delが押されたとき
        If e.KeyCode = Keys.Delete Then
            If dgvPowerLineData.SelectedRows.Count > 1 Then
                MessageBoxCust.Show("削除は1行毎に行ってください。", "複数行選択エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Handled = True
                Exit Sub
            Else
                '//選択されている行が1行のみの場合
                e.Handled = True
                RowDelete1()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Closes at once when nothing is pending. Otherwise it asks before discarding the unsaved
    ''' rows, and FormClosing then sets the result.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        '//終了処理
        If Check_dtPowerLineData() Then
            Me.Close()
        ElseIf Check_dtPowerLineData() = False Then
            '//もし更新していないものがあれば
            Dim ret As DialogResult = MessageBoxCust.Show("更新されていないレコードが存在しますが終了してもよろしいですか？", "終了処理", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If ret = DialogResult.Yes Then
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when every row is Unchanged, so an empty table also counts as unchanged.
    ''' The first row in any other state ends the scan with False.
    ''' </summary>
    Private Function Check_dtPowerLineData() As Boolean
        For i As Integer = 0 To _dtPowerLineData.Rows.Count - 1
            '//編集用データのrowの状態を検査
            Dim dRowL As DataRow = _dtPowerLineData.Rows(i)
            If dRowL.RowState = DataRowState.Unchanged Then
                '//もし変更がない行なら次のセルを検査する
            Else
                '変更のある行があればFalseを返す
                Return False
            End If
        Next i
        Return True
    End Function
    ''' <summary>
    ''' Checks each committed cell text. Empty text always cancels the edit and reverts the cell.
    ''' For the listed columns, a failed check cancels the edit so the old value returns and focus
    ''' stays, while a passing check commits the edit with EndEdit.
    ''' </summary>
    Private Sub dgvPowerLineData_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvPowerLineData.CellValidating
        Dim col As Integer = e.ColumnIndex
        Dim rowL As Integer = e.RowIndex
        Dim CellString As String = CStr(e.FormattedValue)
        If String.IsNullOrEmpty(CellString) = True Then '//もしヌルだったら
            e.Cancel = True
            dgvPowerLineData.CancelEdit()
            Exit Sub
        End If

        '//種別」は定まった文字の数しか選択出来ないと言うこと
        Select Case col
            ' Column indices are compared with PowerLine members, so the member order must match
            ' the grid's column order.
            Case PowerLine.種別_1  '1
                '//種別はShift-JISで10バイトまで
                Dim accessSize As Integer
                Dim str As String
                str = CellString
                Dim sjisEnc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                ' The limit counts Shift_JIS bytes: "ABCDEFGHIJ" is 10 bytes and is accepted,
                ' while six full-width letters are 12 bytes and are rejected.
                accessSize = sjisEnc.GetByteCount(str)
                'Shift-JISの時は１０バイトまで
                '英数だけの場合は１０文字まで
                If accessSize > 10 Then
                    MessageBoxCust.Show("入力値が範囲外です。" + Chr(&HD) + Chr(&HA) + _
                    "【入力可能範囲：半角10文字以内】", "入力値の既定オーバー")
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                End If
            Case PowerLine.サイズ_2  '2
                ' Each numeric column passes its cell text and the bounds, as strings, to
                ' CheckValueScope; the bounds for each column are set only in this Select.
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "1", "3000", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.弾性係数SI_3 '3
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "10.00", "400.00", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.弾性係数CGS_4 '4
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "1.00", "40.00", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.線膨張係数_5 '5
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "1.00", "40.00", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.合計断面積_6 '6
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "1.000", "2000.000", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.直径_7 '7
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "2.00", "70.00", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.重量_8 '8
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "0.01000", "9.00000", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.張力SI_9  '9
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "5.000", "500.000", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
            Case PowerLine.張力CGS_10  '10
                If (Gslsn08.Sys.Check.CheckValueScope(CellString, "500", "50000", False)) = False Then
                    e.Cancel = True
                    dgvPowerLineData.CancelEdit()
                Else
                    e.Cancel = False
                    dgvPowerLineData.EndEdit()
                End If
        End Select
    End Sub
    Private Sub dgvPowerLineData_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPowerLineData.CellEnter
        ' Gives the entered cell its own selection colour, which differs from the row selection
        ' colour set in DgvSetting.
        dgvPowerLineData.CurrentCell.Style.SelectionBackColor = Color.FromArgb(230, 255, 255)
    End Sub
    Private Sub dgvPowerLineData_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPowerLineData.CellLeave
        ' Setting Nothing clears the cell-level colour, so the cell goes back to the grid's
        ' default selection colour.
        dgvPowerLineData.CurrentCell.Style.SelectionBackColor = Nothing
    End Sub
End Class
