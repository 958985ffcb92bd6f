' Shows the horizontal tension each rope needs and collects an exit tension value for each
' attached rope before opening FrmEHT. On load it lists the ropes, computes the tension table in
' CGS from the main form's tables, and derives an SI copy. It shows a value per column in labels,
' binds the grid for the unit chosen by My.Settings.tani, and builds an editable input table in
' that unit. The two upper grids keep their selection in step through one shared CellEnter
' handler. Next fills the input table for the other unit and shows FrmEHT modally. Back and a
' failed calculation go through PrefMove, which sets _Pref so the exit prompt is skipped.
Imports Cls
Imports Gslsn08.Win.Forms
Imports PLCMessage

Public Class FrmNHT

    ''' <summary>
    ''' Tension table as returned by ClsCalc, and its SI counterpart, which is a copy converted cell
    ''' by cell, so both have the same rows and columns.
    ''' </summary>
    Private _dtSuiheiTensionCgs As DataTable
    Private _dtSuiheiTensionSi As DataTable

    ''' <summary>
    ''' Input tables for the exit tension. Only the one matching My.Settings.tani is built at load;
    ''' the other stays Nothing until btnNext_Click converts and copies it.
    ''' </summary>
    Private _dtDHikidashiT_Cgs As DataTable     'CGS単位の値の入ったテーブル
    Private _dtDHikidashiT_Si As DataTable      'SI単位の値の入ったテーブル

    ''' <summary>
    ''' Returns a DataTable.Copy, so callers cannot change the form's tables. Asking for the unit
    ''' whose table has not been built yet fails, because that field is still Nothing.
    ''' </summary>
    Public ReadOnly Property DtDHikidashiT(si As Boolean) As DataTable
        Get
            If si Then
                Return _dtDHikidashiT_Si.Copy
            Else
                Return _dtDHikidashiT_Cgs.Copy
            End If
        End Get
    End Property

    ''' <summary>
    ''' Holds the most recently constructed instance, set in New, so other code can reach this form
    ''' without a reference.
    ''' </summary>
    Private Shared _IstFrmNHTension As FrmNHT
    Public Shared ReadOnly Property IstFrmNHTension As FrmNHT
        Get
            Return _IstFrmNHTension
        End Get
    End Property
    ''' <summary>
    ''' Default property, so an instance can be indexed as frm(True) for the SI table or frm(False)
    ''' for CGS; each call returns a fresh copy.
    ''' </summary>
    Default Public ReadOnly Property DtSuiheiT(si As Boolean) As DataTable
        Get
            If si Then
                Return _dtSuiheiTensionSi.Copy
            Else
                Return _dtSuiheiTensionCgs.Copy
            End If
        End Get
    End Property

    Public Sub New()
        InitializeComponent()

        _IstFrmNHTension = Me

        ' tani True means SI throughout this form; the group box caption gets the matching unit
        ' suffix once, at construction.
        With My.Settings
            If .tani Then
                gbxSuiheiTyoryoku.Text &= "【SI単位系[kN]】"
            Else
                gbxSuiheiTyoryoku.Text &= "【CGS単位系[kgf]】"
            End If
        End With
    End Sub


    ''' <summary>
    ''' Order matters. CalcNeedSuiheiTyouryoku fills the max labels, then its call to DgvNHTSetting
    ''' replaces unused ones with dashes, and the validation handler later compares input against
    ''' those label texts. If the calculation aborts, the remaining steps still run, and Shown then
    ''' closes the form.
    ''' </summary>
    Private Sub FrmNeedHorizontalTension_Load(sender As Object, e As EventArgs) Handles Me.Load
        Setting()

        Call DgvRopeSetting()

        Call CalcNeedSuiheiTyouryoku()


        Call DgvDHikidashiTSetting()

    End Sub

    Private Sub Setting()
        '---------------
        '各コントロール
        '---------------
        Me.Icon = ClsMy.MyIcon
        ' Lets the form receive key events before the focused control does.
        Me.KeyPreview = True

        ' Opens at the main form's position so the two screens swap in place; PrefMove copies the
        ' position back.
        Me.Location = FrmSylerexMain.IstFrmSylerexMain.Location
    End Sub

    ''' <summary>水平張力の算出</summary>
    Private Sub CalcNeedSuiheiTyouryoku()
        ' Computes the tensions once in CGS, then converts a copy to SI for display.
        Dim enm As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain

        ' Main form tables are read directly; DtSekkeiJyouken03 supplies only its first row.
        _dtSuiheiTensionCgs = ClsCalc.CalcSuiheiTyoRyokuDist(enm.DtSylerex, enm.DtSekkeiJyouken02, enm.DtSekkeiJyouken03.Rows(0), enm.DtShijitenHosei)

        ' Copy duplicates structure and values, so converting the SI table below leaves the CGS
        ' table unchanged.
        _dtSuiheiTensionSi = _dtSuiheiTensionCgs.Copy


#Region "//////////////// SI単位変換 ／／／／／／／／／／／／／"
        '-------------------------
        'SI単位変換 [cgs -> SI]
        '-------------------------
        Dim dcTmp As Decimal '表示値判定用
        ' Despite its name, icol walks rows. icol2 starts at 2, so the first two columns are left
        ' as they are, and every later column must hold a value CDec accepts.
        For icol As Integer = 0 To _dtSuiheiTensionCgs.Rows.Count - 1
            For icol2 As Integer = 2 To _dtSuiheiTensionCgs.Columns.Count - 1
                dcTmp = ClsMy.TaniTrans(CDec(_dtSuiheiTensionSi.Rows(icol)(icol2)), ClsMy.TaniTrans_Type.cgs_To_Si_Ten) '[SI]単位変換
                ' A single converted value above 99.99 stops the whole conversion; 99.99 itself
                ' passes. Rows already converted stay converted, and neither label nor grid is
                ' filled on this path.
                If dcTmp > 99.99D Then    '表示上限値より大きいとき
                    Call S005Gasen.MSG_HorizontalTensionCalcError()
                    ' PrefMove sets _Pref and DialogResult, so the form closes once shown instead
                    ' of asking whether to exit.
                    Call PrefMove()
                    Return          '//////// 終了 ////////
                Else
                    _dtSuiheiTensionSi.Rows(icol)(icol2) = dcTmp
                End If
            Next
        Next
#End Region

        '-------------
        ' 必要張力表示
        '-------------
        If My.Settings.tani Then    'SI単位系の時
            'Max値張表示
            Me.lblTohMax.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionSi.Columns("Toh"), True).ToString("0.0000")
            Me.lblTdhMax.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionSi.Columns("Tdh"), True).ToString("0.0000")
            Me.lblTd1Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionSi.Columns("Td1"), True).ToString("0.0000")
            Me.lblTd2Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionSi.Columns("Td2"), True).ToString("0.0000")
            Me.lblTd3Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionSi.Columns("Td3"), True).ToString("0.0000")
            Me.lblTd4Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionSi.Columns("Td4"), True).ToString("0.0000")
        Else    'Cgs単位系の時
            'Max値張表示
            Me.lblTohMax.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionCgs.Columns("Toh"), True).ToString("0.00")
            Me.lblTdhMax.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionCgs.Columns("Tdh"), True).ToString("0.00")
            Me.lblTd1Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionCgs.Columns("Td1"), True).ToString("0.00")
            Me.lblTd2Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionCgs.Columns("Td2"), True).ToString("0.00")
            Me.lblTd3Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionCgs.Columns("Td3"), True).ToString("0.00")
            Me.lblTd4Max.Text = ClsMy.ScopeMaxValue(_dtSuiheiTensionCgs.Columns("Td4"), True).ToString("0.00")
        End If

        ' Runs after the labels are filled, because for fewer ropes it replaces some label texts
        ' with dashes; in the other order the max values would overwrite the dashes.
        Call DgvNHTSetting()        '水平張力データグリッドビューの設定
    End Sub

    Private Sub DgvNHTSetting()
        Dim enm As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain
        With Me.dgvNeedTyoryoku
            If My.Settings.tani Then        'SI単位系のとき
                ' Only the table for the active unit is bound; the other table is still filled and
                ' reachable through DtSuiheiT.
                .DataSource = _dtSuiheiTensionSi
            Else
                .DataSource = _dtSuiheiTensionCgs
            End If
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)


#Region "隙間を作る部分を[Silver]で着色する"
            'ロープ施設数別の処理
            If enm.DtSekkeiJyouken02.Rows.Count = 2 Then
                ' Branch is chosen by the row count of DtSekkeiJyouken02. Two rows grey out Td2 to
                ' Td4, three rows grey out Td3 and Td4, four rows grey out only Td4, and any other
                ' count greys nothing. The same count sets the rope grid's rows, so the greyed
                ' columns are those with no rope row.
                Me.lblTd2Max.BackColor = Color.Silver : Me.lblTd2Max.Text = "―――――" : Me.dgvNeedTyoryoku.Columns("Td2").DefaultCellStyle.BackColor = Color.Silver
                Me.lblTd3Max.BackColor = Color.Silver : Me.lblTd3Max.Text = "―――――" : Me.dgvNeedTyoryoku.Columns("Td3").DefaultCellStyle.BackColor = Color.Silver
                Me.lblTd4Max.BackColor = Color.Silver : Me.lblTd4Max.Text = "―――――" : Me.dgvNeedTyoryoku.Columns("Td4").DefaultCellStyle.BackColor = Color.Silver
            ElseIf enm.DtSekkeiJyouken02.Rows.Count = 3 Then
                Me.lblTd3Max.BackColor = Color.Silver : Me.lblTd3Max.Text = "―――――" : Me.dgvNeedTyoryoku.Columns("Td3").DefaultCellStyle.BackColor = Color.Silver
                Me.lblTd4Max.BackColor = Color.Silver : Me.lblTd4Max.Text = "―――――" : Me.dgvNeedTyoryoku.Columns("Td4").DefaultCellStyle.BackColor = Color.Silver
            ElseIf enm.DtSekkeiJyouken02.Rows.Count = 4 Then
                Me.lblTd4Max.BackColor = Color.Silver : Me.lblTd4Max.Text = "―――――" : Me.dgvNeedTyoryoku.Columns("Td4").DefaultCellStyle.BackColor = Color.Silver

            End If
#End Region

#Region "データグリッドビューのセル幅設定"
            ' Widths are matched on header text. Td4 takes whatever width is left, and any column
            ' not named gets 77 pixels.
            For Each column As DataGridViewColumn In .Columns
                Select Case column.HeaderText
                    Case "No～No"
                        column.Width = 120
                    Case "検討条件"
                        column.Width = 72
                    Case "Toh"
                        column.Width = 86
                    Case "Td4"
                        column.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    Case Else
                        column.Width = 77
                End Select
            Next
#End Region

#Region "データグリッドビュー・通常・左セルテンプレート : セル表示フォーマット & 右セルテンプレート"
            '-----------------------------------------
            ' セル表示フォーマット / テキスト配置の設定
            '-----------------------------------------
            For Each column As DataGridViewColumn In .Columns
                ' Every column except the two text columns is numeric: four decimals in SI and two
                ' in CGS, matching the upper limits used in validation.
                If Not (
                    column.HeaderText = "No～No" OrElse
                    column.HeaderText = "検討条件"
                    ) Then
                    If My.Settings.tani Then    'SI単位系の時
                        column.DefaultCellStyle.Format = "0.0000"
                    Else        'CGS単位系の時
                        column.DefaultCellStyle.Format = "0.00"
                    End If
                    '右セルテンプレート
                    column.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
                Else
                    '左セルテンプレート
                    column.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
                End If
            Next
#End Region
        End With


    End Sub

    ''' <summary>
    ''' Lists one row per row of DtSekkeiJyouken02, naming it Tdh, Td1 and so on, next to column 1
    ''' of the same row of DtWireFullName.
    ''' </summary>
    Private Sub DgvRopeSetting()
        Dim enm As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain
        ' EA用データグリッドビュー・ロープ表示
        '-----------------
        Me.dgvRope.RowCount = enm.DtSekkeiJyouken02.Rows.Count       '行数定義
        '---------------------------------
        ' ロープ表示グリッドビューデータ設定
        '---------------------------------
        Dim DtWire As DataTable = enm.DtWireFullName
        With Me.dgvRope
            ' Only five names exist, so this grid supports at most five rows, and DtWireFullName
            ' must have at least as many rows as DtSekkeiJyouken02.
            Dim ropeName() As String = {"Tdh", "Td1", "Td2", "Td3", "Td4"}

            For ir = 0 To .Rows.Count - 1
                .Rows(ir).Cells(0).Value = ropeName(ir)
                .Rows(ir).Cells(1).Value = DtWire.Rows(ir).Item(1)
            Next

            '初期フォーカス位置セット
            .CurrentCell = Nothing
        End With

    End Sub

    ''' <summary>
    ''' Builds the editable input table: one row per rope after Tdh, that is, the DtSekkeiJyouken02
    ''' row count minus one.
    ''' </summary>
    Private Sub DgvDHikidashiTSetting()
        Dim enm As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain
        ' Used as the last row index, not a count. With 3 rows in DtSekkeiJyouken02, rCount is 1
        ' and the loop below adds Td1 and Td2.
        Dim rCount As Integer = enm.DtSekkeiJyouken02.Rows.Count - 2   'ロープの数
        Dim RopeName() As String

        Using dt As New DataTable
            With Me.dgvDHikidashiT
                'データグリッドビュー・ヘッダーテンプレート : 背景色・フォント
                .ColumnHeadersDefaultCellStyle.BackColor = SystemColors.Control
                .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
                'ImeModeをカスタマイズ
                .ImeMode = System.Windows.Forms.ImeMode.Disable

                ' Column 1 holds Decimal and starts as DBNull in every row; CheckValueNothing
                ' relies on that to find unfilled rows.
                dt.Columns.Add("ロープ", GetType(String))
                dt.Columns.Add("D場引出口張力", GetType(Decimal))

                With My.Settings
                    If .tani Then       'SI単位系の時
                        ' Four names cover Td1 to Td4, so rCount may be at most 3. The unit is
                        ' part of the name shown in column 0 and in the missing-value message.
                        RopeName = New String(3) {"Td1 (kN)", "Td2 (kN)", "Td3 (kN)", "Td4 (kN)"}
                    Else                    'cgs単位系の時
                        RopeName = New String(3) {"Td1 (kgf)", "Td2 (kgf)", "Td3 (kgf)", "Td4 (kgf)"}
                    End If
                End With

#Region " 行の追加 "
                For i As Integer = 0 To rCount
                    dt.Rows.Add(RopeName(i))
                Next
#End Region
                ' Only the active unit's field receives this table; the other is filled by
                ' btnNext_Click.
                If My.Settings.tani Then
                    _dtDHikidashiT_Si = dt
                    .DataSource = _dtDHikidashiT_Si
                Else
                    _dtDHikidashiT_Cgs = dt
                    .DataSource = _dtDHikidashiT_Cgs
                End If

                ' EAX用データグリッドビュー・D場引出口張力用
                '---------------------------------------
                '  フォントなどの設定
                '---------------------------------------
                For Each column As DataGridViewColumn In .Columns
                    column.DefaultCellStyle.WrapMode = DataGridViewTriState.[False]
                    ' Sorting is switched off so row order keeps matching Td1 to Td4, which the
                    ' validation and end-edit handlers assume by row index.
                    column.SortMode = DataGridViewColumnSortMode.NotSortable
                    ' Column 0 is the read-only rope name. Column 1 is the only editable value; it
                    ' fills the remaining width and uses the same decimals as the tension grid.
                    If column Is .Columns(0) Then
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        column.ReadOnly = True
                        column.Width = 80
                        column.DefaultCellStyle.BackColor = SystemColors.Control
                    ElseIf column Is .Columns(1) Then
                        column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        column.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        If My.Settings.tani Then
                            column.DefaultCellStyle.Format = "0.0000"
                        Else
                            column.DefaultCellStyle.Format = "0.00"
                        End If
                    End If
                Next

                '---------------------------------------
                '  自動セレクトの解除
                '---------------------------------------
                .CurrentCell = Nothing
            End With
        End Using

    End Sub

    ''' <summary>
    ''' When PrefMove already ran during Load, the form closes right after it appears.
    ''' </summary>
    Private Sub FrmNeedHorizontalTension_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Mono は読込中に戻った（閉じた）画面もそのまま表示するため、メッセージループから
        ' 閉じる
        If _Pref Then
            ' BeginInvoke defers Close until this handler has returned, so the close runs from the
            ' message loop.
            BeginInvoke(New MethodInvoker(AddressOf Close))
            Exit Sub
        End If
        ' The main form is hidden only on a normal open; PrefMove shows it again.
        FrmSylerexMain.IstFrmSylerexMain.Visible = False
    End Sub

    Private Sub FrmNeedHorizontalTension_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' No prompt when leaving through PrefMove or while the application is already exiting.
        If Not _Pref AndAlso Not ClsMy.AppExit Then
            Dim result As DialogResult = MessageBoxCust.Show("プログラムを終了します。よろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If result = DialogResult.Yes Then
                ' Set before Application.Exit so that the closing events it raises, this one
                ' included, skip the prompt.
                ClsMy.AppExit = True
                Application.Exit()
            ElseIf result = DialogResult.No Then
                ' Answering No cancels the close and keeps the form open.
                e.Cancel = True
            End If
        End If
    End Sub

#Region "カスタムイベント"
#Region " Public Cellter/Leaveイベント "

    ''' <summary>
    ''' Keeps the two grids' selections in step. Only the focused grid acts, so when this handler
    ''' moves the other grid's current cell and that grid raises CellEnter in turn, the second call
    ''' does nothing.
    ''' </summary>
    Private Sub dgv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvNeedTyoryoku.CellEnter, dgvRope.CellEnter
        Dim dgv As DMSylerexSekou.DataGridView_Cust = DirectCast(sender, DMSylerexSekou.DataGridView_Cust)        'この操作を行ったデータグリッドビュー

        With dgv
            ' From the tension grid, the column header picks the rope row: Tdh is row 0, Td1 is
            ' row 1, and Td2 to Td4 are chosen only if the rope grid has that many rows; otherwise
            ' the selection is cleared. From the rope grid, row n picks the matching tension
            ' column and keeps the tension grid's current row, or row 0 if none is current. That
            ' side waits until the tension grid is bound.
            If dgv Is dgvNeedTyoryoku AndAlso dgvNeedTyoryoku.Focused Then
                '------------------------------
                ' 水平張力
                '------------------------------
                ' dgvRopeのフォーカス移動
                '---------------------------
                Select Case dgv.Columns(e.ColumnIndex).HeaderText
                    Case "Tdh"
                        dgvRope.CurrentCell = dgvRope.Item(0, 0)
                    Case "Td1"
                        dgvRope.CurrentCell = dgvRope.Item(0, 1)
                    Case "Td2"
                        If dgvRope.Rows.Count >= 3 Then
                            dgvRope.CurrentCell = dgvRope.Item(0, 2)
                        Else
                            dgvRope.CurrentCell = Nothing
                        End If
                    Case "Td3"
                        If dgvRope.Rows.Count >= 4 Then
                            dgvRope.CurrentCell = dgvRope.Item(0, 3)
                        Else
                            dgvRope.CurrentCell = Nothing
                        End If
                    Case "Td4"
                        ' Equality with 5 suffices because the rope grid never has more than five
                        ' rows.
                        If dgvRope.Rows.Count = 5 Then
                            dgvRope.CurrentCell = dgvRope.Item(0, 4)
                        Else
                            dgvRope.CurrentCell = Nothing
                        End If
                    Case Else
                        dgvRope.CurrentCell = Nothing
                End Select
            ElseIf dgv Is dgvRope AndAlso dgvRope.Focused AndAlso dgvNeedTyoryoku.DataSource IsNot Nothing Then
                '------------------------------
                ' D場必要最低張力
                '------------------------------
                ' dgvの水平テンションのカレントセルが
                ' dgvRopeの張力行に一致すればフォーカス設定する
                '------------------------------------------
                If e.RowIndex = 0 Then
                    '引きロープ(Tdh)
                    Me.dgvNeedTyoryoku.CurrentCell = Me.dgvNeedTyoryoku.Item(dgvNeedTyoryoku.Columns("Tdh").Index, ClsMy.MyIIF(Me.dgvNeedTyoryoku.CurrentCell Is Nothing, 0, dgvNeedTyoryoku.CurrentRow.Index))
                ElseIf e.RowIndex = 1 Then
                    '付けロープ1(Td1)
                    Me.dgvNeedTyoryoku.CurrentCell = Me.dgvNeedTyoryoku.Item(dgvNeedTyoryoku.Columns("Td1").Index, ClsMy.MyIIF(Me.dgvNeedTyoryoku.CurrentCell Is Nothing, 0, dgvNeedTyoryoku.CurrentRow.Index))
                ElseIf e.RowIndex = 2 Then
                    '付けロープ2(Td2)
                    Me.dgvNeedTyoryoku.CurrentCell = Me.dgvNeedTyoryoku.Item(dgvNeedTyoryoku.Columns("Td2").Index, ClsMy.MyIIF(Me.dgvNeedTyoryoku.CurrentCell Is Nothing, 0, dgvNeedTyoryoku.CurrentRow.Index))
                ElseIf e.RowIndex = 3 Then
                    '付けロープ3(Td3)
                    Me.dgvNeedTyoryoku.CurrentCell = Me.dgvNeedTyoryoku.Item(dgvNeedTyoryoku.Columns("Td3").Index, ClsMy.MyIIF(Me.dgvNeedTyoryoku.CurrentCell Is Nothing, 0, dgvNeedTyoryoku.CurrentRow.Index))
                ElseIf e.RowIndex = 4 Then
                    '付けロープ4(Td4)
                    Me.dgvNeedTyoryoku.CurrentCell = Me.dgvNeedTyoryoku.Item(dgvNeedTyoryoku.Columns("Td4").Index, ClsMy.MyIIF(Me.dgvNeedTyoryoku.CurrentCell Is Nothing, 0, dgvNeedTyoryoku.CurrentRow.Index))
                End If
            End If
        End With
    End Sub

#End Region

#Region "D場引出口張力用	データグリッドビュー・セルバリデートイベント"
    '--------------------------------------------------
    '　機能：最大値など範囲外の入力を禁止する
    '  理屈：数値範囲が期待通りでない値を読んだ場合、キャンセルする
    ' ※FormattedValueの型はObject
    Private Sub dgvDHikidashiT_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles dgvDHikidashiT.CellValidating
        ' ・フラグ判定でTrueならValidating中断
        '-----------------------------------------
        If e.ColumnIndex = 1 Then   '特定カラムのとき
            ' Only column 1 is checked. Row n is compared against the label of rope Td(n+1), which
            ' is never a dashed label, because input rows exist only for ropes in use.
            Dim flgErr As Boolean = False

            Dim dgv As DMSylerexSekou.DataGridView_Cust = DirectCast(sender, DMSylerexSekou.DataGridView_Cust)

#Region "各行入力判定"
            Dim str As String
            With My.Settings
                If .tani Then       'SI単位系の時
                    ' Passes the typed text, that rope's label text from load, and a fixed upper
                    ' text. The result is inverted, so flgErr True means the value failed the
                    ' check. Rows beyond 3 match no case and leave flgErr False.
                    Select Case e.RowIndex
                        Case 0 'FormattedValue: Object
                            str = e.FormattedValue.ToString
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd1Max.Text, "99.9999", False)
                        Case 1
                            str = e.FormattedValue.ToString
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd2Max.Text, "99.9999", False)
                        Case 2
                            str = e.FormattedValue.ToString
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd3Max.Text, "99.9999", False)
                        Case 3
                            str = e.FormattedValue.ToString
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd4Max.Text, "99.9999", False)
                    End Select
                Else                    'CGS単位系の時
                    Select Case e.RowIndex
                        Case 0 'FormattedValue: Object
                            str = e.FormattedValue.ToString
                            ' The CGS upper text has two decimals, matching the 0.00 format; the
                            ' SI one above has four.
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd1Max.Text, "9999.99", False)
                        Case 1
                            str = e.FormattedValue.ToString
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd2Max.Text, "9999.99", False)
                        Case 2
                            str = e.FormattedValue.ToString
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd3Max.Text, "9999.99", False)
                        Case 3
                            str = e.FormattedValue.ToString
                            flgErr = Not ClsMy.CheckValueScope(str, Me.lblTd4Max.Text, "9999.99", False)
                    End Select

                End If
            End With
#End Region

            If flgErr Then
                '値の入力が範囲外の時
                dgv.CancelEdit()    ' ※セルが赤くなるだけなので、キャンセル入れないと入力できてしまう
                ' Cancel keeps focus in the cell, while the CancelEdit before it discards the
                ' typed text.
                e.Cancel = True
            End If
        End If

    End Sub
#End Region

#Region "D場引出口張力用	データグリッドビュー・セル編集後イベント"
    '--------------------------------------------------
    ' 　機能：データテーブルの方にもセル編集後の値を渡す
    '  理屈：グリッドのデータはテーブル経由のため、テーブル⇒グリッドへデータが流れる。しかしグリッド編集だと、テーブルへのデータが流れない。
    '--------------------------------------------------
    Private Sub dgvDHikidashiT_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvDHikidashiT.CellEndEdit
        ' Copies the edited value into the row of the input table after rounding it down to the
        ' unit's decimals: 4 in SI and 2 in CGS, the same as the column format.
        Dim dgv As DMSylerexSekou.DataGridView_Cust = DirectCast(sender, DMSylerexSekou.DataGridView_Cust)

        ' drEdit is obtained through ClsMy from the grid row, and only its column 1 is written.
        Dim drEdit As DataRow = ClsMy.ConversionFromDgrToDr(dgv.Rows(e.RowIndex))

        ' Non-numeric text leaves the row unchanged; the value reaches CDec only after this check.
        If ClsMy.NumberOf(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString, True) Then
            Dim dcValue As Decimal = CDec(dgv.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            With My.Settings
                If .tani Then       'SI単位系の時
                    Select Case e.RowIndex
                        Case 0
                            ' All four rows use the same digits, and no other row index occurs,
                            ' since the table has at most four rows.
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 4, False, "")
                        Case 1
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 4, False, "")
                        Case 2
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 4, False, "")
                        Case 3
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 4, False, "")
                    End Select
                Else                    'CGS単位系の時
                    Select Case e.RowIndex
                        Case 0
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 2, False, "")
                        Case 1
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 2, False, "")
                        Case 2
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 2, False, "")
                        Case 3
                            drEdit.Item(1) = ClsMy.MyRoundDown(dcValue, 2, False, "")
                    End Select

                End If
            End With
        End If
        ' ※DrEdit.Item(0)には値セットしていない:値がないので変わる余地なし

    End Sub
#End Region

#Region "D場引出口張力用	データグリッドビュー・Leaveイベント"
    Private Sub dgvDHikidashiT_Leave(sender As Object, e As System.EventArgs) Handles dgvDHikidashiT.Leave
        '再クリック誤動作対策
        Me.dgvDHikidashiT.CurrentCell = Nothing
    End Sub
#End Region

#Region "D場引出口張力用	データグリッドビュー・セル押し下げイベント"
    ''' <summary>
    ''' A click or double click on the read-only name column moves the current cell to the value in
    ''' the same row, so typing can start at once.
    ''' </summary>
    Private Sub dgvDHikidashiT_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvDHikidashiT.CellClick, dgvDHikidashiT.CellDoubleClick
        'Desription: CodeはEnterイベント:DataGridView_Cust.vb
        'CellClickに対するUpDateのため
        If e.ColumnIndex = 0 Then
            '効率をあげるためにココにクリック判定記述
            Me.dgvDHikidashiT.CurrentCell = Me.dgvDHikidashiT.Item(1, e.RowIndex)
        End If
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Returns False at the first row whose value is still DBNull, after focusing that cell and
    ''' naming the row. For example, an empty second row in SI reports row 2 with the name Td2 (kN).
    ''' Returns True only when every row has a value.
    ''' </summary>
    Private Function CheckValueNothing() As Boolean

        With Me.dgvDHikidashiT
            Dim Msg As String
            For row As Integer = 0 To .RowCount - 1
                If .Rows(row).Cells(1).Value Is DBNull.Value Then 'NULLのチェック
                    .Focus()
                    .CurrentCell = Me.dgvDHikidashiT.Item(1, row)
                    Msg = "D場引出口張力の【" & (row + 1).ToString & "行目の " & .Rows(row).Cells(0).Value.ToString & " 】に未入力項目が存在します。"
                    MessageBoxCust.Show(Msg, "値の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If

            Next row
        End With

        Return True
    End Function

#Region "次へ/前へ	ボタン"
    ''' <summary>
    ''' Back skips the empty-value check that Next applies.
    ''' </summary>
    Private Sub btnPre_Click(sender As Object, e As EventArgs) Handles btnPre.Click
        Call PrefMove()

    End Sub

    ''' <summary>
    ''' Set once leaving is decided. FormClosing then skips the exit prompt, and Shown closes the
    ''' form if it is only now being shown.
    ''' </summary>
    Dim _Pref As Boolean = False
    ''' <summary>
    ''' With visible False, the main form is left hidden and in its current position.
    ''' </summary>
    Public Sub PrefMove(Optional visible As Boolean = True)
        ' Must be set before DialogResult, because assigning DialogResult closes the modal form
        ' and raises FormClosing.
        _Pref = True

        If visible Then
            ' Moves the main form to this form's position before showing it, so it appears in the
            ' same place.
            FrmSylerexMain.IstFrmSylerexMain.Location = Me.Location
            FrmSylerexMain.IstFrmSylerexMain.Visible = True

        End If

        ' モーダル画面は DialogResult で閉じる: Mono は別のモーダル画面が表示中の Close を
        ' 無視する（FrmKS から戻るとき）
        DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Stops at the first empty value. Otherwise it fills the other unit's table from a copy of the
    ''' active one and opens FrmEHT modally, with this form staying open underneath.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        If Not CheckValueNothing() Then
            Exit Sub
        End If

        ' Converts a copy, so the table bound to the grid keeps the values as typed.
        If My.Settings.tani Then       'SI単位系の時
#Region "//////////////// SI単位変換 ／／／／／／／／／／／／／"
            '-------------------------
            ' 単位変換 [SI -> cgs]
            '-------------------------
            _dtDHikidashiT_Cgs = _dtDHikidashiT_Si.Copy 'CGSにデータを移してから変換

            For icol As Integer = 0 To _dtDHikidashiT_Cgs.Rows.Count - 1    '行
                _dtDHikidashiT_Cgs.Rows(icol).Item("D場引出口張力") = ClsMy.TaniTrans(CDec(_dtDHikidashiT_Cgs.Rows(icol).Item("D場引出口張力")), ClsMy.TaniTrans_Type.Si_To_Cgs_Ten)
            Next
#End Region
        Else                    'CGS単位系の時
            ' Same step in the other direction: the CGS table stays bound, and the SI table is
            ' rebuilt from it each time Next is pressed.
            _dtDHikidashiT_Si = _dtDHikidashiT_Cgs.Copy

            For icol As Integer = 0 To _dtDHikidashiT_Si.Rows.Count - 1 '行
                _dtDHikidashiT_Si.Rows(icol).Item("D場引出口張力") = ClsMy.TaniTrans(CDec(_dtDHikidashiT_Si.Rows(icol).Item("D場引出口張力")), ClsMy.TaniTrans_Type.cgs_To_Si_Ten)
            Next
        End If

        ' Both unit tables are complete from here on, so the next screen can read either. An
        ' exception from the next screen is caught and shown in a message, and the form is
        ' disposed either way.
        Dim frm As New FrmEHT
        Try
            frm.ShowDialog(Me)

        Catch ex As Exception
            ' Only the message is shown, and this screen stays open.
            MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            frm.Dispose()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Enter moves down within column 1 and Shift+Enter moves up; from the last or first row, focus
    ''' leaves the grid for the next or previous control in tab order. Handled is set so the grid
    ''' does not also apply its own Enter movement.
    ''' </summary>
    Private Sub dgvDHikidashiT_KeyDown(sender As Object, e As KeyEventArgs) Handles dgvDHikidashiT.KeyDown

        If e.KeyCode = Keys.Enter Then
            If e.Shift Then
                '-----------------------------------------------
                ' SHIFT + Enter
                ' ・現在の行が0なら一つ前のコントロールへ移動(遷移)
                ' ・そうでないなら、dgv内の上の行にテキストフォーカスを移動
                '-----------------------------------------------
                e.Handled = True

                ' Shift+Enter from row 0 moves backwards in tab order.
                If Me.dgvDHikidashiT.CurrentRow.Index = 0 Then
                    Me.SelectNextControl(Me.ActiveControl,
                                             False, True, True, True)
                Else
                    Me.dgvDHikidashiT.CurrentCell = Me.dgvDHikidashiT.Rows(Me.dgvDHikidashiT.CurrentRow.Index - 1).Cells(1)
                End If
            Else
                '-----------------------------------------------
                ' Enter
                ' ・現在の行が最終行なら一つ次のコントロールへ移動(遷移)
                ' ・そうでないなら、dgv内の下の行にテキストフォーカスを移動
                '-----------------------------------------------
                e.Handled = True

                ' Enter on the last row moves forwards in tab order.
                If Me.dgvDHikidashiT.CurrentRow.Index = Me.dgvDHikidashiT.Rows.Count - 1 Then
                    Me.SelectNextControl(Me.ActiveControl,
                                             True, True, True, True)
                Else
                    ' Always targets column 1, whichever column was current.
                    Me.dgvDHikidashiT.CurrentCell = Me.dgvDHikidashiT.Rows(Me.dgvDHikidashiT.CurrentRow.Index + 1).Cells(1)
                End If
            End If
        End If
    End Sub
End Class
