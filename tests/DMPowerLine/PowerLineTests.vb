Imports DMPowerLine

''' <summary>電力線データメンテナンス: PowerLine.mdb の PowerLineData を画面から編集する。</summary>
Public Class PowerLineTests
    Implements IDisposable

    ''' <summary>
    ''' A new form for each test; the constructor restores the databases before showing it, and
    ''' Dispose closes it when the test ends.
    ''' </summary>
    Private ReadOnly _form As New FrmPowerLineDataMainte

    Public Sub New()
        Databases.Restore()
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
    End Sub

    ''' <summary>A user types text into a cell and then moves to a button.</summary>
    Private Sub Type(ByVal column As String, ByVal row As Integer, ByVal text As String)
        With _form.dgvPowerLineData
            .Select()
            .CurrentCell = .Item(column, row)
            ' Editing through the editing control and then moving focus to a button makes the grid
            ' end the edit, which is when the cell is checked and kept or refused.
            .BeginEdit(True)
            .EditingControl.Text = text
        End With
        _form.btnCsvExprot.Select()
    End Sub

    ''' <summary>Clicks 保存 and confirms it.</summary>
    Private Sub Save()
        ' Yes confirms the save and OK dismisses the success message; each message is recorded as
        ' caption and text joined by a colon.
        Using modal As New Modal(DialogResult.Yes, DialogResult.OK)
            _form.btnCsvExprot.PerformClick()
            Assert.Equal("更新成功: 更新が完了しました。", modal.Messages.Last())
        End Using
    End Sub

    Private Function Cell(ByVal column As String, ByVal row As Integer) As Object
        Return _form.dgvPowerLineData.Item(column, row).Value
    End Function

    <Fact>
    Public Sub LoadsTheMasterInOrderWithKeyHidden()
        Assert.Equal(8, _form.dgvPowerLineData.Rows.Count)
        Assert.Equal("ACSR", Cell("種別", 0))
        Assert.Equal(160, Cell("サイズ", 0))
        Assert.Equal("TACSR", Cell("種別", 7))
        Assert.False(_form.dgvPowerLineData.Columns("Key").Visible)
    End Sub

    <Fact>
    Public Sub AddedRowTakesTheDefaultsAndTheFocus()
        _form.btnRowAdd.PerformClick()
        Assert.Equal(9, _form.dgvPowerLineData.Rows.Count)
        Assert.Equal("PowerLine", Cell("種別", 8))
        Assert.Equal(500, Cell("張力_CGS", 8))
        ' The new row gets the defaults PowerLine and 500, and the current cell moves to its 種別
        ' column.
        Assert.Equal(New Point(PowerLine.種別_1, 8), _form.dgvPowerLineData.CurrentCellAddress)
    End Sub

    <Fact>
    Public Sub DeletesOneRowAtATimeButNeverTheLast()
        Using modal As New Modal(DialogResult.Yes)
            For i As Integer = 1 To 7
                _form.btnRowDelete.PerformClick()
            Next
            ' Seven deletes leave one row; the eighth is refused with a message and the row stays.
            Assert.Equal(1, _form.dgvPowerLineData.Rows.Count)
            _form.btnRowDelete.PerformClick()
            Assert.Equal(1, _form.dgvPowerLineData.Rows.Count)
            Assert.Equal("電力線の削除エラー: 全てのデータを削除することはできません。", modal.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub CellsOutsideTheirRangeAreRefused()
        Using modal As New Modal(DialogResult.OK)
            Type("サイズ", 0, "3001")
            ' Six full-width characters count 12 Shift_JIS bytes, over the limit of 10 half-width
            ' characters, so the text is refused.
            Type("種別", 1, "ＡＣＳＲ１２")
            Assert.Equal({"入力値の規定オーバー: 入力値が範囲外です。範囲:1～3000",
                          "入力値の既定オーバー: 入力値が範囲外です。" & vbCrLf & "【入力可能範囲：半角10文字以内】"}, modal.Messages)
        End Using
        ' Refused input leaves the loaded values in place; 3000, the upper end of 1～3000, is
        ' accepted.
        Assert.Equal(160, Cell("サイズ", 0))
        Assert.Equal("ACSR", Cell("種別", 1))
        Type("サイズ", 0, "3000")
        Assert.Equal(3000, Cell("サイズ", 0))
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheLoadedRows()
        _form.btnRowAdd.PerformClick()
        Type("直径", 0, "20.5")
        ' Yes confirms the cancel and OK answers the message that follows; both the added row and
        ' the edit are undone.
        Using New Modal(DialogResult.Yes, DialogResult.OK)
            _form.btnDgvReset.PerformClick()
        End Using
        Assert.Equal(8, _form.dgvPowerLineData.Rows.Count)
        Assert.Equal(18.2, Cell("直径", 0))
    End Sub

    ''' <summary>
    ''' A cell of the row the screen opens on is saved with no other row chosen; then a row deleted
    ''' and one added are saved too, and the reopened screen reads all of it back.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesEveryChangeAndShowsItAgain()
        Type("サイズ", 0, "200")
        Save()
        ' Row 7 is chosen before the delete, so the last loaded row is removed rather than the row
        ' the screen opened on.
        _form.dgvPowerLineData.CurrentCell = _form.dgvPowerLineData.Item("種別", 7)
        Using New Modal(DialogResult.Yes)
            _form.btnRowDelete.PerformClick()
        End Using
        _form.btnRowAdd.PerformClick()
        Save()
        Using reopened As New FrmPowerLineDataMainte
            reopened.Show()
            ' The reloaded master is in kind then size order: the edited ACSR 200 comes first, and
            ' the added row, kind PowerLine with size 1, sits between ACSR and TACSR.
            Assert.Equal({"ACSR 200", "ACSR 240", "ACSR 330", "ACSR 410", "ACSR 610", "ACSR 810", "PowerLine 1", "TACSR 410"},
                         From r As DataRow In reopened.DtPowerLine.Rows Select r("種別").ToString & " " & r("サイズ").ToString)
        End Using
        With _form.dgvPowerLineData
            Assert.Equal(8, .Rows.Count)
            ' After the save the grid shows the reloaded rows in that order, with the Key column
            ' hidden and the 0.00 format set again.
            Assert.Equal("PowerLine", Cell("種別", 6))
            Assert.False(.Columns("Key").Visible)
            Assert.Equal("0.00", .Columns("弾性係数_SI").DefaultCellStyle.Format)
        End With
    End Sub

    <Fact>
    Public Sub ClosingSaysYesOnlyAfterASave()
        _form.btnRowAdd.PerformClick()
        Using New Modal(DialogResult.No)
            ' Answering No to the close prompt after an unsaved change keeps the form open.
            _form.btnClose.PerformClick()
            Assert.True(_form.Visible)
        End Using
        Using New Modal(DialogResult.Yes, DialogResult.OK)
            _form.btnCsvExprot.PerformClick()
        End Using
        _form.btnClose.PerformClick()
        ' A form closed after a save reports Yes; one closed with nothing saved reports No.
        Assert.Equal(DialogResult.Yes, _form.DialogResult)
        Using other As New FrmPowerLineDataMainte
            other.Show()
            other.btnClose.PerformClick()
            Assert.Equal(DialogResult.No, other.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub StartedOnItsOwnItRefuses()
        Using modal As New Modal(DialogResult.OK)
            ' Run as its own program, the assembly refuses to start, and no second form stays
            ' open.
            AppDomain.CurrentDomain.ExecuteAssembly(GetType(FrmPowerLineDataMainte).Assembly.Location)
            Assert.Equal({"起動エラー: メインのプログラムからのみ起動可能です。"}, modal.Messages)
        End Using
        Assert.Single(Application.OpenForms.OfType(Of FrmPowerLineDataMainte)())
    End Sub
End Class
