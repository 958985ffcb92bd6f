Imports DMWire

''' <summary>ワイヤ・ロープデータメンテナンス: Wire.mdb の WireData を画面から編集する。</summary>
Public Class WireTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and calls Dispose after it, so every test gets its
    ''' own form.
    ''' </summary>
    Private ReadOnly _form As New FrmWireMainte

    Public Sub New()
        ' Restored before Show, so the form loads the restored WireData.
        Databases.Restore()
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
    End Sub

    ''' <summary>A user types text into a cell and then moves to a button.</summary>
    Private Sub Type(ByVal column As String, ByVal row As Integer, ByVal text As String)
        With _form.dgvWireData
            ' The grid takes focus first, so the edit belongs to it; moving the selection to
            ' btnSave then makes the grid leave the cell, which commits or refuses the text
            ' without an EndEdit call.
            .Select()
            .CurrentCell = .Item(column, row)
            .BeginEdit(True)
            .EditingControl.Text = text
        End With
        _form.btnSave.Select()
    End Sub

    Private Function Cell(ByVal column As String, ByVal row As Integer) As Object
        Return _form.dgvWireData.Item(column, row).Value
    End Function

    <Fact>
    Public Sub LoadsTheRopesInTheirOrderWithKeyAndNoHidden()
        With _form.dgvWireData
            Assert.Equal(7, .Rows.Count)
            ' Cells hold typed values: 線種 compares as the integer 4 and 径 as the double 18.0.
            Assert.Equal(4, Cell("線種", 0))
            Assert.Equal(18.0, Cell("径", 6))
            Assert.False(.Columns("Key").Visible)
            Assert.False(.Columns("No").Visible)
            Assert.Equal("切断荷重[tf]", .Columns("切断荷重_CGS").HeaderText)
        End With
    End Sub

    <Fact>
    Public Sub AddedRowComesLastWithDefaultsInRange()
        ' The new row is appended with the next No, 8, defaults of Wire and 2.0, and the current
        ' cell on its 種別.
        _form.btnRowAdd.PerformClick()
        Assert.Equal(8, _form.dgvWireData.Rows.Count)
        Assert.Equal(8, Cell("No", 7))
        Assert.Equal("Wire", Cell("種別", 7))
        Assert.Equal(2.0, Cell("径", 7))
        Assert.Equal(New Point(_form.dgvWireData.Columns("種別").Index, 7), _form.dgvWireData.CurrentCellAddress)
    End Sub

    <Fact>
    Public Sub DeletesOneRowAtATimeButNeverTheLast()
        Using modal As New Modal(DialogResult.Yes)
            ' Six deletions take the seven rows down to one; the seventh is refused with the
            ' delete error.
            For i As Integer = 1 To 6
                _form.btnRowDelete.PerformClick()
            Next
            Assert.Equal(1, _form.dgvWireData.Rows.Count)
            _form.btnRowDelete.PerformClick()
            Assert.Equal(1, _form.dgvWireData.Rows.Count)
            Assert.Equal("ワイヤの削除エラー: 全てのデータを削除することはできません。", modal.Messages.Last())
        End Using
    End Sub

    <Fact>
    Public Sub EditsAreCheckedAgainstTheColumnsRules()
        ' Five edits, three messages: 線種 6 is out of 0～5, ワイヤロープ is over the 10 half-width
        ' character limit though it has six characters, and abc is not a number; the empty 種別 and
        ' 線種 5 raise none.
        Using modal As New Modal(DialogResult.OK)
            Type("線種", 0, "6")
            Type("種別", 1, "ワイヤロープ")
            Type("種別", 2, "")
            Type("径", 3, "abc")
            Type("線種", 4, "5")
            Assert.Equal({"入力値の規定オーバー: 入力値が範囲外です。範囲:0～5",
                          "入力値の既定オーバー: 入力値が範囲外です。" & vbCrLf & "【入力可能範囲：半角10文字以内】",
                          "ERROR: 入力値の形式が正しくありません。" & vbCrLf & "正しい値を入力して下さい。"}, modal.Messages)
        End Using
        ' Every refused edit leaves the cell's old value, and the empty 種別 keeps 6×24 as well.
        Assert.Equal({4, "6×24", "6×24", 16.0, 5}, {Cell("線種", 0), Cell("種別", 1), Cell("種別", 2), Cell("径", 3), Cell("線種", 4)})
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheLoadedRows()
        _form.btnRowAdd.PerformClick()
        Type("径", 0, "12")
        Using New Modal(DialogResult.Yes, DialogResult.OK)
            ' The reset is confirmed (Yes) and acknowledged (OK); both the added row and the 径
            ' edit are dropped.
            _form.btnDgvReset.PerformClick()
        End Using
        Assert.Equal(7, _form.dgvWireData.Rows.Count)
        Assert.Equal(10.0, Cell("径", 0))
    End Sub

    <Fact>
    Public Sub SaveWritesEveryChangeAndTheProgramReadsIt()
        Using New Modal(DialogResult.Yes)
            _form.btnRowDelete.PerformClick()
        End Using
        ' Typed in tf, this value is saved as 7500.0, a thousand times the 7.5 entered.
        Type("切断荷重_CGS", 1, "7.5")
        _form.btnRowAdd.PerformClick()
        ' After one deletion and one addition the new row sits last at index 6; its 径 keeps the
        ' default 2.0.
        Type("種別", 6, "8×S(19)")
        Using modal As New Modal(DialogResult.Yes, DialogResult.OK)
            ' The save is confirmed and its success acknowledged.
            _form.btnSave.PerformClick()
            Assert.Equal("更新成功: 更新が完了しました。", modal.Messages.Last())
        End Using
        Assert.Equal(7, _form.dgvWireData.Rows.Count)
        Assert.False(_form.dgvWireData.Columns("Key").Visible)
        Dim saved = Cls.ClsDB.GetDtWire()
        Assert.Equal(7, saved.Rows.Count)
        Assert.Equal(7500.0, saved.Select("種別 = '6×24' AND 径 = 12")(0)("切断荷重_CGS"))
        Assert.Equal(2.0, saved.Select("種別 = '8×S(19)'")(0)("径"))
        ' No 6×19 row with 径 10 remains, so the deletion reached the database.
        Assert.Empty(saved.Select("種別 = '6×19' AND 径 = 10"))
    End Sub

    <Fact>
    Public Sub ClosingSaysYesOnlyAfterASave()
        _form.btnRowAdd.PerformClick()
        ' The unsaved addition makes btnClose ask; No keeps the form open.
        Using New Modal(DialogResult.No)
            _form.btnClose.PerformClick()
            Assert.True(_form.Visible)
        End Using
        Using New Modal(DialogResult.Yes, DialogResult.OK)
            _form.btnSave.PerformClick()
        End Using
        ' After a save, closing asks nothing and returns Yes.
        _form.btnClose.PerformClick()
        Assert.Equal(DialogResult.Yes, _form.DialogResult)
        Using New Modal().When(Of FrmWireMainte)(Sub(f) f.btnClose.PerformClick())
            ' A form closed unchanged makes WireDataMainte return No.
            Assert.Equal(DialogResult.No, Cls.ClsMsp.WireDataMainte(New FrmWireMainte))
        End Using
    End Sub
End Class
