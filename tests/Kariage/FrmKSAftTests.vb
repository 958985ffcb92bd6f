Imports System.IO
Imports Cls
Imports Kariage

Public Class FrmKSAftTests

    <Fact>
    Public Sub TheWindSpeedIsCheckedBeforeItIsConfirmedAndTheConditionsSave()
        ' Calculated's teikou of 1.000 is the value read back from the saved conditions file at
        ' the end.
        Dim frm = Calculated(teikou:="1.000")
        Dim states As New List(Of String)
        Dim kar = Path.Combine(Path.GetTempPath(), "仮上げ後.kar")
        ' Removed first, so the read-back cannot pick up a file left by an earlier run.
        File.Delete(kar)
        Using modal As New Modal(DialogResult.OK, DialogResult.OK, DialogResult.Yes, DialogResult.Yes, DialogResult.OK, DialogResult.Yes)
            modal.When(Of FrmKSAft)(Sub(a)
                                          Dim wind = Find(Of TextBox)(a, "txtWindPre")
                                          Dim confirm = Find(Of Button)(a, "btnWindKakutei")
                                          Dim kentou = Find(Of Button)(a, "btnKentou")
                                          wind.Focus()
                                          ' 60 is outside 1～50; moving focus to the confirm button
                                          ' makes the box check it, refuse it and leave it empty,
                                          ' with btnKentou still off.
                                          wind.Text = "60"
                                          confirm.Focus()
                                          states.Add(wind.Text & " " & kentou.Enabled)
                                          ' Confirming the empty box gives the 未入力 message and
                                          ' changes nothing.
                                          confirm.PerformClick()
                                          wind.Text = "40"
                                          ' 40 is confirmed: WindPre takes it and btnKentou is
                                          ' enabled.
                                          confirm.PerformClick()
                                          states.Add(a.WindPre & " " & kentou.Enabled)
                                          ' Reset opens the wind panel for input again and
                                          ' disables btnKentou.
                                          Find(Of Button)(a, "btnWindReset").PerformClick()
                                          states.Add(Find(Of Panel)(a, "pnlWindPre").Enabled & " " & kentou.Enabled)
                                          ' The conditions are saved to kar; the file dialog is
                                          ' answered by the Form handler below.
                                          Find(Of Button)(a, "btnFileSave").PerformClick()
                                          ' btnPref closes this screen, so the main screen's
                                          ' btnKentou call below returns.
                                          Find(Of Button)(a, "btnPref").PerformClick()
                                      End Sub)
            modal.When(Of Form)(Sub(f) AnswerFile(f, kar))
            Find(Of Button)(frm, "btnKentou").PerformClick()
            ' The fifth message reports the save; the first two are the range refusal and the
            ' missing-wind warning.
            Assert.Contains("に保存しました。", modal.Messages(4))
            Assert.Contains("範囲:1～50", modal.Messages(0))
            Assert.Contains("想定最大風速が未入力です。", modal.Messages(1))
        End Using
        Assert.Equal({" False", "40 True", "True False"}, states)
        ' OpenFromBinaryFile reads the conditions from the dialog's FileName, kar.
        Using dlg As New OpenFileDialog With {.FileName = kar}
            Assert.Equal("1.000", DirectCast(ClsFIO.OpenFromBinaryFile(dlg), PreserveDataKariage).S02KariageKinsyaTeikouKeisuu)
        End Using
        CloseMain(frm)
    End Sub

    ''' <summary>
    ''' At 40 m/s the wind on ACSR 410 (D 28.5 mm) is Ww = 100·28.5·40²/1,600,000 = 2.85 kgf/m. Tower 15
    ''' stands straight (θ 0) between spans of 388 and 402.5 m, so its horizontal load is the wind alone:
    ''' H = 2.85·(388 + 402.5)/2 = 1126.46 kgf.
    ''' </summary>
    <Fact>
    Public Sub TheChecksAfterLiftingCarryTheWindAndPrint()
        Dim frm = Calculated(teikou:="1.000")
        Dim seen As New Dictionary(Of String, String)
        Dim pdf = Path.Combine(Path.GetTempPath(), "仮上げ後.pdf")
        File.Delete(pdf)
        Using modal As New Modal(DialogResult.Yes, DialogResult.OK, DialogResult.Yes)
            modal.When(Of FrmKSAft)(Sub(a)
                                          Find(Of TextBox)(a, "txtWindPre").Text = "40"
                                          Find(Of Button)(a, "btnWindKakutei").PerformClick()
                                          ' Checks 1 and 2 run in turn, each opening its own
                                          ' screen, which the handlers below drive.
                                          For Each rdo In {"rdo1", "rdo2"}
                                              Find(Of RadioButton)(a, rdo).Checked = True
                                              Find(Of Button)(a, "btnKentou").PerformClick()
                                          Next
                                          ' Prints the overview report, collected under its title.
                                          Find(Of Button)(a, "btnKentouIchiranPrint").PerformClick()
                                          Find(Of Button)(a, "btnPref").PerformClick()
                                      End Sub)
            modal.When(Of FrmK_KTUSK)(Sub(f)
                                            seen("wind") = Find(Of Label)(f, "lblSouteiMaxWindValue").Text
                                            Find(Of Button)(f, "btnPrint").PerformClick()
                                            Find(Of Button)(f, "btnPre").PerformClick()
                                        End Sub)
            modal.When(Of FrmK_KKDRT)(Sub(f)
                                            ' Index 2 picks the rope the overview reports as
                                            ' [3]：6×19 B種 18[mm].
                                            Find(Of ComboBox)(f, "cmbWire").SelectedIndex = 2
                                            seen("H15") = FrmK_KKDRT.IstFrmK_KKDRT(False).Rows(4)("H").ToString
                                            Find(Of Button)(f, "btnPrint").PerformClick()
                                            Find(Of Button)(f, "btnPre").PerformClick()
                                        End Sub)
            modal.When(Of FrmReport)(Sub(r)
                                           ' The report's title sits between the first pair of
                                           ' parentheses in its caption, and that text is the key
                                           ' for the collected report text.
                                           seen(r.Text.Split("("c, ")"c)(1)) = ReportText(r)
                                           ' Only the report opened from the rope-tension screen
                                           ' is saved as PDF; the others are just closed.
                                           If r.Owner Is FrmK_KKDRT.IstFrmK_KKDRT Then SavePdf(r) Else r.Close()
                                       End Sub)
            modal.When(Of Form)(Sub(f) AnswerFile(f, pdf))
            Find(Of Button)(frm, "btnKentou").PerformClick()
        End Using
        Assert.Equal("40 m/sec", seen("wind"))
        Assert.Equal("1126.46", seen("H15"))
        Assert.Contains("|想定最大風速|40 [m/sec]|", seen("仮上げ後鉄塔腕金垂直荷重の検討"))
        ' The per-metre wind load Ww of 2.85 appears in the tension report's working.
        Assert.Contains("= 2.85 [kgf/m]", seen("仮上げ後金車台付けロープ張力の検討"))
        Assert.Contains("| 1126.46|", seen("仮上げ後金車台付けロープ張力の検討"))
        Assert.Contains("|金車台付けロープ張力|[3]：6×19 B種 18[mm]", seen("仮上げ後検討一覧"))
        Assert.True(File.Exists(pdf))
        CloseMain(frm)
    End Sub
End Class
