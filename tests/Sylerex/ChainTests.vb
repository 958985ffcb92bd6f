Imports Cls
Imports Sylerex

''' <summary>
''' The screens after 計算: required horizontal tension (FrmNHT), tension while stringing (FrmEHT),
''' support-point tensions (FrmESPT) and the choice of checks (FrmKS), on the example line with the
''' conditions of Screens.FillConditions.
''' </summary>
Public Class ChainTests

    ''' <summary>
    ''' Span 13～14 (a 180, b 235.5, S 415.5): the counterweight threshold 2·100/(1.35 − 0.735) = 325.2
    ''' exceeds b, so Toh = a·b·(a·0.735 + b·1.35 + 2·100)/2/(c − δ)/(a + b) = 2211.23 (ｶｳﾝﾀｳｪｲﾄ).
    ''' With Td = 0.735·S²/8/Toh = 7.17, Toh + Td·(1 − 21.6/4Td)²·0.735 = 2211.56, carried back over
    ''' the two spans before it: (2211.56/1.015 + 8.4·0.735)/1.015 − 15.0·0.735 = 2141.73.
    ''' The payout tension runs from that Tdh to 9999.99 kgf.
    ''' </summary>
    <Fact>
    Public Sub RequiredTensionAndPayoutRange()
        Dim toh = "", tdh = "", kind = "", refused = "", shown = ""
        Using s As New Screens(DialogResult.OK)
            s.FillConditions()
            s.At(Of FrmNHT)(Sub(f)
                                toh = Screens.Cell(f, "dgvNeedTyoryoku", "Toh", 2)
                                tdh = Screens.Cell(f, "dgvNeedTyoryoku", "Tdh", 2)
                                kind = Screens.Cell(f, "dgvNeedTyoryoku", "検討条件", 2)
                                Screens.PayOut(f, "2141.72")
                                Screens.PayOut(f, "10000")
                                refused = Screens.Cell(f, "dgvDHikidashiT", "D場引出口張力", 0)
                                Screens.PayOut(f, "2141.73")
                                Screens.Click(f, "btnNext")
                            End Sub)
            s.At(Of FrmEHT)(Sub(f) shown = f.Text)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            Assert.Equal(2, s.Modal.Messages.Count)
        End Using
        Assert.Equal({"2211.23", "2141.73", "ｶｳﾝﾀｳｪｲﾄ", ""}, {toh, tdh, kind, refused})
        Assert.Equal("架線施工設計計算・延線(検討結果２)", shown)
    End Sub

    ''' <summary>c − δ of 0.1 m needs 150 times the tension: over the 99.99 kN the screens show.</summary>
    <Fact>
    Public Sub ATensionBeyondTheDisplayGoesBackToTheConditions()
        Using s As New Screens(DialogResult.OK)
            s.FillConditions()
            Dim grid = Find(Of DataGridView)(s.Main, "dgvSekkei01")
            Screens.Type(grid, "δ", 2, "5.1")
            Screens.Type(grid, "c", 2, "5.2")
            s.Closes(Of FrmNHT)()
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            Assert.Equal({"水平張力計算エラー: 水平張力が表示上限値（99.99kN）を超えています。" & vbCrLf & "設計条件を見直してください。"}, s.Modal.Messages)
            Assert.True(s.Main.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' At the least payout tension (2141.73) the pulling tension on span 13～14 only equals its
    ''' required 2211.23: marked ≦, in red, and 次へ is refused. Span (D)～12 (S 120, H 15.0):
    ''' Toh1 = (2T + 0.735·H + √(4T² + 4·0.735·H·T − 2·0.735²·S²))/(4 + 2(H/S)²) = 2130.14.
    ''' </summary>
    <Fact>
    Public Sub AShortClearanceTurnsRedAndStopsNext()
        Dim mark = "", first = "", red = Color.Empty, nextEnabled = True
        Using s As New Screens()
            s.FillConditions()
            s.At(Of FrmNHT)(Sub(f)
                                Screens.PayOut(f, Find(Of Label)(f, "lblTd1Max").Text)
                                Screens.Click(f, "btnNext")
                            End Sub)
            s.At(Of FrmEHT)(Sub(f)
                                Dim grid = Find(Of DataGridView)(f, "dgvSylerexTyoryoku")
                                mark = grid("＊", 2).Value.ToString
                                red = grid.Rows(2).DefaultCellStyle.ForeColor
                                first = Screens.Cell(f, "dgvSylerexTyoryoku", "Toh1", 0)
                                nextEnabled = Find(Of Button)(f, "btnNext").Enabled
                            End Sub)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
        End Using
        Assert.Equal({"≦", "2130.14"}, {mark, first})
        Assert.Equal(Color.Red, red)
        Assert.False(nextEnabled)
    End Sub

    ''' <summary>
    ''' From the payout 2200 at (D): Ts1 at tower 12 = 1.015·(2200 + 0.735·15.0) = 2244.19. The 20 mm
    ''' rope breaks at 18.8 tf: SFw = 18800/TwMax = 7.84, short of a required 8.00, which blocks 次へ
    ''' and 印刷.
    ''' </summary>
    <Fact>
    Public Sub SupportTensionsAndARopeSafetyFactorThatIsNotOK()
        Dim ts = "", twMax = "", verdict = "", buttons As Boolean() = Nothing
        Using s As New Screens()
            s.FillConditions()
            Find(Of TextBox)(s.Main, "txtSylerexWireAnzenRitsu").Text = "8.00"
            s.Through(Of FrmNHT)().Through(Of FrmEHT)()
            s.At(Of FrmESPT)(Sub(f)
                                 ts = Screens.Cell(f, "dgvSylerexShijiTyoryoku", "Ts1", 0) & " " & Screens.Cell(f, "dgvSylerexShijiTyoryoku", "Ts1", 1)
                                 twMax = Find(Of Label)(f, "lblTwMaxValue").Text
                                 verdict = Find(Of Label)(f, "lblHikiHasseiAnritsu2").Text
                                 buttons = {Find(Of Button)(f, "btnNext").Enabled, Find(Of Button)(f, "btnPrint").Enabled}
                             End Sub)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
        End Using
        Assert.Equal("2200.00 2244.19", ts)
        Assert.Equal("TwMax = 2396.76 (kgf)", twMax)
        Assert.Equal("SFw = 7.84 < 8.00  Not OK", verdict)
        Assert.Equal({False, False}, buttons)
    End Sub

    ''' <summary>
    ''' In SI, with an ACSR 610 (2.32 kg/m, 174.1 kN) pulling the 20 mm rope: the threshold
    ''' 2·100/(2.32 − 1.35) = 206.2 ≤ b, so Toh = a·b·2.32/2/15 = 3278.16 kgf = 32.1478 kN, and the
    ''' power line's safety factor 174.1/TwMax keeps two places like every other.
    ''' </summary>
    <Fact>
    Public Sub SiUnitsCarryThroughTheScreens()
        Dim toh = "", twMax = "", verdict = ""
        Using s As New Screens()
            s.FillConditions()
            Find(Of RadioButton)(s.Main, "rdoSi").PerformClick()
            Find(Of ComboBox)(s.Main, "cmbHikiWD").SelectedIndex = 1
            Screens.Choose(Find(Of ComboBox)(s.Main, "cmbHikiSelect"), "ACSR 610")
            Find(Of ComboBox)(s.Main, "cmbTsuke1WD").SelectedIndex = 0
            Screens.Choose(Find(Of ComboBox)(s.Main, "cmbTsuke1Select"), "6×24 A種 20[mm]")
            s.At(Of FrmNHT)(Sub(f)
                                toh = Screens.Cell(f, "dgvNeedTyoryoku", "Toh", 2)
                                Screens.PayOut(f, (CDec(Find(Of Label)(f, "lblTd1Max").Text) + 1D).ToString)
                                Screens.Click(f, "btnNext")
                            End Sub)
            s.Through(Of FrmEHT)()
            s.At(Of FrmESPT)(Sub(f)
                                 twMax = Find(Of Label)(f, "lblTwMaxValue").Text
                                 verdict = Find(Of Label)(f, "lblHikiHasseiAnritsu2").Text
                             End Sub)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            Find(Of RadioButton)(s.Main, "rdoCgs").PerformClick()
        End Using
        Assert.Equal("32.1478", toh)
        Dim factor = Math.Round(174.1D / CDec(twMax.Split(" "c)(2)), 2, MidpointRounding.AwayFromZero)
        Assert.StartsWith("SFw = " & factor.ToString("0.00") & " ≧ 4.00", verdict)
    End Sub

    ''' <summary>Saved work opens again, also once tower 18 has been added to the line.</summary>
    <Fact>
    Public Sub SavedWorkOpensAgainInTheConditions()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "延線保存.ens")
        IO.File.Delete(path)
        Using s As New Screens()
            s.FillConditions()
            s.Through(Of FrmNHT)().Through(Of FrmEHT)()
            s.At(Of FrmESPT)(Sub(f) Find(Of Button)(f, "btnSave").PerformClick()).File(path)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            Assert.EndsWith("延線保存.ens】", s.Main.Text)

            MenuItem(s.Main, "tspAllClear").PerformClick()
            s.File(path)
            Find(Of Button)(s.Main, "btnFileOpen").PerformClick()
            Assert.Equal("20.0", Find(Of DataGridView)(s.Main, "dgvSekkei01")("c", 2).FormattedValue)
            Assert.Equal("試験工程", Find(Of TextBox)(s.Main, "txtKentouKouteiName").Text)
            Assert.Equal("電力線", Find(Of ComboBox)(s.Main, "cmbTsuke1WD").Text)
            Assert.Contains("ACSR 160", Find(Of ComboBox)(s.Main, "cmbTsuke1Select").Text)
            Assert.Equal("1.015", Find(Of TextBox)(s.Main, "txtKinsyaTeikouPL").Text)
            Assert.Equal("読み込み完了: 線路情報の読み込みが完了しました。", s.Modal.Messages.Last())
        End Using
        Using s As New Screens(Sub()
                                   Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ClsDB.SylerexSekouMdbPath)
                                       cn.Open()
                                       Using cmd As New Mono.Data.Sqlite.SqliteCommand(
                                           "UPDATE SylerexSekou SET No = 8, NoToNo = '18～(E)' WHERE No = 7; " &
                                           "INSERT INTO SylerexSekou (No, TettouNo, L1, L2, L3, Shita1, Shita2, NoToNo, H, S, a, b, ControlCode) " &
                                           "SELECT 7, '18', L1, L2, L3, Shita1, Shita2, '17～18', H, S, a, b, ControlCode FROM SylerexSekou WHERE No = 6", cn)
                                           cmd.ExecuteNonQuery()
                                       End Using
                                   End Using
                               End Sub)
            s.File(path)
            Find(Of Button)(s.Main, "btnFileOpen").PerformClick()
            Assert.Equal(8, Find(Of DataGridView)(s.Main, "dgvSekkei01").RowCount)
            Assert.Equal("20.0", Find(Of DataGridView)(s.Main, "dgvSekkei01")("c", 2).FormattedValue)
            Assert.Equal("読み込み完了: 線路情報の読み込みが完了しました。", s.Modal.Messages.Last())
        End Using
    End Sub

    ''' <summary>FrmKS saves as a new file; once that file is opened, 上書き保存 writes the changes to it.</summary>
    <Fact>
    Public Sub ChecksSaveAsAndOverwriteTheOpenedFile()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "延線上書き.ens")
        IO.File.Delete(path)
        Using s As New Screens()
            s.FillConditions()
            s.ToKS(Sub(f) Find(Of Button)(f, "btnSave").PerformClick()).File(path)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            s.File(path)
            Find(Of Button)(s.Main, "btnFileOpen").PerformClick()
            Find(Of TextBox)(s.Main, "txtKentouKouteiName").Text = "上書き工程"
            s.ToKS(Sub(f) MenuItem(f, "tspFileOverWrite").PerformClick())
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            Assert.True(s.Modal.Messages.Contains("上書き保存: " & path & "に上書き保存しました。"), String.Join(",", s.Shown))
        End Using
        Using dlg As New OpenFileDialog With {.FileName = path}
            Assert.Equal("上書き工程", DirectCast(ClsFIO.OpenFromBinaryFile(dlg), PreserveDataSylerex).KouteiName)
        End Using
    End Sub

    ''' <summary>Check 5 waits for a wind speed; a check run is marked in blue and allows the summary print.</summary>
    <Fact>
    Public Sub ChecksRunWithWhatTheyNeed()
        Dim marked = Color.Empty, printable = False
        Using s As New Screens()
            s.FillConditions()
            s.ToKS(Sub(f)
                       Find(Of RadioButton)(f, "rdo5").Checked = True
                       Find(Of Button)(f, "btnKentou").PerformClick()
                       Screens.Check(f, 1)
                       marked = Find(Of Label)(f, "lblSelect1").ForeColor
                       printable = Find(Of Button)(f, "btnKentouIchiranPrint").Enabled
                   End Sub)
            s.At(Of FrmK_ETUSK)(Sub(f)
                                End Sub)
            Find(Of Button)(s.Main, "btnCalc").PerformClick()
            Assert.Equal("風速の未入力: 風速を入力してください。", s.Modal.Messages(0))
            Assert.Equal({"FrmNHT", "FrmEHT", "FrmESPT", "FrmKS", "FrmK_ETUSK"}, s.Shown)
        End Using
        Assert.Equal(Color.Blue, marked)
        Assert.True(printable)
    End Sub

    ''' <summary>
    ''' From FrmKS: 再設定 back to the conditions, Td変更 back to FrmNHT, メインメニューへ closes the
    ''' conditions too; the conditions screen shown modally, as the menu shows it.
    ''' </summary>
    <Fact>
    Public Sub ChecksGoBackToTheConditionsTheTdOrTheMenu()
        Dim conditionsAgain = False, nhtAgain = False
        Using s As New Screens(True)
            s.At(Of FrmSylerexMain)(
                Sub(main)
                    Find(Of RadioButton)(main, "rdoCgs").PerformClick()
                    s.FillConditions()
                    Dim calc = Find(Of Button)(main, "btnCalc")
                    s.ToKS(Sub(f) Find(Of Button)(f, "btnReSetting").PerformClick())
                    calc.PerformClick()
                    conditionsAgain = main.Visible AndAlso main.Enabled

                    s.At(Of FrmNHT)(Sub(f)
                                        Screens.PayOut(f, "2200")
                                        Screens.Click(f, "btnNext")
                                        nhtAgain = f.Visible AndAlso f.Enabled
                                    End Sub)
                    s.Through(Of FrmEHT)().Through(Of FrmESPT)()
                    s.At(Of FrmKS)(Sub(f) Find(Of Button)(f, "btnTdChange").PerformClick())
                    calc.PerformClick()

                    s.ToKS(Sub(f) Find(Of Button)(f, "btntspGoBackToMainMenu").PerformClick())
                    calc.PerformClick()
                End Sub)
            Assert.Equal(DialogResult.Cancel, s.Main.ShowDialog())
            Assert.Equal(3, s.Modal.Messages.Count)
        End Using
        Assert.True(conditionsAgain)
        Assert.True(nhtAgain)
    End Sub
End Class
