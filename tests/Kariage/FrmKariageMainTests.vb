Imports System.IO
Imports Cls
Imports Kariage

''' <summary>
''' Tests of the 仮上げ main screen. Each test opens the screen on freshly restored databases through
''' KariageScreens and ends back at the menu. Meanwhile a Modal answers every message box and dialog
''' the screen opens on the test's own thread.
''' </summary>
Public Class FrmKariageMainTests

    ''' <summary>
    ''' Span 3 is lifted at 2000 kgf (coefficient 1.02, S 415.5, h 21.6, w 1.673): the tension
    ''' carried to its tower is Ts = 2014.83 (see ClsTests), and Tko solves
    ''' Tko = (2·Ts + w·h + √(4Ts² + 4w·h·Ts − 2w²S²)) / (4 + 2(h/S)²) = 8010.79 / 4.005405 = 2000.00,
    ''' d = w·S²/8/Tko = 18.05; span 4 (Ts 2091.99, h −12.2, S 388): 8224.63 / 4.001977 = 2055.14.
    ''' In kN 2000 kgf is 19.6133. Spans before the start carry nothing.
    ''' </summary>
    <Fact>
    Public Sub CalculationFillsTheGridInKgfAndKnAndLocksTheInputs()
        ' Calculated enters the span-3 conditions at 2000 kgf with coefficient 1.020, presses 計算
        ' and answers its message with OK.
        Dim frm = Calculated()
        Dim grid = Find(Of DataGridView)(frm, "dgvResult")
        ' Rows are zero-based, so Rows(2) is span 3, the start span, and Rows(3) is span 4.
        Assert.Equal(2000D, grid.Rows(2).Cells("Tko").Value)
        Assert.Equal(18.05D, grid.Rows(2).Cells("d").Value)
        Assert.Equal(2055.14D, grid.Rows(3).Cells("Tko").Value)
        ' Span 2 lies before the start span 3, so it shows zero rather than a tension.
        Assert.Equal(0D, grid.Rows(1).Cells("Tko").Value)
        ' Indexing the form with True gives the results table in kN, where span 3's 2000 kgf reads
        ' 19.6133.
        Assert.Equal(19.6133D, CDec(frm(True).Rows(2)("Tko")))
        ' Once a calculation has run, 計算 and the design-condition group are expected to be
        ' disabled and only 検討 to stay enabled.
        Assert.True(frm.KariageJi)
        Assert.False(Find(Of Button)(frm, "btnCalc").Enabled)
        Assert.False(Find(Of GroupBox)(frm, "gpbSekkei02").Enabled)
        Assert.True(Find(Of Button)(frm, "btnKentou").Enabled)

        ' Changing the input asks for confirmation. Yes empties the results to DBNull and enables
        ' 計算 again.
        Using New Modal(DialogResult.Yes)
            Find(Of Button)(frm, "btnChangeInput").PerformClick()
        End Using
        Assert.Equal(DBNull.Value, grid.Rows(2).Cells("Tko").Value)
        Assert.True(Find(Of Button)(frm, "btnCalc").Enabled)
        CloseMain(frm)
    End Sub

    ''' <summary>With the arms' height differences taken as C3's, the C3 arm leaves every support at its own height H.</summary>
    <Fact>
    Public Sub TheC3ArmKeepsTheSupportHeights()
        Dim frm = OpenMain()
        EnterConditions(frm)
        ' Index 0 replaces the per-arm correction that EnterConditions chose (index 1), so each
        ' corrected height should equal the support's own H.
        Find(Of ComboBox)(frm, "cmbShijitenKouteisa").SelectedIndex = 0
        Using New Modal(DialogResult.OK)
            Find(Of Button)(frm, "btnCalc").PerformClick()
        End Using
        ' One value per support, in support order: seven in all, from 15 at the first to −10.5 at
        ' the last.
        Dim heights = frm.DtShijitenHosei.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("TdhHoseiH")))
        Assert.Equal({15D, -8.4D, 21.6D, -12.2D, 5.8D, -3D, -10.5D}, heights)
        CloseMain(frm)
    End Sub

    <Fact>
    Public Sub InputsAreCheckedAsTheyAreLeft()
        Dim frm = OpenMain()
        Dim weight = Find(Of TextBox)(frm, "txtKinsyaWeight")
        Dim observed = Find(Of TextBox)(frm, "txtKariageKansokuKeikanNo")
        Dim factor = Find(Of TextBox)(frm, "txtKariageKinsyaTeikou")
        Using modal As New Modal(DialogResult.OK)
            ' A value is checked only when focus moves on. A refused value is blanked, and a
            ' message box, answered OK, is recorded.
            weight.Focus()
            weight.Text = "250"
            Find(Of TextBox)(frm, "txtSagyouinWeight").Focus()
            Assert.Equal("", weight.Text)

            ' Entering the observed span before the start span is refused with a message asking
            ' for the start span first.
            observed.Focus()
            observed.Text = "2"
            factor.Focus()
            Assert.Equal("", observed.Text)
            Assert.Contains("仮上げ開始径間番号を先に入力してください。", modal.Messages.Last())

            factor.Focus()
            ' 1.0004 is accepted but kept to three places, and the label changes to its 仮上げ後
            ' wording.
            factor.Text = "1.0004"
            Find(Of TextBox)(frm, "txtKariageKinsenT").Focus()
            Assert.Equal("1.000", factor.Text)
            Assert.Contains("仮上げ後", Find(Of Label)(frm, "lblKariageKinsyaTeikou").Text)
            ' No new message came from the coefficient, so only the weight refusal and the
            ' start-span message are counted.
            Assert.Equal(2, modal.Messages.Count)

            Dim temperature = Find(Of TextBox)(frm, "txtKansokuTemp")
            temperature.Focus()
            ' A lone minus sign is not a number, so it is blanked, and the message gives the
            ' allowed range.
            temperature.Text = "-"
            factor.Focus()
            Assert.Equal("", temperature.Text)
            Assert.Contains("範囲:-40.00～40.00", modal.Messages.Last())
        End Using
        CloseMain(frm)
    End Sub

    <Fact>
    Public Sub PrintShowsTheTensionsAndThePdfToolWritesThem()
        Dim frm = Calculated()
        Dim pdf = Path.Combine(Path.GetTempPath(), "架線仮上げ.pdf")
        ' The file is deleted first, so the final %PDF check can only pass on a file written by
        ' this run.
        File.Delete(pdf)
        Dim text As String = Nothing
        Using modal As New Modal(DialogResult.OK)
            ' The FrmReport handler must be registered before the Form one. Modal tries handlers
            ' in order, and the first match takes the form.
            modal.When(Of FrmReport)(Sub(r)
                                           ' Caption and report texts are joined by "|", so
                                           ' neighbouring cells such as Tko and d can be matched
                                           ' together.
                                           text = r.Text & "|" & ReportText(r)
                                           SavePdf(r)
                                       End Sub).When(Of Form)(Sub(f) AnswerFile(f, pdf))
            Find(Of Button)(frm, "btnPrint").PerformClick()
            Assert.Contains("PDFの保存完了", modal.Messages.Last())
        End Using
        Assert.Contains("(仮上げ時発生支持点張力、水平張力、弛度)", text)
        ' 2091.99 is span 4's Ts carried to its tower.
        Assert.Contains("| 2091.99|", text)
        Assert.Contains("| 2000.00|   18.05|", text)
        Assert.Equal("%PDF", File.ReadAllText(pdf).Substring(0, 4))
        CloseMain(frm)
    End Sub

    <Fact>
    Public Sub SavedConditionsReopenAndAnotherLinesFileIsNotTakenOver()
        Dim frm = Calculated()
        Dim kar = Path.Combine(Path.GetTempPath(), "架線仮上げ.kar")
        Dim other = Path.Combine(Path.GetTempPath(), "他線.kar")
        File.Delete(kar)
        ' This file belongs to another line (他線, three towers) and is used further down to check
        ' that it is not taken over.
        Using data As New PreserveDataKariage With {.LineName = "他線", .ControlCode = "other", .TettouKisuu = 3}
            ClsFIO.SaveToBinaryFile(data, other)
        End Using
        ' Answers go in order to the save notice, the change-input and all-clear confirmations,
        ' and the read-complete notice found at Messages(3).
        Using modal As New Modal(DialogResult.OK, DialogResult.Yes, DialogResult.Yes, DialogResult.OK, DialogResult.No)
            ' The same handler answers both the save and the open dialog with kar.
            modal.When(Of Form)(Sub(f) AnswerFile(f, kar))
            Find(Of Button)(frm, "btnFileSave").PerformClick()
            ' The cursor should be back to the default once saving ends.
            Assert.Equal(Cursors.Default, frm.Cursor)
            Find(Of Button)(frm, "btnChangeInput").PerformClick()
            MenuItem(frm, "tspAllClear").PerformClick()
            Assert.Equal("", Find(Of TextBox)(frm, "txtKansokuKeikanKinsenT").Text)
            Find(Of Button)(frm, "btnFileOpen").PerformClick()
            ' The tension and arm index 3 come back from EnterConditions' values, showing that the
            ' conditions round-trip through the file.
            Assert.Equal("2000", Find(Of TextBox)(frm, "txtKansokuKeikanKinsenT").Text)
            Assert.Equal(3, Find(Of ComboBox)(frm, "cmbKariageArm").SelectedIndex)
            Assert.Equal(kar, frm.LoadFilePath)
            Assert.Contains("線路情報の読み込みが完了しました。", modal.Messages(3))
        End Using
        Dim broken = Path.Combine(Path.GetTempPath(), "壊れた.kar")
        ' Text that is not a save file makes the read fail with a single message.
        File.WriteAllText(broken, "not a save file")
        Using modal As New Modal(DialogResult.OK)
            modal.When(Of Form)(Sub(f) AnswerFile(f, broken))
            Find(Of Button)(frm, "btnFileOpen").PerformClick()
            Assert.Contains("ファイルの読み込みに失敗しました。", modal.Messages.Single())
        End Using
        ' Opening the other line's file asks a question naming 【他線】. No declines it, so
        ' LoadFilePath and the caption still name kar.
        Using modal As New Modal(DialogResult.No)
            modal.When(Of Form)(Sub(f) AnswerFile(f, other))
            Find(Of Button)(frm, "btnFileOpen").PerformClick()
            Assert.Contains("【他線】", modal.Messages.Single())
        End Using
        Assert.Equal(kar, frm.LoadFilePath)
        Assert.EndsWith("架線仮上げ.kar】", frm.Text)
        CloseMain(frm)
    End Sub
    <Fact>
    Public Sub UnitSwitchesClearTheTensionAndPrintInTheChosenUnit()
        Dim frm = OpenMain()
        EnterConditions(frm)
        Dim tension = Find(Of TextBox)(frm, "txtKansokuKeikanKinsenT")
        ' The answers are: Yes to switch to SI, OK to the range refusal, Yes to switch back to
        ' kgf, OK to the 計算 message.
        Using modal As New Modal(DialogResult.Yes, DialogResult.OK, DialogResult.Yes, DialogResult.OK)
            Find(Of RadioButton)(frm, "rdoSi").PerformClick()
            ' Switching units empties the observed tension.
            Assert.Equal("", tension.Text)
            Assert.Equal("Tko [kN]", Find(Of Label)(frm, "lblTkoCN").Text)
            tension.Focus()
            tension.Text = "2000"
            Find(Of TextBox)(frm, "txtKansokuTemp").Focus()
            ' In kN, 2000 is outside 2.00～70.00, so it is refused. Messages(1) is checked because
            ' Messages(0) is the switch confirmation.
            Assert.Equal("", tension.Text)
            Assert.Contains("2.00～70.00", modal.Messages(1))

            MenuItem(frm, "tspTaniTrans").PerformClick()
            Assert.Equal("Tko [kgf]", Find(Of Label)(frm, "lblTkoCN").Text)
            ' Set without moving focus, the value goes straight to 計算 in kgf.
            tension.Text = "2000"
            Find(Of Button)(frm, "btnCalc").PerformClick()
        End Using
        ' Printing in SI is independent of the entry unit: 19.6133 kN prints at two places as
        ' 19.61.
        Find(Of RadioButton)(frm, "rdoPrintSi").Checked = True
        Dim text As String = Nothing
        ' With no answers given, Modal answers any message box with OK.
        Using modal As New Modal()
            modal.When(Of FrmReport)(Sub(r)
                                           text = ReportText(r)
                                           r.Close()
                                       End Sub)
            Find(Of Button)(frm, "btnPrint").PerformClick()
        End Using
        Assert.Contains("|Tko(kN)|", text)
        Assert.Contains("|   19.61|", text)
        CloseMain(frm)
    End Sub

    <Fact>
    Public Sub MenusOpenTheMastersVersionSettingsHelpAndEditing()
        Dim frm = OpenMain()
        Dim opened As New List(Of String)
        Using modal As New Modal()
            For Each name In {"tspPowerLineMainte", "tspWireMainte", "tsmVerInfo"}
                ' Each form the menus open is recorded by type name and closed. Modal hands a
                ' given form to a handler only once.
                modal.When(Of Form)(Sub(f)
                                          opened.Add(f.GetType().Name)
                                          f.Close()
                                      End Sub)
                MenuItem(frm, name).PerformClick()
            Next
        End Using
        Assert.Equal({"FrmPowerLineDataMainte", "FrmWireMainte", "AbxVerInf"}, opened)

        MenuItem(frm, "tspAutoSaveSetting").PerformClick()
        ' A new instance of the screen shows the auto-save item unchecked after the click on the
        ' first one. Clicking it there toggles the setting back for later tests.
        Dim again As New FrmKariageMain(LINE_CODE, LINE_NAME)
        Assert.False(DirectCast(MenuItem(again, "tspAutoSaveSetting"), ToolStripMenuItem).Checked)
        MenuItem(again, "tspAutoSaveSetting").PerformClick()
        again.Dispose()

        Dim temp = Find(Of TextBox)(frm, "txtKansokuTemp")
        temp.Focus()
        ' Focusing the temperature box shows its help text in rtxtHelp.
        Assert.Contains("観測温度", Find(Of RichTextBox)(frm, "rtxtHelp").Text)
        temp.Text = "-15"
        temp.SelectAll()
        ' Cut and paste go through the menu, so "-15" makes a round trip: cut empties the box and
        ' paste restores it.
        MenuItem(frm, "tspCut").PerformClick()
        Assert.Equal("", temp.Text)
        MenuItem(frm, "tspPaste").PerformClick()
        Assert.Equal("-15", temp.Text)
        CloseMain(frm)
    End Sub

    <Fact>
    Public Sub TheCloseBoxAsksBeforeEndingAndBackGoesToTheMenu()
        Dim frm = OpenMain()
        Using modal As New Modal(DialogResult.No)
            ' The close box asks before ending the program. No cancels the close, so the form
            ' stays visible.
            frm.Close()
            Assert.Contains("プログラムを終了してもよろしいですか？", modal.Messages.Single())
        End Using
        Assert.True(frm.Visible)
        Using modal As New Modal(DialogResult.Yes)
            ' 戻る returns to the menu on Yes and disposes the form, so CloseMain is not called
            ' here.
            Find(Of Button)(frm, "btnClose").PerformClick()
            Assert.Contains("メインメニューに戻ります。", modal.Messages.Single())
        End Using
        Assert.True(frm.IsDisposed)
    End Sub
End Class
