Imports Sylerex

''' <summary>The conditions screen of the 延線 calculation (FrmSylerexMain) on the shipped example line.</summary>
Public Class FrmSylerexMainTests

    <Fact>
    Public Sub OpensTheLineWithOnlyTheObstacleSpanToEnter()
        ' The shipped example line opens with seven grid rows; row 2 is span 13～14, whose c can be
        ' typed, while row 0 keeps c read-only and shows δ as 0.0.
        Using s As New Screens()
            Assert.Equal("見本送電線 No.12～No.17", Find(Of TextBox)(s.Main, "txtLineName").Text)
            Dim grid = Find(Of DataGridView)(s.Main, "dgvSekkei01")
            Assert.Equal(7, grid.RowCount)
            Assert.Equal("13～14", grid("No～No", 2).Value)
            Assert.False(grid("c", 2).ReadOnly)
            Assert.True(grid("c", 0).ReadOnly)
            Assert.Equal("0.0", grid("δ", 0).FormattedValue)
            ' Seven kinds before any master is edited; MastersSavedFromTheMenuAreReloaded expects
            ' one more after a row is added and saved.
            Assert.Equal(7, Find(Of ComboBox)(s.Main, "cmbHikiSelect").Items.Count)
        End Using
    End Sub

    ''' <summary>With no power line in the master the conditions say so and close, without asking to quit.</summary>
    <Fact>
    Public Sub AnEmptyPowerLineMasterClosesTheConditions()
        Databases.Restore()
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Cls.ClsDB.PowerLineMdbPath)
            cn.Open()
            ' Removing every row of PowerLineData leaves the power line master empty, the case
            ' this test opens the conditions on.
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("DELETE FROM PowerLineData", cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The Modal answers in order, OK first; exactly one message is asserted, so any second
        ' question, such as one the No would answer, fails the test.
        Using modal As New Modal(DialogResult.OK, DialogResult.No), main = Screens.OpenMain()
            ' Splitting on ':' keeps only the title before the first colon, so the message body
            ' does not matter here.
            Assert.Equal({"電力線の読み込みエラー"}, modal.Messages.Select(Function(m) m.Split(":"c)(0)))
            Assert.False(main.Visible)
        End Using
    End Sub

    ''' <summary>c runs from δ + 0.1 to 1000.0 and δ from 0.1 to c − 0.1, with one decimal kept.</summary>
    <Fact>
    Public Sub ObstacleHeightAndVariationKeepTheirRanges()
        ' OK answers each range and decimal message this test provokes.
        Using s As New Screens(DialogResult.OK)
            Dim grid = Find(Of DataGridView)(s.Main, "dgvSekkei01")
            Screens.Type(grid, "δ", 2, "5")
            ' With δ already 5, c = 5 is below δ + 0.1 = 5.1, so the help shows 5.1～1000.0 and the
            ' cell stays DBNull.
            Screens.Type(grid, "c", 2, "5")
            Assert.Contains("5.1～1000.0", Find(Of RichTextBox)(s.Main, "rtxtHelp").Text)
            Assert.Equal(DBNull.Value, grid("c", 2).Value)
            ' 20.05 has two decimals; the cell keeps 20.0 and one decimal message is raised.
            Screens.Type(grid, "c", 2, "20.05")
            Assert.Equal("20.0", grid("c", 2).FormattedValue)
            ' With c = 20.0, δ may reach 19.9 at most, so 19.95 is refused and δ keeps the 5.0
            ' entered at the start.
            Screens.Type(grid, "δ", 2, "19.95")
            Assert.Equal("5.0", grid("δ", 2).FormattedValue)
            ' The two range messages come from c = 5 and δ = 19.95.
            Assert.Equal(2, s.Modal.Messages.Where(Function(m) m.Contains("範囲")).Count())
            Assert.Contains(s.Modal.Messages, Function(m) m.Contains("小数点以下は1桁までです。"))
        End Using
    End Sub

    ''' <summary>Each method shows its lines (a)…(e); W/D switches a line's kinds between the two masters.</summary>
    <Fact>
    Public Sub MethodShowsItsLinesAndTheirKinds()
        Using s As New Screens()
            Dim houhou = Find(Of ComboBox)(s.Main, "cmbSylerexHouhou")
            houhou.SelectedIndex = 3
            Assert.Equal("(e)", Find(Of Label)(s.Main, "lblTsuke4").Text)
            Assert.True(Find(Of ComboBox)(s.Main, "cmbTsuke4Arm").Visible)
            houhou.SelectedIndex = 1
            Assert.False(Find(Of ComboBox)(s.Main, "cmbTsuke3WD").Visible)

            Find(Of ComboBox)(s.Main, "cmbTsuke2WD").SelectedIndex = 1
            Dim kinds = Find(Of ComboBox)(s.Main, "cmbTsuke2Select")
            Assert.Equal(8, kinds.Items.Count)
            Assert.Equal("[1]：ACSR 160[mm²]", kinds.Text)

            Dim douji = Find(Of ComboBox)(s.Main, "cmbDoujiSylerexJyousuu")
            ' A sheave kind of index 1 disables the simultaneous line count under method 1, and
            ' method 0 enables it again.
            Find(Of ComboBox)(s.Main, "cmbKinsyaSyubetsu").SelectedIndex = 1
            Assert.False(douji.Enabled)
            houhou.SelectedIndex = 0
            Assert.True(douji.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoadsAndCoefficientsAreCheckedAndCutOnLeaving()
        Using s As New Screens(DialogResult.OK)
            Dim teikou = Find(Of TextBox)(s.Main, "txtKinsyaTeikouPL")
            ' 2.5 is out of range and is cleared; 1.2345 is cut to three decimals, 1.234, and
            ' 123.45 to a whole 123.
            Screens.Type(teikou, "2.5")
            Assert.Equal("", teikou.Text)
            Screens.Type(teikou, "1.2345")
            Assert.Equal("1.234", teikou.Text)
            Dim weight = Find(Of TextBox)(s.Main, "txtKinsyaWeight")
            Screens.Type(weight, "123.45")
            Assert.Equal("123", weight.Text)
            ' The three entries raise a single message between them.
            Assert.Single(s.Modal.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub CalculationAsksForWhatIsMissing()
        Using s As New Screens(DialogResult.OK)
            Dim calc = Find(Of Button)(s.Main, "btnCalc")
            ' This first click, before FillConditions, stops at the missing process name alone.
            calc.PerformClick()
            s.FillConditions()
            Find(Of TextBox)(s.Main, "txtKinsyaWeight").Text = ""
            ' After FillConditions only the emptied weight is missing, so the second message names
            ' it; s.Shown stays empty because neither click opened a screen.
            calc.PerformClick()
            Assert.Equal({"検討工程名の未入力: 検討工程名が未入力です。",
                          "入力エラー: 【使用金車重量(区間内最大重量)(kg) 】が未入力です。" & Environment.NewLine & " 入力項目を確認してください。"}, s.Modal.Messages)
            Assert.Empty(s.Shown)
        End Using
    End Sub

    ''' <summary>
    ''' The unit chosen stays with the next session, as does auto-save; both diagrams open once each
    ''' and close with 計算.
    ''' </summary>
    <Fact>
    Public Sub UnitAndAutoSaveAreKeptForTheNextSession()
        Using s As New Screens()
            ' Choosing SI turns the unit menu item into the offer to switch to CGS.
            Find(Of RadioButton)(s.Main, "rdoSi").PerformClick()
            Assert.Equal("CGS単位系 [ kgf ]に切替", MenuItem(s.Main, "tspTaniTrans").Text)
            Dim autoSave = DirectCast(MenuItem(s.Main, "tspAutoSaveSetting"), ToolStripMenuItem)
            ' Checking first makes the next click always uncheck, whatever state the last session
            ' left.
            If Not autoSave.Checked Then autoSave.PerformClick()
            autoSave.PerformClick()
            Assert.False(autoSave.Checked)
            MenuItem(s.Main, "tspSaveSetting").PerformClick()
        End Using
        ' A new main screen must come up in SI with auto-save off, as saved by tspSaveSetting.
        Using main = Screens.OpenMain()
            Assert.True(Find(Of RadioButton)(main, "rdoSi").Checked)
            Dim autoSave = DirectCast(MenuItem(main, "tspAutoSaveSetting"), ToolStripMenuItem)
            Assert.False(autoSave.Checked)
            ' Auto-save is checked again and the unit switched back to CGS through the menu, which
            ' the rdoCgs assertion confirms.
            autoSave.PerformClick()
            MenuItem(main, "tspTaniTrans").PerformClick()
            Assert.True(Find(Of RadioButton)(main, "rdoCgs").Checked)
            main.PrefMove()
        End Using
    End Sub

    <Fact>
    Public Sub DiagramsOpenOnceAndCloseWithTheCalculation()
        Using s As New Screens()
            s.FillConditions()
            ' Diagram 1 is asked for twice but only one DlgS01Zu is owned, beside one DlgS02Zu.
            For Each name In {"btnZu01Open", "btnZu01Open", "btnZu02Open"}
                Find(Of Button)(s.Main, name).PerformClick()
            Next
            Assert.Equal({"DlgS01Zu", "DlgS02Zu"}, s.Main.OwnedForms.Select(Function(f) f.GetType().Name))
            Find(Of Button)(DlgS01Zu.IstDlgS01Zu, "btnClose").PerformClick()
            ' Closing diagram 1 clears its open flag, so the next click can open it again.
            Assert.False(s.Main.JyoukenZu01OpenFlag)
            Find(Of Button)(s.Main, "btnZu01Open").PerformClick()
            ' By the time FrmNHT shows, the calculation has hidden every diagram the main screen
            ' owns.
            s.At(Of FrmNHT)(Sub(f) Assert.Empty(s.Main.OwnedForms.Where(Function(o) o.Visible)))
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            ' FrmNHT is the only screen the calculation opened.
            Assert.Equal({"FrmNHT"}, s.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheInputs()
        Using s As New Screens()
            s.FillConditions()
            ' Clear all empties text boxes and the grid's c, while the kind lists fall back to
            ' their first entry.
            MenuItem(s.Main, "tspAllClear").PerformClick()
            Assert.Equal("", Find(Of TextBox)(s.Main, "txtCounterWeightPlus").Text)
            Assert.Equal(DBNull.Value, Find(Of DataGridView)(s.Main, "dgvSekkei01")("c", 2).Value)
            Assert.Equal("[1]：6×19 G種 10[mm]", Find(Of ComboBox)(s.Main, "cmbTsuke1Select").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CutAndPasteMoveTheSelectedText()
        Using s As New Screens()
            Dim name = Find(Of TextBox)(s.Main, "txtKentouKouteiName")
            name.Text = "試験工程"
            ' Cut and paste act on the ActiveControl, so the name box is made active and fully
            ' selected first.
            s.Main.ActiveControl = name
            name.SelectAll()
            MenuItem(s.Main, "tspCut").PerformClick()
            Assert.Equal("", name.Text)
            MenuItem(s.Main, "tspPaste").PerformClick()
            ' Pasting twice appends the text twice, so the cut text stays on the clipboard after a
            ' paste.
            MenuItem(s.Main, "tspPaste").PerformClick()
            Assert.Equal("試験工程試験工程", name.Text)
        End Using
    End Sub

    ''' <summary>A rope and a power line added and saved in the masters appear in the kind lists.</summary>
    <Fact>
    Public Sub MastersSavedFromTheMenuAreReloaded()
        Using s As New Screens()
            ' One handler is queued per maintenance screen, in the order the menu opens them
            ' below; each adds a row, saves (the power line master through btnCsvExprot) and
            ' closes.
            For Each maintenance In {(GetType(DMWire.FrmWireMainte), "btnSave"), (GetType(DMPowerLine.FrmPowerLineDataMainte), "btnCsvExprot")}
                s.At(Of Form)(Sub(f)
                                  Assert.IsType(maintenance.Item1, f)
                                  Find(Of Button)(f, "btnRowAdd").PerformClick()
                                  Find(Of Button)(f, maintenance.Item2).PerformClick()
                                  Find(Of Button)(f, "btnClose").PerformClick()
                              End Sub)
            Next
            MenuItem(s.Main, "tspWireMainte").PerformClick()
            MenuItem(s.Main, "tspPowerLineMainte").PerformClick()
            ' One kind more than the seven at opening, and the other master, chosen by W/D index
            ' 1, lists nine.
            Assert.Equal(8, Find(Of ComboBox)(s.Main, "cmbHikiSelect").Items.Count)
            Find(Of ComboBox)(s.Main, "cmbHikiWD").SelectedIndex = 1
            Assert.Equal(9, Find(Of ComboBox)(s.Main, "cmbHikiSelect").Items.Count)
        End Using
    End Sub
End Class
