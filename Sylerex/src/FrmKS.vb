' Runs the screen that starts five construction checks, each in a modal dialog, and saves the
' current data to an .ens file. The constructor publishes this instance through a shared field and
' takes references to tables held by the main form. SaveObject later reads those tables and the
' chosen unit into a PreserveDataSylerex object. A five-flag array records which checks have
' finished, turns the matching label blue and enables the results print button. Navigation buttons
' set _Pref before closing so that FormClosing skips its exit prompt, and they call PrefMove on
' the other tension forms in a fixed order.
Imports Cls
Imports Gslsn08.Win.Forms
Public Class FrmKS
#Region "フィールド"
    ''' <summary>
    ''' Shared handle to the most recently constructed instance, filled in the constructor and
    ''' exposed through IstFrmKS so other forms can reach this one.
    ''' </summary>
    Private Shared _IstFrmKs As FrmKS
    ''' <summary>
    ''' These references come from the main form in the constructor. Assigning a DataTable or
    ''' DataRow copies the reference, so SaveObject reads the main form's live data.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain
    Private _dtSylerex As DataTable
    Private _dtS02 As DataTable
    Private _drS03 As DataRow
    Private _dtWire As DataTable
    Private _dtPowerLine As DataTable
    ''' <summary>
    ''' Five flags, indexes 0 to 4, one per check. Index n belongs to rdo(n+1) and lblSelect(n+1).
    ''' </summary>
    Private _kentouEnd(4) As Boolean
    ''' <summary>
    ''' Set by every navigation path that closes this form on purpose, so FormClosing does not treat
    ''' that close as quitting the program.
    ''' </summary>
    Private _Pref As Boolean = False
#End Region

#Region "プロパティ"
    Public Shared ReadOnly Property IstFrmKS As FrmKS
        Get
            Return _IstFrmKs
        End Get
    End Property

    ''' <summary>
    ''' True when the SI radio button is checked. Setting fills this from My.Settings.tani when the
    ''' form loads.
    ''' </summary>
    Public ReadOnly Property PrintTani As Boolean
        Get
            Return rdoSi.Checked
        End Get
    End Property

    ''' <summary>
    ''' Returns the field's array itself, not a copy, so a caller sees the flags as they change.
    ''' </summary>
    Public ReadOnly Property KentouEnd As Boolean()
        Get
            Return _kentouEnd
        End Get
    End Property
#End Region

#Region "コンストラクタ"
    Public Sub New()

        InitializeComponent()

        ' Must run before any other form asks for IstFrmKS. Building a second instance replaces
        ' the shared reference.
        _IstFrmKs = Me

        ' Needs the main form to exist already. Its tables are read here, once, rather than on
        ' each use.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _dtSylerex = _IstFrmMain.DtSylerex
        _dtS02 = _IstFrmMain.DtSekkeiJyouken02
        ' Only the first row of design condition 3 is used, so that table must hold at least one
        ' row or indexing it throws.
        _drS03 = _IstFrmMain.DtSekkeiJyouken03.Rows(0)
        _dtWire = _IstFrmMain.DtWire
        _dtPowerLine = _IstFrmMain.DtPowerLine
    End Sub
#End Region

#Region "イベントプロシージャ"
    Private Sub FrmSylerexMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then

            '"DataGridView_Cust" 及び "DataGridViewComboBoxEditingControl" 以外で Enterキーを押した時、次のコントロールへのフォーカス移動
            Dim chk As Boolean = False
            ' The custom grid and the combo box editor keep Enter for their own editing, so focus
            ' is not moved away from them.
            If TypeOf (Me.ActiveControl) Is DMSylerexSekou.DataGridView_Cust OrElse TypeOf (Me.ActiveControl) Is DataGridViewComboBoxEditingControl Then
                chk = True
            End If
            If Not chk Then
                ' VB evaluates the comparison before Not, so the move goes forward unless the
                ' modifiers are exactly Shift. Shift+Enter goes back, tab stops only, nested
                ' controls included, wrapping at the ends.
                Me.SelectNextControl(Me.ActiveControl, Not e.Modifiers = Keys.Shift, True, True, True)
            End If
        End If
    End Sub

    Private Sub FrmKS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Setting()
    End Sub

    ''' <summary>
    ''' フォームコントロールの設定
    ''' </summary>
    ''' <remarks>フォームの表示時に最初に行う処理</remarks>
    Private Sub Setting()
        With Me
            .Icon = ClsMy.MyIcon
            ' Opens at the same screen position as the FrmESPT instance. Shown then hides that
            ' form, so the two swap in place.
            .Location = FrmESPT.IstFrmESPTension.Location
            ' KeyPreview lets the form's KeyDown handler see Enter before the focused control
            ' does.
            .KeyPreview = True 'KeyDownイベントの設定
            'ユーザー設定を読み込み保存されていた単位をチェック
            If My.Settings.tani Then
                .rdoSi.Checked = True
            Else
                .rdoCgs.Checked = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' プログラムが有効な状態でとじた場合は、プログラムの終了(Application.Exit)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrmKS_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The prompt is skipped for a close started by navigation (_Pref) or when exit was already
        ' confirmed (ClsMy.AppExit). The flag is set before Application.Exit so the other forms
        ' closing next don't ask again.
        If Not _Pref AndAlso Not ClsMy.AppExit Then
            Dim ret As Windows.Forms.DialogResult = MessageBoxCust.Show("プログラムを終了します。よろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If ret = Windows.Forms.DialogResult.Yes Then
                ClsMy.AppExit = True
                Application.Exit()
            ElseIf ret = Windows.Forms.DialogResult.No Then
                ' Cancelling the close keeps the form open and also skips the reset below, so the
                ' finished-check flags survive.
                e.Cancel = True
                Exit Sub
            End If
        End If
        'すべての検討状態をリセット
        KentouJyoutaiAllReset()
    End Sub

    Private Sub FrmKS_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Hidden rather than closed, so PrefMove can show it again at this form's location.
        FrmESPT.IstFrmESPTension.Visible = False
    End Sub

    Private Sub btnReSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReSetting.Click
        Dim ret As Windows.Forms.DialogResult = MessageBoxCust.Show("延線施工条件の再設定を行います。よろしいですか？", "延線施工条件再設定", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If ret = Windows.Forms.DialogResult.Yes Then
            Dim nhtForm As FrmNHT = FrmNHT.IstFrmNHTension
            Dim ehtForm As FrmEHT = FrmEHT.IstFrmEHTension
            Dim esptForm As FrmESPT = FrmESPT.IstFrmESPTension

            ' _Pref is set before the other forms are closed, so this form's own FormClosing does
            ' not prompt. FrmESPT and FrmEHT get False, which the comment in this class's PrefMove
            ' describes as hiding rather than showing. FrmNHT is the only one called with its
            ' default argument.
            _Pref = True
            esptForm.PrefMove(False)
            ehtForm.PrefMove(False)
            nhtForm.PrefMove()
            Me.Close()
        End If
    End Sub

    Private Sub btnTdChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTdChange.Click
        Dim ret As Windows.Forms.DialogResult = MessageBoxCust.Show("ドラム場引出口張力（Td）の変更を行います。よろしいですか？", "ドラム場引出口張力（Td）の変更", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If ret = Windows.Forms.DialogResult.Yes Then
            Dim ehtForm As FrmEHT = FrmEHT.IstFrmEHTension
            Dim esptForm As FrmESPT = FrmESPT.IstFrmESPTension

            ' Same pattern as re-setting, but one step shallower: FrmEHT receives the default
            ' argument and FrmNHT is not touched.
            _Pref = True
            esptForm.PrefMove(False)
            ehtForm.PrefMove()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Called by the form that opened this one. With the default True it moves FrmESPT to this
    ''' form's position and shows it again. With False it only closes this form.
    ''' </summary>
    Public Sub PrefMove(Optional ByVal visible As Boolean = True)
        _Pref = True

        If visible Then 'フォーム間の行き来の際(全体に戻る)は表示。別メニューへ行く場合は非表示
            FrmESPT.IstFrmESPTension.Location = Me.Location
            FrmESPT.IstFrmESPTension.Visible = True
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' 検討を押した場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnKentou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKentou.Click
        ' If ShowDialog throws, the exception is caught and shown in a message. The check is then
        ' not marked, and the print button is left as it was.
        If rdo1.Checked Then            '①延線時の鉄塔腕金に加わる垂直荷重の検討
            Using dlgEtusk As New FrmK_ETUSK
                Try
                    dlgEtusk.ShowDialog(Me)
                    ' The flag and the print button are set after ShowDialog returns, whatever
                    ' result the dialog gave.
                    Call KentouJyoutai(0, True)
                    btnKentouIchiranPrint.Enabled = True
                Catch ex As Exception
                    MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally

                End Try
            End Using
        ElseIf rdo2.Checked Then        '②延線時の延線金車台付けロープ張力の検討
            Using dlgEkdrt As New FrmK_EKDRT
                Try
                    dlgEkdrt.ShowDialog(Me)
                    ' Check 2 is the only one whose outcome is read from the dialog. When Safety
                    ' is False, the flag is cleared and its label turns black again.
                    If dlgEkdrt.Safety Then
                        Call KentouJyoutai(1, True)
                        btnKentouIchiranPrint.Enabled = True
                    Else
                        Call KentouJyoutai(1, False)
                        ' The print button stays enabled while any other check is still marked.
                        ' For example, flags 0 and 1 set and check 2 now unsafe leaves flag 0, so
                        ' the button remains enabled.
                        If Not KentouEnd(0) AndAlso Not KentouEnd(2) AndAlso Not KentouEnd(3) AndAlso Not KentouEnd(4) Then
                            btnKentouIchiranPrint.Enabled = False
                        End If
                    End If
                Catch ex As Exception
                    MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally

                End Try
            End Using
        ElseIf rdo3.Checked Then        '③延線時の延線金車横振れ角の検討
            Using dlgEkyk As New FrmK_EKYK
                Try
                    dlgEkyk.ShowDialog(Me)
                    Call KentouJyoutai(2, True)
                    btnKentouIchiranPrint.Enabled = True
                Catch ex As Exception
                    MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally

                End Try
            End Using
        ElseIf rdo4.Checked Then        '④延線時のカテナリー角、金車接触角の検討
            Using dlgEkkksk As New FrmK_EKKKSK
                Try
                    dlgEkkksk.ShowDialog(Me)
                    Call KentouJyoutai(3, True)
                    btnKentouIchiranPrint.Enabled = True
                Catch ex As Exception
                    MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally

                End Try
            End Using
        ElseIf rdo5.Checked Then        '⑤延線時の弛度、横振れ角（巾）の検討
            ' Only empty text is caught here. The 1 to 50 range is checked when the text box loses
            ' focus, and the value is passed on as an integer.
            If txtWindVelocity.Text = "" Then
                MessageBoxCust.Show("風速を入力してください。", "風速の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtWindVelocity.Focus()
                Exit Sub
            End If
            Using dlgEcyk As New FrmK_ECYK(Convert.ToInt32(txtWindVelocity.Text))
                Try
                    dlgEcyk.ShowDialog(Me)
                    Call KentouJyoutai(4, True)
                    btnKentouIchiranPrint.Enabled = True
                Catch ex As Exception
                    MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally

                End Try
            End Using
        Else
            MessageBoxCust.Show("検討を行いたい項目へチェックを入れてください。", "検討項目の未選択", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Sets or clears one flag and colors its label: blue when finished, black when not. An index
    ''' outside 0 to 4 changes nothing.
    ''' </summary>
    Private Sub KentouJyoutai(ByVal kentouKoumoku As Integer, ByVal kEnd As Boolean)
        If kEnd Then
            If kentouKoumoku = 0 Then
                _kentouEnd(0) = True
                lblSelect1.ForeColor = Color.Blue
            ElseIf kentouKoumoku = 1 Then
                _kentouEnd(1) = True
                lblSelect2.ForeColor = Color.Blue
            ElseIf kentouKoumoku = 2 Then
                _kentouEnd(2) = True
                lblSelect3.ForeColor = Color.Blue
            ElseIf kentouKoumoku = 3 Then
                _kentouEnd(3) = True
                lblSelect4.ForeColor = Color.Blue
            ElseIf kentouKoumoku = 4 Then
                _kentouEnd(4) = True
                lblSelect5.ForeColor = Color.Blue
            End If
        ElseIf Not kEnd Then
            If kentouKoumoku = 0 Then
                _kentouEnd(0) = False
                lblSelect1.ForeColor = Color.Black
            ElseIf kentouKoumoku = 1 Then
                _kentouEnd(1) = False
                lblSelect2.ForeColor = Color.Black
            ElseIf kentouKoumoku = 2 Then
                _kentouEnd(2) = False
                lblSelect3.ForeColor = Color.Black
            ElseIf kentouKoumoku = 3 Then
                _kentouEnd(3) = False
                lblSelect4.ForeColor = Color.Black
            ElseIf kentouKoumoku = 4 Then
                _kentouEnd(4) = False
                lblSelect5.ForeColor = Color.Black
            End If
        End If
    End Sub

    ''' <summary>
    ''' ラベルのクリック(ラジオボタンのチェック)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub lblSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSelect2.Click, lblSelect5.Click, lblSelect4.Click, lblSelect3.Click, lblSelect1.Click
        ' Clicking a label checks its radio button. For label 5 this also raises
        ' rdo5_CheckedChanged, which enables the wind panel.
        Dim lbl As Label = CType(sender, Label)
        If lbl Is lblSelect1 Then
            rdo1.Checked = True
        ElseIf lbl Is lblSelect2 Then
            rdo2.Checked = True
        ElseIf lbl Is lblSelect3 Then
            rdo3.Checked = True
        ElseIf lbl Is lblSelect4 Then
            rdo4.Checked = True
        ElseIf lbl Is lblSelect5 Then
            rdo5.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' 起動時の設定に戻す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KentouJyoutaiAllReset()
        lblSelect1.ForeColor = Color.Black
        lblSelect2.ForeColor = Color.Black
        lblSelect3.ForeColor = Color.Black
        lblSelect4.ForeColor = Color.Black
        lblSelect5.ForeColor = Color.Black
        ' Runs on every close that is not cancelled, including navigation closes, so a reopened
        ' screen starts with no checks marked.
        For i As Integer = 0 To _kentouEnd.Length - 1
            _kentouEnd(i) = False
        Next
    End Sub

    Private Sub rdo5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo5.CheckedChanged
        ' The wind speed panel can only be used while check 5 is selected, and focus goes straight
        ' to its text box.
        If rdo5.Checked Then
            pnlWindPre.Enabled = True
            txtWindVelocity.Focus()
        ElseIf Not rdo5.Checked Then
            pnlWindPre.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ラベルがマウスを乗り越えた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub lblSelect1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSelect5.MouseEnter, lblSelect4.MouseEnter, lblSelect3.MouseEnter, lblSelect2.MouseEnter, lblSelect1.MouseEnter, rdo5.MouseEnter, rdo4.MouseEnter, rdo3.MouseEnter, rdo2.MouseEnter, rdo1.MouseEnter
        ' Hovering over either a radio button or its label highlights the same label, so the pair
        ' acts as one target.
        If TypeOf (sender) Is Label Then
            Dim lbl As Label = CType(sender, Label)
            ActiveCtrl(lbl, True)
        ElseIf TypeOf (sender) Is RadioButton Then
            Dim rdo As RadioButton = CType(sender, RadioButton)
            If rdo Is rdo1 Then
                Call ActiveCtrl(lblSelect1, True)
            ElseIf rdo Is rdo2 Then
                Call ActiveCtrl(lblSelect2, True)
            ElseIf rdo Is rdo3 Then
                Call ActiveCtrl(lblSelect3, True)
            ElseIf rdo Is rdo4 Then
                Call ActiveCtrl(lblSelect4, True)
            ElseIf rdo Is rdo5 Then
                Call ActiveCtrl(lblSelect5, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' ラベルからマウスが離れた時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub lblSelect1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rdo5.MouseLeave, rdo4.MouseLeave, rdo3.MouseLeave, rdo2.MouseLeave, rdo1.MouseLeave, lblSelect5.MouseLeave, lblSelect4.MouseLeave, lblSelect3.MouseLeave, lblSelect2.MouseLeave, lblSelect1.MouseLeave
        If TypeOf (sender) Is Label Then
            Dim lbl As Label = CType(sender, Label)
            ActiveCtrl(lbl, False)
        ElseIf TypeOf (sender) Is RadioButton Then
            Dim rdo As RadioButton = CType(sender, RadioButton)
            If rdo Is rdo1 Then
                Call ActiveCtrl(lblSelect1, False)
            ElseIf rdo Is rdo2 Then
                Call ActiveCtrl(lblSelect2, False)
            ElseIf rdo Is rdo3 Then
                Call ActiveCtrl(lblSelect3, False)
            ElseIf rdo Is rdo4 Then
                Call ActiveCtrl(lblSelect4, False)
            ElseIf rdo Is rdo5 Then
                Call ActiveCtrl(lblSelect5, False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' ラベルのバックカラーを設定
    ''' </summary>
    ''' <param name="lbl">セットするラベル</param>
    ''' <param name="enter">マウスを乗せた時:True  離れた時:false</param>
    ''' <remarks></remarks>
    Private Sub ActiveCtrl(ByVal lbl As Label, ByVal enter As Boolean)
        If enter Then
            ' Pale yellow while the mouse is over the control. Leaving restores the system control
            ' color, not whatever color the label had before.
            lbl.BackColor = Color.FromArgb(255, 255, 232)
        ElseIf Not enter Then
            lbl.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub

    Private Sub txtWindPre_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWindVelocity.Leave
        ' Checks the wind speed text against the bounds "1" and "50" when focus leaves the box.
        ClsMy.CheckValueScope(txtWindVelocity, "1", "50", True, True)
    End Sub

    ''' <summary>
    ''' 検討結果一覧印刷を押した場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnKentouIchiranPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKentouIchiranPrint.Click
        Using frmRep As New FrmReport
            Try
                frmRep.ShowDialog(Me)
            Catch ex As Exception
                MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' "メインメニューへ"をクリック時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tspExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntspGoBackToMainMenu.Click, tspGoBackToMainMenu.Click
        'メインメニューへ戻る
        Dim ret As Windows.Forms.DialogResult = MessageBoxCust.Show("メインメニューに戻ります。よろしいですか？", "メインメニューへ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If ret = Windows.Forms.DialogResult.Yes Then
            Dim nhtForm As FrmNHT = FrmNHT.IstFrmNHTension
            Dim ehtForm As FrmEHT = FrmEHT.IstFrmEHTension
            Dim esptForm As FrmESPT = FrmESPT.IstFrmESPTension
            Dim mainForm As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain
            _Pref = True
            esptForm.PrefMove(False)
            ehtForm.PrefMove(False)
            nhtForm.PrefMove()
            mainForm.PrefMove()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' 保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspFileSave.Click, btnSave.Click, tspFileOverWrite.Click
        ' The data is gathered before the sender is known, so all three save commands write the
        ' same content.
        Dim dteByteData As PreserveDataSylerex = SaveObject()

        If sender.Equals(btnSave) OrElse sender.Equals(tspFileSave) Then
            Using sfd As New SaveFileDialog
                'ファイルの保存
                'ダイアログを表示する
                sfd.AddExtension = True
                sfd.DefaultExt = "ens"
                sfd.FileName = "架線延線(" & DateTime.Now.Date.ToString("yyyyMMdd") & ").ens"
                sfd.Filter = "架線延線ファイル(*.ens)|*.ens"
                sfd.Title = "保存先のファイルを選択してください"
                sfd.RestoreDirectory = True
                sfd.OverwritePrompt = True
                sfd.CheckPathExists = True

                ' This overload takes the dialog and returns a FileSOResult. Any result other than
                ' COMPLETE or FAILED shows no message.
                Select Case ClsFIO.SaveToBinaryFile(dteByteData, sfd)
                    Case FileSOResult.COMPLETE
                        ' Takes the part after the last backslash. For C:\data\a.ens, LastIndexOf
                        ' gives 7, index is 8, and title is a.ens. A name with no backslash gives
                        ' index 0 and uses the whole name.
                        Dim index As Integer = sfd.FileName.LastIndexOf("\"c) + 1
                        Dim title As String = sfd.FileName.Substring(index)
                        ' Only a save through the dialog renames the main window. Overwriting
                        ' keeps the title it had.
                        _IstFrmMain.Text = _IstFrmMain.FormTitle & "---【" & title & "】"
                        MessageBoxCust.Show(sfd.FileName & "に保存しました。", "保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Case FileSOResult.FAILED
                        MessageBoxCust.Show("ファイルの保存に失敗しました。", "ファイルの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End Select
            End Using
        ElseIf sender.Equals(tspFileOverWrite) Then
            'メニューから保存した場合の処理
            '今回開いているファイルに上書き保存
            If _IstFrmMain.LoadFilePath <> "" Then
                ' Overwriting does nothing when no file path is recorded. This overload takes a
                ' path and returns a Boolean.
                If ClsFIO.SaveToBinaryFile(dteByteData, _IstFrmMain.LoadFilePath) Then
                    MessageBoxCust.Show(_IstFrmMain.LoadFilePath & "に上書き保存しました。", "上書き保存", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBoxCust.Show("上書き保存に失敗しました。", "上書き保存の失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End If
    End Sub

    Private Function SaveObject() As PreserveDataSylerex
        Using dte As New PreserveDataSylerex

            '延線
            Using dt01 As New DataTable("延線の【c】と【δ】を格納")
                Using dt02 As New DataTable("設計条件2")

                    '基本情報
                    dte.ControlCode = _IstFrmMain.ControlCode
                    dte.LineName = _IstFrmMain.LineName
                    dte.Tani = My.Settings.tani
                    dte.KouteiName = _IstFrmMain.KouteiName

                    '延線の【c】と【δ】を格納
                    dt01.Columns.Add("c", GetType(String))
                    dt01.Columns.Add("δ", GetType(String))
                    ' One new row is added per source row, so index i refers to matching rows in
                    ' both tables.
                    For i As Integer = 0 To _dtSylerex.Rows.Count - 1
                        dt01.Rows.Add()
                        dt01.Rows(i)("c") = _dtSylerex.Rows(i)("c")
                        dt01.Rows(i)("δ") = _dtSylerex.Rows(i)("δ")
                    Next

                    dte.S01DtSylerexData = dt01

                    '設計条件２　1リスト目のWD・ARMは. "ロープ"のため除外
                    dte.S02SylerexHouhou = _dtS02.Rows.Count - 2

                    dt02.Columns.Add("clmWD", GetType(String))
                    dt02.Columns.Add("clmArm", GetType(String))

                    ' Clone copies the columns without the rows. The loop then adds one row per
                    ' condition row to each table, a blank one where the other kind was chosen.
                    Dim dtWire As DataTable = _dtWire.Clone
                    Dim dtPwL As DataTable = _dtPowerLine.Clone

                    For i As Integer = 0 To _dtS02.Rows.Count - 1

                        ' A rope row puts its stored DataRow into the wire table and a blank row
                        ' into the power line table; a power line row does the reverse. Rows with
                        ' any other value add a row to dt02 only.
                        If _dtS02.Rows(i)("ワイヤOR電力線の選択").ToString = "ロープ" Then
                            ' The cell must hold a DataRow, or the CType cast throws. ImportRow
                            ' copies its values into the cloned schema.
                            dtWire.ImportRow(CType(_dtS02.Rows(i)("ワイヤOR電力線の種別の選択DataRow"), DataRow))
                            dtPwL.Rows.Add()
                        ElseIf _dtS02.Rows(i)("ワイヤOR電力線の選択").ToString = "電力線" Then
                            dtWire.Rows.Add()
                            dtPwL.ImportRow(CType(_dtS02.Rows(i)("ワイヤOR電力線の種別の選択DataRow"), DataRow))
                        End If

                        dt02.Rows.Add()
                        dt02.Rows(i)("clmWD") = _dtS02.Rows(i)("ワイヤOR電力線の選択")
                        dt02.Rows(i)("clmArm") = _dtS02.Rows(i)("延線時使用アームの選択")
                    Next

                    dte.S02DtWD_Arm = dt02
                    dte.S02DtPL = dtPwL
                    dte.S02DtWire = dtWire

                    ' Both Int32 conversions throw on a value that is not numeric. The other
                    ' fields are saved as text.
                    dte.S03ShijiKouteisa = Convert.ToInt32(_drS03("支持点高低差条件"))
                    dte.S03WeightCWEY = _drS03("Cウェイト+延線ヨーク等重量").ToString
                    dte.S03WeightKinsya = _drS03("使用金車重量").ToString
                    dte.S03WeigthSagyouin = _drS03("アーム負担作業員重量").ToString
                    dte.S03KinsyaTeikouKPL = _drS03("金車抵抗係数(電力線)").ToString
                    dte.S03KinsyaTeikouKWR = _drS03("金車抵抗係数(ワイヤ)").ToString
                    dte.S03KinsyaSyubetsu = Convert.ToInt32(_drS03("金車種別"))
                    ' Stored one lower than the row's value; for example, 3 simultaneous
                    ' conductors are saved as 2.
                    dte.S03DoujiSylerexSuu = Convert.ToInt32(_drS03("同時延線条数")) - 1
                    dte.S03AnritsuWire = _drS03("延線ワイヤロープ安全率").ToString
                    dte.S03AnritsuKinsyaCode = _drS03("金車コード安全率").ToString

                End Using
            End Using
            Return dte
        End Using
    End Function
#End Region

End Class
