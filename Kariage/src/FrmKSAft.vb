' Shows the step after the main form: it holds the first rows of the main form's DtS01 and DtS02
' tables, lets the user confirm a wind speed, pick one of two checks and run its modal dialog, and
' enables printing once a check is marked done. Completion of each check lives in _kentouEnd and
' is shown by the colour of lblSelect1 or lblSelect2. A wind speed must be confirmed before
' btnKentou is enabled, and resetting it clears every check. Closing asks whether to exit the
' application unless _Pref shows the user is going back to the main form. SaveObject gathers the
' main form's settings and the two rows for file saving.
Imports Cls.ClsMy
Imports Gslsn08.Win.Forms

Public Class FrmKSAft

#Region "変数"

    ''' <summary>
    ''' Main form taken from FrmKariageMain.IstFrmKariageMain in the constructor; used for its
    ''' location, visibility, tables, title and the values written by SaveObject.
    ''' </summary>
    Private _IstFrmMain As FrmKariageMain
    ''' <summary>
    ''' Shared, so every New overwrites it with the newest instance; IstFrmAft hands it to other
    ''' code.
    ''' </summary>
    Private Shared _IstFrmKSAft As FrmKSAft

    ''' <summary>
    ''' First row of the main form's DtS01, read by SaveObject; the constructor needs DtS01 to hold
    ''' at least one row, or Rows(0) throws.
    ''' </summary>
    Private _drS01 As DataRow
    ''' <summary>
    ''' First row of DtS02, read by SaveObject for the S02 values; like DtS01, the table must not be
    ''' empty when this form is built.
    ''' </summary>
    Private _drS02 As DataRow

    ''' <summary>
    ''' Two flags: index 0 for the check run from rdo1 and index 1 for rdo2; set by KentouJyoutai
    ''' and all cleared by KentouJyoutaiAllReset.
    ''' </summary>
    Private _kentouEnd(1) As Boolean

    ''' <summary>
    ''' Becomes True only just before this form closes to return to the main form, so FormClosing
    ''' skips its exit question.
    ''' </summary>
    Private _Pref As Boolean = False

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' Order matters: InitializeComponent must create the controls before the radio buttons are
    ''' set.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmKSAft = Me

        ' singleton
        _IstFrmMain = FrmKariageMain.IstFrmKariageMain

        ' 使用する値保持クラスの取得
        _drS01 = _IstFrmMain.DtS01.Rows(0)
        ' Both rows are kept as references, so later edits to them on the main form are seen by
        ' SaveObject.
        _drS02 = _IstFrmMain.DtS02.Rows(0)

        ' The first check is the default choice each time the form is built.
        rdo1.Checked = True

        ' The unit radio starts from My.Settings.tani (True selects SI), but the user may change
        ' it afterwards.
        If My.Settings.tani Then
            rdoSi.Checked = True
        Else
            rdoCgs.Checked = True
        End If

    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Returns the most recently constructed instance, or Nothing if none has been built yet.
    ''' </summary>
    Public Shared ReadOnly Property IstFrmAft() As FrmKSAft
        Get
            Return _IstFrmKSAft
        End Get
    End Property

    ''' <summary>
    ''' Reads the radio at call time, so it can differ from My.Settings.tani, which SaveObject uses
    ''' instead.
    ''' </summary>
    Public ReadOnly Property PrintTani() As Boolean
        Get

            Return rdoSi.Checked

        End Get
    End Property

    ''' <summary>
    ''' Returns the array itself, not a copy, so callers see later changes and could write into it.
    ''' </summary>
    Public ReadOnly Property KentouEnd() As Boolean()
        Get

            Return _kentouEnd

        End Get
    End Property

    ''' <summary>
    ''' Parses the text box on each read; for example "30" gives 30, while an empty box or "12.5"
    ''' fails Integer.TryParse and gives 0.
    ''' </summary>
    Public ReadOnly Property WindPre() As Integer
        Get

            Dim wind As Integer

            If Integer.TryParse(txtWindPre.Text, wind) Then
                Return wind
            Else
                Return 0
            End If

        End Get
    End Property

#End Region

#Region "フォームイベント"

    '===========================================================================
    '   機能    : ローディング処理
    '   説明    :
    '   備考    :
    '   来歴    :　2013/02/08  作成
    '===========================================================================
    Private Sub FrmKSAft_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs at Load, after the constructor, so the main form's current position is copied when
        ' this form first appears.
        Setting()
    End Sub
    '----------------------------------------------------------------

    '===========================
    '   各種フォーム設定
    '===========================
    Private Sub Setting()

        ' アイコン設定
        Me.Icon = Cls.ClsMy.MyIcon()

        ' 座標設定
        Me.Location = _IstFrmMain.Location

        ' KeyPreview lets Frm_KeyDown receive Enter before the focused control does.
        Me.KeyPreview = True

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : 次のコントロールにフォーカスを移す
    '   引数     : sender,e       :
    '   戻り値   : 無し
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub Frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Enter acts like Tab here, moving focus through the form's controls.
        If e.KeyCode = Keys.Enter Then

            Dim flg As Boolean = False

            ' A grid or a combo box editing inside a grid keeps Enter for itself, so focus is not
            ' moved there.
            If TypeOf Me.ActiveControl Is DMSylerexSekou.DataGridView_Cust OrElse TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then

                flg = True

            End If

            If flg = False Then

                ' Backwards only when the modifiers are exactly Shift; Ctrl+Shift+Enter still
                ' moves forward.
                Dim moveDown As Boolean = Not (e.Modifiers = Keys.Shift)

                ' Arguments: only tab-stop controls, nested children included, and wrapping from
                ' the last control to the first.
                Me.SelectNextControl(Me.ActiveControl, moveDown, True, True, True)

            End If

        End If

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能    : シーン取得・取得完了
    '   説明    :
    '   備考    :
    '   来歴    :　2013/02/08  作成
    '===========================================================================
    Private Sub FrmKSAft_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The main form is hidden only once this form is on screen; btnPref_Click shows it again.
        _IstFrmMain.Visible = False

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : フォームを閉じようとした
    '   引数     : sender,e       :
    '   戻り値   : 無し
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub FrmKSAft_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' AppExit is set to True before Application.Exit, so the FormClosing that Application.Exit
        ' raises again for this form does not ask a second time.
        If _Pref = False AndAlso Cls.ClsMy.AppExit = False Then

            Dim result As DialogResult = MessageBoxCust.Show("プログラムを終了します。よろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If result = Windows.Forms.DialogResult.Yes Then

                Cls.ClsMy.AppExit = True

                Application.Exit()

            ElseIf result = Windows.Forms.DialogResult.No Then

                ' Choosing No keeps this form open.
                e.Cancel = True

            End If

        End If

    End Sub
    '----------------------------------------------------------------

#End Region

#Region "コントロールイベント"

    '===========================================================================
    '   機能    : メニューの終了
    '   説明    : フォームの終了
    '   備考    :
    '   来歴    :　2013/02/08  作成
    '===========================================================================
    Private Sub tspExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        tsptspGoBackToMainMenu.Click, btntspGoBackToMainMenu.Click

        ' Returns to the main menu through the main form's PrefMove.
        Dim result As DialogResult = MessageBoxCust.Show("メインメニューに戻ります。よろしいですか？", "メインメニューへ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        If result = Windows.Forms.DialogResult.Yes Then

            ' Check states are cleared and _Pref set before Close, so FormClosing lets the form
            ' close without the exit question.
            KentouJyoutaiAllReset()

            _Pref = True

            FrmKariageMain.IstFrmKariageMain.PrefMove()
            Me.Close()

        End If

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : 仮上げ施工条件再設定
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub btnPref_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPref.Click

        ' Goes back to the main form to set the conditions again; this form is closed, not hidden.
        Dim result As DialogResult = MessageBoxCust.Show("仮上げ施工条件の再設定を行います。よろしいですか？", "仮上げ施工条件の再設定", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        If result = Windows.Forms.DialogResult.Yes Then

            ' Clears the check flags and label colours before leaving.
            KentouJyoutaiAllReset()

            _Pref = True

            ' The main form reappears where this form was, mirroring Setting, which copied the
            ' main form's location here.
            _IstFrmMain.Location = Me.Location '座標の再設定

            ' Shown before Close, so the application still has a visible form when this one
            ' closes.
            _IstFrmMain.Visible = True

            Me.Close()

        End If

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : 項目選択時無効な項目の追加
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub lblSelect1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lblSelect1.Click, lblSelect2.Click

        ' The two labels act as wide click areas for their radio buttons.
        Dim lbl As Label = DirectCast(sender, Label)

        If lbl Is lblSelect1 Then

            rdo1.Checked = True


        ElseIf lbl Is lblSelect2 Then

            rdo2.Checked = True


        End If

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : マウスカーソルが重なった時コントロールの色を変える
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub lblSelect_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lblSelect1.MouseEnter, lblSelect2.MouseEnter, rdo1.MouseEnter, rdo2.MouseEnter

        ' Hovering over a label or its radio button highlights the label, so both controls behave
        ' as one item.
        If TypeOf (sender) Is Label Then

            Dim lbl As Label = DirectCast(sender, Label)

            ActiveCtrl(lbl, True)

        ElseIf TypeOf (sender) Is RadioButton Then

            Dim rdo As RadioButton = DirectCast(sender, RadioButton)

            If rdo Is rdo1 Then

                ActiveCtrl(lblSelect1, True)

            ElseIf rdo Is rdo2 Then

                ActiveCtrl(lblSelect2, True)

            End If


        End If

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : マウスカーソルが外れた時コントロールの色を変える
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub lblSelect_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lblSelect1.MouseLeave, lblSelect2.MouseLeave, rdo1.MouseLeave, rdo2.MouseLeave

        If TypeOf (sender) Is Label Then

            Dim lbl As Label = DirectCast(sender, Label)

            ActiveCtrl(lbl, False)

        ElseIf TypeOf (sender) Is RadioButton Then

            Dim rdo As RadioButton = DirectCast(sender, RadioButton)

            If rdo Is rdo1 Then

                ActiveCtrl(lblSelect1, False)

            ElseIf rdo Is rdo2 Then

                ActiveCtrl(lblSelect2, False)

            End If


        End If

    End Sub
    '----------------------------------------------------------------

    Private Sub ActiveCtrl(ByVal lbl As Label, ByVal enter As Boolean)

        ' Pale yellow while hovered; back to the system control colour on leave.
        If enter Then

            lbl.BackColor = Color.FromArgb(255, 255, 232)

        ElseIf enter = False Then

            lbl.BackColor = SystemColors.Control

        End If

    End Sub

    '===========================================================================
    '   機能     : 検討画面の表示
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub btnKentou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKentou.Click


        ' The choice between the two checks is read from the radio buttons when the button is
        ' clicked.
        If rdo1.Checked Then

            ' Each click builds a new dialog, so no state carries over from an earlier run.
            Dim kariageK As New FrmK_KTUSK()

            Try

                kariageK.ShowDialog(Me)

                ' The first check counts as done as soon as its dialog closes without throwing; no
                ' result is read from it.
                KentouJyoutai(0, True)

                ' Printing becomes possible once any check is done.
                btnKentouIchiranPrint.Enabled = True

            Catch ex As Exception
                ' 通常呼び出しの制限を解除
                Me.Visible = True
                MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Finally
                ' Disposed in Finally because a form shown with ShowDialog is not disposed when it
                ' closes.
                kariageK.Dispose()
            End Try


        ElseIf rdo2.Checked Then

            Dim kariageK As New FrmK_KKDRT()

            Try

                kariageK.ShowDialog(Me)

                ' Unlike the first check, this one counts as done only when the dialog's Safety is
                ' True.
                If kariageK.Safety Then

                    KentouJyoutai(1, True)
                    btnKentouIchiranPrint.Enabled = True

                Else

                    KentouJyoutai(1, False)
                    ' Print stays enabled while the other check is done. For example, with
                    ' _kentouEnd(0) True and Safety False, only lblSelect2 turns black and the
                    ' button stays enabled.
                    If Not KentouEnd(0) Then btnKentouIchiranPrint.Enabled = False

                End If

            Catch ex As Exception
                ' 通常呼び出しの制限を解除
                Me.Visible = True
                MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Finally
                kariageK.Dispose()
            End Try


        End If


    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : 検討項目の検討済み時、色の変化
    '   引数     : sender,e       :
    '   戻り値   : 無し
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub KentouJyoutai(ByVal kentouKoumoku As Integer, ByVal kEnd As Boolean)

        ' Blue text marks a done check and black an open one; an index other than 0 or 1 changes
        ' nothing.
        If kEnd Then ' 検討済み

            If kentouKoumoku = 0 Then

                _kentouEnd(0) = True

                lblSelect1.ForeColor = Color.Blue

            ElseIf kentouKoumoku = 1 Then

                _kentouEnd(1) = True

                lblSelect2.ForeColor = Color.Blue

            End If

        ElseIf kEnd = False Then

            If kentouKoumoku = 0 Then

                _kentouEnd(0) = False

                lblSelect1.ForeColor = Color.Black

            ElseIf kentouKoumoku = 1 Then

                _kentouEnd(1) = False

                lblSelect2.ForeColor = Color.Black

            End If


        End If

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能    : 検討状態のリセット
    '   説明    :
    '   備考    :
    '   来歴    :　2013/02/08  作成
    '===========================================================================
    Private Sub KentouJyoutaiAllReset()

        ' The print button is not touched here; the callers that need it disabled, such as the
        ' wind reset, do that themselves.
        lblSelect1.ForeColor = Color.Black
        lblSelect2.ForeColor = Color.Black

        ' Clears every flag by walking the whole array, so all check states start fresh.
        For cnt As Integer = 0 To _kentouEnd.Length - 1

            _kentouEnd(cnt) = False

        Next

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : 検討結果の印刷
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub btnKentouIchiranPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKentouIchiranPrint.Click

        ' A new report form each time; any failure in it is reported as a print failure.
        Dim rpt As New FrmReport()

        Try
            ' Exceptions from the report dialog are shown to the user. The dialog is always disposed.
            rpt.ShowDialog(Me)
        Catch ex As Exception

            MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            rpt.Dispose()
        End Try


    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : 想定最大風速の検証
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub txtWindPre_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWindPre.Leave

        ' Checks the entered wind speed against the bounds "1" and "50" each time focus leaves the
        ' box.
        CheckValueScope(Me.txtWindPre, "1", "50", True, True)

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : 風速の確定
    '   引数     : sender,e       :
    '   機能説明 :
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub btnWindKakutei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWindKakutei.Click, btnWindReset.Click

        ' One handler serves both the confirm and reset buttons, told apart by sender.
        Dim btn As Button = DirectCast(sender, Button)
        Dim result As DialogResult

        If btn Is btnWindKakutei Then

            ' Only an empty box is refused here; for any other text that does not parse, such as
            ' spaces, WindPre later returns 0.
            If txtWindPre.Text = "" Then

                ' Focus is set before the message, so the box has it again once the message
                ' closes.
                txtWindPre.Focus()
                MessageBoxCust.Show("想定最大風速が未入力です。想定最大風速を入力してください。", "想定最大風速の未入力", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Exit Sub

            End If

            result = MessageBoxCust.Show("想定最大風速を確定します。よろしいですか？", "想定最大風速の確定", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If result = Windows.Forms.DialogResult.Yes Then

                ' Confirming locks the wind panel and enables the checks, so a check always runs
                ' with a fixed wind speed.
                pnlWindPre.Enabled = False
                btn.Enabled = False
                btnWindReset.Enabled = True
                btnKentou.Enabled = True

            End If

        ElseIf btn Is btnWindReset Then

            result = MessageBoxCust.Show("想定最大風速の再設定を行います。よろしいですか？", "想定最大風速の再設定", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If result = Windows.Forms.DialogResult.Yes Then

                ' Reset unlocks the panel, disables checking and printing, and clears all check
                ' states, so results made with the old wind speed cannot be printed.
                pnlWindPre.Enabled = True
                btnWindKakutei.Enabled = True
                btn.Enabled = False
                btnKentou.Enabled = False
                btnKentouIchiranPrint.Enabled = False

                KentouJyoutaiAllReset()

            End If

        End If

    End Sub
    '----------------------------------------------------------------

    '===========================================================================
    '   機能     : LoadObjectの集合クラス
    '   引数     : sender,e       :
    '   機能説明 : 各設定値及び電力線の情報を保存する
    '   備考     :
    '   更新履歴 :  1.00  2013/02/08  新規作成
    '===========================================================================
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileSave.Click, tspFileSave.Click, tspFileOverWrite.Click

        '保存データのクラス
        Dim tempObj As Cls.PreserveDataKariage = Me.SaveObject

        ' The save data is built once, before the save path is chosen, so both paths write the
        ' same content.
        If sender.Equals(btnFileSave) OrElse sender.Equals(tspFileSave) Then

            Using sfd As New SaveFileDialog()

                'デフォルトの拡張子
                sfd.AddExtension = True
                ' AddExtension with DefaultExt appends ".kar" when the user types a name without
                ' an extension.
                sfd.DefaultExt = "kar"

                ' The suggested name includes today's date as yyyyMMdd, for example eight digits
                ' for year, month and day.
                sfd.FileName = "架線仮上げ(" & Date.Now.Date.ToString("yyyyMMdd") & ").kar"

                '[ファイルの種類]に表示される選択肢を指定する
                sfd.Filter = "架線仮上げファイル(*.kar)|*.kar"

                sfd.Title = "保存先のファイルを選択してください"
                sfd.RestoreDirectory = True
                sfd.OverwritePrompt = True
                sfd.CheckPathExists = True

                ' Any result other than Success or Fail shows no message.
                Select Case Cls.ClsFIO.SaveToBinaryFile(tempObj, sfd)

                    Case Cls.FileSOResult.Success

                        ' The name is taken after the last backslash; for "C:\x\a.kar" LastIndexOf
                        ' gives 4, plus 1 is 5, and Substring(5) is "a.kar".
                        Dim lastIdx As Integer = sfd.FileName.LastIndexOf("\"c) + 1

                        Dim fileNm As String = sfd.FileName.Substring(lastIdx)

                        ' The main form's title shows the saved file name after its FormTitle.
                        _IstFrmMain.Text = _IstFrmMain.FormTitle & "---【" & fileNm & "】"

                        MessageBoxCust.Show(sfd.FileName & "に保存しました。", "保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Case Cls.FileSOResult.Fail

                        MessageBoxCust.Show("ファイルの保存に失敗しました。", "ファイルの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                        Exit Sub

                End Select

            End Using

            '"上書き保存"を選択した時
        ElseIf sender.Equals(tspFileOverWrite) Then

            ' Overwrite is only done when the main form holds a path; with an empty path nothing
            ' happens and no message is shown.
            If Me._IstFrmMain.LoadFilePath <> "" Then

                ' This overload takes the path directly and its result is used as a Boolean.
                If Cls.ClsFIO.SaveToBinaryFile(tempObj, Me._IstFrmMain.LoadFilePath) Then

                    MessageBoxCust.Show(Me._IstFrmMain.LoadFilePath & "に上書き保存しました。", "上書き保存", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else

                    MessageBoxCust.Show("上書き保存に失敗しました。", "上書き保存の失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End If

            End If

        End If

    End Sub
    '----------------------------------------------------------------

    Private Function SaveObject() As Cls.PreserveDataKariage
        ' Copies the main form's settings and the S01 and S02 row values into a
        ' PreserveDataKariage for saving.
        Using po As New Cls.PreserveDataKariage()
            po.ControlCode = _IstFrmMain.ControlCode
            ' The tani setting is passed to the main form's default indexer, and the row count of
            ' the returned table is saved.
            po.TettouKisuu = _IstFrmMain(My.Settings.tani).Rows.Count
            po.LineName = Me._IstFrmMain.LineName
            ' The unit saved is My.Settings.tani, not the rdoSi choice read by PrintTani.
            po.Tani = My.Settings.tani

            '[鉄塔種類・各鉄塔]
            po.S01ShijiKouteisa = Convert.ToInt32(_drS01("支持点高低差"))
            po.S01WeightKinsya = _drS01("使用金車重量").ToString()
            po.S01WeightSagyouin = _drS01("作業員重量").ToString()

            ' The power line column holds a DataRow. Clone copies only that row's table schema,
            ' and ImportRow then adds a copy of the row, so the saved table has this single row
            ' apart from the original table.
            Dim dtPowerLine As DataTable = DirectCast(_IstFrmMain.DtS01.Rows(0)("電力線"), DataRow).Table.Clone()
            dtPowerLine.ImportRow(DirectCast(_IstFrmMain.DtS01.Rows(0)("電力線"), DataRow))
            po.S01_PowerLineDt = dtPowerLine

            po.S01DoujiKariageSuu = Convert.ToInt32(_drS01("同時仮上げ条数"))
            po.S01AnritsuKinsyaCode = _drS01("金車コードの安全率").ToString()

            '[鉄塔設計]
            po.S02KariageArm = Convert.ToInt32(_drS02("仮上げアーム"))
            po.S02KariageHoukou = Convert.ToInt32(_drS02("仮上げ方向"))
            po.S02KariageStartNo = _drS02("仮上げ開始径間番号").ToString()
            po.S02KariageKansokuNo = _drS02("仮上げ時(後)観測径間番号").ToString()

            ' The tension column is chosen by unit: the _SI column when tani is True, otherwise
            ' the _CGS column.
            If My.Settings.tani Then

                po.S02KansokuKeikanKinsenT = _drS02("仮上げ径間緊線張力_SI").ToString()

            Else

                po.S02KansokuKeikanKinsenT = _drS02("仮上げ径間緊線張力_CGS").ToString()

            End If

            po.S02KansokuTemp = _drS02("観測温度").ToString()
            po.S02KariageKinsenT = _drS02("仮上げ張力/緊線張力").ToString()
            po.S02KariageKinsyaTeikouKeisuu = _drS02("仮上げ時(後)金車抵抗係数").ToString()

            Return po
        End Using
    End Function

#End Region

End Class
