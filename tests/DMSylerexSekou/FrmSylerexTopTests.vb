Imports System.IO
Imports Cls
Imports DMSylerexSekou

''' <summary>延線施工データメンテナンス on SylerexSekou.mdb: the list of lines and the screens it opens.</summary>
Public Class FrmSylerexTopTests

    ''' <summary>
    ''' Control code and name of the one line the restored database lists; the tests open, edit,
    ''' delete and read back that line by them.
    ''' </summary>
    Private Const SAMPLE_CODE As String = "2019/04/15 10:30:12+3221225472"
    Private Const SAMPLE_NAME As String = "見本送電線 No.12～No.17"

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one; each test expects
    ''' to start with the sample line as the only entry in the list.
    ''' </summary>
    Public Sub New()
        Databases.Restore()
    End Sub

    <Fact>
    Public Sub DeletedLineLeavesTheListAndTheMenuIsToldToReload()
        ' The single Yes is used for every prompt in this test: the delete confirmation, the
        ' completion notice and the exit question checked below.
        Using modal As New Modal(DialogResult.Yes)
            ' btnNewEntry asks for the tower count through DlgInput first; 2 is the smallest count
            ' the dialog accepts, as the range test in SylerexSekouMainTests shows.
            modal.When(Of DlgInput)(Sub(d)
                                          d.txtInputValue.Text = "2"
                                          d.btnOk.PerformClick()
                                      End Sub)
            ' The main screen is closed without edits, so it asks nothing and adds no line.
            modal.When(Of FrmSylerexMain)(Sub(f) f.btnClose.PerformClick())
            modal.When(Of FrmSylerexTop)(Sub(top)
                                               Assert.Equal(1, top.lbxLineName.Items.Count)
                                               top.btnRemove.PerformClick()
                                               Assert.Equal(0, top.lbxLineName.Items.Count)
                                               ' With the list empty there is no line to change, so
                                               ' btnChange is expected to be disabled.
                                               Assert.False(top.btnChange.Enabled)
                                               ' A new line can still be started from an empty
                                               ' list; closing it unsaved leaves the list empty.
                                               top.btnNewEntry.PerformClick()
                                               top.btnClose.PerformClick()
                                           End Sub)
            ' SylerexDataMainte shows the top screen modally, so the handlers above drive it, and
            ' the call returns the top screen's result once btnClose has closed it.
            Assert.Equal(DialogResult.Yes, ClsMsp.SylerexDataMainte(New FrmSylerexTop))
            ' Only the title before the colon of each message is compared, in order.
            Assert.Equal({"線路の削除", "削除完了", "終了"}, modal.Messages.Select(Function(m) m.Split(":"c)(0)))
        End Using
        ' The deletion reaches the database, not only the list box: no rows are left for the
        ' line's control code.
        Assert.Equal(0, ClsDB.GetSylerexDt(SAMPLE_CODE).Rows.Count)
    End Sub

    <Fact>
    Public Sub MissingDatabaseIsRestoredFromTheBackupAndListed()
        File.Delete(Databases.PLCDATA_DIR & "SylerexSekou.mdb")
        ' The restore question is the second prompt; Yes accepts it, and OK answers the prompt
        ' before it.
        Using modal As New Modal(DialogResult.OK, DialogResult.Yes), top As New FrmSylerexTop
            top.Show()
            Assert.Equal(1, top.lbxLineName.Items.Count)
            ' After the restore the sample line is listed again and can be opened for change.
            Assert.True(top.btnChange.Enabled)
            Assert.Contains("バックアップから復元しますか？", modal.Messages(1))
        End Using
        ' Second round: the file is removed again and this time the restore is refused.
        File.Delete(Databases.PLCDATA_DIR & "SylerexSekou.mdb")
        Using New Modal(DialogResult.No)
            ' With the restore refused, MdbExistent is expected to report the database as absent.
            Assert.False(MdbExistent(Databases.PLCDATA_DIR, "SylerexSekou.mdb", "", ""))
        End Using
        ' The answer No ends the program: its quit message is not left for the next test.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub NewLineIsEnteredSavedAndListed()
        ' Four answers for the four prompts checked after the main screen closes: the over-length
        ' name, the duplicate name, the save question and the save success.
        Using modal As New Modal(DialogResult.OK, DialogResult.OK, DialogResult.Yes, DialogResult.OK), top As New FrmSylerexTop
            top.Show()
            modal.When(Of DlgInput)(Sub(d)
                                          d.txtInputValue.Text = "2"
                                          d.btnOk.PerformClick()
                                      End Sub)
            modal.When(Of FrmSylerexMain)(Sub(f)
                                                ' A 31-character name is checked only when focus
                                                ' leaves the text box, so focus moves to the grid to
                                                ' raise 文字数オーバー.
                                                f.txtLineName.Text = New String("線"c, 31)
                                                f.txtLineName.Focus()
                                                f.dgvTettou.Focus()
                                                ' SAMPLE_NAME already belongs to the listed line, so
                                                ' the first btnEntry below is refused with 線路名の重複.
                                                f.txtLineName.Text = SAMPLE_NAME
                                                SylerexSekouMainTests.Type(f.dgvTettou, "鉄塔番号", 0, "1")
                                                SylerexSekouMainTests.Type(f.dgvTettou, "鉄塔番号", 1, "2")
                                                f.btnDecide.PerformClick()
                                                ' Two towers make three spans, (D) to the first
                                                ' tower, between the two, and the second to (E), so
                                                ' rows 0 to 2 get S of 100, 200 and 300.
                                                For row As Integer = 0 To 2
                                                    SylerexSekouMainTests.Type(f.dgvJyuudan, "S(ｍ)", row, CStr(100 * (row + 1)))
                                                Next
                                                ' Refused as a duplicate name; nothing is saved yet.
                                                f.btnEntry.PerformClick()
                                                f.txtLineName.Text = "新線"
                                                ' With a fresh name the save is confirmed (Yes) and
                                                ' its success acknowledged (OK).
                                                f.btnEntry.PerformClick()
                                                f.btnClose.PerformClick()
                                            End Sub)
            ' Returns only after the DlgInput and FrmSylerexMain handlers above have run and the
            ' main screen has closed.
            top.btnNewEntry.PerformClick()
            Assert.Equal({"文字数オーバー", "線路名の重複", "データの保存", "保存成功"}, modal.Messages.Select(Function(m) m.Split(":"c)(0)).ToArray())
            Assert.Equal(2, top.lbxLineName.Items.Count)
            top.Close()
            ' After a save the top screen closes with Yes, the same result as after the deletion
            ' in the first test.
            Assert.Equal(DialogResult.Yes, top.DialogResult)
        End Using
        ' The new line's control code is found by its name in ModSylerex.DtMaster, then used to
        ' read the saved rows.
        Dim code = ModSylerex.DtMaster.Select("LineName = '新線'").Single()("ControlCode").ToString()
        Dim saved = ClsDB.GetSylerexDt(code)
        ' Column sorts by No, so values come out in tower order; the row after the last tower
        ' holds ―(E)― as its tower number.
        Assert.Equal({"1", "2", "―(E)―"}, SylerexSekouMainTests.Column(saved, "鉄塔番号"))
        Assert.Equal({"(D)～1", "1～2", "2～(E)"}, SylerexSekouMainTests.Column(saved, "No～No"))
        ' S reads back with one decimal place: 100 typed is 100.0.
        Assert.Equal({"100.0", "200.0", "300.0"}, SylerexSekouMainTests.Column(saved, "S"))
    End Sub

    <Fact>
    Public Sub EditedLineIsSavedInOneGoAndReadBack()
        ' Three prompts: the row-delete confirmation, the save question and the success notice.
        Using modal As New Modal(DialogResult.Yes, DialogResult.Yes, DialogResult.OK), top As New FrmSylerexTop
            top.Show()
            modal.When(Of FrmSylerexMain)(Sub(f)
                                                ' The sample line holds seven rows: its six towers
                                                ' plus the closing (E) row.
                                                Assert.Equal(7, f.DtSylerex.Rows.Count)
                                                SylerexSekouMainTests.Type(f.dgvTettou, "L1(ｍ)", 0, "9.5")
                                                ' The tower in row 1 is deleted; the read-back below
                                                ' shows 12 then joined straight to 14.
                                                f.dgvTettou.CurrentCell = f.dgvTettou.Item("鉄塔番号", 1)
                                                f.btnRowDelete.PerformClick()
                                                f.txtLineName.Text = "改名線"
                                                ' One btnEntry saves the L1 edit, the deletion and
                                                ' the new name together.
                                                f.btnEntry.PerformClick()
                                                Assert.False(f.dgvTettou.Columns("Key").Visible)
                                                ' Five towers and the (E) row remain.
                                                Assert.Equal(6, f.DtSylerex.Rows.Count)
                                                f.btnClose.PerformClick()
                                            End Sub)
            top.btnChange.PerformClick()
            Assert.Equal(3, modal.Messages.Count)
            ' The rename reaches the first row of DtMaster, the sample line's entry.
            Assert.Equal("改名線", ModSylerex.DtMaster.Rows(0)("LineName"))
        End Using
        Dim saved = ClsDB.GetSylerexDt(SAMPLE_CODE)
        ' No is renumbered 1 to 6 after the deletion, leaving no gap.
        Assert.Equal({"1", "2", "3", "4", "5", "6"}, SylerexSekouMainTests.Column(saved, "No"))
        ' The span labels are rebuilt around the removed tower.
        Assert.Equal({"(D)～12", "12～14", "14～15"}, SylerexSekouMainTests.Column(saved, "No～No").Take(3))
        Assert.Equal("9.5", saved.Rows(0)("L1"))
    End Sub

    <Fact>
    Public Sub CancelPutsBackTheSavedRows()
        Using modal As New Modal(DialogResult.Yes), f As New FrmSylerexMain(False, SAMPLE_CODE, SAMPLE_NAME)
            f.Show()
            ' Nothing has been edited yet, so this first reset asks nothing; only the second reset
            ' produces the two messages checked below.
            f.btnDgvReset.PerformClick()
            SylerexSekouMainTests.Type(f.dgvTettou, "L1(ｍ)", 0, "9.5")
            f.btnRowAdd.PerformClick()
            f.btnDgvReset.PerformClick()
            Assert.Equal({"編集内容の取り消し", "取り消し完了"}, modal.Messages.Select(Function(m) m.Split(":"c)(0)))
            ' The original L1 of 8.5 and the seven saved rows come back; the row added above is
            ' gone.
            Assert.Equal({"8.5", "7"}, {f.DtSylerex.Rows(0)("L1(ｍ)").ToString(), f.DtSylerex.Rows.Count.ToString()})
            ' One of the seven rows is not shown in the tower grid.
            Assert.Equal(6, f.dgvTettou.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedChangesAsksFirst()
        Using modal As New Modal(DialogResult.No, DialogResult.Yes), f As New FrmSylerexMain(False, SAMPLE_CODE, SAMPLE_NAME)
            f.Show()
            f.txtLineName.Text = "改名線"
            ' The unsaved rename makes btnClose ask first; No keeps the screen open.
            f.btnClose.PerformClick()
            Assert.True(f.Visible)
            ' Yes closes without saving, so the result is No and no save message appears.
            f.btnClose.PerformClick()
            Assert.False(f.Visible)
            Assert.Equal(DialogResult.No, f.DialogResult)
            Assert.Equal(2, modal.Messages.Count)
        End Using
    End Sub
    <Fact>
    Public Sub PrintSavesFirstShowsTheReportAndWritesItsPdf()
        ' A fresh temporary path, so the existence and %PDF checks can only pass on a file this
        ' run wrote.
        Dim pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
        Dim texts As New List(Of String)
        Using modal As New Modal(DialogResult.Yes), top As New FrmSylerexTop
            top.Show()
            modal.When(Of FrmSylerexMain)(Sub(f)
                                                SylerexSekouMainTests.Type(f.dgvTettou, "L1(ｍ)", 0, "9.5")
                                                ' The L1 edit is never entered with btnEntry, yet it
                                                ' reads back from the database afterwards, so
                                                ' printing saves pending edits first.
                                                f.btnPrint.PerformClick()
                                                f.btnClose.PerformClick()
                                            End Sub)
            modal.When(Of FrmReport)(Sub(r)
                                           ' Collects the text of every item on every page of the
                                           ' viewer's document, for the content checks made after
                                           ' the forms are gone.
                                           texts.AddRange(r.Viewer1.Document.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text))
                                           ' The toolbar tool with Id 1000 starts the export whose
                                           ' save dialog the next handler answers.
                                           r.Viewer1.Toolbar.Items.OfType(Of DataDynamics.ActiveReports.Toolbar.Tool)().Single(Function(t) t.Id = 1000).PerformClick()
                                           r.Close()
                                       End Sub)
            ' Any other form here is that save dialog; its controls are searched to one level of
            ' nesting, the first drop-down combo box takes the path and the Save button writes the
            ' file.
            modal.When(Of Form)(Sub(d)
                                      Dim all = d.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.Cast(Of Control).Concat({c}))
                                      all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = pdf
                                      all.OfType(Of Button).Single(Function(b) b.Text = "Save").PerformClick()
                                  End Sub)
            top.btnChange.PerformClick()
            Assert.Equal({"印刷の開始", "PDFの保存完了"}, modal.Messages.Select(Function(m) m.Split(":"c)(0)))
        End Using
        Assert.Equal("9.5", ClsDB.GetSylerexDt(SAMPLE_CODE).Rows(0)("L1"))
        Assert.Contains("線路名：" & SAMPLE_NAME, texts)
        Assert.Contains("鉄塔数：6 基", texts)
        ' Only the edited L1 and the last span, 17～(E), match the filter, in report order.
        Assert.Equal({"9.5", "17～(E)"}, texts.Where(Function(t) t = "9.5" OrElse t.EndsWith("(E)")))
        ' A PDF file begins with the %PDF signature, so this shows the export wrote a PDF and not
        ' some other format.
        Assert.Equal("%PDF", File.ReadAllText(pdf).Substring(0, 4))
        File.Delete(pdf)
    End Sub
End Class
