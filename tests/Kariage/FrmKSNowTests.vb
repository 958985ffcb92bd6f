Imports System.IO
Imports Cls
Imports Kariage

Public Class FrmKSNowTests

    ''' <summary>
    ''' Tower 14 stands between span 3 (S 415.5, h 21.6, Tko 2000) and span 4 (S 388, h −12.2,
    ''' Tko 2055.14) at a line angle of 15°30', one ACSR 410 (w 1.673):
    ''' Vw = w·(415.5 + 388)/2 = 672.13, Vt = 2000·21.6/415.5 + 2055.14·12.2/388 = 168.59,
    ''' V = Vw + Vt + 100 + 80 = 1020.72; without the worker 940.72, H = (2000 + 2055.14)·sin 7.75° = 546.84,
    ''' G = √(940.72² + 546.84²) = 1088.11, sf = 4950/1088.11 = 4.55; η = atan(546.84/940.72) = 30.17°;
    ''' αd = atan(1.673·415.5/2/2000 + 21.6/415.5) = 12.72°, αe = atan(1.673·388/2/2055.14 + 12.2/388) = 10.72°,
    ''' α = 23.44°, c = cos α − sin²7.75°·(cos α + cos 2.00°) = 0.88262, φ = atan √(1/c² − 1) = 28.04°.
    ''' Of the lifted towers 14–17 (α 23.44, 15.55, 18.76, 16.28) tower 15 has the smallest α.
    ''' </summary>
    <Fact>
    Public Sub TheFourChecksGiveTheHandWorkedMaximaAndPrint()
        ' Default conditions; the later tests vary the resistance factor and the safety factor.
        Dim frm = Calculated()
        Dim seen As New Dictionary(Of String, String)
        Dim marks As New List(Of Color)
        Using modal As New Modal(DialogResult.Yes)
            modal.When(Of FrmKSNow)(Sub(k)
                                          ' All four checks run in turn, each opening its result
                                          ' screen, which the handlers below print from and leave.
                                          For Each rdo In {"rdo1", "rdo2", "rdo3", "rdo4"}
                                              Find(Of RadioButton)(k, rdo).Checked = True
                                              Find(Of Button)(k, "btnKentou").PerformClick()
                                          Next
                                          ' After the four checks every selection mark is expected
                                          ' in blue; the failing rope in the next test leaves its
                                          ' mark black.
                                          marks.AddRange({"lblSelect1", "lblSelect2", "lblSelect3", "lblSelect4"}.Select(Function(l) Find(Of Label)(k, l).ForeColor))
                                          Find(Of Button)(k, "btnKentouIchiranPrint").PerformClick()
                                          Find(Of Button)(k, "btnPref").PerformClick()
                                      End Sub)
            ' Records the named labels' texts under their own names, prints the screen's report
            ' and goes back with btnPre.
            Dim check = Sub(f As Form, labels As String())
                            For Each l In labels
                                seen(l) = Find(Of Control)(f, l).Text
                            Next
                            Find(Of Button)(f, "btnPrint").PerformClick()
                            Find(Of Button)(f, "btnPre").PerformClick()
                        End Sub
            modal.When(Of FrmK_KTUSK)(Sub(f) check(f, {"lblV1Max", "lblMaxSKajyuuTettouValue"}))
            modal.When(Of FrmK_KKDRT)(Sub(f)
                                            ' Index 0 is the rope with the 4950 cutting load,
                                            ' giving sf = 4950/1088.11 = 4.55.
                                            Find(Of ComboBox)(f, "cmbWire").SelectedIndex = 0
                                            check(f, {"lblGMax", "lblResult", "lblMaxDRopeTTettouValue"})
                                        End Sub)
            modal.When(Of FrmK_KKYK)(Sub(f) check(f, {"lblEMax"}))
            modal.When(Of FrmK_KKKKSK)(Sub(f) check(f, {"lblFaiMax", "lblMaxKinsyaSessyokuTettouValue", "lblMinKatenaryTettouValue"}))
            modal.When(Of FrmReport)(Sub(r)
                                           ' Keyed by the report title between the parentheses of
                                           ' the caption.
                                           seen(r.Text.Split("("c, ")"c)(1)) = ReportText(r)
                                           r.Close()
                                       End Sub)
            Find(Of Button)(frm, "btnKentou").PerformClick()
        End Using

        Assert.Equal("1020.72", seen("lblV1Max"))
        Assert.Equal("No.14", seen("lblMaxSKajyuuTettouValue"))
        Assert.Equal("1088.11", seen("lblGMax"))
        Assert.Equal("sf = 4.55 ≧ 3.00 ・・・OK", seen("lblResult"))
        Assert.Equal("30.17", seen("lblEMax"))
        Assert.Equal("28.04", seen("lblFaiMax"))
        Assert.Equal("No.14", seen("lblMaxKinsyaSessyokuTettouValue"))
        Assert.Equal("No.15", seen("lblMinKatenaryTettouValue"))
        Assert.All(marks, Sub(c) Assert.Equal(Color.Blue, c))
        ' Tower 14's vertical-load row: h of span 3, then Vw, Vt, V and the line angle, as worked
        ' in the summary.
        Assert.Contains("|14|  +21.6|  672.13|  168.59| 1020.72|15°30'|", seen("仮上げ時鉄塔腕金垂直荷重の検討"))
        Assert.Contains("|  940.72|  546.84| 1088.11|", seen("仮上げ時金車台付けロープ張力の検討"))
        Assert.Contains("|   30.17|", seen("金車横振れ角の検討"))
        ' αd, αe, α and φ of tower 14, in that order.
        Assert.Contains("|   12.72|   10.72|   23.44|   28.04|", seen("カテナリー角、金車接触角の検討"))
        ' Tower 15, with the smallest α of the lifted towers, is the one named for the smallest
        ' catenary angle.
        Assert.Contains("|最小カテナリー角発生鉄塔|No.15|", seen("カテナリー角、金車接触角の検討"))
        Assert.Contains("Vmax = 1020.72 [kgf] （No.14）", seen("仮上げ時検討一覧"))
        Assert.Contains("ηmax = 30.17 [°] （No.14）", seen("仮上げ時検討一覧"))
        ' The main screen stays open after the check screens close, until CloseMain ends it.
        Assert.True(frm.Visible)
        CloseMain(frm)
    End Sub

    ''' <summary>The rope check passes only when cutting load / Gmax reaches the safety factor: 4950/1088.11 = 4.55 is short of 5, 19300/1088.11 = 17.74 is not.</summary>
    <Fact>
    Public Sub AWeakRopeFailsTheCheckAndCannotBePrinted()
        ' A safety factor of 5.00, so the 4950 rope fails and the 19300 rope passes.
        Dim frm = Calculated(anzen:="5.00")
        Dim results As New List(Of String)
        Dim marks As New List(Of Color)
        ' Shared with the FrmK_KKDRT handler, which runs inside each btnKentou click and so sees
        ' the wire set just before it.
        Dim chosenWire As Integer
        Using modal As New Modal(DialogResult.Yes)
            modal.When(Of FrmKSNow)(Sub(k)
                                          Find(Of RadioButton)(k, "rdo2").Checked = True
                                          For Each wire In {0, 2}
                                              chosenWire = wire
                                              Find(Of Button)(k, "btnKentou").PerformClick()
                                              ' lblSelect2 turns blue only when the rope check
                                              ' passes; it stays black after the failing rope.
                                              marks.Add(Find(Of Label)(k, "lblSelect2").ForeColor)
                                              ' Overview printing stays disabled while the rope
                                              ' check fails.
                                              results.Add(Find(Of Button)(k, "btnKentouIchiranPrint").Enabled.ToString)
                                          Next
                                          Find(Of Button)(k, "btnPref").PerformClick()
                                      End Sub)
            modal.When(Of FrmK_KKDRT)(Sub(f)
                                            Find(Of ComboBox)(f, "cmbWire").SelectedIndex = chosenWire
                                            ' A failing result also disables btnPrint on the check
                                            ' screen.
                                            results.Add(Find(Of Label)(f, "lblResult").Text & " " & Find(Of Button)(f, "btnPrint").Enabled)
                                            Find(Of Button)(f, "btnPre").PerformClick()
                                        End Sub)
            Find(Of Button)(frm, "btnKentou").PerformClick()
        End Using
        Assert.Equal({"sf = 4.55 < 5.00 ・・・Not OK False", "False", "sf = 17.74 ≧ 5.00 ・・・OK True", "True"}, results)
        Assert.Equal({Color.Black, Color.Blue}, marks)
        CloseMain(frm)
    End Sub

    ''' <summary>The main screen is opened as the menu opens it, modal: メインメニュー ends it.</summary>
    <Fact>
    Public Sub ConditionsAreSavedAndTheMenuButtonLeavesBothScreens()
        ' This test opens the main screen itself with LINE_CODE, so it restores the databases
        ' first.
        Databases.Restore()
        Dim kar = Path.Combine(Path.GetTempPath(), "仮上げ時.kar")
        File.Delete(kar)
        Using frm As New FrmKariageMain(LINE_CODE, LINE_NAME),
              modal As New Modal(DialogResult.OK, DialogResult.OK, DialogResult.Yes)
            modal.When(Of FrmKariageMain)(Sub(m)
                                                EnterConditions(m)
                                                ' btnCalc has to run before btnKentou opens
                                                ' FrmKSNow.
                                                Find(Of Button)(m, "btnCalc").PerformClick()
                                                Find(Of Button)(m, "btnKentou").PerformClick()
                                            End Sub)
            modal.When(Of FrmKSNow)(Sub(k)
                                          Find(Of Button)(k, "btnFileSave").PerformClick()
                                          ' Asks first, then ends both FrmKSNow and the main
                                          ' screen, which ends the ShowDialog call below.
                                          Find(Of Button)(k, "btntspGoBackToMainMenu").PerformClick()
                                      End Sub)
            modal.When(Of Form)(Sub(f) AnswerFile(f, kar))
            frm.ShowDialog()
            Assert.Contains("に保存しました。", modal.Messages(1))
            Assert.Contains("メインメニューに戻ります。", modal.Messages(2))
        End Using
        Using dlg As New OpenFileDialog With {.FileName = kar}
            Dim data = DirectCast(ClsFIO.OpenFromBinaryFile(dlg), PreserveDataKariage)
            Assert.Equal(LINE_NAME, data.LineName)
            ' Seven towers, with the tension of 2000 and arm 3 from the conditions entered in the
            ' handler above.
            Assert.Equal(7, data.TettouKisuu)
            Assert.Equal("2000", data.S02KansokuKeikanKinsenT)
            Assert.Equal(3, data.S02KariageArm)
        End Using
    End Sub
End Class
