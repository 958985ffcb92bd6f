' Drives the input side of the main form. The method and type combos show or hide the Tsuke2 to
' Tsuke4 rows, each WD combo decides whether its Select combo lists a copy of _dtWire or of
' _dtPowerLine, and numeric text boxes are range-checked and rounded when focus leaves them. Slot
' 0 of _aryS02SourceDt belongs to the Hiki row and slots 1 to 4 to Tsuke1 to Tsuke4, and
' RenewS02DtAry and S02Set read _aryS02WD and the related collections with that same index. The
' number of active rows is cmbSylerexHouhou.SelectedIndex + 2, and the row loops use that bound.
' On calculate, CheckValueNothing must pass before CalcSetting runs S02Set, S03Set and S01Set in
' that order, because S01Set reads the _dtS02 and _dtS03 tables that the earlier steps fill.
Option Explicit On
Option Strict On

Imports Cls
Imports Cls.ClsCalc
Imports Cls.ClsMy
Imports Gslsn08.Win.Forms

Partial Public Class FrmSylerexMain
    Inherits System.Windows.Forms.Form

#Region "イベント"

    ''' <summary>
    ''' 延線方法、タイプ、含水・包水にて選択変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSylerexHouhou_SelectedIndexChanged(sender As Object, _
       e As System.EventArgs) Handles cmbKinsyaSyubetsu.SelectedIndexChanged, cmbSylerexHouhou.SelectedIndexChanged

        'イベント開始(一時保留)
        Me.tlpSylerexType.SuspendLayout()

        ' Both combos this handler is attached to must be ComboBox_Cust, or DirectCast throws
        ' InvalidCastException.
        Dim cmbtmp As DMPowerLine.ComboBox_Cust = DirectCast(sender, DMPowerLine.ComboBox_Cust)

        ' Whichever combo changed, both branches apply the same rule. cmbDoujiSylerexJyousuu stays
        ' enabled only when cmbSylerexHouhou is at index 0 and cmbKinsyaSyubetsu is at index 1.
        ' Disabling it raises EnabledChanged, which puts its selection back to index 0.
        If cmbtmp Is Me.cmbSylerexHouhou Then     '延線方法

            If cmbSylerexHouhou.SelectedIndex = 0 Then '含水なら
                If Me.cmbKinsyaSyubetsu.SelectedIndex = 1 Then         '含水でタイプが包水なら
                    Me.cmbDoujiSylerexJyousuu.Enabled = True              '同時延線条数、使用E枠は有効
                    lblDoujiSylerexJyousuu.Enabled = True
                Else                                                    '含水でタイプが含水なら
                    cmbDoujiSylerexJyousuu.Enabled = False                '同時延線条数、使用E枠は無効
                    lblDoujiSylerexJyousuu.Enabled = False
                End If
            Else                                    '包水なら
                cmbDoujiSylerexJyousuu.Enabled = False    '同時延線条数、使用E枠は無効
                lblDoujiSylerexJyousuu.Enabled = False
            End If

            '延線方向の初期値を無しにする
            cmbHikiWD.SelectedIndex = 0
            ' The Hiki and Tsuke1 rows are shown for every method, so they are only reset here.
            ' When an index really changes to 0, cmbWD_SelectedIndexChanged fires and rebinds the
            ' matching Select combo to a fresh wire table copy.
            cmbHikiSelect.SelectedIndex = 0
            cmbHikiArm.SelectedIndex = 0
            cmbTsuke1WD.SelectedIndex = 0
            cmbTsuke1Select.SelectedIndex = 0
            cmbTsuke1Arm.SelectedIndex = 0

            ' The method index sets how many extra rows appear. Index 0 adds none, 1 adds Tsuke2
            ' as (c), 2 adds (c) and (d), and 3 adds (c), (d) and (e). For example, index 2 gives
            ' active rows 0 to 3, which are Hiki, Tsuke1, Tsuke2 and Tsuke3, matching the loops
            ' that run from 0 to SelectedIndex + 1.
            Select Case cmbSylerexHouhou.SelectedIndex
                Case 0      '含水なら
                    Me.lblTsuke2.Text = ""
                    Me.lblTsuke2.Visible = False
                    ' Hidden rows get SelectedIndex -1. S02DataSourceChanged has no case for -1,
                    ' so their Select binding is left as it was, and RenewS02DtAry later resets
                    ' their source slots to wire copies.
                    cmbTsuke2WD.SelectedIndex = -1
                    cmbTsuke2WD.Visible = False
                    cmbTsuke2Select.SelectedIndex = -1
                    cmbTsuke2Select.Visible = False
                    cmbTsuke2Arm.SelectedIndex = -1
                    cmbTsuke2Arm.Visible = False

                    Me.lblTsuke3.Text = ""
                    Me.lblTsuke3.Visible = False
                    cmbTsuke3WD.SelectedIndex = -1
                    cmbTsuke3WD.Visible = False
                    cmbTsuke3Select.SelectedIndex = -1
                    cmbTsuke3Select.Visible = False
                    cmbTsuke3Arm.SelectedIndex = -1
                    cmbTsuke3Arm.Visible = False

                    Me.lblTsuke4.Text = ""
                    Me.lblTsuke4.Visible = False
                    cmbTsuke4WD.SelectedIndex = -1
                    cmbTsuke4WD.Visible = False
                    cmbTsuke4Select.SelectedIndex = -1
                    cmbTsuke4Select.Visible = False
                    cmbTsuke4Arm.SelectedIndex = -1
                    cmbTsuke4Arm.Visible = False

                Case 1      '1ヶ所（大引張）なら
                    lblTsuke2.Text = "(c)"
                    lblTsuke2.Visible = True
                    ' A newly shown row's WD combo goes from -1 to 0. That change raises
                    ' cmbWD_SelectedIndexChanged, so the row's Select list is bound to a wire
                    ' table copy before it becomes visible.
                    cmbTsuke2WD.SelectedIndex = 0
                    cmbTsuke2WD.Visible = True
                    cmbTsuke2Select.SelectedIndex = 0
                    cmbTsuke2Select.Visible = True
                    cmbTsuke2Arm.SelectedIndex = 0
                    cmbTsuke2Arm.Visible = True

                    Me.lblTsuke3.Text = ""
                    Me.lblTsuke3.Visible = False
                    cmbTsuke3WD.SelectedIndex = -1
                    cmbTsuke3WD.Visible = False
                    cmbTsuke3Select.SelectedIndex = -1
                    cmbTsuke3Select.Visible = False
                    cmbTsuke3Arm.SelectedIndex = -1
                    cmbTsuke3Arm.Visible = False

                    Me.lblTsuke4.Text = ""
                    Me.lblTsuke4.Visible = False
                    cmbTsuke4WD.SelectedIndex = -1
                    cmbTsuke4WD.Visible = False
                    cmbTsuke4Select.SelectedIndex = -1
                    cmbTsuke4Select.Visible = False
                    cmbTsuke4Arm.SelectedIndex = -1
                    cmbTsuke4Arm.Visible = False

                Case 2      '2ヶ所なら
                    lblTsuke2.Text = "(c)"
                    lblTsuke2.Visible = True
                    cmbTsuke2WD.SelectedIndex = 0
                    cmbTsuke2WD.Visible = True
                    cmbTsuke2Select.SelectedIndex = 0
                    cmbTsuke2Select.Visible = True
                    cmbTsuke2Arm.SelectedIndex = 0
                    cmbTsuke2Arm.Visible = True

                    lblTsuke3.Text = "(d)"
                    Me.lblTsuke3.Visible = True
                    cmbTsuke3WD.SelectedIndex = 0
                    cmbTsuke3WD.Visible = True
                    cmbTsuke3Select.SelectedIndex = 0
                    cmbTsuke3Select.Visible = True
                    cmbTsuke3Arm.SelectedIndex = 0
                    cmbTsuke3Arm.Visible = True

                    Me.lblTsuke4.Text = ""
                    Me.lblTsuke4.Visible = False
                    cmbTsuke4WD.SelectedIndex = -1
                    cmbTsuke4WD.Visible = False
                    cmbTsuke4Select.SelectedIndex = -1
                    cmbTsuke4Select.Visible = False
                    cmbTsuke4Arm.SelectedIndex = -1
                    cmbTsuke4Arm.Visible = False

                Case 3      '3ヶ所なら
                    lblTsuke2.Text = "(c)"
                    lblTsuke2.Visible = True
                    cmbTsuke2WD.SelectedIndex = 0
                    cmbTsuke2WD.Visible = True
                    cmbTsuke2Select.SelectedIndex = 0
                    cmbTsuke2Select.Visible = True
                    cmbTsuke2Arm.SelectedIndex = 0
                    cmbTsuke2Arm.Visible = True

                    lblTsuke3.Text = "(d)"
                    Me.lblTsuke3.Visible = True
                    cmbTsuke3WD.SelectedIndex = 0
                    cmbTsuke3WD.Visible = True
                    cmbTsuke3Select.SelectedIndex = 0
                    cmbTsuke3Select.Visible = True
                    cmbTsuke3Arm.SelectedIndex = 0
                    cmbTsuke3Arm.Visible = True

                    lblTsuke4.Text = "(e)"
                    Me.lblTsuke4.Visible = True
                    cmbTsuke4WD.SelectedIndex = 0
                    cmbTsuke4WD.Visible = True
                    cmbTsuke4Select.SelectedIndex = 0
                    cmbTsuke4Select.Visible = True
                    cmbTsuke4Arm.SelectedIndex = 0
                    cmbTsuke4Arm.Visible = True
            End Select
        ElseIf cmbtmp Is Me.cmbKinsyaSyubetsu Then  '帯線種別
            ' This mirrors the check in the method branch above, with the two conditions tested in
            ' reverse order, so the enabled state does not depend on which combo the user touched
            ' last.
            If cmbKinsyaSyubetsu.SelectedIndex = 1 Then     '帯線種別が包水なら
                If cmbSylerexHouhou.SelectedIndex = 0 Then        '含水なら
                    Me.cmbDoujiSylerexJyousuu.Enabled = True          '同時延線条数、使用E枠は有効
                    lblDoujiSylerexJyousuu.Enabled = True
                Else                                            '包水なら
                    cmbDoujiSylerexJyousuu.Enabled = False            '同時延線条数、使用E枠は無効
                    lblDoujiSylerexJyousuu.Enabled = False
                End If
            Else                                                '帯線種別が含水なら
                cmbDoujiSylerexJyousuu.Enabled = False                '同時延線条数、使用E枠は無効
                lblDoujiSylerexJyousuu.Enabled = False
            End If
        End If

        ' This runs after every WD index has been set, so _aryS02SourceDt reflects the final set
        ' of visible rows.
        RenewS02DtAry()

        'イベント終了(一時保留解除)
        Me.tlpSylerexType.ResumeLayout(False)

    End Sub


    ''' <summary>
    ''' 各cmbWDで選択が変わった際に発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbWD_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHikiWD.SelectedIndexChanged, cmbTsuke1WD.SelectedIndexChanged, cmbTsuke2WD.SelectedIndexChanged, cmbTsuke3WD.SelectedIndexChanged, cmbTsuke4WD.SelectedIndexChanged

        ' All five WD combos share this handler. The cast passes the exact control on, so
        ' S02DataSourceChanged can tell by reference which row changed.
        Dim cmb As DMPowerLine.ComboBox_Cust = DirectCast(sender, DMPowerLine.ComboBox_Cust)

        ' The Select combos are rebound only here, one row per change. RenewS02DtAry replaces
        ' source slots but rebinds nothing.
        S02DataSourceChanged(cmb)

    End Sub

    ''' <summary>
    ''' The sender decides the slot: cmbHikiWD uses 0 and cmbTsuke1WD to cmbTsuke4WD use 1 to 4.
    ''' Index 0 loads _dtWire and index 1 loads _dtPowerLine. Each slot gets its own Copy, because
    ''' WinForms lists bound to the same DataTable on one form share a CurrencyManager, and picking
    ''' an item in one Select combo would then move the others too. DisplayMember is set before
    ''' DataSource so the list shows 合成種別名 from the start.
    ''' </summary>
    Private Sub S02DataSourceChanged(ByVal cmb As DMPowerLine.ComboBox_Cust)

        Select Case cmb.SelectedIndex
            Case 0          'cmbがロープ選択
                If cmb Is Me.cmbHikiWD Then
                    _aryS02SourceDt(0) = _dtWire.Copy
                    Me.cmbHikiSelect.DisplayMember = "合成種別名"                                          '使用ワイヤーデータテーブルにバインド
                    Me.cmbHikiSelect.DataSource = _aryS02SourceDt(0)
                ElseIf cmb Is Me.cmbTsuke1WD Then
                    _aryS02SourceDt(1) = _dtWire.Copy
                    Me.cmbTsuke1Select.DisplayMember = "合成種別名"                                          '使用ワイヤーデータテーブルにバインド
                    Me.cmbTsuke1Select.DataSource = _aryS02SourceDt(1)
                ElseIf cmb Is Me.cmbTsuke2WD Then
                    _aryS02SourceDt(2) = _dtWire.Copy
                    Me.cmbTsuke2Select.DisplayMember = "合成種別名"                                          '使用ワイヤーデータテーブルにバインド
                    Me.cmbTsuke2Select.DataSource = _aryS02SourceDt(2)
                ElseIf cmb Is Me.cmbTsuke3WD Then
                    _aryS02SourceDt(3) = _dtWire.Copy
                    Me.cmbTsuke3Select.DisplayMember = "合成種別名"                                          '使用ワイヤーデータテーブルにバインド
                    Me.cmbTsuke3Select.DataSource = _aryS02SourceDt(3)
                ElseIf cmb Is Me.cmbTsuke4WD Then
                    _aryS02SourceDt(4) = _dtWire.Copy
                    Me.cmbTsuke4Select.DisplayMember = "合成種別名"                                          '使用ワイヤーデータテーブルにバインド
                    Me.cmbTsuke4Select.DataSource = _aryS02SourceDt(4)
                End If

            Case 1          'cmbが電力線選択
                If cmb Is Me.cmbHikiWD Then
                    _aryS02SourceDt(0) = _dtPowerLine.Copy
                    Me.cmbHikiSelect.DisplayMember = "合成種別名"                                          '使用電力線データテーブルにバインド
                    Me.cmbHikiSelect.DataSource = _aryS02SourceDt(0)
                ElseIf cmb Is Me.cmbTsuke1WD Then
                    _aryS02SourceDt(1) = _dtPowerLine.Copy
                    Me.cmbTsuke1Select.DisplayMember = "合成種別名"                                          '使用電力線データテーブルにバインド
                    Me.cmbTsuke1Select.DataSource = _aryS02SourceDt(1)
                ElseIf cmb Is Me.cmbTsuke2WD Then
                    _aryS02SourceDt(2) = _dtPowerLine.Copy
                    Me.cmbTsuke2Select.DisplayMember = "合成種別名"                                          '使用電力線データテーブルにバインド
                    Me.cmbTsuke2Select.DataSource = _aryS02SourceDt(2)
                ElseIf cmb Is Me.cmbTsuke3WD Then
                    _aryS02SourceDt(3) = _dtPowerLine.Copy
                    Me.cmbTsuke3Select.DisplayMember = "合成種別名"                                          '使用電力線データテーブルにバインド
                    Me.cmbTsuke3Select.DataSource = _aryS02SourceDt(3)
                ElseIf cmb Is Me.cmbTsuke4WD Then
                    _aryS02SourceDt(4) = _dtPowerLine.Copy
                    Me.cmbTsuke4Select.DisplayMember = "合成種別名"                                          '使用電力線データテーブルにバインド
                    Me.cmbTsuke4Select.DataSource = _aryS02SourceDt(4)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds the source tables from the current WD selections. It only replaces entries in
    ''' _aryS02SourceDt; the Select combos keep whatever tables S02DataSourceChanged bound them to
    ''' earlier.
    ''' </summary>
    Private Sub RenewS02DtAry()

        ' _aryS02WD can still be Nothing when a combo event fires before the collections are
        ' assigned, so the whole refresh is skipped in that case.
        If Not _aryS02WD Is Nothing Then
            ' Active rows are 0 to SelectedIndex + 1. Selected text other than the two listed
            ' leaves a slot unchanged, and a WD combo with no selected item would make
            ' SelectedItem.ToString throw.
            For i As Integer = 0 To Me.cmbSylerexHouhou.SelectedIndex + 1
                Select Case _aryS02WD(i).SelectedItem.ToString
                    Case "ロープ"
                        _aryS02SourceDt(i) = _dtWire.Copy
                    Case "電力線"
                        _aryS02SourceDt(i) = _dtPowerLine.Copy
                End Select
            Next

            ' At index 3 all five rows are active, so there is nothing past them to reset. For
            ' index 1, rows 0 to 2 are read above and slots 3 to Length - 1 are refilled with wire
            ' copies here.
            If cmbSylerexHouhou.SelectedIndex <> 3 Then
                For i As Integer = cmbSylerexHouhou.SelectedIndex + 2 To _aryS02SourceDt.Length - 1
                    _aryS02SourceDt(i) = _dtWire.Copy
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' 各cmbSelectで選択が変わった際に発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbSelect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHikiSelect.SelectedIndexChanged, cmbTsuke1Select.SelectedIndexChanged, cmbTsuke2Select.SelectedIndexChanged, cmbTsuke3Select.SelectedIndexChanged, cmbTsuke4Select.SelectedIndexChanged

        ' The same handler serves all five Select combos and reacts to each change of selection.
        Dim cmb As DMPowerLine.ComboBox_Cust = DirectCast(sender, DMPowerLine.ComboBox_Cust)
        ' With no selection, the combo switches to the editable DropDown style and a tinted
        ' background to mark the missing choice. Once an item is picked, it goes back to
        ' DropDownList on white.
        If cmb.SelectedIndex = -1 Then
            cmb.DropDownStyle = ComboBoxStyle.DropDown
            cmb.BackColor = Color.FromArgb(&HFF, &HFB, &HDF)
        Else
            cmb.DropDownStyle = ComboBoxStyle.DropDownList
            cmb.BackColor = Color.White
        End If

    End Sub

    ''' <summary>
    ''' cmbPowerLineがDeleteキーで変更インデックスが-1になった時空白参照防止のためリターン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbPowerLine_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbHikiSelect.KeyDown, cmbTsuke1Select.KeyDown, cmbTsuke2Select.KeyDown, cmbTsuke3Select.KeyDown, cmbTsuke4Select.KeyDown

        ' Delete is swallowed so the selection cannot be cleared from the keyboard.
        If e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' cmbPowerLineがBackkeyなどで変更インデックスが-1になった時空白参照防止のためリターン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbPowerLine_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbHikiSelect.KeyPress, cmbTsuke1Select.KeyPress, cmbTsuke2Select.KeyPress, cmbTsuke3Select.KeyPress, cmbTsuke4Select.KeyPress

        ' Every character is marked handled, Backspace included, so typing never changes the
        ' Select combos. Even in the DropDown style used for an empty selection, a value can only
        ' come from the list.
        e.Handled = True

    End Sub

    ''' <summary>
    ''' 図面ボタンを押下するとS02の設計の条件1の図のダイアログオープン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnZu02Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZu02Open.Click

        ' The flag allows only one modeless diagram window at a time. This method only sets the
        ' flag, so it must be cleared again before the button can open another window.
        If JyoukenZu02OpenFlag = False Then
            Dim dlgZu As New DlgS02Zu
            dlgZu.ShowInTaskbar = False
            dlgZu.Show(Me)
            JyoukenZu02OpenFlag = True
        End If

    End Sub

    ''' <summary>
    ''' 図面画面に表示するためのDataTable作成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DtWireFullName() As System.Data.DataTable


        ' Builds one row per rope or power-line row in DtSekkeiJyouken02, with the columns WD, the
        ' 合成種別名 of the chosen DataRow, and a Decimal size. A rope row takes 径 as its size, while a
        ' power-line row takes サイズ. Rows with any other selection text are skipped.
        Dim wireTable As DataTable = Me.DtWire
        Dim powerLineTable As DataTable = Me.DtPowerLine
        Dim dts02 As DataTable = Me.DtSekkeiJyouken02

        Using dt As New DataTable
            '使用するカラムを設定
            dt.Columns.Add("WD", GetType(String))
            dt.Columns.Add("WDフルネーム", GetType(String))
            dt.Columns.Add("サイズ", GetType(Decimal))

            For i As Integer = 0 To dts02.Rows.Count - 1
                ' The ワイヤOR電力線の種別の選択DataRow column must hold a DataRow for every rope or
                ' power-line row, because its fields are read directly. The size value must also
                ' convert to Decimal for Rows.Add.
                If dts02.Rows(i)("ワイヤOR電力線の選択").ToString = "ロープ" Then
                    dt.Rows.Add("ロープ", _
                                    DirectCast(dts02.Rows(i)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("合成種別名"), _
                                    DirectCast(dts02.Rows(i)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("径"))
                ElseIf dts02.Rows(i)("ワイヤOR電力線の選択").ToString = "電力線" Then
                    dt.Rows.Add("電力線", _
                                    DirectCast(dts02.Rows(i)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("合成種別名"), _
                                    DirectCast(dts02.Rows(i)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("サイズ"))
                End If
            Next

            Return dt
        End Using

    End Function

#End Region

#Region "値入力制限関数"

    ''' <summary>
    ''' 各TextBox_Leave時、指定した値の範囲チェックを行い
    ''' 範囲を超えていれば、値を書き換える
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCounterWeightPlus.Leave, txtKinsyaWeight.Leave, txtSagyouinWeight.Leave, txtKinsyaTeikouPL.Leave, txtKinsyaTeikouWR.Leave, txtKinsyaCodeAnzenritsu.Leave, txtSylerexWireAnzenRitsu.Leave

        ' The same cast pattern is used for all seven range-checked boxes. The sender must be
        ' TextBox_Cust.
        Dim txtbox As DMPowerLine.TextBox_Cust = DirectCast(sender, DMPowerLine.TextBox_Cust)

        ' Checking on Leave rather than on every keystroke lets a partly typed number stay in the
        ' box until the user moves away.
        CheckInputScope(txtbox)

    End Sub

#End Region

#Region "関数"

    ''' <summary>
    ''' 同時延線条数が未指定に選択　且つ　入力が無効なら値を１に変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbDoujiSylerexJyousuu_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDoujiSylerexJyousuu.EnabledChanged

        ' EnabledChanged fires when the combo is enabled and when it is disabled, so this acts
        ' only on disable. The Items.Count guard avoids setting index 0 on an empty list, which
        ' would throw ArgumentOutOfRangeException.
        If Me.cmbDoujiSylerexJyousuu.Items.Count <> 0 _
            AndAlso Me.cmbDoujiSylerexJyousuu.Enabled = False Then

            Me.cmbDoujiSylerexJyousuu.SelectedIndex = 0

        End If

    End Sub

    ''' <summary>
    ''' 各テキストボックスに指定の範囲内の値のみ入力可能
    ''' </summary>
    ''' <param name="textbox">検査を行なうテキストボックス</param>
    ''' <remarks></remarks>
    Private Sub CheckInputScope(ByVal textbox As DMPowerLine.TextBox_Cust)

        ' roundDigit and formatString default to zero decimals for the weight boxes, and the rate
        ' boxes set 2 or 3. After the range call, a non-empty Text goes through Decimal.Parse,
        ' which throws on non-numeric text, then ClsMy.MyRoundDown with roundDigit, then
        ' ToString(formatString). For example, a 2-digit box whose rounded value is 1.5 shows
        ' "1.50".
        Dim roundDigit As Integer = 0
        '小数点以下何位までかを指定(デフォルトは小数点無し)
        Dim formatString As String = "0"
        'ラウンドに使われるフォーマットを指定(デフォルトは小数点無し)

        '値のチェックと範囲変更

        If textbox Is Me.txtCounterWeightPlus Then  'カウンタウェイト加重追加分
            ' Bounds are passed as strings, and the weight boxes use whole-number bounds that
            ' match the default zero-digit format.
            ClsMy.CheckValueScope(textbox, "0", "400", True, False)

        ElseIf textbox Is Me.txtKinsyaWeight Then  '帯線重量
            ClsMy.CheckValueScope(textbox, "0", "200", True, False)

        ElseIf textbox Is Me.txtSagyouinWeight Then  '作業員重量
            ClsMy.CheckValueScope(textbox, "0", "300", True, False)

        ElseIf textbox Is Me.txtKinsyaTeikouPL Then '電力線の帯線定格
            ' Both 帯線定格 boxes share the same 1.000 to 2.000 bounds and three decimal places, so
            ' they round and display identically.
            ClsMy.CheckValueScope(textbox, "1.000", "2.000", True, False)
            roundDigit = 3
            formatString = "0.000"
        ElseIf textbox Is Me.txtKinsyaTeikouWR Then   'ワイヤーの帯線定格
            ClsMy.CheckValueScope(textbox, "1.000", "2.000", True, False)
            roundDigit = 3
            formatString = "0.000"

        ElseIf textbox Is Me.txtSylerexWireAnzenRitsu Then    '延線用ワイヤーの安全率
            ' The two safety-factor boxes use 1.00 to 10.00 and two decimal places.
            ClsMy.CheckValueScope(textbox, "1.00", "10.00", True, False)
            roundDigit = 2
            formatString = "0.00"

        ElseIf textbox Is Me.txtKinsyaCodeAnzenritsu Then   '帯線側コードの安全率
            ClsMy.CheckValueScope(textbox, "1.00", "10.00", True, False)
            roundDigit = 2
            formatString = "0.00"
        End If

        '値のラウンドのための処理
        If Not textbox.Text = "" Then
            '書式なしなら処理開始　書式ありの時計算時に0が消えるため
            textbox.Text = ClsMy.MyRoundDown(Decimal.Parse(textbox.Text), roundDigit, False, "").ToString(formatString)
        End If

    End Sub


#End Region

#Region "計算メソッド"
    ''' <summary>
    ''' ボタン計算_クリック時にイベント発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) _
        Handles tspCalc.Click, btnCalc.Click

        '検討工程名と入力値のチェック
        If Not CheckValueNothing() Then Exit Sub

        '計算実行　必要項目の設定からテーブル作成まで
        CalcSetting()

        ' The dialog is disposed by Using once ShowDialog returns. Only exceptions from closing
        ' the diagrams or from showing FrmNHT reach this Catch; failures in CheckValueNothing or
        ' CalcSetting propagate from the click handler.
        Using dlg As New FrmNHT
            Try
                ' Any open S01 or S02 diagram window is closed before the modal result form is
                ' shown. The IsDisposed check skips windows that were already closed.
                If DlgS01Zu.IstDlgS01Zu IsNot Nothing _
                    AndAlso DlgS01Zu.IstDlgS01Zu.IsDisposed = False Then DlgS01Zu.IstDlgS01Zu.Close()
                If DlgS02Zu.IstDlgS02Zu IsNot Nothing _
                    AndAlso DlgS02Zu.IstDlgS02Zu.IsDisposed = False Then DlgS02Zu.IstDlgS02Zu.Close()
                dlg.ShowDialog(Me)
            Catch ex As Exception
                MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' DataGridViewとすべてのTextBoxに値が入力されているかを検査する
    ''' </summary>
    ''' <returns>入力されていればTrue,何も入力されていなければ最初に空欄の検出されたコントロールにフォーカスを移し再入力を求める(Boolean)</returns>
    ''' <remarks></remarks>
    Private Function CheckValueNothing() As Boolean

        ' Checks run in this order: the process name, then the editable grid cells, then the empty
        ' enabled text boxes in gpbSekkei03. The first failure moves focus there and returns
        ' False.
        Dim dgv As DMSylerexSekou.DataGridView_Cust = Me.dgvSekkei01


        '検討工程名が未入力ならそれを促す
        If Me.txtKentouKouteiName.Text = "" Then
            Me.txtKentouKouteiName.Focus()
            MessageBoxCust.Show("検討工程名が未入力です。", "検討工程名の未入力", _
                              MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        '各入力欄がすべて入力されているかチェック
        For i As Integer = 0 To dgv.RowCount - 1
            For k As Integer = 0 To dgv.ColumnCount - 1
                ' Read-only cells are skipped. A cell counts as missing only when its Value is
                ' DBNull.Value.
                If dgv.Rows(i).Cells(k).ReadOnly = False Then
                    '今回このDataGridViewではColumn0-1のみ書き込み
                    If dgv.Rows(i).Cells(k).Value Is DBNull.Value Then
                        dgv.Focus()
                        ' The DataGridView indexer takes the column first and then the row, so
                        ' dgv(k, i) is the cell in column k of row i. The message shows the row
                        ' one-based, so i = 0 appears as 1行目.
                        dgv.CurrentCell = dgv(k, i)
                        'フォントカラーをプロパティウィンドウより変更しておく
                        MessageBoxCust.Show("設計条件1の【" + (i + 1).ToString + "行目の " + dgv.Columns(k).Name + " 】に未入力項目が存在します。", "値の未入力", _
                              MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Return False
                    End If
                End If
            Next
        Next

        ' A temporary table sorts the empty boxes by tab order, so focus goes to the first empty
        ' box the user would reach with Tab.
        Using dt As New DataTable
            Dim vdt As DataView
            Dim strCtlName As String

            dt.Columns.Add("TabIndex", GetType(Decimal))
            dt.Columns.Add("ControlName", GetType(String))
            '入力チェックを受けたコントロールの値が初期値と等しいならそのコントロールをフォーカスする
            'Tabindex が小さい値のものを選択
            For Each ctl As Control In Me.gpbSekkei03.Controls
                If TypeOf ctl Is DMPowerLine.TextBox_Cust Then
                    If ctl.Text = "" AndAlso ctl.Enabled = True Then
                        ' TabIndex is stored as Decimal so the sort is numeric. With tab indexes 9
                        ' and 1, the stored values 10 and 2 sort as 2 and then 10, whereas string
                        ' sorting would put "10" first. Adding 1 does not change the order.
                        dt.Rows.Add(Convert.ToDecimal((ctl.TabIndex + 1).ToString), ctl.Name)
                    End If
                End If
            Next

            If dt.Rows.Count > 0 Then
                vdt = New DataView(dt)
                vdt.Sort = "TabIndex ASC"
                ' The label's name is derived from the box's name by replacing "txt" with "lbl",
                ' so txtKinsyaWeight maps to lblKinsyaWeight. Such a label must exist, or Find
                ' returns an empty array and indexing it throws. Any "・" in the label text is
                ' removed before it goes into the message.
                strCtlName = Me.Controls.Find(vdt(0)("ControlName").ToString.Replace("txt", "lbl"), True)(0).Text.Replace("・", "")  '同パネル内コントロールは一意であるので第一要素検索

                Me.Controls.Find(vdt(0)("ControlName").ToString, True)(0).Focus()
                MessageBoxCust.Show("【" & strCtlName & "】" & "が未入力です。" & Environment.NewLine & " 入力項目を確認してください。", "入力エラー", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Else
                Return True
            End If

        End Using

    End Function

    ''' <summary>
    ''' 事前に各データを整える作業を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcSetting()

        ' S02Set must come first, because S01Set passes _dtS02 and the first row of _dtS03 into
        ' SupportPointCorrect.
        S02Set()

        S03Set()

        S01Set()

    End Sub

    ''' <summary>
    ''' S01用DataTable作成処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub S01Set()

        ' The old table's rows are cleared before the field is pointed at the table returned by
        ' SupportPointCorrect. _dtS03 needs at least one row for Rows(0).
        _dtShijitenHosei.Clear()
        _dtShijitenHosei = SupportPointCorrect(_dtSylerex, _dtS02, _dtS03.Rows(0))
    End Sub

    ''' <summary>
    ''' S02用DataTable作成処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub S02Set()

        ' dt is the same object as _dtS02, so the rows added below land in _dtS02. The columns are
        ' created only on the first call; later calls just clear the rows.
        Dim dt As DataTable = _dtS02
        With dt
            If .Columns.Count < 1 Then
                .Columns.Add("引きワイヤOR付けワイヤの選択", GetType(System.String))
                .Columns.Add("ワイヤOR電力線の選択", GetType(System.String))
                .Columns.Add("ワイヤOR電力線の種別の選択DataRow", GetType(DataRow))
                .Columns.Add("延線時使用アームの選択", GetType(System.String))

            End If
        End With

        'ComboboxのvalueMemberを使用すると上手く循環しないのでSelectedItem.ToString経由でStringに変換して格納する
        dt.Clear()

        ' Adds one row for each active row, from 0 to SelectedIndex + 1. The DataRow column is
        ' left as Nothing here and filled in by the next loop, which walks the same rows by the
        ' same index.
        For i As Integer = 0 To Me.cmbSylerexHouhou.SelectedIndex + 1
            dt.Rows.Add(_aryS02Directions(i).Text, _aryS02WD(i).SelectedItem.ToString, _
                        Nothing, _
                        _aryS02Arm(i).SelectedItem.ToString)
        Next

        'S02Setは各工程毎に延線方向を異にする
        For i As Integer = 0 To _dtS02.Rows.Count - 1

            '電力線かワイヤーを取得
            If dt.Rows(i).Item("ワイヤOR電力線の選択").ToString = "ロープ" Then
                ' With no selection, the row falls back to _aryS02OpenFileDr(i). Otherwise
                ' SelectedIndex is used as a row index into _dtWire itself. This works because the
                ' bound copy keeps the master table's row order.
                If _aryS02SyubetsuPL_Wire(i).SelectedIndex = -1 Then
                    dt.Rows(i).Item("ワイヤOR電力線の種別の選択DataRow") = _aryS02OpenFileDr(i)
                Else
                    dt.Rows(i).Item("ワイヤOR電力線の種別の選択DataRow") = _dtWire.Rows(_aryS02SyubetsuPL_Wire(i).SelectedIndex)
                End If
            ElseIf dt.Rows(i).Item("ワイヤOR電力線の選択").ToString = "電力線" Then
                If _aryS02SyubetsuPL_Wire(i).SelectedIndex = -1 Then
                    dt.Rows(i).Item("ワイヤOR電力線の種別の選択DataRow") = _aryS02OpenFileDr(i)
                Else
                    ' Power-line rows follow the same rule: SelectedIndex picks the row in
                    ' _dtPowerLine, and -1 takes _aryS02OpenFileDr(i) instead.
                    dt.Rows(i).Item("ワイヤOR電力線の種別の選択DataRow") = _dtPowerLine.Rows(_aryS02SyubetsuPL_Wire(i).SelectedIndex)
                End If
            End If
        Next

    End Sub

#End Region

End Class
