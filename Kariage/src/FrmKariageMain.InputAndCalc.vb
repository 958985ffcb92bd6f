Imports Cls
Imports Cls.ClsMy
Imports Gslsn08.Win.Forms

Partial Public Class FrmKariageMain
    Inherits System.Windows.Forms.Form

#Region "設定"

    ''' <summary>
    ''' 単位系の設定
    ''' </summary>
    Private Sub TaniSetting(ByVal siTani As Boolean)
        ' SI mode (siTani True) and CGS mode switch the menu caption, both radio pairs, the Tag
        ' flags and the bound table as one set. The grid is bound to one of two parallel tables
        ' instead of converting values in place. Tko gets four decimals in kN but two in kgf,
        ' since a kN value is roughly a tenth of the same force in kgf.
        If siTani Then
            tspTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
            rdoSi.Checked = True
            rdoPrintSi.Checked = True
            rdoSi.Tag = True
            rdoCgs.Tag = False
            dgvResult.DataSource = _dtKariage_Si
            dgvResult.Columns("Tko").DefaultCellStyle.Format = "0.0000"
            lblTkoCN.Text = "Tko [kN]"
            lblKansokuKeikanKinsenT.Text = "観測径間緊線張力[kN] ・・・・・・・・・・・・・・・・"

        Else
            tspTaniTrans.Text = "SI単位系 [ kN ]に切替"
            rdoCgs.Checked = True
            rdoPrintCgs.Checked = True
            rdoSi.Tag = False
            rdoCgs.Tag = True
            dgvResult.DataSource = _dtKariage_Cgs
            dgvResult.Columns("Tko").DefaultCellStyle.Format = "0.00"
            lblTkoCN.Text = "Tko [kgf]"
            lblKansokuKeikanKinsenT.Text = "観測径間緊線張力[kgf]  ・・・・・・・・・・・・・・・"
        End If

    End Sub

#Region "フォーム"

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    Private Sub FrmKariageMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters: SettingDgv looks up grid columns by name, so the tables must already be
        ' bound, and SettingCmbPL binds the power-line list that S01Set later reads by index.
        Setting()               '初期化設定
        SettingDgv()            '結果表処理設定
        SettingCmbPL()          '電力線コンボボックス設定
    End Sub


    ''' <summary>
    ''' フォームの設定
    ''' </summary>
    Private Sub Setting()
        Icon = Cls.ClsMy.MyIcon                                 'アイコン設定
        ' With KeyPreview on, the form sees key events before the focused control does.
        KeyPreview = True
    End Sub

    ''' <summary>
    ''' 結果表の設定
    ''' </summary>
    Private Sub SettingDgv()
        ' The table picked by My.Settings.tani must match what TaniSetting would bind, so the grid
        ' opens in the saved unit mode.
        With dgvResult
            'データ、フォーマット設定
            If My.Settings.tani = True Then
                .DataSource = _dtKariage_Si
                .Columns("Tko").DefaultCellStyle.Format = "0.0000"
            Else
                .DataSource = _dtKariage_Cgs
                .Columns("Tko").DefaultCellStyle.Format = "0.00"
            End If
            ' d is formatted the same in both modes because Calc copies the same d value into both
            ' tables.
            .Columns("d").DefaultCellStyle.Format = "0.00"

            '入力制限
            .ImeMode = Windows.Forms.ImeMode.Disable
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)

            '内部カラムを非表示
            .Columns("鉄塔番号").Visible = False
            ' These columns stay in the bound tables for calculation and printing but are hidden
            ' from the result view.
            .Columns("L1").Visible = False
            .Columns("L2").Visible = False
            .Columns("L3").Visible = False
            .Columns("θ(°)").Visible = False
            .Columns("θ(’)").Visible = False
            .Columns("a").Visible = False
            .Columns("b").Visible = False

            'カラムをリードオンリーに設定
            .ReadOnly = True

            '各カラムの設定
            .Columns("No").Width = 40
            .Columns("No～No").Width = 120
            .Columns("H").Width = 65
            .Columns("S").Width = 65
            .Columns("Tko").Width = 80
            .Columns("d").AutoSizeMode = Windows.Forms.DataGridViewAutoSizeColumnMode.Fill

            'セルの中央、右揃えを設定
            For i As Integer = 0 To _dtKariage_Cgs.Columns.Count - 1
                If .Columns(i) Is dgvResult.Columns("No～No") Then
                    .Columns(i).DefaultCellStyle.Alignment = Windows.Forms.DataGridViewContentAlignment.MiddleCenter
                Else
                    .Columns(i).DefaultCellStyle.Alignment = Windows.Forms.DataGridViewContentAlignment.MiddleRight
                End If
            Next

            ' Clearing CurrentCell removes the first-cell highlight the grid would otherwise show
            ' after binding.
            .CurrentCell = Nothing
        End With
    End Sub

    ''' <summary>
    ''' 電力線コンボボックスの設定
    ''' </summary>
    Private Sub SettingCmbPL()
        ' An empty ContextMenu replaces the default edit menu. Together with the KeyDown and
        ' KeyPress handlers, this means the list can change only by picking an item.
        cmbPowerLine.ContextMenu = New ContextMenu()
        cmbPowerLine.DataSource = _dtPowerLine
        cmbPowerLine.DisplayMember = "合成種別名"
        cmbPowerLine.MaxDropDownItems = 10
    End Sub

    ''' <summary>
    ''' フォーム閉じる処理
    ''' </summary>
    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when no other path has cleared the close. _Pref is set by
        ' PrefMove, _flagClose is set by FormClose after its own prompt, and AppExit is set once
        ' the user confirms exit here. Because AppExit is set before Application.Exit, the second
        ' FormClosing pass that Exit raises skips the question.
        If _Pref = False AndAlso _flagClose = False AndAlso ClsMy.AppExit = False Then
            Dim res As DialogResult = MessageBoxCust.Show("プログラムを終了してもよろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If res = Windows.Forms.DialogResult.Yes Then
                ClsMy.AppExit = True
                System.Windows.Forms.Application.Exit()
            Else
                ' Cancelling returns before the settings save, so nothing is saved while the form
                ' stays open.
                e.Cancel = True
                Exit Sub
            End If
        End If

        'フォームクローズ時に設定自動保存オプションが有効ならば、設定保存
        If tspAutoSaveSetting.Checked = True Then
            ' Any close that is not cancelled reaches this point, so the auto-save option also
            ' covers closes through PrefMove and FormClose.
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' 各テーブルフォームへの移動処理関数
    ''' </summary>
    Public Sub PrefMove()
        ' Setting _Pref first makes FormClosing skip the exit confirmation for this close.
        _Pref = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' 閉じる(戻る)ボタンのクリック処理
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click, tspClose.Click
        FormClose()
    End Sub

    ''' <summary>
    ''' フォームを閉じる
    ''' </summary>
    Private Sub FormClose()
        Dim res As DialogResult = MessageBoxCust.Show("メインメニューに戻ります。よろしいですか？", "メインメニューへ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        If Windows.Forms.DialogResult.Yes = res Then
            ' The flag must be set before Close so that FormClosing skips its second exit prompt.
            _flagClose = True
            Me.Close()
        End If
    End Sub

#End Region

#Region "入力処理"

#Region "設計条件"

    ''' <summary>
    ''' 設計条件関連の入力チェック
    ''' </summary>
    Private Sub txtS01_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKinsyaWeight.Leave, txtSagyouinWeight.Leave, txtKinsyaCodeAnzenritsu.Leave
        Dim txt As TextBox_Cust = DirectCast(sender, TextBox_Cust)
        CheckS01Input(txt)
    End Sub

    ''' <summary>
    ''' 設計条件関連の入力チェック
    ''' </summary>
    ''' <param name="textbox">チェックするテキストボックスコントロール</param>
    Private Sub CheckS01Input(ByVal textbox As TextBox_Cust)
        ' keta and formatstring default to whole numbers, so the two weight boxes end as integers;
        ' only the safety factor uses two decimals.
        Dim keta As Integer = 0
        Dim formatstring As String = "0"
        If textbox Is txtKinsyaWeight Then
            ' CheckValueScope gets its bounds as strings: 0 to 200 for the pulley weight, 0 to 300
            ' for the worker weight, and 1.00 to 10.00 for the safety factor.
            CheckValueScope(textbox, "0", "200", True, False)
        ElseIf textbox Is txtSagyouinWeight Then
            CheckValueScope(textbox, "0", "300", True, False)
        ElseIf textbox Is txtKinsyaCodeAnzenritsu Then
            keta = 2
            formatstring = "0.00"
            CheckValueScope(textbox, "1.00", "10.00", True, False)
        End If

        ' An empty box is skipped, since Decimal.Parse would throw on it. Otherwise the value goes
        ' through MyRoundDown with keta digits and is shown with formatstring, for example a
        ' safety factor at two digits shown as "0.00".
        If textbox.Text <> "" Then
            textbox.Text = MyRoundDown(Decimal.Parse(textbox.Text), keta, False, "").ToString(formatstring)
        End If

    End Sub


    ''' <summary>
    ''' 電力線コンボボックス　KeyDown処理
    ''' </summary>
    Private Sub cmbPowerLine_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPowerLine.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Marking Delete as handled stops the key from clearing the selection or text.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 電力線コンボボックス　KeyPress処理（キー入力不可処理）
    ''' </summary>
    Private Sub cmbPowerLine_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPowerLine.KeyPress
        ' Every character typed into the box is discarded, so the text cannot be edited by
        ' keyboard.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' 電力線コンボボックス値チェンジ処理
    ''' </summary>
    Private Sub cmbPowerLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPowerLine.SelectedIndexChanged
        ' Index -1 means no list row is selected. S01Set then falls back to
        ' _aryDrOpenFilePowerLine, and the box switches to the editable DropDown style with a pale
        ' yellow background so its text can still be shown. A real selection restores the
        ' DropDownList style and a white background.
        If cmbPowerLine.SelectedIndex = -1 Then
            cmbPowerLine.DropDownStyle = ComboBoxStyle.DropDown
            cmbPowerLine.BackColor = Color.FromArgb(255, 251, 223)
        Else
            cmbPowerLine.DropDownStyle = ComboBoxStyle.DropDownList
            cmbPowerLine.BackColor = Color.White
        End If
    End Sub


#End Region

#Region "架線仮上げ"

    ''' <summary>
    ''' 仮上げ関連の入力チェック
    ''' </summary>
    Private Sub txtS02_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        txtKariageStartKeikanNo.Leave, _
        txtKariageKansokuKeikanNo.Leave, _
        txtKansokuKeikanKinsenT.Leave, _
        txtKariageKinsenT.Leave, _
        txtKariageKinsyaTeikou.Leave, _
        txtKansokuTemp.Leave

        Dim txt As TextBox_Cust = DirectCast(sender, TextBox_Cust)
        CheckS02Input(txt)

    End Sub

    ''' <summary>
    ''' 仮上げ関連の入力チェック
    ''' </summary>
    ''' <param name="textbox">チェックするテキストボックスコントロール</param>
    Private Sub CheckS02Input(ByVal textbox As TextBox_Cust)
        Dim keta As Integer = 0
        Dim formatstring As String = "0"
        ' The observation span number is checked against the start span, so it cannot be kept
        ' without one. Emptying the start box also clears the observation box, which keeps the
        ' pair consistent.
        If textbox Is txtKariageKansokuKeikanNo AndAlso txtKariageKansokuKeikanNo.Text <> "" AndAlso txtKariageStartKeikanNo.Text = "" Then
            MessageBoxCust.Show("仮上げ開始径間番号を先に入力してください。", "仮上げ開始径間番号の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
            textbox.Clear()
            txtKariageStartKeikanNo.Focus()
            Exit Sub
        ElseIf textbox Is txtKariageStartKeikanNo AndAlso textbox.Text = "" Then
            txtKariageKansokuKeikanNo.Clear()
        End If

        If textbox Is txtKariageStartKeikanNo Then
            ' The upper bound is the row count of the result table, one row per span. For example,
            ' with 10 rows the start span must be 1 to 10.
            CheckValueScope(textbox, "1", _dtKariage_Cgs.Rows.Count.ToString, True, False)
        ElseIf textbox Is txtKariageKansokuKeikanNo Then
            ' Direction index 0 limits the observation span to the start span or any span after
            ' it. Any other direction limits it to span 1 up to the start span. With 10 rows and
            ' start 4, index 0 allows 4 to 10, and otherwise 1 to 4 is allowed.
            If cmbKariageHoukou.SelectedIndex = 0 Then
                CheckValueScope(textbox, txtKariageStartKeikanNo.Text, _dtKariage_Cgs.Rows.Count.ToString, True, False)
            Else
                CheckValueScope(textbox, "1", txtKariageStartKeikanNo.Text, True, False)
            End If
        ElseIf textbox Is txtKansokuKeikanKinsenT Then
            ' The tension range depends on the unit mode: 2.00 to 70.00 in SI (kN), or 200 to 7000
            ' in CGS (kgf).
            If My.Settings.tani = True Then
                keta = 4
                formatstring = "0.00"
                CheckValueScope(textbox, "2.00", "70.00", True, False)
            Else
                keta = 2
                formatstring = "0"
                CheckValueScope(textbox, "200", "7000", True, False)
            End If
        ElseIf textbox Is txtKansokuTemp Then
            CheckValueScope(textbox, "-40", "40", True, False)
        ElseIf textbox Is txtKariageKinsenT Then
            keta = 1
            formatstring = "0.0"
            CheckValueScope(textbox, "0.1", "1.0", True, False)
        ElseIf textbox Is txtKariageKinsyaTeikou Then
            keta = 3
            formatstring = "0.000"
            CheckValueScope(textbox, "1.000", "2.000", True, False)
            ' Exiting here on empty text avoids a parse error before the labels are changed.
            If textbox.Text = "" Then Exit Sub

            ' A coefficient of exactly 1 switches both labels from "時" to "後". Any other value
            ' switches them back. Calc uses the same test on this box to set _KariageJi, and
            ' Kentou uses it to choose the review form.
            If Decimal.Parse(textbox.Text) = 1D Then
                lblTko.Text = lblTko.Text.Replace("時", "後")
                lblKariageKinsyaTeikou.Text = "仮上げ後金車抵抗係数(1以外の入力で仮上げ時の検討)・・"
            Else
                lblTko.Text = lblTko.Text.Replace("後", "時")
                lblKariageKinsyaTeikou.Text = "仮上げ時金車抵抗係数(1の入力で仮上げ後の検討)・・・・"
            End If
        End If

        If textbox.Text <> "" Then
            textbox.Text = MyRoundDown(Decimal.Parse(textbox.Text), keta, False, "").ToString(formatstring)
        End If
    End Sub

#End Region

#End Region

#Region "ボタン押し処理"

    ''' <summary>
    ''' 仮上げ方向変更処理
    ''' </summary>
    Private Sub cmbKariageHoukou_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKariageHoukou.SelectedIndexChanged
        ' Both span numbers are cleared because the valid range for the observation span depends
        ' on the direction.
        txtKariageStartKeikanNo.Clear()
        txtKariageKansokuKeikanNo.Clear()
    End Sub

    ''' <summary>
    ''' 未入力テキストボックスチェック
    ''' </summary>
    Private Function CheckTextNothing() As Boolean
        'テキストチェック
        Using dt As New DataTable        '検出された未入力コントロールのデータテーブル
            ' Each blank box gets a sortable decimal key built from tab order, which is used to
            ' find the first missing entry.
            dt.Columns.Add("TabIndex", GetType(Decimal))
            dt.Columns.Add("ControlName", GetType(String))

            '該当コントロールをデータテーブルへ追加
            For Each ctl As Control In Me.Controls
                If TypeOf ctl Is TextBox_Cust Then
                    If ctl.Text = "" AndAlso ctl.Enabled = True Then
                        ' For a control placed directly on the form, the key is TabIndex plus 1.
                        ' For example, TabIndex 2 gives key 3.
                        dt.Rows.Add(Convert.ToDecimal(((ctl.TabIndex + 1).ToString)), DirectCast(ctl, TextBox_Cust).Name)
                    End If
                ElseIf TypeOf ctl Is GroupBox Then
                    ' Only one level of group boxes is searched. Disabled boxes are skipped, so
                    ' locked inputs never count as missing.
                    For Each grpCtl As Control In ctl.Controls
                        If TypeOf grpCtl Is TextBox_Cust AndAlso grpCtl.Text = "" AndAlso grpCtl.Enabled = True Then
                            ' For a box inside a group, the key is the group's TabIndex plus 1,
                            ' then a point, then the box's own TabIndex. For example, group
                            ' TabIndex 2 and box TabIndex 5 give 3.5, which sorts after top-level
                            ' key 3 and before key 4.
                            dt.Rows.Add(Convert.ToDecimal(((ctl.TabIndex + 1).ToString & "." & DirectCast(grpCtl, TextBox_Cust).TabIndex)), DirectCast(grpCtl, TextBox_Cust).Name)

                        End If

                    Next
                End If
            Next

            '該当該当コントロールが存在した場合その１番目へフォーカスを設定し値を取得します
            If dt.Rows.Count > 0 Then
                Dim dv As New DataView(dt)
                dv.Sort = "TabIndex ASC"                                                                                        '昇順にソート
                ' The message text comes from the matching label, named by replacing "txt" with
                ' "lbl" (for example txtKinsyaWeight gives lblKinsyaWeight), with its "・" leader
                ' dots removed.
                Dim controlText As String = Me.Controls.Find(dv(0)("ControlName").ToString.Replace("txt", "lbl"), True)(0).Text.Replace("・", "")
                Me.Controls.Find(dv(0)("ControlName").ToString, True)(0).Focus()

                MessageBoxCust.Show("【" & controlText & "】が未入力です。" & System.Environment.NewLine & " 入力項目を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            Return True
        End Using

    End Function

    ''' <summary>
    ''' gpb01のボタンクリック
    ''' </summary>
    Private Sub btnGpb01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click, btnChangeInput.Click, btnPrint.Click, tspCalc.Click, tspChangeInput.Click, tspPrint.Click

        ' One handler serves the buttons and their matching menu items. The sender type chooses
        ' the cast, and reference identity chooses the action.
        If TypeOf (sender) Is Button Then
            Dim btn As Button = DirectCast(sender, Button)
            If btn Is btnCalc Then
                Calc()
            ElseIf btn Is btnChangeInput Then
                ChangeInput()
            ElseIf btn Is btnPrint Then
                Print()
            End If

        ElseIf TypeOf (sender) Is ToolStripMenuItem Then
            Dim spMenu As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
            If spMenu Is tspCalc Then
                Calc()
            ElseIf spMenu Is tspChangeInput Then
                ChangeInput()
            ElseIf spMenu Is tspPrint Then
                Print()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 計算処理
    ''' </summary>
    Private Sub Calc()
        ' Nothing is computed unless every enabled text box is filled. That check lets S01Set and
        ' S02Set parse the box text without further checks.
        If CheckTextNothing() = True Then
            ' CalcSetting must run first, because both ClsCalc calls read row 0 of _dtS01 and
            ' _dtS02 and the support-point correction table that it rebuilds.
            CalcSetting()

            ClsCalc.CalcKariageT(_dtKariage_Cgs, _dtS01.Rows(0), _dtS02.Rows(0), _dtShijitenHosei)
            ' The returned table is read row by row by index, so it must match the result table in
            ' row count and order.
            Dim tmp As DataTable = ClsCalc.CalcKariageSuiheiT(_dtKariage_Cgs, _dtS01.Rows(0), _dtS02.Rows(0), _dtShijitenHosei)
            For i As Integer = 0 To _dtKariage_Cgs.Rows.Count - 1
                _dtKariage_Cgs.Rows(i).Item("Tko") = tmp.Rows(i).Item("Tko")
                _dtKariage_Cgs.Rows(i).Item("d") = tmp.Rows(i).Item("d")
                ' Tko is calculated in kgf and stored as is in the CGS table and converted to kN
                ' for the SI table. d is copied unchanged into both, so switching units never
                ' needs a recalculation.
                _dtKariage_Si.Rows(i).Item("Tko") = ClsMy.TaniTrans(Convert.ToDecimal(tmp.Rows(i).Item("Tko")), TaniTrans_Type.CgsKgfToSiKN)
                _dtKariage_Si.Rows(i).Item("d") = tmp.Rows(i).Item("d")
            Next

            ' After a successful calculation the inputs are locked until ChangeInput, so the shown
            ' results always match the entered conditions.
            ChageEnabled(True)
            If Convert.ToDecimal(txtKariageKinsyaTeikou.Text) = 1D Then
                ' _KariageJi is True for any coefficient other than 1, the same split that Kentou
                ' uses.
                _KariageJi = False
            Else
                _KariageJi = True
            End If

            MessageBoxCust.Show("計算が完了しました。", "計算完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' 入力値変更指示があった場合の処理
    ''' </summary>
    Private Sub ChangeInput()
        Dim res As DialogResult = MessageBoxCust.Show("設計条件を変更を行ってもよろしいですか？", "設計条件の変更", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If Windows.Forms.DialogResult.Yes = res Then
            ' RejectChanges rolls both tables back to their last accepted state, which drops the
            ' Tko and d values written by Calc before the inputs are unlocked.
            _dtKariage_Cgs.RejectChanges()
            _dtKariage_Si.RejectChanges()
            ChageEnabled(False)
        End If
    End Sub

    ''' <summary>
    ''' 印刷処理
    ''' </summary>
    Private Sub Print()
        Using frmValidPrint As New FrmReport
            Try
                ' An exception from the report form is caught here and shown to the user, so a
                ' print failure leaves this form open.
                frmValidPrint.ShowDialog(Me)
            Catch ex As Exception
                MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' 各コントロールの有効無効の設定
    ''' </summary>
    Private Sub ChageEnabled(ByVal bln As Boolean)
        ' True gives the results state: unit choice, condition groups, calculate, file open,
        ' clear-all and the maintenance menus are disabled, while change input, save, overwrite,
        ' print and review are enabled. False gives the exact reverse.
        If bln = True Then
            gpbTani.Enabled = False
            tspTaniTrans.Enabled = False
            gpbSekkei01.Enabled = False
            gpbSekkei02.Enabled = False
            btnCalc.Enabled = False
            tspCalc.Enabled = False
            btnChangeInput.Enabled = True
            tspChangeInput.Enabled = True
            btnFileOpen.Enabled = False
            tspFileOpen.Enabled = False
            btnFileSave.Enabled = True
            tspFileSave.Enabled = True
            tspFileOverWrite.Enabled = True
            btnPrint.Enabled = True
            tspPrint.Enabled = True
            btnKentou.Enabled = True
            tspKentou.Enabled = True
            tspAllClear.Enabled = False
            tspPowerLineMainte.Enabled = False
            tspWireMainte.Enabled = False

        ElseIf bln = False Then
            gpbTani.Enabled = True
            tspTaniTrans.Enabled = True
            gpbSekkei01.Enabled = True
            gpbSekkei02.Enabled = True
            btnCalc.Enabled = True
            tspCalc.Enabled = True
            btnChangeInput.Enabled = False
            tspChangeInput.Enabled = False
            btnFileOpen.Enabled = True
            tspFileOpen.Enabled = True
            btnFileSave.Enabled = False
            tspFileSave.Enabled = False
            tspFileOverWrite.Enabled = False
            btnPrint.Enabled = False
            tspPrint.Enabled = False
            btnKentou.Enabled = False
            tspKentou.Enabled = False
            tspAllClear.Enabled = True
            tspPowerLineMainte.Enabled = True
            tspWireMainte.Enabled = True
        End If
    End Sub
#End Region

#End Region

#Region "検討"

    ''' <summary>
    ''' gpb02のボタンクリック
    ''' </summary>
    Private Sub btnGpb02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKentou.Click, tspKentou.Click
        If TypeOf (sender) Is Button Then
            Dim btn As Button = DirectCast(sender, Button)
            If btn Is btnKentou Then
                Kentou()
            End If
        ElseIf TypeOf (sender) Is ToolStripMenuItem Then
            Dim spMenu As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
            If spMenu Is tspKentou Then
                Kentou()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 検討ボタンクリック処理
    ''' </summary>
    Private Sub Kentou()


        ' The coefficient is read from DtS02, not from the text box. A value of exactly 1 opens
        ' FrmKSAft, and any other value opens FrmKSNow.
        If Convert.ToDecimal(DtS02.Rows(0)("仮上げ時(後)金車抵抗係数")) = 1D Then
            Using frmKSAft As New FrmKSAft
                Try
                    frmKSAft.ShowDialog(Me)
                Catch ex As Exception

                End Try
            End Using
        Else
            Using frmKSNow As New FrmKSNow
                Try
                    frmKSNow.ShowDialog(Me)
                Catch ex As Exception

                End Try
            End Using
        End If

    End Sub

#End Region

#Region "計算処理"

    ''' <summary>
    ''' S01Set and S02Set must run before ShijiHosei, which reads row 0 of both tables.
    ''' </summary>
    Private Sub CalcSetting()
        S01Set()
        S02Set()
        ShijiHosei()
    End Sub

    ''' <summary>
    ''' 指示点高低差補正処理
    ''' </summary>
    Private Sub ShijiHosei()
        ' The old table is cleared, then its reference is replaced with the new table from
        ' SupportPointCorrectKariage.
        _dtShijitenHosei.Clear()
        _dtShijitenHosei = ClsCalc.SupportPointCorrectKariage(_dtKariage_Cgs, _dtS01.Rows(0), _dtS02.Rows(0))
    End Sub

    ''' <summary>
    ''' S01型データテーブルへのセット処理
    ''' </summary>
    Private Sub S01Set()
        With _dtS01
            ' Columns are added only on the first call. Later calls reuse the schema and only
            ' replace the row.
            If .Columns.Count < 1 Then
                .Columns.Add("支持点高低差", GetType(Integer))
                .Columns.Add("使用金車重量", GetType(Decimal))
                .Columns.Add("作業員重量", GetType(Decimal))
                .Columns.Add("電力線", GetType(DataRow))
                .Columns.Add("同時仮上げ条数", GetType(Integer))
                .Columns.Add("金車コードの安全率", GetType(Decimal))
            End If

            '選択された電力線の算出
            Dim oPowerLine As DataRow
            If cmbPowerLine.SelectedIndex = -1 Then
                oPowerLine = _aryDrOpenFilePowerLine
            Else
                oPowerLine = _dtPowerLine.Rows(cmbPowerLine.SelectedIndex)
            End If

            ' Clearing before the Add keeps exactly one row, since the calculation reads only
            ' Rows(0).
            .Clear()
            With .Rows
                ' Combo selections are stored as their indexes, not their text, and the power line
                ' is stored as a whole DataRow in a DataRow column.
                .Add(cmbShijitenKouteisa.SelectedIndex, _
                     Decimal.Parse(txtKinsyaWeight.Text), _
                     Decimal.Parse(txtSagyouinWeight.Text), _
                     oPowerLine, _
                     cmbDoujiKariageJyousuu.SelectedIndex, _
                     Decimal.Parse(txtKinsyaCodeAnzenritsu.Text))
            End With
        End With
    End Sub

    ''' <summary>
    ''' S02型データテーブルへのセット処理
    ''' </summary>
    Private Sub S02Set()
        ' The observation tension is kept in both units whatever mode is active: the value as
        ' entered, plus its TaniTrans conversion.
        Dim KansokuKinsenT_CgsKgf As Decimal
        Dim KansokuKinsenT_SiKN As Decimal

        With _dtS02
            If .Columns.Count < 1 Then
                .Columns.Add("仮上げアーム", GetType(Integer))
                .Columns.Add("仮上げ方向", GetType(Integer))
                .Columns.Add("仮上げ開始径間番号", GetType(Integer))
                .Columns.Add("仮上げ時(後)観測径間番号", GetType(Integer))
                .Columns.Add("仮上げ径間緊線張力_CGS", GetType(Decimal))
                .Columns.Add("仮上げ径間緊線張力_SI", GetType(Decimal))
                .Columns.Add("観測温度", GetType(Integer))
                .Columns.Add("仮上げ張力/緊線張力", GetType(Decimal))
                .Columns.Add("仮上げ時(後)金車抵抗係数", GetType(Decimal))
            End If

            If My.Settings.tani = True Then
                KansokuKinsenT_SiKN = Convert.ToDecimal(txtKansokuKeikanKinsenT.Text)
                KansokuKinsenT_CgsKgf = ClsMy.TaniTrans(Convert.ToDecimal(txtKansokuKeikanKinsenT.Text), TaniTrans_Type.SiKNToCgsKgf)
            Else
                KansokuKinsenT_CgsKgf = Convert.ToDecimal(txtKansokuKeikanKinsenT.Text)
                KansokuKinsenT_SiKN = ClsMy.TaniTrans(Convert.ToDecimal(txtKansokuKeikanKinsenT.Text), TaniTrans_Type.CgsKgfToSiKN)
            End If

            ' As in S01Set, the table always holds a single row of the current inputs.
            .Clear()
            With .Rows
                .Add(cmbKariageArm.SelectedIndex, _
                     cmbKariageHoukou.SelectedIndex, _
                     Integer.Parse(txtKariageStartKeikanNo.Text), _
                     Integer.Parse(txtKariageKansokuKeikanNo.Text), _
                     KansokuKinsenT_CgsKgf, _
                     KansokuKinsenT_SiKN, _
                     Integer.Parse(txtKansokuTemp.Text), _
                     Decimal.Parse(txtKariageKinsenT.Text), _
                     Decimal.Parse(txtKariageKinsyaTeikou.Text))
            End With
        End With
    End Sub

#End Region


#Region "ファイル"


#Region "ファイルのオープン"

    Private Sub btnFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileOpen.Click, tspFileOpen.Click
        Using opnDlg As New OpenFileDialog
            opnDlg.Filter = "架線仮上げファイル(*.kar)|*.kar"
            opnDlg.Title = "開くファイルを選択してください"
            opnDlg.RestoreDirectory = True
            opnDlg.CheckFileExists = True
            opnDlg.CheckPathExists = True

            'ファイル読込み処理
            Dim sobj As Object = Nothing
            ' The dialog is handed to OpenFromBinaryFile, which fills sobj and reports the
            ' outcome. Results other than OpenCanceled and Successful fall through with no
            ' message.
            Dim sfr As FileSOResult = ClsFIO.OpenFromBinaryFile(opnDlg, sobj)  'バイナリファイル読込み

            'ファイル読込みに失敗し場合の処理
            If sfr = FileSOResult.OpenCanceled Then
                MessageBoxCust.Show("ファイルの読み込みに失敗しました。" & System.Environment.NewLine & "ファイルが破損している可能性があります。", "ファイルの読み込み失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
                'ファイル読込みに成功した場合の処理
            ElseIf sfr = FileSOResult.Successful Then
                Try
                    ' If the loaded object is not PreserveDataKariage, the cast throws and the
                    ' Catch reports a wrong file format.
                    Dim dat As PreserveDataKariage = DirectCast(sobj, PreserveDataKariage)

                    'タイトルバーに読み込んだファイル名を表示
                    If Not OpenFileCheck(dat) Then Exit Sub

                    _loadFilePath = opnDlg.FileName
                    ' The name after the last backslash is shown in the title. For example,
                    ' D:\work\line1.kar shows as line1.kar.
                    Dim index As Integer = opnDlg.FileName.LastIndexOf("\"c) + 1
                    Dim fileName As String = opnDlg.FileName.Substring(index)
                    Me.Text = FormTitle & "---【" & fileName & "】"

                Catch ex As Exception
                    MessageBoxCust.Show("ファイルの形式が異なります。" & System.Environment.NewLine & "架線仮上げのデータファイルを指定してください。", "ファイル形式エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End Try
            End If

        End Using
    End Sub

#End Region

#End Region

End Class
