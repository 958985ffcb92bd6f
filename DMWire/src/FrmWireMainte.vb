Imports Gslsn08.Win.Forms

''' <summary>
''' ワイヤ・ロープデータメンテナンス（Wire.mdb の WireData）。FrmPowerLineDataMainte と同じく、
''' 編集は保存ボタンまで _dtWireData に留まる。
''' </summary>
Public Class FrmWireMainte
    Dim _dtWireData As New DataTable
    ''' <summary>
    ''' The grid is bound to this view. The view's Table is re-pointed on each reload, so the grid
    ''' follows the newly read table.
    ''' </summary>
    Dim _dvWireData As New DataView
    ''' <summary>一度でも保存すれば Yes（呼び出し側はワイヤテーブルを読み直す）</summary>
    Dim _reNew As DialogResult = DialogResult.No

    ''' <summary>
    ''' 数値列の {列名, 下限, 上限, 表示書式, 見出し}。線種は整数コード（0:なし 1:A種 2:B種 3:C種 4:G種 5:特種）。
    ''' 範囲は電力線データの同じ量（直径、合計断面積、抗張荷重、重量）に合わせ、切断荷重_CGS は tf で持つ。
    ''' </summary>
    Private Shared ReadOnly Scopes(,) As String = {
        {WIRE_CN_SENSYU, "0", "5", "0", "線種"},
        {WIRE_CN_KEI, "2.00", "70.00", "0.00", "径[mm]"},
        {WIRE_CN_JYOUSOUSOSENKEI, "0.10", "10.00", "0.00", "上層素線径[mm]"},
        {WIRE_CN_KEISANDANMENSEKI, "1.000", "2000.000", "0.000", "計算断面積[mm2]"},
        {WIRE_CN_SETSUDANKAJYUU_SI, "5.000", "500.000", "0.000", "切断荷重[kN]"},
        {WIRE_CN_SETSUDANKAJYUU_CGS, "0.500", "50.000", "0.000", "切断荷重[tf]"},
        {WIRE_CN_TANIJYUURYOU, "0.01000", "9.00000", "0.00000", "単位重量[kg/m]"}}

    Private Sub FrmWireMainte_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The caller receives Yes if any save succeeded during this session, however the form was
        ' closed and even if later edits were discarded.
        Me.DialogResult = _reNew
    End Sub

    Private Sub FrmWireMainte_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Icon = DMPowerLine.My.Resources.icon
        ImportWireData()
    End Sub

    ''' <summary>WireData を読み込み、ビュー経由でグリッドに表示する</summary>
    Private Sub ImportWireData()
        mod2.ImportsDtWireData()
        ' The form edits mod2.DtWireData itself rather than a copy, because a DataTable assignment
        ' shares the reference.
        _dtWireData = mod2.DtWireData
        _dvWireData.Table = _dtWireData
        dgvWireData.DataSource = _dvWireData
        For Each c As DataColumn In _dtWireData.Columns
            ' Only the key column accepts DBNull. An added row can therefore leave the key empty,
            ' since ArraySQL never writes it, while every other column must hold a value.
            c.AllowDBNull = c.ColumnName = WIRE_CN_KEY
        Next
        With dgvWireData
            .Columns(WIRE_CN_KEY).Visible = False
            .Columns(WIRE_CN_NO).Visible = False
            .Columns(WIRE_CN_SYUBETSU).Width = 120
            For Each c As DataGridViewColumn In .Columns
                c.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            ' Each Scopes row sets its column's display format, right alignment and caption.
            ' Scopes(i, 0) must name an existing grid column.
            For i As Integer = 0 To Scopes.GetLength(0) - 1
                .Columns(Scopes(i, 0)).DefaultCellStyle.Format = Scopes(i, 3)
                .Columns(Scopes(i, 0)).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(Scopes(i, 0)).HeaderText = Scopes(i, 4)
            Next
            .Columns(WIRE_CN_SENSYU).ToolTipText = "0:なし 1:A種 2:B種 3:C種 4:G種 5:特種"
        End With
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        ' GetChanges returns Nothing when no row has been added, modified or deleted.
        If _dtWireData.GetChanges() Is Nothing Then
            MessageBoxCust.Show("更新する内容はありません。", "更新不要", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf MessageBoxCust.Show("更新してもよろしいですか？", "ワイヤのデータ更新", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes _
            AndAlso ModIO.DataUpdate(mod2._CnWireName, ArraySQL(), True) Then
            ' AndAlso means ArraySQL and DataUpdate run only after Yes. The reload runs only when
            ' DataUpdate returns True, which re-reads clean rows. On failure the pending edits
            ' stay in the table.
            ImportWireData()
            _reNew = DialogResult.Yes
        End If
    End Sub

    ''' <summary>変更のある行ごとに DELETE、UPDATE、INSERT を {SQL, 値…} で作る</summary>
    Private Function ArraySQL() As ArrayList
        ' The same key-less column order builds both the SQL text and the value list, so each ?
        ' matches its value by position. With columns A and B, an update is "UPDATE WireData SET
        ' [A] = ?, [B] = ? WHERE [Key] = ?" with values A, B, Key.
        Dim columns As New List(Of String)
        For Each c As DataColumn In _dtWireData.Columns
            If c.ColumnName <> WIRE_CN_KEY Then columns.Add(c.ColumnName)
        Next
        Dim arySql As New ArrayList
        For Each row As DataRow In _dtWireData.Rows
            Dim values As New List(Of Object)
            If row.RowState = DataRowState.Deleted Then
                values.Add("DELETE FROM WireData WHERE [Key] = ?")
                ' A deleted row's fields can only be read through the Original version. Reading
                ' the current version throws an exception.
                values.Add(row(WIRE_CN_KEY, DataRowVersion.Original))
            ElseIf row.RowState = DataRowState.Modified Then
                values.Add("UPDATE WireData SET [" & String.Join("] = ?, [", columns) & "] = ? WHERE [Key] = ?")
                values.AddRange(From c In columns Select row(c))
                values.Add(row(WIRE_CN_KEY))
            ElseIf row.RowState = DataRowState.Added Then
                values.Add("INSERT INTO WireData([" & String.Join("], [", columns) & "]) VALUES(" &
                           String.Join(", ", From c In columns Select "?") & ")")
                values.AddRange(From c In columns Select row(c))
            Else
                Continue For
            End If
            ' Each element is an object array: the SQL text first, then its parameter values in
            ' placeholder order.
            arySql.Add(values.ToArray())
        Next
        Return arySql
    End Function

    Private Sub btnDgvReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDgvReset.Click
        If _dtWireData.GetChanges() Is Nothing Then Return
        If MessageBoxCust.Show("変更を取り消しますがよろしいですか？", "変更の取り消し", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' RejectChanges brings deleted rows back, drops added rows and returns modified rows
            ' to their loaded values.
            _dtWireData.RejectChanges()
            MessageBoxCust.Show("変更を取り消しました", "取り消し完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnRowDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRowDelete.Click
        RowDelete()
    End Sub

    Private Sub dgvWireData_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgvWireData.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Handled stops the grid's own row deletion, so the Delete key goes through the same
            ' checks as the button.
            e.Handled = True
            RowDelete()
        End If
    End Sub

    ''' <summary>現在行を確認の上で削除する（最後の1行は残す）</summary>
    Private Sub RowDelete()
        If dgvWireData.CurrentRow Is Nothing Then
            MessageBoxCust.Show("削除したいレコードを選択して下さい。", "行削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf dgvWireData.Rows.Count = 1 Then
            MessageBoxCust.Show("全てのデータを削除することはできません。", "ワイヤの削除エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf MessageBoxCust.Show("選択行を削除します。よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            ' Delete only marks a loaded row as Deleted, keeping it until save or reset. A row
            ' added since loading is removed outright.
            CType(dgvWireData.CurrentRow.DataBoundItem, DataRowView).Row.Delete()
        End If
    End Sub

    ''' <summary>範囲内の既定値で末尾に1行追加し、その種別セルへ移る。No は並び順のため最大値の次とする</summary>
    Private Sub btnRowAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRowAdd.Click
        ' Max returns DBNull on an empty table, which gives No 1. A maximum of 7 gives 8.
        Dim maxNo As Object = _dtWireData.Compute("Max(" & WIRE_CN_NO & ")", "")
        Dim dtRow As DataRow = _dtWireData.NewRow
        dtRow(WIRE_CN_NO) = If(IsDBNull(maxNo), 0, CInt(maxNo)) + 1
        dtRow(WIRE_CN_SYUBETSU) = "Wire"
        For i As Integer = 0 To Scopes.GetLength(0) - 1
            ' Every numeric column starts at its lower bound. For example, 径 starts at 2.00 and 線種
            ' at 0.
            dtRow(Scopes(i, 0)) = Decimal.Parse(Scopes(i, 1))
        Next
        _dtWireData.Rows.Add(dtRow)
        ' This focuses the last grid row, which is the new one, because sorting is disabled on
        ' every column.
        dgvWireData.CurrentCell = dgvWireData(WIRE_CN_SYUBETSU, dgvWireData.RowCount - 1)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        If _dtWireData.GetChanges() Is Nothing OrElse
            MessageBoxCust.Show("更新されていないレコードが存在しますが終了してもよろしいですか？", "終了処理", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>空欄は元に戻し、種別は Shift_JIS で10バイトまで、数値列は Scopes の範囲で受け付ける</summary>
    Private Sub dgvWireData_CellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles dgvWireData.CellValidating
        Dim name As String = dgvWireData.Columns(e.ColumnIndex).Name
        Dim cellString As String = CStr(e.FormattedValue)
        ' Empty input is always rejected.
        Dim ok As Boolean = Not String.IsNullOrEmpty(cellString)
        If ok AndAlso name = WIRE_CN_SYUBETSU Then
            ' In Shift_JIS a half-width character counts 1 byte and a full-width character 2. So
            ' 10 half-width or 5 full-width characters fit.
            ok = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(cellString) <= 10
            If Not ok Then
                MessageBoxCust.Show("入力値が範囲外です。" & vbCrLf & "【入力可能範囲：半角10文字以内】", "入力値の既定オーバー")
            End If
        ElseIf ok Then
            For i As Integer = 0 To Scopes.GetLength(0) - 1
                If Scopes(i, 0) = name Then
                    ' The last argument is True only for 線種, the integer-code column. A column
                    ' that is neither 種別 nor in Scopes only needs to be non-empty.
                    ok = Gslsn08.Sys.Check.CheckValueScope(cellString, Scopes(i, 1), Scopes(i, 2), name = WIRE_CN_SENSYU)
                End If
            Next
        End If
        If Not ok Then
            e.Cancel = True
            ' Cancel keeps the user in the cell. CancelEdit then puts back the value the cell had
            ' before editing.
            dgvWireData.CancelEdit()
        End If
    End Sub

    ''' <summary>数値にならない入力（Mono では CellValidating より先にここへ来る）は知らせて元に戻す</summary>
    Private Sub dgvWireData_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgvWireData.DataError
        MessageBoxCust.Show("入力値の形式が正しくありません。" & vbCrLf & "正しい値を入力して下さい。", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' Reverting here keeps the bad text from staying in the cell after the message.
        dgvWireData.CancelEdit()
    End Sub
End Class
