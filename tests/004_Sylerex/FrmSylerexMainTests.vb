Imports Sylerex

''' <summary>The conditions screen of the 延線 calculation (FrmSylerexMain) on the shipped example line.</summary>
Public Class FrmSylerexMainTests

    <Fact>
    Public Sub OpensTheLineWithOnlyTheObstacleSpanToEnter()
        Using s As New Screens()
            Assert.Equal("見本送電線 No.12～No.17", Screens.Ctl(Of TextBox)(s.Main, "txtLineName").Text)
            Dim grid = Screens.Ctl(Of DataGridView)(s.Main, "dgvSekkei01")
            Assert.Equal(7, grid.RowCount)
            Assert.Equal("13～14", grid("No～No", 2).Value)
            Assert.False(grid("c", 2).ReadOnly)
            Assert.True(grid("c", 0).ReadOnly)
            Assert.Equal("0.0", grid("δ", 0).FormattedValue)
            Assert.Equal(7, Screens.Ctl(Of ComboBox)(s.Main, "cmbHikiSelect").Items.Count)
        End Using
    End Sub

    ''' <summary>c runs from δ + 0.1 to 1000.0 and δ from 0.1 to c − 0.1, with one decimal kept.</summary>
    <Fact>
    Public Sub ObstacleHeightAndVariationKeepTheirRanges()
        Using s As New Screens(DialogResult.OK)
            Dim grid = Screens.Ctl(Of DataGridView)(s.Main, "dgvSekkei01")
            Screens.Type(grid, "δ", 2, "5")
            Screens.Type(grid, "c", 2, "5")
            Assert.Contains("5.1～1000.0", Screens.Ctl(Of RichTextBox)(s.Main, "rtxtHelp").Text)
            Assert.Equal(DBNull.Value, grid("c", 2).Value)
            Screens.Type(grid, "c", 2, "20.05")
            Assert.Equal("20.0", grid("c", 2).FormattedValue)
            Screens.Type(grid, "δ", 2, "19.95")
            Assert.Equal("5.0", grid("δ", 2).FormattedValue)
            Assert.Equal(2, s.Modal.Messages.Where(Function(m) m.Contains("範囲")).Count())
            Assert.Contains(s.Modal.Messages, Function(m) m.Contains("小数点以下は1桁までです。"))
        End Using
    End Sub

    ''' <summary>Each method shows its lines (a)…(e); W/D switches a line's kinds between the two masters.</summary>
    <Fact>
    Public Sub MethodShowsItsLinesAndTheirKinds()
        Using s As New Screens()
            Dim houhou = Screens.Ctl(Of ComboBox)(s.Main, "cmbSylerexHouhou")
            houhou.SelectedIndex = 3
            Assert.Equal("(e)", Screens.Ctl(Of Label)(s.Main, "lblTsuke4").Text)
            Assert.True(Screens.Ctl(Of ComboBox)(s.Main, "cmbTsuke4Arm").Visible)
            houhou.SelectedIndex = 1
            Assert.False(Screens.Ctl(Of ComboBox)(s.Main, "cmbTsuke3WD").Visible)

            Screens.Ctl(Of ComboBox)(s.Main, "cmbTsuke2WD").SelectedIndex = 1
            Dim kinds = Screens.Ctl(Of ComboBox)(s.Main, "cmbTsuke2Select")
            Assert.Equal(8, kinds.Items.Count)
            Assert.Equal("[1]：ACSR 160[mm²]", kinds.Text)

            Dim douji = Screens.Ctl(Of ComboBox)(s.Main, "cmbDoujiSylerexJyousuu")
            Screens.Ctl(Of ComboBox)(s.Main, "cmbKinsyaSyubetsu").SelectedIndex = 1
            Assert.False(douji.Enabled)
            houhou.SelectedIndex = 0
            Assert.True(douji.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoadsAndCoefficientsAreCheckedAndCutOnLeaving()
        Using s As New Screens(DialogResult.OK)
            Dim teikou = Screens.Ctl(Of TextBox)(s.Main, "txtKinsyaTeikouPL")
            Screens.Type(teikou, "2.5")
            Assert.Equal("", teikou.Text)
            Screens.Type(teikou, "1.2345")
            Assert.Equal("1.234", teikou.Text)
            Dim weight = Screens.Ctl(Of TextBox)(s.Main, "txtKinsyaWeight")
            Screens.Type(weight, "123.45")
            Assert.Equal("123", weight.Text)
            Assert.Single(s.Modal.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub CalculationAsksForWhatIsMissing()
        Using s As New Screens(DialogResult.OK)
            Dim calc = Screens.Ctl(Of Button)(s.Main, "btnCalc")
            calc.PerformClick()
            s.FillConditions()
            Screens.Ctl(Of TextBox)(s.Main, "txtKinsyaWeight").Text = ""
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
            Screens.Ctl(Of RadioButton)(s.Main, "rdoSi").PerformClick()
            Assert.Equal("CGS単位系 [ kgf ]に切替", Screens.Item(s.Main, "tspTaniTrans").Text)
            Dim autoSave = DirectCast(Screens.Item(s.Main, "tspAutoSaveSetting"), ToolStripMenuItem)
            If Not autoSave.Checked Then autoSave.PerformClick()
            autoSave.PerformClick()
            Assert.False(autoSave.Checked)
            Screens.Item(s.Main, "tspSaveSetting").PerformClick()
        End Using
        Using main = Screens.OpenMain()
            Assert.True(Screens.Ctl(Of RadioButton)(main, "rdoSi").Checked)
            Dim autoSave = DirectCast(Screens.Item(main, "tspAutoSaveSetting"), ToolStripMenuItem)
            Assert.False(autoSave.Checked)
            autoSave.PerformClick()
            Screens.Item(main, "tspTaniTrans").PerformClick()
            Assert.True(Screens.Ctl(Of RadioButton)(main, "rdoCgs").Checked)
            main.PrefMove()
        End Using
    End Sub

    <Fact>
    Public Sub DiagramsOpenOnceAndCloseWithTheCalculation()
        Using s As New Screens()
            s.FillConditions()
            For Each name In {"btnZu01Open", "btnZu01Open", "btnZu02Open"}
                Screens.Ctl(Of Button)(s.Main, name).PerformClick()
            Next
            Assert.Equal({"DlgS01Zu", "DlgS02Zu"}, s.Main.OwnedForms.Select(Function(f) f.GetType().Name))
            Screens.Ctl(Of Button)(DlgS01Zu.IstDlgS01Zu, "btnClose").PerformClick()
            Assert.False(s.Main.JyoukenZu01OpenFlag)
            Screens.Ctl(Of Button)(s.Main, "btnZu01Open").PerformClick()
            s.At(Of FrmNHT)(Sub(f) Assert.Empty(s.Main.OwnedForms.Where(Function(o) o.Visible)))
            Screens.Ctl(Of Button)(s.Main, "btnCalc").PerformClick()
            Assert.Equal({"FrmNHT"}, s.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheInputs()
        Using s As New Screens()
            s.FillConditions()
            Screens.Item(s.Main, "tspAllClear").PerformClick()
            Assert.Equal("", Screens.Ctl(Of TextBox)(s.Main, "txtCounterWeightPlus").Text)
            Assert.Equal(DBNull.Value, Screens.Ctl(Of DataGridView)(s.Main, "dgvSekkei01")("c", 2).Value)
            Assert.Equal("[1]：6×19 G種 10[mm]", Screens.Ctl(Of ComboBox)(s.Main, "cmbTsuke1Select").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CutAndPasteMoveTheSelectedText()
        Using s As New Screens()
            Dim name = Screens.Ctl(Of TextBox)(s.Main, "txtKentouKouteiName")
            name.Text = "試験工程"
            s.Main.ActiveControl = name
            name.SelectAll()
            Screens.Item(s.Main, "tspCut").PerformClick()
            Assert.Equal("", name.Text)
            Screens.Item(s.Main, "tspPaste").PerformClick()
            Screens.Item(s.Main, "tspPaste").PerformClick()
            Assert.Equal("試験工程試験工程", name.Text)
        End Using
    End Sub

    ''' <summary>A rope and a power line added and saved in the masters appear in the kind lists.</summary>
    <Fact>
    Public Sub MastersSavedFromTheMenuAreReloaded()
        Using s As New Screens()
            For Each maintenance In {(GetType(DMWire.FrmWireMainte), "btnSave"), (GetType(DMPowerLine.FrmPowerLineDataMainte), "btnCsvExprot")}
                s.At(Of Form)(Sub(f)
                                  Assert.IsType(maintenance.Item1, f)
                                  Screens.Ctl(Of Button)(f, "btnRowAdd").PerformClick()
                                  Screens.Ctl(Of Button)(f, maintenance.Item2).PerformClick()
                                  Screens.Ctl(Of Button)(f, "btnClose").PerformClick()
                              End Sub)
            Next
            Screens.Item(s.Main, "tspWireMainte").PerformClick()
            Screens.Item(s.Main, "tspPowerLineMainte").PerformClick()
            Assert.Equal(8, Screens.Ctl(Of ComboBox)(s.Main, "cmbHikiSelect").Items.Count)
            Screens.Ctl(Of ComboBox)(s.Main, "cmbHikiWD").SelectedIndex = 1
            Assert.Equal(9, Screens.Ctl(Of ComboBox)(s.Main, "cmbHikiSelect").Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub VersionInformationOpens()
        Using s As New Screens()
            s.At(Of Cls.AbxVerInf)(Sub(f) f.Close())
            Screens.Item(s.Main, "tsmVerInfo").PerformClick()
            Assert.Equal({"AbxVerInf"}, s.Shown)
        End Using
    End Sub
End Class
