Public Class FrmDtSylerexView

    Private Sub FrmDtSylerexView_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Owner must be a FrmSylerexMain assigned before the form loads, or this cast or the DtSylerex
        ' access throws.
        dgvSylerexView.DataSource = CType(Owner, FrmSylerexMain).DtSylerex
        With dgvSylerexView
            'Key列の幅設定,表示
            If .Columns("Key") IsNot Nothing Then
                .Columns("Key").Width = 50
            End If

            ' Only Key is optional; every column named below must exist in DtSylerex, since a
            ' missing name returns Nothing and setting Width throws.
            .Columns("No").Width = 50
            .Columns("鉄塔番号").Width = 80
            .Columns("L1(ｍ)").Width = 70
            .Columns("L2(ｍ)").Width = 70
            .Columns("L3(ｍ)").Width = 70
            .Columns("θ(°)").Width = 60
            .Columns("θ(’)").Width = 60
            .Columns("鉄塔～鉄塔").Width = 120
            .Columns("H(ｍ)").Width = 60
            .Columns("S(ｍ)").Width = 60
            .Columns("a(ｍ)").Width = 60
            .Columns("b(ｍ)").Width = 60
            .Columns("ControlCode").Width = 100
            ' Runs after binding so the loop reaches the columns generated from the table.
            dgvSetting(dgvSylerexView)    '複数行選択(MultiSelect)禁止　等々
        End With
    End Sub

    ''複数行選択(MultiSelect)禁止の設定
    Private Sub dgvSetting(ByRef dgv As DataGridView_Cust)
        With dgv
            .AllowUserToResizeRows = False          '行高さを有効にする場合はFalse
            .AllowUserToResizeColumns = False       '列幅を有効にする場合はFalse
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .AllowUserToAddRows = False
            .MultiSelect = False
            .ImeMode = System.Windows.Forms.ImeMode.Disable 'IMEを実行不可

            Dim col As DataGridViewColumn
            For Each col In .Columns
                With col
                    .SortMode = DataGridViewColumnSortMode.NotSortable
                    .DefaultCellStyle.WrapMode = DataGridViewTriState.False
                End With
            Next col
        End With
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        Dim tb As TrackBar = CType(sender, TrackBar)
        ' Slider range 50 to 100 gives Opacity 0.5 to 1.0, for example 75 gives 0.75.
        Opacity = tb.Value / 100D
    End Sub
End Class
