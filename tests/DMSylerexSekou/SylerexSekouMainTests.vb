Imports DMSylerexSekou

''' <summary>The tower count, and the tower and span grids of a new line as FrmSylerexTop opens it.</summary>
Public Class SylerexSekouMainTests

    ''' <summary>Types text into a cell and leaves it, as a user would; False when the grid refuses it.</summary>
    Friend Shared Function Type(ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer, ByVal text As String) As Boolean
        ' BeginEdit(True) selects the cell's text, so setting the editing control's text replaces
        ' it.
        grid.CurrentCell = grid.Item(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        ' EndEdit returns False when the grid cannot commit the value, which the tests read as a
        ' refusal.
        Return grid.EndEdit()
    End Function

    Friend Shared Function Column(ByVal dt As DataTable, ByVal name As String) As String()
        ' Every row, sorted by No, with the named column turned into strings.
        Return dt.Select("", "No").Select(Function(r) r(name).ToString()).ToArray()
    End Function

    Private Shared Function NewLine(ByVal towers As Integer) As FrmSylerexMain
        ' Set before the form is built, so the new screen starts with that many tower rows plus
        ' the (E) row; NewLine(3) gives four rows.
        FrmSylerexMain.TettouCountNew = towers
        Dim f As New FrmSylerexMain(True, "test", "")
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub TowerCountIsTakenBetweenTwoAnd58()
        Using modal As New Modal(DialogResult.Yes)
            modal.When(Of DlgInput)(Sub(d)
                                        ' Empty, 1 and 59 are each refused with a message, and 3
                                        ' is accepted, so Show2 returns 3 after three messages.
                                        For Each value In {"", "1", "59", "3"}
                                            d.txtInputValue.Text = value
                                            d.btnOk.PerformClick()
                                        Next
                                    End Sub)
            Assert.Equal(3, DlgInput.Show2())
            Assert.Equal(3, modal.Messages.Count)
            ' The third message, for 59, names the 2～58 range.
            Assert.Contains("範囲:2.00～58.00", modal.Messages(2))
        End Using
        Using modal As New Modal(DialogResult.Yes)
            ' Closing the dialog without an answer cancels the new entry: Show2 returns 0 and the
            ' cancel is announced.
            modal.When(Of DlgInput)(Sub(d) d.Close())
            Assert.Equal(0, DlgInput.Show2())
            Assert.Contains("新規作成の中止", modal.Messages.Single())
        End Using
    End Sub

    <Fact>
    Public Sub TowerGridRefusesWhatItsRulesForbid()
        Using modal As New Modal(), f = NewLine(3)
            ' A full-width digit is accepted and stored as half-width; the column check below
            ' shows 12.
            Assert.True(Type(f.dgvTettou, "鉄塔番号", 0, "１2"))
            Assert.True(Type(f.dgvTettou, "鉄塔番号", 1, "13"))
            ' 12 repeats row 0's number and is not above row 1's 13, and the grid refuses it; 1#
            ' is refused as well.
            Assert.False(Type(f.dgvTettou, "鉄塔番号", 2, "12"))
            Assert.False(Type(f.dgvTettou, "鉄塔番号", 2, "1#"))
            Assert.True(Type(f.dgvTettou, "鉄塔番号", 2, "14"))
            Assert.Equal({"12", "13", "14", "―(E)―"}, Column(f.DtSylerex, "鉄塔番号"))
            ' Span labels follow the tower numbers: (D) before the first tower, (E) after the
            ' last.
            Assert.Equal({"(D)～12", "12～13", "13～14", "14～(E)"}, Column(f.DtSylerex, "鉄塔～鉄塔"))

            ' L1 above 30.00 is refused; the range is quoted in the third message.
            Assert.False(Type(f.dgvTettou, "L1(ｍ)", 0, "30.1"))
            ' 12.34 is accepted and kept to one decimal place, 12.3.
            Assert.True(Type(f.dgvTettou, "L1(ｍ)", 0, "12.34"))
            ' An empty L2 is refused, and L2 keeps its 0.0.
            Assert.False(Type(f.dgvTettou, "L2(ｍ)", 0, ""))
            Assert.False(Type(f.dgvTettou, "θ(°)", 0, "100"))
            Assert.False(Type(f.dgvTettou, "θ(’)", 0, "60"))
            Assert.True(Type(f.dgvTettou, "θ(’)", 0, "59"))
            ' Refused entries leave the earlier values; θ(°) stays 0 after 100 is refused, and
            ' θ(’) takes 59 after 60 is refused.
            Assert.Equal({"12.3", "0.0", "0", "59"}, {"L1(ｍ)", "L2(ｍ)", "θ(°)", "θ(’)"}.Select(Function(c) f.DtSylerex.Rows(0)(c).ToString()))
            Assert.Contains("範囲:0.00～30.00", modal.Messages(2))
            ' Six refusals in all (12, 1#, 30.1, empty, 100, 60), one message each.
            Assert.Equal(6, modal.Messages.Count)
        End Using
    End Sub

    ''' <summary>
    ''' Presses keys on the focused control as the keyboard does. Mono's SendKeys finds no active
    ''' window under Xvfb, so the same key events go to the form through XplatUI.SendInput.
    ''' </summary>
    Private Shared Sub Press(ByVal form As Form, ByVal keys As String)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
        ' Parse fills the private static keys queue of SendKeys from the key string.
        GetType(SendKeys).GetMethod("Parse", flags).Invoke(Nothing, {keys})
        Dim queue = DirectCast(GetType(SendKeys).GetField("keys", flags).GetValue(Nothing), Collections.Queue)
        ' The queued key events go straight to the form's handle, and the queue is cleared
        ' afterwards so the next call does not send them again.
        GetType(SendKeys).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("SendInput", flags).Invoke(Nothing, {form.Handle, queue})
        queue.Clear()
    End Sub

    ''' <summary>Shift+Tab in a cell being typed into keeps the value and goes back one editable cell.</summary>
    <Fact>
    Public Sub ShiftTabGoesBackACell()
        FrmSylerexMain.TettouCountNew = 2
        Using modal As New Modal(), f As New FrmSylerexMain(True, "test", "")
            modal.When(Of FrmSylerexMain)(Sub(m)
                                              m.dgvTettou.Focus()
                                              ' Focus on row 0's L2 cell, so the typed 5 starts an
                                              ' edit there.
                                              m.dgvTettou.CurrentCell = m.dgvTettou.Item("L2(ｍ)", 0)
                                              ' One key string per 100 ms tick, so the modal loop
                                              ' handles the 5 before Shift+Tab arrives.
                                              Dim keys As New Queue(Of String)({"5", "+{TAB}"})
                                              Dim wait As New Timer With {.Interval = 100, .Enabled = True}
                                              AddHandler wait.Tick, Sub()
                                                                        If keys.Count > 0 Then
                                                                            Press(m, keys.Dequeue())
                                                                        Else
                                                                            wait.Dispose()
                                                                            ' Hiding the form ends ShowDialog once both keys are
                                                                            ' sent.
                                                                            m.Hide()
                                                                        End If
                                                                    End Sub
                                          End Sub)
            ' ShowDialog runs the message loop that the timer and the key events need.
            f.ShowDialog()
            Assert.Equal("L1(ｍ)", f.dgvTettou.CurrentCell.OwningColumn.Name)
            ' The 5 was still being typed when Shift+Tab came, yet it was committed, and formatted
            ' as 5.0.
            Assert.Equal("5.0", f.dgvTettou.Item("L2(ｍ)", 0).Value.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub TowersAreAddedInsertedAndDeletedBetweenTwoAnd58()
        Using modal As New Modal(DialogResult.Yes), f = NewLine(2)
            Type(f.dgvTettou, "鉄塔番号", 0, "1")
            Type(f.dgvTettou, "鉄塔番号", 1, "3")
            ' Two towers is the minimum, so this deletion is refused with a message and all three
            ' rows stay.
            f.btnRowDelete.PerformClick()
            Assert.Equal(3, f.DtSylerex.Rows.Count)

            ' The appended tower lands before the (E) row, at index 2.
            f.btnRowAdd.PerformClick()
            Type(f.dgvTettou, "鉄塔番号", 2, "4")
            f.dgvTettou.CurrentCell = f.dgvTettou.Item("鉄塔番号", 1)
            ' The inserted row goes above the current row 1, which then takes number 2.
            f.btnRowInsert.PerformClick()
            Type(f.dgvTettou, "鉄塔番号", 1, "2")
            Assert.Equal({"1", "2", "3", "4", "5"}, Column(f.DtSylerex, "No"))
            Assert.Equal({"(D)～1", "1～2", "2～3", "3～4", "4～(E)"}, Column(f.DtSylerex, "鉄塔～鉄塔"))

            f.dgvTettou.CurrentCell = f.dgvTettou.Item("鉄塔番号", 0)
            ' Deleting the first tower is confirmed with Yes; No is renumbered and tower 2 now
            ' follows (D).
            f.btnRowDelete.PerformClick()
            Assert.Equal({"1", "2", "3", "4"}, Column(f.DtSylerex, "No"))
            Assert.Equal({"(D)～2", "2～3", "3～4", "4～(E)"}, Column(f.DtSylerex, "鉄塔～鉄塔"))
            Assert.Equal(3, f.dgvTettou.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Visible))
            ' The refused deletion and the confirmed deletion give one message each.
            Assert.Equal(2, modal.Messages.Count)
        End Using
        Using modal As New Modal(), f = NewLine(58)
            ' At 58 towers both adding and inserting are refused, each with a message naming 58;
            ' the 59 rows are the 58 towers and the (E) row.
            f.btnRowAdd.PerformClick()
            f.btnRowInsert.PerformClick()
            Assert.Equal(59, f.DtSylerex.Rows.Count)
            Assert.Equal(2, modal.Messages.Count)
            Assert.Contains("58 基", modal.Messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub SpansAreEditedOnceEveryTowerHasANumber()
        Using modal As New Modal(), f = NewLine(2)
            Type(f.dgvTettou, "鉄塔番号", 0, "1")
            ' Row 1's tower number is still empty, so btnDecide is refused and the span grid stays
            ' locked.
            f.btnDecide.PerformClick()
            Assert.False(f.dgvJyuudan.Enabled)
            Assert.Contains("【2行目】の鉄塔番号が未入力です。", modal.Messages(0))

            Type(f.dgvTettou, "鉄塔番号", 1, "2")
            ' With every tower numbered the grids swap: spans become editable and towers are
            ' locked.
            f.btnDecide.PerformClick()
            Assert.True(f.dgvJyuudan.Enabled)
            Assert.False(f.dgvTettou.Enabled)
            Assert.False(Type(f.dgvJyuudan, "H(ｍ)", 0, "-500.1"))
            Assert.True(Type(f.dgvJyuudan, "H(ｍ)", 0, "-12.5"))
            ' With S still unset, an a of 5 is refused; an S of 9.9 is refused too, while 300 is
            ' accepted.
            Assert.False(Type(f.dgvJyuudan, "a(ｍ)", 0, "5"))
            Assert.False(Type(f.dgvJyuudan, "S(ｍ)", 0, "9.9"))
            Assert.True(Type(f.dgvJyuudan, "S(ｍ)", 0, "300"))
            ' An a equal to S is refused, while 120.55 below it is taken and kept as 120.5.
            Assert.False(Type(f.dgvJyuudan, "a(ｍ)", 0, "300"))
            Assert.True(Type(f.dgvJyuudan, "a(ｍ)", 0, "120.55"))
            ' b follows as S − a: 300.0 − 120.5 = 179.5.
            Assert.Equal({"-12.5", "300.0", "120.5", "179.5"}, {"H(ｍ)", "S(ｍ)", "a(ｍ)", "b(ｍ)"}.Select(Function(c) f.DtSylerex.Rows(0)(c).ToString()))
            ' Changing S resets a and b to 0.0.
            Assert.True(Type(f.dgvJyuudan, "S(ｍ)", 0, "250"))
            Assert.Equal({"250.0", "0.0", "0.0"}, {"S(ｍ)", "a(ｍ)", "b(ｍ)"}.Select(Function(c) f.DtSylerex.Rows(0)(c).ToString()))

            ' btnTettouTwSet swaps back: towers editable, spans locked.
            f.btnTettouTwSet.PerformClick()
            Assert.True(f.dgvTettou.Enabled)
            Assert.False(f.dgvJyuudan.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ConditionDiagramsOpenOnceBesideTheForm()
        Using modal As New Modal(), f = NewLine(2)
            Type(f.dgvTettou, "鉄塔番号", 0, "1")
            Type(f.dgvTettou, "鉄塔番号", 1, "2")
            ' Each diagram button is pressed twice, and btnDecide in between enables the span
            ' side; only one dialog of each kind may open.
            For Each button In {f.btnJyoukenZu01, f.btnJyoukenZu01, f.btnDecide, f.btnJyoukenZu02, f.btnJyoukenZu02}
                button.PerformClick()
            Next
            Assert.Equal({"DlgTettouJyoukenZu", "DlgJyuudanJyoukenZu"}, f.OwnedForms.Select(Function(d) d.GetType().Name))
            For Each d In f.OwnedForms
                d.Close()
            Next
            ' Closing the owned dialogs clears the OpenUp flag of both dialog classes.
            Assert.False(DlgTettouJyoukenZu.OpenUp OrElse DlgJyuudanJyoukenZu.OpenUp)
        End Using
    End Sub
End Class
