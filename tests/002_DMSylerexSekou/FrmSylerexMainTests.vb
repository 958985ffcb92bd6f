Imports DMSylerexSekou

''' <summary>The tower and span grids of a new line, as FrmSylerexTop opens it.</summary>
Public Class FrmSylerexMainTests

    Friend Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Types text into a cell and leaves it, as a user would; False when the grid refuses it.</summary>
    Friend Shared Function Type(ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer, ByVal text As String) As Boolean
        grid.CurrentCell = grid.Item(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        Return grid.EndEdit()
    End Function

    Private Shared Function NewLine(ByVal towers As Integer) As FrmSylerexMain
        FrmSylerexMain.TettouCountNew = towers
        Dim f As New FrmSylerexMain(True, "test", "")
        f.Show()
        Return f
    End Function

    Private Shared Function Column(ByVal f As FrmSylerexMain, ByVal name As String) As String()
        Return f.DtSylerex.Select("", "No").Select(Function(r) r(name).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub TowerGridRefusesWhatItsRulesForbid()
        Using modal As New Modal(), f = NewLine(3)
            Dim grid = Find(Of DataGridView)(f, "dgvTettou")
            Assert.True(Type(grid, "鉄塔番号", 0, "１2"))
            Assert.True(Type(grid, "鉄塔番号", 1, "13"))
            Assert.False(Type(grid, "鉄塔番号", 2, "12"))
            Assert.False(Type(grid, "鉄塔番号", 2, "1#"))
            Assert.True(Type(grid, "鉄塔番号", 2, "14"))
            Assert.Equal({"12", "13", "14", "―(E)―"}, Column(f, "鉄塔番号"))
            Assert.Equal({"(D)～12", "12～13", "13～14", "14～(E)"}, Column(f, "鉄塔～鉄塔"))

            Assert.False(Type(grid, "L1(ｍ)", 0, "30.1"))
            Assert.True(Type(grid, "L1(ｍ)", 0, "12.34"))
            Assert.False(Type(grid, "L2(ｍ)", 0, ""))
            Assert.False(Type(grid, "θ(°)", 0, "100"))
            Assert.False(Type(grid, "θ(’)", 0, "60"))
            Assert.True(Type(grid, "θ(’)", 0, "59"))
            Assert.Equal({"12.3", "0.0", "0", "59"}, {"L1(ｍ)", "L2(ｍ)", "θ(°)", "θ(’)"}.Select(Function(c) f.DtSylerex.Rows(0)(c).ToString()))
            Assert.Contains("範囲:0.00～30.00", modal.Messages(2))
            Assert.Equal(6, modal.Messages.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TowersAreAddedInsertedAndDeletedBetweenTwoAnd58()
        Using modal As New Modal(DialogResult.Yes), f = NewLine(2)
            Dim grid = Find(Of DataGridView)(f, "dgvTettou")
            Type(grid, "鉄塔番号", 0, "1")
            Type(grid, "鉄塔番号", 1, "3")
            Find(Of Button)(f, "btnRowDelete").PerformClick()
            Assert.Equal(3, f.DtSylerex.Rows.Count)

            Find(Of Button)(f, "btnRowAdd").PerformClick()
            Type(grid, "鉄塔番号", 2, "4")
            grid.CurrentCell = grid.Item("鉄塔番号", 1)
            Find(Of Button)(f, "btnRowInsert").PerformClick()
            Type(grid, "鉄塔番号", 1, "2")
            Assert.Equal({"1", "2", "3", "4", "5"}, Column(f, "No"))
            Assert.Equal({"(D)～1", "1～2", "2～3", "3～4", "4～(E)"}, Column(f, "鉄塔～鉄塔"))

            grid.CurrentCell = grid.Item("鉄塔番号", 0)
            Find(Of Button)(f, "btnRowDelete").PerformClick()
            Assert.Equal({"1", "2", "3", "4"}, Column(f, "No"))
            Assert.Equal({"(D)～2", "2～3", "3～4", "4～(E)"}, Column(f, "鉄塔～鉄塔"))
            Assert.Equal(3, grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Visible))
            Assert.Equal(2, modal.Messages.Count)
        End Using
        Using modal As New Modal(), f = NewLine(58)
            Find(Of Button)(f, "btnRowAdd").PerformClick()
            Find(Of Button)(f, "btnRowInsert").PerformClick()
            Assert.Equal(59, f.DtSylerex.Rows.Count)
            Assert.Equal(2, modal.Messages.Count)
            Assert.Contains("58 基", modal.Messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub SpansAreEditedOnceEveryTowerHasANumber()
        Using modal As New Modal(), f = NewLine(2)
            Dim towers = Find(Of DataGridView)(f, "dgvTettou")
            Dim spans = Find(Of DataGridView)(f, "dgvJyuudan")
            Type(towers, "鉄塔番号", 0, "1")
            Find(Of Button)(f, "btnDecide").PerformClick()
            Assert.False(spans.Enabled)
            Assert.Contains("【2行目】の鉄塔番号が未入力です。", modal.Messages(0))

            Type(towers, "鉄塔番号", 1, "2")
            Find(Of Button)(f, "btnDecide").PerformClick()
            Assert.True(spans.Enabled)
            Assert.False(towers.Enabled)
            Assert.False(Type(spans, "H(ｍ)", 0, "-500.1"))
            Assert.True(Type(spans, "H(ｍ)", 0, "-12.5"))
            Assert.False(Type(spans, "a(ｍ)", 0, "5"))
            Assert.False(Type(spans, "S(ｍ)", 0, "9.9"))
            Assert.True(Type(spans, "S(ｍ)", 0, "300"))
            Assert.False(Type(spans, "a(ｍ)", 0, "300"))
            Assert.True(Type(spans, "a(ｍ)", 0, "120.55"))
            Assert.Equal({"-12.5", "300.0", "120.5", "179.5"}, {"H(ｍ)", "S(ｍ)", "a(ｍ)", "b(ｍ)"}.Select(Function(c) f.DtSylerex.Rows(0)(c).ToString()))
            Assert.True(Type(spans, "S(ｍ)", 0, "250"))
            Assert.Equal({"250.0", "0.0", "0.0"}, {"S(ｍ)", "a(ｍ)", "b(ｍ)"}.Select(Function(c) f.DtSylerex.Rows(0)(c).ToString()))

            Find(Of Button)(f, "btnTettouTwSet").PerformClick()
            Assert.True(towers.Enabled)
            Assert.False(spans.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ConditionDiagramsOpenOnceBesideTheForm()
        Using modal As New Modal(), f = NewLine(2)
            Dim towers = Find(Of DataGridView)(f, "dgvTettou")
            Type(towers, "鉄塔番号", 0, "1")
            Type(towers, "鉄塔番号", 1, "2")
            For Each name In {"btnJyoukenZu01", "btnJyoukenZu01", "btnDecide", "btnJyoukenZu02", "btnJyoukenZu02"}
                Find(Of Button)(f, name).PerformClick()
            Next
            Assert.Equal({"DlgTettouJyoukenZu", "DlgJyuudanJyoukenZu"}, f.OwnedForms.Select(Function(d) d.GetType().Name))
            Assert.All(f.OwnedForms, Sub(d) Assert.Contains(d.Controls.OfType(Of PictureBox)(), Function(p) p.Image IsNot Nothing))
            For Each d In f.OwnedForms
                d.Close()
            Next
            Assert.False(DlgTettouJyoukenZu.OpenUp OrElse DlgJyuudanJyoukenZu.OpenUp)
        End Using
    End Sub
End Class
