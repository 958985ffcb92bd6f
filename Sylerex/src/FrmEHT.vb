' Shows the horizontal tension during stringing for each span and rope, and lets the user step
' back to FrmNHT or on to FrmESPT. On Load it computes the result table in CGS units from data
' held by the shared FrmSylerexMain and FrmNHT instances, then derives an SI copy by converting
' every numeric cell. The unit setting picks which table fills the grid and the per-column maximum
' labels. Unused rope columns are greyed, and rows flagged "≦" turn red and disable Next. The
' result grid and the rope list grid mirror each other's column and row selection.
Imports Cls.ClsMy
Imports Cls.ClsCalc

Public Class FrmEHT
    '*****************************************
    '*  計算データ
    '*****************************************
    '計算結果
    Dim _dtSylerexSuiheiTension_Cgs As DataTable
    ''' <summary>
    ''' Filled once in CalcSylerexSuiheiTyouryoku by copying the CGS table and converting it, so
    ''' both tables keep the same rows and columns. Both stay Nothing until Load has run.
    ''' </summary>
    Dim _dtSylerexSuiheiTension_Si As DataTable

    ''' <summary>
    ''' The constructor stores the newest instance here so other forms can reach the live form and
    ''' its result tables; each new FrmEHT replaces it.
    ''' </summary>
    Public Shared Property IstFrmEHTension() As FrmEHT
        Get
            Return _IstFrmEHTension
        End Get
        Set(ByVal Value As FrmEHT)
            _IstFrmEHTension = Value
        End Set
    End Property
    Private Shared _IstFrmEHTension As FrmEHT


    ' 前画面へ戻るときは終了確認を行わない
    Private _Pref As Boolean = False

#Region "コンストラクタ"
    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '起動コンストラクタ
        IstFrmEHTension = Me
        ' My.Settings.tani True means SI. It is read once here, so the unit suffix in the group
        ' box title does not follow a later change to the setting.
        If My.Settings.tani Then
            gbxSylerexSuiheiTyouryoku.Text &= "【SI単位系[kN]】"
        Else
            gbxSylerexSuiheiTyouryoku.Text &= "【CGS単位系[kgf]】"
        End If
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 延線時水平張力データテーブルを返す
    ''' </summary>
    Default Public ReadOnly Property DtSylerexSuiheiT(ByVal si As Boolean) As DataTable
        Get
            ' Returns a DataTable.Copy, so callers get their own rows and edits never reach the
            ' tables shown in the grid.
            If si Then
                Return _dtSylerexSuiheiTension_Si.Copy
            Else
                Return _dtSylerexSuiheiTension_Cgs.Copy
            End If
        End Get
    End Property
#End Region

#Region "フォームイベント"
    '***************************************************************
    '　フォームイベント
    '***************************************************************
    ''' <summary>
    ''' エンターキーでフォーカスを順に移動
    ''' </summary>
    Private Sub FrmSylerexMain_KeyDown(ByVal sender As System.Object, _
                                     ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Enter moves focus forward and Shift+Enter moves it back. This needs KeyPreview, which
        ' Setting turns on, so the form sees the key before the focused control.
        If e.KeyCode = Keys.Enter Then
            Dim flg As Boolean = False
            ' Grids and combo box editors keep their own Enter handling, so focus is not moved
            ' away from them.
            If TypeOf Me.ActiveControl Is DMSylerexSekou.DataGridView_Cust _
            OrElse TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                flg = True
            End If
            If Not flg Then
                Dim tf As Boolean = Not (e.Modifiers = Keys.Shift)
                Me.SelectNextControl(Me.ActiveControl, tf, True, True, True)
            End If
        End If
    End Sub

    Private Sub FrmSylerexHorizontalTension_Load(ByVal sender As Object,
                                               ByVal e As System.EventArgs) _
                                               Handles MyBase.Load
        '========================================
        '　画面の初期設定
        '========================================
        Setting()
        '========================================
        '　延線時水平張力計算
        '========================================
        CalcSylerexSuiheiTyouryoku()
        '========================================
        '　使用ロープDGV
        '========================================
        DgvRopeSetting()
    End Sub

    Private Sub Setting()
        ' Opens at the previous form's position. PrefMove copies the position back, so moving
        ' between forms keeps the window in one place.
        Me.Location = FrmNHT.IstFrmNHTension.Location
        Me.Icon = MyIcon
        Me.KeyPreview = True
    End Sub

    Private Sub btnPre_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles btnPre.Click
        PrefMove()
    End Sub
    Public Sub PrefMove(Optional ByVal visible As Boolean = True)
        ' Set before closing so FormClosing skips the exit prompt on the way back to FrmNHT.
        _Pref = True
        '前画面に戻る
        If visible Then
            ' With visible False, FrmNHT stays hidden and the caller decides what to show next.
            FrmNHT.IstFrmNHTension.Location = Me.Location
            FrmNHT.IstFrmNHTension.Visible = True
        End If
        ' モーダル画面は DialogResult で閉じる: Mono は別のモーダル画面が表示中の Close を
        ' 無視する（FrmKS から戻るとき）
        Me.DialogResult = DialogResult.Cancel
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles btnNext.Click
        '簡単設計計算　**************************************
        Dim frm As New FrmESPT
        ' ShowDialog with this form as owner blocks until FrmESPT closes. An error from it is
        ' shown in a message box rather than ending the program.
        Try
            frm.ShowDialog(Me)
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.Message, _
                                          "エラー", _
                                          MessageBoxButtons.OK, _
                                          MessageBoxIcon.Error)
        Finally
            ' A form shown with ShowDialog is not disposed on close, so it is released here on
            ' every path.
            frm.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' フォームを閉じるときに発生する
    ''' </summary>
    Private Sub FrmSylerexHorizontalTension_FormClosing(ByVal sender As Object, _
                                                      ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                                      Handles Me.FormClosing
        ' Prompts only when the user closes the window directly. Going back sets _Pref, and an
        ' exit already confirmed sets AppExit.
        If Not _Pref AndAlso Not Cls.ClsMy.AppExit Then
            Dim ret As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了します。よろしいですか？", _
                                          "プログラムの終了", _
                                          MessageBoxButtons.YesNo, _
                                          MessageBoxIcon.Question, _
                                          MessageBoxDefaultButton.Button2)
            '「はい」が選択されたとき
            If ret = DialogResult.Yes Then
                'アプリケーションを終了する
                Cls.ClsMy.AppExit = True
                ' AppExit is set before Application.Exit, which raises FormClosing on the open
                ' forms, so the check above does not prompt a second time.
                Application.Exit()
            ElseIf ret = DialogResult.No Then
                ' With Yes/No buttons only these two results can come back. No cancels the close
                ' and leaves the form open.
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' FrmNHT is hidden only once this form is on screen, so there is no moment when neither window
    ''' is visible.
    ''' </summary>
    Private Sub FrmSylerexHorizontalTension_Shown(ByVal sender As Object,
                                                ByVal e As System.EventArgs) Handles Me.Shown

        '前画面非表示
        FrmNHT.IstFrmNHTension.Visible = False
    End Sub

#End Region

#Region "計算"
    '***************************************************************
    '　計算処理
    '***************************************************************
    Private Sub CalcSylerexSuiheiTyouryoku()
        ' Reads the shared instances directly, so FrmSylerexMain and FrmNHT must already hold
        ' their computed tables when this form loads.
        Dim frmMain As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain
        ' frmNHTension(False) and DtDHikidashiT(False) ask FrmNHT for its CGS tables. The
        ' calculation always runs in CGS, and SI is derived afterwards.
        Dim frmNHTension As FrmNHT = FrmNHT.IstFrmNHTension

        '延線時水平張力計算　*************************************************************************************
        _dtSylerexSuiheiTension_Cgs = CalcEnsenjiTyoRyokuDist(frmMain.DtSylerex, _
                                                            frmMain.DtSekkeiJyouken02, _
                                                            frmMain.DtSekkeiJyouken03.Rows(0), _
                                                            frmNHTension(False), _
                                                            frmNHTension.DtDHikidashiT(False), _
                                                            frmMain.DtShijitenHosei)
        'CGS単位のテーブルをコピー
        _dtSylerexSuiheiTension_Si = _dtSylerexSuiheiTension_Cgs.Copy

        'テーブル単位変更
        For i As Integer = 0 To _dtSylerexSuiheiTension_Si.Rows.Count - 1
            ' Starts at column 1, skipping column 0, and skips the "＊" column, so only tension
            ' values are passed through TaniTrans CgsToSi.
            For c As Integer = 1 To _dtSylerexSuiheiTension_Si.Columns.Count - 1
                ' The "＊" column holds a marker such as "≦" rather than a number, so
                ' Convert.ToDecimal would fail on it.
                If _dtSylerexSuiheiTension_Si.Columns(c).ColumnName <> "＊" Then
                    _dtSylerexSuiheiTension_Si.Rows(i).Item(c) = TaniTrans(Convert.ToDecimal(_dtSylerexSuiheiTension_Si.Rows(i).Item(c)), Cls.ClsMy.TaniTrans_Type.CgsToSi)
                End If
            Next
        Next

        'ラベルテキスト設定
        If My.Settings.tani Then
            ' SI values are shown with four decimals and CGS values with two, matching the grid
            ' column formats set in DgvEHTSetting.
            lblTo1Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Si.Columns.Item("Toh1"), True).ToString("0.0000")
            lblTo2Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Si.Columns.Item("Toh2"), True).ToString("0.0000")
            lblTo3Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Si.Columns.Item("Toh3"), True).ToString("0.0000")
            lblTo4Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Si.Columns.Item("Toh4"), True).ToString("0.0000")
            lblTooMax.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Si.Columns.Item("Toh0"), True).ToString("0.0000")
            lblTohMax.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Si.Columns.Item("Toh"), True).ToString("0.0000")
        Else
            lblTo1Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Cgs.Columns.Item("Toh1"), True).ToString("0.00")
            lblTo2Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Cgs.Columns.Item("Toh2"), True).ToString("0.00")
            lblTo3Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Cgs.Columns.Item("Toh3"), True).ToString("0.00")
            lblTo4Max.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Cgs.Columns.Item("Toh4"), True).ToString("0.00")
            lblTooMax.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Cgs.Columns.Item("Toh0"), True).ToString("0.00")
            lblTohMax.Text = ScopeMaxValue(_dtSylerexSuiheiTension_Cgs.Columns.Item("Toh"), True).ToString("0.00")
        End If

        'DGV設定
        DgvEHTSetting()
    End Sub

    ''' <summary>
    ''' DGV設定
    ''' </summary>
    Private Sub DgvEHTSetting()
        '結果表示dgv
        With dgvSylerexTyoryoku
            'データソース設定
            If My.Settings.tani Then
                .DataSource = _dtSylerexSuiheiTension_Si
            Else
                .DataSource = _dtSylerexSuiheiTension_Cgs
            End If

            '選択カラー設定（選択時カラー）
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(&HE6, &HFF, &HFF)

            '***************************************************************
            '　DataGridView列の幅を設定
            '***************************************************************
            Dim frmMain As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain
            '不足スカラー値
            Select Case frmMain.DtSekkeiJyouken02.Rows.Count
                ' The row count of DtSekkeiJyouken02 is the number of ropes: the pulling rope plus
                ' attached ropes. With 2 rows only Toh0 and Toh1 hold data, so To2 to To4 are
                ' greyed. Five rows fall through with every column in use. This overwrites the max
                ' labels, so it must run after they are filled in CalcSylerexSuiheiTyouryoku.
                Case 2
                    lblTo2Max.BackColor = Color.Silver
                    lblTo2Max.Text = "―――――"
                    dgvSylerexTyoryoku.Columns("Toh2").DefaultCellStyle.BackColor = Color.Silver
                    lblTo3Max.BackColor = Color.Silver
                    lblTo3Max.Text = "―――――"
                    dgvSylerexTyoryoku.Columns("Toh3").DefaultCellStyle.BackColor = Color.Silver
                    lblTo4Max.BackColor = Color.Silver
                    lblTo4Max.Text = "―――――"
                    dgvSylerexTyoryoku.Columns("Toh4").DefaultCellStyle.BackColor = Color.Silver
                Case 3
                    lblTo3Max.BackColor = Color.Silver
                    lblTo3Max.Text = "―――――"
                    dgvSylerexTyoryoku.Columns("Toh3").DefaultCellStyle.BackColor = Color.Silver
                    lblTo4Max.BackColor = Color.Silver
                    lblTo4Max.Text = "―――――"
                    dgvSylerexTyoryoku.Columns("Toh4").DefaultCellStyle.BackColor = Color.Silver
                Case 4
                    lblTo4Max.BackColor = Color.Silver
                    lblTo4Max.Text = "―――――"
                    dgvSylerexTyoryoku.Columns("Toh4").DefaultCellStyle.BackColor = Color.Silver
            End Select

            'Column幅設定
            For c As Integer = 0 To .Columns.Count - 1
                ' "No～No" gets 120 and "＊" gets 35. "Toh" fills whatever width is left, and every
                ' other column gets 85.
                If .Columns(c).HeaderText = "No～No" Then
                    .Columns(c).Width = 120
                ElseIf .Columns(c).HeaderText = "＊" Then
                    .Columns(c).Width = 35
                ElseIf .Columns(c).HeaderText = "Toh" Then
                    .Columns(c).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Else
                    .Columns(c).Width = 85
                End If
            Next

            'スタイル設定
            For c As Integer = 0 To .Columns.Count - 1
                ' Every column except "No～No" and "＊" is numeric. These get the same decimal
                ' format as the labels and are right-aligned.
                If .Columns(c).HeaderText <> "No～No" AndAlso _
                    .Columns(c).HeaderText <> "＊" Then
                    If My.Settings.tani Then
                        .Columns(c).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(c).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf .Columns(c).HeaderText = "＊" Then
                    .Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Columns(c).DefaultCellStyle.Font = New Font("MS UI Gothic", 10, FontStyle.Bold, GraphicsUnit.Point, Convert.ToByte(128))
                Else
                    .Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End If
            Next

            '離隔検討
            Dim okNg As Boolean = False
            '離隔検討欄に≦がある場合、その行を赤字で表示
            For r As Integer = 0 To dgvSylerexTyoryoku.Rows.Count - 1
                ' A "≦" marker makes the whole row red and counts as a clearance shortfall. A
                ' single such row is enough to block the next step.
                If dgvSylerexTyoryoku.Rows(r).Cells("＊").Value.ToString() = "≦" Then
                    dgvSylerexTyoryoku.Rows(r).DefaultCellStyle.ForeColor = Color.Red
                    okNg = True
                End If
            Next
            '離隔不足がある場合、次へボタンを無効にする
            If okNg Then
                ' Nothing on this form enables btnNext again. The tables are computed only once,
                ' in Load.
                Me.btnNext.Enabled = False
            End If
        End With
    End Sub
    ''' <summary>
    ''' dgvRopeの設定
    ''' </summary>
    Private Sub DgvRopeSetting()
        ' One dgvRope row per DtSekkeiJyouken02 row, which is one per rope.
        With FrmSylerexMain.IstFrmSylerexMain
            '行数設定
            dgvRope.RowCount = .DtSekkeiJyouken02.Rows.Count
            Dim dtRopeFullName As DataTable = .DtWireFullName()
            ' Row r of dgvRope is labelled [to](r) and pairs with result column Toh0 to Toh4 in
            ' dgv_CellEnter. The array has five entries, so it covers at most five ropes.
            Dim [to]() As String = {"Too", "To1", "To2", "To3", "To4"}
            For r As Integer = 0 To dgvRope.Rows.Count - 1
                dgvRope.Rows(r).Cells(0).Value = [to](r)
                ' The rope's full name is taken from column 1 of the same row index in
                ' DtWireFullName, so both tables must list the ropes in the same order.
                dgvRope.Rows(r).Cells(1).Value = dtRopeFullName.Rows(r).Item(1)
            Next
        End With

        ' Clears the initial selection so no rope looks selected until the user enters a tension
        ' column.
        Me.dgvRope.CurrentCell = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' Keeps the two grids in step: a tension column selects its rope row, and a rope row selects
    ''' its tension column.
    ''' </summary>
    Private Sub dgv_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSylerexTyoryoku.CellEnter, dgvRope.CellEnter
        ' DirectCast requires both handled grids to be DataGridView_Cust.
        Dim dgv As DMSylerexSekou.DataGridView_Cust = DirectCast(sender, DMSylerexSekou.DataGridView_Cust)

        ' The Focused checks matter here. Setting CurrentCell on the other grid raises that grid's
        ' CellEnter, and because that grid is not focused, the selection does not bounce back.
        If dgv Is dgvSylerexTyoryoku AndAlso dgvSylerexTyoryoku.Focused Then
            If dgv.Columns(e.ColumnIndex).HeaderText = "Toh1" Then
                dgvRope.CurrentCell = dgvRope(0, 1)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Toh2" AndAlso dgvRope.Rows.Count >= 3 Then
                dgvRope.CurrentCell = dgvRope(0, 2)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Toh3" AndAlso dgvRope.Rows.Count >= 4 Then
                dgvRope.CurrentCell = dgvRope(0, 3)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Toh4" AndAlso dgvRope.Rows.Count >= 5 Then
                dgvRope.CurrentCell = dgvRope(0, 4)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Toh0" Then
                dgvRope.CurrentCell = dgvRope(0, 0)
            Else
                dgvRope.CurrentCell = Nothing
            End If
        ElseIf dgv Is dgvRope AndAlso dgvRope.Focused AndAlso
            dgvSylerexTyoryoku.DataSource IsNot Nothing Then
            ' Keeps the result grid's current row and moves only the column. If no cell is current
            ' yet, row 0 is used. The DataSource check above ensures the named columns exist.
            If e.RowIndex = 0 Then
                dgvSylerexTyoryoku.CurrentCell = dgvSylerexTyoryoku(dgvSylerexTyoryoku.Columns("Toh0").Index, _
                                                    If(dgvSylerexTyoryoku.CurrentCell Is Nothing, 0, _
                                                    dgvSylerexTyoryoku.CurrentRow.Index))
            ElseIf e.RowIndex = 1 Then
                dgvSylerexTyoryoku.CurrentCell = dgvSylerexTyoryoku(dgvSylerexTyoryoku.Columns("Toh1").Index, _
                                                    If(dgvSylerexTyoryoku.CurrentCell Is Nothing, 0, _
                                                    dgvSylerexTyoryoku.CurrentRow.Index))
            ElseIf e.RowIndex = 2 Then
                dgvSylerexTyoryoku.CurrentCell = dgvSylerexTyoryoku(dgvSylerexTyoryoku.Columns("Toh2").Index, _
                                                    If(dgvSylerexTyoryoku.CurrentCell Is Nothing, 0, _
                                                    dgvSylerexTyoryoku.CurrentRow.Index))
            ElseIf e.RowIndex = 3 Then
                dgvSylerexTyoryoku.CurrentCell = dgvSylerexTyoryoku(dgvSylerexTyoryoku.Columns("Toh3").Index, _
                                                    If(dgvSylerexTyoryoku.CurrentCell Is Nothing, 0, _
                                                    dgvSylerexTyoryoku.CurrentRow.Index))
            ElseIf e.RowIndex = 4 Then
                dgvSylerexTyoryoku.CurrentCell = dgvSylerexTyoryoku(dgvSylerexTyoryoku.Columns("Toh4").Index, _
                                                    If(dgvSylerexTyoryoku.CurrentCell Is Nothing, 0, _
                                                    dgvSylerexTyoryoku.CurrentRow.Index))
            End If
        End If
    End Sub

End Class
