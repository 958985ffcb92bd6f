' Sets up the main calculation form and its shared state: the constructor loads the wire-rope,
' power-line and calculation tables and applies the saved unit system, then the Load handler
' validates those tables, binds the calculation table to the grid and sets up the condition combo
' boxes. Other forms read the tables only as copies through the read-only properties, while the
' grid edits _dtSylerex in place. The flags _flagLoad, _flagClose and _Pref tie the steps
' together: _flagLoad marks the Load run, and _flagClose and _Pref tell FormClosing whether to ask
' about ending the whole application. Unit switching keeps each radio button's Tag as the marker
' of the active unit system.
Imports Cls

Partial Public Class FrmSylerexMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tables are read here, before Load runs, so Setting can check their row counts; the combo
    ''' boxes are set to their first entry and the radio buttons follow My.Settings.tani.
    ''' </summary>
    Public Sub New(ByVal ctrlCode As String, ByVal lineName As String)
        InitializeComponent()

        ' This keeps the most recently constructed form for IstFrmSylerexMain. It stays Nothing
        ' until the first construction.
        _IstFrmSylerexMain = Me
        _ControlCode = ctrlCode
        _LineName = lineName
        ' Me.Text is read after InitializeComponent, so _formTitle holds the designer title before
        ' any code changes the caption.
        _formTitle = Me.Text

        ' These tables can come back with no rows; the constructor does not check this, and
        ' Setting closes the form during Load when either of the first two is empty.
        _dtWire = Cls.ClsDB.GetDtWire()
        _dtPowerLine = Cls.ClsDB.GetDtPowerLine()
        _dtSylerex = Cls.ClsDB.GetSylerexDt(_ControlCode, True)

        ' 遷渡線張力計算クラスに計算参照用のデータテーブルをセット
        Cls.ClsCalc.DtWire = _dtWire.Copy
        ' ClsCalc gets its own copies, so edits to the form's tables do not reach the calculation
        ' class and edits made there do not reach the form.
        Cls.ClsCalc.DtPowerLine = _dtPowerLine.Copy

        ' Line
        Me.txtLineName.Text = Me.LineName
        ' 検討工程
        Me.cmbShijitenKouteisa.SelectedIndex = 0
        ' 金車種別
        Me.cmbKinsyaSyubetsu.SelectedIndex = 0
        ' 遷渡線敷設方法
        Me.cmbSylerexHouhou.SelectedIndex = 0
        ' 同時遷渡線本数（相）
        Me.cmbDoujiSylerexJyousuu.SelectedIndex = 0

        ' 単位系の設定
        TaniSetting(My.Settings.tani)
    End Sub

    ' 条件図01(電線張力及び附属品荷重)のオープンフラグ
    Public Property JyoukenZu01OpenFlag() As Boolean
        Get
            Return _JyoukenZu01OpenFlag
        End Get
        Set(ByVal value As Boolean)
            ' Only the Zu01 button handler in this file sets this to True; nothing in this file
            ' sets it back to False.
            _JyoukenZu01OpenFlag = value
        End Set
    End Property

    ' 条件図02の表示・非表示フラグ
    Public Property JyoukenZu02OpenFlag() As Boolean
        Get
            Return _JyoukenZu02OpenFlag
        End Get
        Set(ByVal value As Boolean)
            _JyoukenZu02OpenFlag = value
        End Set
    End Property
    Public Shared ReadOnly Property IstFrmSylerexMain() As FrmSylerexMain
        Get
            Return _IstFrmSylerexMain
        End Get
    End Property
    ' フォームのタイトル
    Public ReadOnly Property FormTitle() As String
        Get
            Return _formTitle
        End Get
    End Property
    ' 形状コード
    Public ReadOnly Property ControlCode() As String
        Get
            Return _ControlCode
        End Get
    End Property
    ' Load処理中か否かを取得する
    Private ReadOnly Property Loading() As Boolean
        Get
            ' True only from the start of FrmSylerexMain_Load until that handler returns,
            ' including when it leaves early after Setting closes the form.
            Return _flagLoad
        End Get
    End Property
    ' ワイヤロープ定数(別フォームとの共有用)
    Public ReadOnly Property DtWire() As DataTable
        Get
            ' 呼び出し元に処理をゆだねるため、コピーを渡す
            Return _dtWire.Copy
        End Get
    End Property
    ' 電力線定数(別フォームとの共有用)
    Public ReadOnly Property DtPowerLine() As DataTable
        Get
            ' 呼び出し元に処理をゆだねるため、コピーを渡す
            Return _dtPowerLine.Copy
        End Get
    End Property
    ' 路線名
    Public ReadOnly Property LineName() As String
        Get
            Return _LineName
        End Get
    End Property
    ' 検討工程名
    Public ReadOnly Property KouteiName() As String
        Get
            ' Reads the text box on each call, so callers get whatever the user has typed at that
            ' moment rather than a stored value.
            Return txtKentouKouteiName.Text
        End Get
    End Property
    '読込を行ったプロジェクトのパス
    Public ReadOnly Property LoadFilePath() As String
        Get
            Return _loadFilePath
        End Get
    End Property
    ' 遷渡計算データ(別フォームとの共有用)
    Public ReadOnly Property DtSylerex() As DataTable
        Get
            ' 呼び出し元に処理をゆだねるため、コピーを渡す
            Return _dtSylerex.Copy
        End Get
    End Property
    ' 設計条件02(別フォームとの共有用)
    Public ReadOnly Property DtSekkeiJyouken02() As DataTable
        Get
            ' 呼び出し元に処理をゆだねるため、コピーを渡す
            Return _dtS02.Copy
        End Get
    End Property
    ' 設計条件03(別フォームとの共有用)
    Public ReadOnly Property DtSekkeiJyouken03() As DataTable
        Get
            ' 呼び出し元に処理をゆだねるため、コピーを渡す
            Return _dtS03.Copy
        End Get
    End Property
    ' 支持物定数補正係数(別フォームとの共有用)
    Public ReadOnly Property DtShijitenHosei() As DataTable
        Get
            ' 呼び出し元に処理をゆだねるため、コピーを渡す
            Return _dtShijitenHosei.Copy
        End Get
    End Property

    ' KeyDown
    Private Sub FrmSylerexMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter works like Tab here. This handler sees keys meant for child controls only because
        ' Setting turns KeyPreview on.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Dim flagExcept = False
            ' In the custom grid and in an open grid combo editor, Enter keeps its own behaviour,
            ' so focus is not moved.
            If TypeOf Me.ActiveControl Is DMSylerexSekou.DataGridView_Cust Then
                flagExcept = True
            ElseIf TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                flagExcept = True
            End If
            If Not flagExcept Then
                ' フォーカスの移動
                Dim isForward As Boolean = Not (e.Modifiers = Keys.Shift)
                ' The arguments mean: only tab-stop controls, nested containers included, and wrap
                ' from the last control back to the first.
                Me.SelectNextControl(Me.ActiveControl _
                                                        , isForward _
                                                        , True _
                                                        , True _
                                                        , True)
            End If
        End If
    End Sub

    ' 単位のラジオボタンをクリックした際
    Private Sub rdoCgs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoCgs.Click, rdoSi.Click
        ' Tag is True only on the radio button for the unit system already in use, so clicking
        ' that button again does nothing.
        Dim rdo = CType(sender, RadioButton)
        If rdo Is Me.rdoSi Then
            ' Passing False skips the dialog, so result stays Yes and the switch always happens
            ' for a click on the inactive button.
            If Not Convert.ToBoolean(rdo.Tag) Then
                TaniTrans("SI単位系 [ kN ]", False)
            End If
        ElseIf rdo Is Me.rdoCgs Then
            If Not Convert.ToBoolean(rdo.Tag) Then
                TaniTrans("CGS単位系 [ kgf ]", False)
            End If
        End If
    End Sub
    ' 単位の切替処理
    Private Sub TaniTrans(ByVal msg As String, Optional ByVal dlg As Boolean = True)
        ' Starts as Yes so that the switch goes ahead when no dialog is shown; with dlg True,
        ' Button2 (No) is the default answer.
        Dim result As DialogResult = System.Windows.Forms.DialogResult.Yes
        If dlg Then
            result = Gslsn08.Win.Forms.MessageBoxCust.Show(msg & "に切り替えます。" & System.Environment.NewLine _
                                                    & "特定の入力値がリセットされますがよろしいですか？" _
                                                 , "単位系の切り替え確認" _
                                                 , MessageBoxButtons.YesNo _
                                                 , MessageBoxIcon.Information _
                                                 , MessageBoxDefaultButton.Button2)
        End If
        If result = DialogResult.Yes Then
            ' The branch is chosen by comparing msg with these exact literals; any other text
            ' changes nothing even when the answer is Yes.
            If msg = "SI単位系 [ kN ]" Then
                My.Settings.tani = True
                TaniSetting(True)
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                My.Settings.tani = False
                TaniSetting(False)
            End If
        ElseIf result = DialogResult.No Then
            ' On No, the radio button is put back on the unit system still in use (its Tag is
            ' True), undoing any visual change the click made.
            If msg = "SI単位系 [ kN ]" Then
                If Not Convert.ToBoolean(Me.rdoSi.Tag) Then
                    Me.rdoCgs.Checked = True
                End If
            ElseIf msg = "CGS単位系 [ kgf ]" Then
                If Not Convert.ToBoolean(Me.rdoCgs.Tag) Then
                    Me.rdoSi.Checked = True
                End If
            End If
        End If
    End Sub

    ' 単位設定の切り替え
    Private Sub TaniSetting(ByVal siTani As Boolean)
        ' Sets the menu item to offer the other unit system and makes exactly one radio Tag True,
        ' which rdoCgs_Click and TaniTrans rely on to know the current system.
        If siTani Then ' SI単位系
            ' メニューの表示
            Me.tspTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
            ' 単位ラジオボタン
            Me.rdoSi.Checked = True
            ' Tags are set after Checked, so any handler reacting to the Checked change still sees
            ' the old Tag values.
            Me.rdoSi.Tag = True
            Me.rdoCgs.Tag = False
        Else
            ' メニューの表示
            Me.tspTaniTrans.Text = "SI単位系 [ kN ]に切替"
            ' 単位ラジオボタン
            Me.rdoCgs.Checked = True
            Me.rdoSi.Tag = False
            Me.rdoCgs.Tag = True
        End If
    End Sub

    ''' <summary>
    ''' The order matters: the control arrays and the table checks must run before the grid and
    ''' combos are set up, which assume non-empty tables.
    ''' </summary>
    Private Sub FrmSylerexMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load中は処理しない
        _flagLoad = True
        ' Builds the per-slot control arrays before anything that uses them.
        MakeControlAry()
        ' 初期設定処理
        Setting()
        ' Setting sets _flagClose and calls Close when a table is empty; the rest is skipped and
        ' _flagLoad is cleared so the form does not stay in load mode.
        If _flagClose Then
            _flagLoad = False
            Exit Sub
        End If
        ' dgv01の設定
        SettingDgv01()

        ' 設計条件02のコンボボックスの初期化
        SettingS02Combo()

        'AutoSave
        tspAutoSaveSetting.Checked = My.Settings.AutoSave

        ' Load処理終了
        _flagLoad = False
    End Sub
    ''' <summary>
    ''' Builds parallel five-element arrays in which index 0 is the 引込 slot and indexes 1 to 4 are
    ''' 付属1 to 付属4, so one index selects a slot's label, WD, type and arm combo boxes and its source
    ''' table.
    ''' </summary>
    Private Sub MakeControlAry()
        Me._aryS02Directions = New Label() {Me.lblHiki _
                                        , Me.lblTsuke1 _
                                        , Me.lblTsuke2 _
                                        , Me.lblTsuke3 _
                                        , Me.lblTsuke4 _
                                        }
        Me._aryS02WD = New DMPowerLine.ComboBox_Cust() {Me.cmbHikiWD _
                                                , Me.cmbTsuke1WD _
                                                , Me.cmbTsuke2WD _
                                                , Me.cmbTsuke3WD _
                                                , Me.cmbTsuke4WD _
                                                }
        Me._aryS02SyubetsuPL_Wire = New DMPowerLine.ComboBox_Cust() {Me.cmbHikiSelect _
                                                            , Me.cmbTsuke1Select _
                                                            , Me.cmbTsuke2Select _
                                                            , Me.cmbTsuke3Select _
                                                            , Me.cmbTsuke4Select _
                                                            }
        Me._aryS02Arm = New DMPowerLine.ComboBox_Cust() {Me.cmbHikiArm _
                                                , Me.cmbTsuke1Arm _
                                                , Me.cmbTsuke2Arm _
                                                , Me.cmbTsuke3Arm _
                                                , Me.cmbTsuke4Arm _
                                                }

        ' Each slot gets its own copy of the wire table, so changing one slot's table does not
        ' affect the other slots or _dtWire.
        Me._aryS02SourceDt = New DataTable() {_dtWire.Copy _
                                                , _dtWire.Copy _
                                                , _dtWire.Copy _
                                                , _dtWire.Copy _
                                                , _dtWire.Copy _
                                                }
    End Sub
    ''' <summary>
    ''' Only the wire and power-line tables are checked; an empty _dtSylerex is not caught here.
    ''' </summary>
    Private Sub Setting()
        ' フォームアイコンをセット
        Me.Icon = Cls.ClsMy.MyIcon

        ' KeyPreview=True
        Me.KeyPreview = True


        ' データテーブルが不正なら終了する
        If _dtWire.Rows.Count = 0 Then
            ' Setting _flagClose before Close lets FormClosing skip its end-program prompt, so the
            ' user sees only this error.
            Gslsn08.Win.Forms.MessageBoxCust.Show("ワイヤ・ロープデータが不正、もしくは存在しません。" & System.Environment.NewLine _
                                                     & "もしワイヤ・ロープデータが未登録の場合は登録してください。" _
                                                  , "ワイヤ・ロープの読み込みエラー" _
                                                  , System.Windows.Forms.MessageBoxButtons.OK _
                                                  , System.Windows.Forms.MessageBoxIcon.Information)
            ' The same close path is used when the power-line table is empty, so at most one error
            ' message appears.
            _flagClose = True
            Me.Close()
            Exit Sub
        End If
        ' データテーブルが不正なら終了する
        If _dtPowerLine.Rows.Count = 0 Then
            Gslsn08.Win.Forms.MessageBoxCust.Show("電力線データが不正、もしくは存在しません。" & System.Environment.NewLine _
                                                     & "もし電力線データが未登録の場合は登録してください。" _
                                                  , "電力線の読み込みエラー" _
                                                  , System.Windows.Forms.MessageBoxButtons.OK _
                                                  , System.Windows.Forms.MessageBoxIcon.Error)
            _flagClose = True
            Me.Close()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Binds the calculation table to the grid and sets its layout. The column names used here must
    ''' exist in the table from GetSylerexDt, and every row is expected to hold numeric a and b
    ''' values.
    ''' </summary>
    Private Sub SettingDgv01()
        With dgvSekkei01
            ' The grid is bound directly to _dtSylerex, so cell edits land in that table. Other
            ' forms receive copies through DtSylerex.
            .DataSource = _dtSylerex
            .ImeMode = Windows.Forms.ImeMode.Disable	' 常に半角英数

            ' 選択時の色設定
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)

            ' 列を非表示にする
            .Columns.Item("No").Visible = False
            .Columns.Item("鉄塔番号").Visible = False
            .Columns.Item("L1").Visible = False
            .Columns.Item("L2").Visible = False
            .Columns.Item("L3").Visible = False
            .Columns.Item("θ(°)").Visible = False
            .Columns.Item("θ(’)").Visible = False
            ' 列の読み取り専用化
            .Columns.Item("No～No").ReadOnly = True
            .Columns.Item("No～No").DefaultCellStyle.BackColor = Color.Silver
            .Columns.Item("H").ReadOnly = True
            .Columns.Item("H").DefaultCellStyle.BackColor = Color.Silver
            .Columns.Item("S").ReadOnly = True
            .Columns.Item("S").DefaultCellStyle.BackColor = Color.Silver

            .Columns.Item("a").ReadOnly = True
            .Columns.Item("a").DefaultCellStyle.BackColor = Color.Silver
            .Columns.Item("b").ReadOnly = True
            .Columns.Item("b").DefaultCellStyle.BackColor = Color.Silver

            .Columns("No～No").HeaderText = "鉄塔～鉄塔"
            .Columns("H").HeaderText = "H(m)"
            .Columns("S").HeaderText = "S(m)"
            .Columns("a").HeaderText = "a(m)"
            .Columns("b").HeaderText = "b(m)"
            .Columns("c").HeaderText = "c(m)"
            .Columns("δ").HeaderText = "δ(m)"

            ' 列のクリックによる並び替えを禁止行う
            For colIndex As Integer = 0 To dgvSekkei01.Columns.Count - 1
                'A列をクリックした時に、リストがソートされる（逆順にソートされる）のを停止
                .Columns(colIndex).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' 列幅の設定
            .Columns.Item("No～No").Width = 119
            .Columns("H").Width = 56
            .Columns("S").Width = 56
            .Columns("a").Width = 56
            .Columns("b").Width = 56
            .Columns("c").Width = 56
            'δ列の設定
            .Columns("δ").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
            '各列のテキスト配置変更
            .Columns("No～No").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
            .Columns("H").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
            .Columns("S").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
            .Columns("a").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
            .Columns("b").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
            .Columns("c").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
            .Columns("δ").DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight

            ' a.bデータが0.0の場合はc.δを入力不可に
            For i As Integer = 0 To .RowCount - 1
                ' A row where a and b are both zero gets c and δ forced to 0.0, written through
                ' its DataRow so the bound table holds the value.
                If Convert.ToDecimal(.Rows(i).Cells("a").Value) = Decimal.Zero AndAlso Convert.ToDecimal(.Rows(i).Cells("b").Value) = Decimal.Zero Then
                    ClsMy.ConversionFromDgrToDr(.Rows(i))("c") = "0.0"
                    ClsMy.ConversionFromDgrToDr(.Rows(i))("δ") = "0.0"
                End If
            Next
            ' AcceptChanges turns those forced writes into the rows' original values, so they are
            ' not later seen as user edits.
            DirectCast(.DataSource, DataTable).AcceptChanges() ' Caommitします。

            ' A second pass locks c and δ on the same rows; CellValidating checks the current
            ' cell's ReadOnly, so these cells skip range checks.
            For i As Integer = 0 To .RowCount - 1
                If Convert.ToDecimal(.Rows(i).Cells("a").Value) = Decimal.Zero AndAlso Convert.ToDecimal(.Rows(i).Cells("b").Value) = Decimal.Zero Then
                    .Rows(i).Cells("c").ReadOnly = True
                    .Rows(i).Cells("δ").ReadOnly = True
                    .Rows(i).Cells("c").Style.BackColor = Color.Silver
                    .Rows(i).Cells("δ").Style.BackColor = Color.Silver
                End If
            Next
        End With

    End Sub

    ' 設計条件02のコンボボックスの初期化
    Private Sub SettingS02Combo()
        ' 引込、付属1～4のWD,N.aralditeの選択↑を初期値（空白）に設定
        Me.cmbHikiWD.SelectedIndex = 0
        Me.cmbHikiArm.SelectedIndex = 0
        Me.cmbTsuke1WD.SelectedIndex = 0
        Me.cmbTsuke1Arm.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Decides whether closing this form means leaving the application. A menu move (_Pref), a
    ''' close from this form's own code (_flagClose) or an exit already confirmed (ClsMy.AppExit)
    ''' skips the question.
    ''' </summary>
    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not _Pref AndAlso Not _flagClose AndAlso Not ClsMy.AppExit Then
            ' メニューの項目から遷移していないなら
            ' 終了時処理をする(アプリケーション自体の終了)
            ' aboutクリック、形状読込、メインメニューへ
            Dim result As DialogResult = DialogResult.OK
            ' Button2 (No) is the default answer, so pressing Enter cancels the exit.
            result = Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了してもよろしいですか？" _
                                                              , "プログラムの終了" _
                                                              , System.Windows.Forms.MessageBoxButtons.YesNo _
                                                              , System.Windows.Forms.MessageBoxIcon.Question _
                                                              , System.Windows.Forms.MessageBoxDefaultButton.Button2)
            If result = System.Windows.Forms.DialogResult.Yes Then
                ' 「閉じる」や「キーダウン exit」からの処理
                ClsMy.AppExit = True
                ' AppExit is set before Application.Exit, so the FormClosing event raised again on
                ' this form skips the prompt instead of asking a second time.
                Application.Exit() ' 再帰
            Else
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Runs on every close that is not cancelled, including after Application.Exit returns in
        ' the branch above.
        If tspAutoSaveSetting.Checked Then
            My.Settings.Save()
        End If
    End Sub

    ' 閉じる
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspClose.Click, btnClose.Click
        FormClose()
    End Sub
    ' 外部クラスからの形状一覧への移動を表すフラグをセット
    Public Sub PrefMove()
        ' Setting _Pref first makes the following close skip the end-program prompt in
        ' FormClosing.
        _Pref = True
        ' メニューからモーダルで表示されるため DialogResult で閉じる: Mono は別のモーダル画面が
        ' 表示中の Close を無視する（FrmKS からメニューに戻るとき）
        Me.DialogResult = DialogResult.Cancel
    End Sub
    ' 独自の閉じる処理
    Private Sub FormClose()
        ' Only Yes closes the form; No, the default, leaves everything as it was.
        Dim result As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show("メインメニューに戻ります。よろしいですか？" _
                                                              , "メインメニューへ" _
                                                              , System.Windows.Forms.MessageBoxButtons.YesNo _
                                                              , System.Windows.Forms.MessageBoxIcon.Question _
                                                              , System.Windows.Forms.MessageBoxDefaultButton.Button2)
        If result = System.Windows.Forms.DialogResult.Yes Then
            ' メインメニューへは通常ボタンから
            _flagClose = True
            ' _flagClose is already True, so FormClosing closes the form without asking about
            ' ending the application.
            Me.Close()
        End If
    End Sub

    ' 条件図01を表示する
    Private Sub btnZu01Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZu01Open.Click
        ' While the flag is True, further clicks do nothing, so at most one DlgS01Zu opened from
        ' here is shown at a time.
        If Not JyoukenZu01OpenFlag Then
            Dim jyouken01zu As New DlgS01Zu
            jyouken01zu.ShowInTaskbar = False
            ' Shown without blocking and owned by this form, so the dialog stays above it and the
            ' main form can still be used.
            jyouken01zu.Show(Me)
            JyoukenZu01OpenFlag = True	' 条件図01オープンフラグをTRUEに
        End If
    End Sub

#Region " DataGridView関連 "
    ' CellValidating
    Private Sub dgvSekkei01_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvSekkei01.CellValidating
        ' Keeps c greater than δ on each row: c may range from δ+0.1 to 1000.0, and δ from 0.1 to
        ' c−0.1, capped at 500.0.
        Dim dgv = DirectCast(sender, DMSylerexSekou.DataGridView_Cust)
        If dgv.DataSource Is Nothing Then Exit Sub
        Dim minStr As String
        Dim maxStr As String
        Dim cancel As Boolean = False
        ' Any other column, or a read-only cell, leaves cancel False, so the value is accepted
        ' without a range check.
        If dgv.Columns("c") Is dgv.Columns(e.ColumnIndex) _
            AndAlso Not dgv.CurrentCell.ReadOnly Then
            ' cの場合src.δ+0.1から1000.0
            maxStr = "1000.0"
            ' An empty or DBNull δ converts to an empty string, and the lower bound then falls
            ' back to 0.2.
            minStr = dgv.Item("δ", e.RowIndex).Value.ToString
            If minStr = String.Empty Then
                minStr = "0.2"
            Else
                ' Example: δ = 12.3 gives a minimum of 12.4, with the maximum fixed at 1000.0.
                minStr = Format(CDbl(minStr) + 0.1, "###0.0")
            End If
            cancel = Not ClsMy.CheckValueScope(ClsMy.NumHalfConvert(e.FormattedValue.ToString), minStr, maxStr, False)
        ElseIf dgv.Columns("δ") Is dgv.Columns(e.ColumnIndex) _
                        AndAlso Not dgv.CurrentCell.ReadOnly Then
            ' δ
            ' src.cの場合0.1からsrc.c-0.1,最大値500.0
            minStr = "0.1"
            ' Example: c = 80.0 gives a maximum of 79.9 for δ; c = 600.0, or an empty c, gives
            ' 500.0.
            maxStr = dgv.Item("c", e.RowIndex).Value.ToString
            If maxStr <> String.Empty AndAlso CDbl(maxStr) <= 500 Then
                maxStr = Format(CDbl(maxStr) - 0.1, "###0.0")
            Else
                maxStr = "500.0"
            End If
            cancel = Not ClsMy.CheckValueScope(ClsMy.NumHalfConvert(e.FormattedValue.ToString), minStr, maxStr, False)
        End If
        ' 範囲外の入力は破棄してセルを元の値に戻す。検証もキャンセルしないと、Mono は
        ' 入力をそのまま確定してしまう
        If cancel Then
            ' The typed text is checked only after NumHalfConvert is applied to it.
            dgv.CancelEdit()
            e.Cancel = True
        End If
    End Sub
    ' CellEndEdit
    Private Sub dgvSekkei01_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSekkei01.CellEndEdit
        ' Runs after a committed edit and writes straight to the bound DataRow, so the table holds
        ' the normalised value.
        Dim dgv = DirectCast(sender, DMSylerexSekou.DataGridView_Cust)
        Dim dr = ClsMy.ConversionFromDgrToDr(dgv.Rows(e.RowIndex))
        Dim numberOfCheckFlag As Boolean = False
        ' Only values that ClsMy.NumberOf accepts are changed; other text in c or δ is left as
        ' typed.
        If dgv.Columns("c") Is dgv.Columns(e.ColumnIndex) Then
            numberOfCheckFlag = ClsMy.NumberOf(dr.Item("c").ToString, True)
            If numberOfCheckFlag Then
                ' MyRoundDown limits the value to one decimal place, and ToString("0.0") stores it
                ' as text with exactly one decimal, such as 12.3.
                dr.Item("c") = ClsMy.MyRoundDown(Convert.ToDecimal(dr.Item("c")), 1, True, "小数点以下は1桁までです。").ToString("0.0")
            End If
        ElseIf dgv.Columns("δ") Is dgv.Columns(e.ColumnIndex) Then
            numberOfCheckFlag = ClsMy.NumberOf(dr.Item("δ").ToString, True)
            If numberOfCheckFlag Then
                dr.Item("δ") = ClsMy.MyRoundDown(Convert.ToDecimal(dr.Item("δ")), 1, True, "小数点以下は1桁までです。").ToString("0.0")
            End If
        End If
    End Sub


#End Region

End Class
