Imports DMSylerexSekou

Public Class DlgInputTests

    <Fact>
    Public Sub TowerCountIsTakenBetweenTwoAnd58()
        Using modal As New Modal(DialogResult.Yes)
            modal.When(Of DlgInput)(Sub(d) d.BeginInvoke(Sub()
                                                             Dim box = FrmSylerexMainTests.Find(Of TextBox)(d, "txtInputValue")
                                                             For Each value In {"", "1", "59", "3"}
                                                                 box.Text = value
                                                                 FrmSylerexMainTests.Find(Of Button)(d, "btnOk").PerformClick()
                                                             Next
                                                         End Sub))
            Assert.Equal(3, DlgInput.Show2())
            Assert.Equal(3, modal.Messages.Count)
            Assert.Contains("範囲:2.00～58.00", modal.Messages(2))
        End Using
        Using modal As New Modal(DialogResult.Yes)
            modal.When(Of DlgInput)(Sub(d) d.BeginInvoke(Sub() d.Close()))
            Assert.Equal(0, DlgInput.Show2())
            Assert.Contains("新規作成の中止", modal.Messages.Single())
        End Using
    End Sub
End Class
