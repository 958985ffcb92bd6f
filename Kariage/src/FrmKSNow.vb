' This form is the hub for the checks run after the hoisting conditions are entered. The user
' picks one of four checks with a radio button or its label, and the matching dialog opens
' modally. Completion of each check is kept in _kentouEnd and shown by blue label text, and it
' controls whether the results-list print button is enabled. On construction the form takes the
' first rows of the main form's DtS01 and DtS02 tables. SaveObject reads the stored conditions
' from those rows, and the save handlers write them to a .kar file. Returning to the main form or
' the main menu clears all completion state and sets _Pref, so that closing the form does not ask
' to quit the program.
Imports Cls
Imports Gslsn08.Win.Forms

Public Class FrmKSNow

    ''' <summary>
    ''' Set in the constructor, so it always refers to the most recently created FrmKSNow; it stays
    ''' Nothing until the first one is built.
    ''' </summary>
    Private Shared _IstFrmKSNow As FrmKSNow

    ''' <summary>インスタンス（自身）</summary>
    Public Shared ReadOnly Property IstFrmKSNow() As FrmKSNow
        Get
            Return _IstFrmKSNow
        End Get
    End Property

    ''' <summary>単位系の切り替え（Si:True/CGS_False）</summary>
    Public ReadOnly Property PrintTani() As Boolean
        Get
            ' Read live from the radio button, whereas SaveObject stores the unit flag from
            ' My.Settings.tani, so the two can differ if the user changes the radio button after
            ' the form opens.
            Return rdoSi.Checked
        End Get
    End Property

#Region "変数"
    ''' <summary>
    ''' Captured once in the constructor; the shown code reads it but never replaces it.
    ''' </summary>
    Private _IstFrmMain As FrmKariageMain
    ''' <summary>
    ''' These two rows hold the conditions that SaveObject copies into the save file.
    ''' </summary>
    Private _drS01 As DataRow
    Private _drS02 As DataRow

#End Region

    ''''検討が完了したかどうか保持する配列
    ''''1つめの配列：仮上げ時鉄塔腕金に加わる垂直荷重（無風時）
    ''''2つめの配列：仮上げ時の延線金車台付けロープ張力（無風時）
    ''''3つめの配列：仮上げ時の延線金車横振れ角
    ''''4つめの配列：仮上げ時のカテナリー角、金車接触角
    Private _kentouEnd(3) As Boolean
    ''''検討が完了したかどうかゲット用のプロパティ
    Public ReadOnly Property KentouEnd() As Boolean()
        Get
            ' Returns the array itself rather than a copy, so a caller that writes into it changes
            ' this form's completion state directly.
            Return _kentouEnd
        End Get
    End Property

    '''' <summary>条件再設定されたか判定するフィールド</summary>
    Private _Pref As Boolean = False
#Region "コンストラクタ"
    ''' <summary>新しいインスタンスを生成する</summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmKSNow = Me
        ' FrmKariageMain.IstFrmKariageMain must already be set before this form is created, or
        ' every later use of _IstFrmMain fails.
        _IstFrmMain = FrmKariageMain.IstFrmKariageMain
        ' Rows(0) throws if DtS01 or DtS02 has no rows, so both tables must be filled before this
        ' form is constructed.
        _drS01 = _IstFrmMain.DtS01.Rows(0)
        _drS02 = _IstFrmMain.DtS02.Rows(0)

        ' Preselects the first check, so btnKentou always has one option chosen.
        rdo1.Checked = True

        ' The initial unit choice comes from the saved user setting; True selects SI and False
        ' selects CGS.
        If My.Settings.tani Then
            rdoSi.Checked = True
        Else
            rdoCgs.Checked = True
        End If

    End Sub

#End Region

#Region "フォームイベント"
#Region "フォーム起動イベント"

    Private Sub FrmKSNow_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Setting()
    End Sub

#End Region
#Region "フォームの設定イベント"
    ''' <summary>フォームの基本設定</summary>
    Private Sub Setting()
        ' Runs on Load rather than in the constructor, and opens this form where the main form was
        ' positioned.
        Me.Icon = Cls.ClsMy.MyIcon
        Me.Location = _IstFrmMain.Location

        ' KeyPreview lets the form's KeyDown handler see Enter before the focused control does.
        Me.KeyPreview = True
    End Sub
#End Region

#Region "フォームのキーダウンイベント（EnterKeyによるフォーカス移動）"

    Private Sub FrmSylerexMain_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim f As Boolean = False

            ' Enter is left alone inside the custom grid and in combo-box cells being edited, so
            ' those controls keep their own Enter behaviour.
            If TypeOf Me.ActiveControl Is DMSylerexSekou.DataGridView_Cust OrElse _
                TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                f = True
            End If

            If Not f Then
                ' Moves focus to the next tab stop, or to the previous one only when Shift alone
                ' is held, and wraps around at either end of the tab order.
                Me.SelectNextControl(Me.ActiveControl, _
                                     Not (e.Modifiers = Keys.Shift), _
                                     True, _
                                     True, _
                                     True)
            End If
        End If
    End Sub
#End Region

#Region "フォームのクロースイベント"
    Private Sub FrmKSNow_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt is skipped in two cases: _Pref is True (the close came from a deliberate
        ' return), or AppExit is True (a quit is already under way), which stops Application.Exit
        ' from asking again while it closes each form.
        If _Pref = False AndAlso ClsMy.AppExit = False Then
            Dim result As DialogResult = MessageBoxCust.Show _
                ("プログラムを終了します。よろしいですか？", "プログラムの終了", _
                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                 MessageBoxDefaultButton.Button2)

            If result = DialogResult.Yes Then
                ClsMy.AppExit = True
                ' AppExit is set before Application.Exit so the FormClosing events it raises pass
                ' through without a second prompt.
                Application.Exit()

            ElseIf result = DialogResult.No Then
                ' Answering No cancels the close and leaves this form open.
                e.Cancel = True
            End If
        End If
    End Sub

#End Region

#End Region

#Region "コントロールイベント"

#Region "終了イベント"
    Private Sub tspExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsptspGoBackToMainMenu.Click, btntspGoBackToMainMenu.Click

        Dim result As DialogResult = MessageBoxCust.Show _
            ("メインメニューに戻ります。よろしいですか？", "メインメニューへ", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
             MessageBoxDefaultButton.Button2)

        If result = DialogResult.Yes Then
            ' Completion is cleared before leaving, so a later visit to this form starts with
            ' every check unmarked.
            KentouJyoutaiAllReset()

            '''' 条件再設定のボタンが押されたことを告知
            _Pref = True
            ' The main-menu move is delegated to PrefMove on the main form, unlike btnPref, which
            ' restores the main form directly.
            FrmKariageMain.IstFrmKariageMain.PrefMove()
            Me.Close()
        End If
    End Sub
#End Region

#Region "フォーム遷移イベント"
    '''<summary>FrmKSNowが表示されたときに、FrmKariageMainを非表示にする</summary>
    Private Sub FrmKSNow_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' The main form is hidden once this form is on screen, and btnPref shows it again at this
        ' form's position.
        _IstFrmMain.Visible = False
    End Sub

    '''<summary>仮上げ施工条件入力画面への戻るボタン</summary>
    Private Sub btnPref_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPref.Click
        Dim result As DialogResult = MessageBoxCust.Show _
            ("仮上げ施工条件の再設定を行います。よろしいですか？", "仮上げ施工条件の再設定", _
             MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
             MessageBoxDefaultButton.Button2)

        If result = DialogResult.Yes Then
            ' The conditions are about to be re-entered, so earlier check results no longer apply
            ' and are all cleared.
            KentouJyoutaiAllReset()

            '''' 条件再設定のボタンが押されたことを告知
            _Pref = True
            ' The main form reappears where this form was, so the window does not appear to jump.
            _IstFrmMain.Location = Me.Location
            _IstFrmMain.Visible = True
            Me.Close()
        End If

    End Sub
#End Region

#Region "ラベルクリックイベント"
    Private Sub lblSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblSelect1.Click, lblSelect2.Click, lblSelect3.Click, lblSelect4.Click
        ' The cast assumes the sender is one of the four labels listed in Handles; each label
        ' selects the radio button of its row.
        Dim lbl As Label = DirectCast(sender, Label)
        If lbl Is lblSelect1 Then
            rdo1.Checked = True
        ElseIf lbl Is lblSelect2 Then
            rdo2.Checked = True
        ElseIf lbl Is lblSelect3 Then
            rdo3.Checked = True
        ElseIf lbl Is lblSelect4 Then
            rdo4.Checked = True
        End If
    End Sub

#End Region

#Region "ラベル・ラジオボタンマウスイベント"

    '''<summary>マウスがラベルの上に来たときのイベント</summary>
    Private Sub lblSelect_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles lblSelect1.MouseEnter, lblSelect2.MouseEnter, lblSelect3.MouseEnter, lblSelect4.MouseEnter, rdo1.MouseEnter, rdo2.MouseEnter, rdo3.MouseEnter, rdo4.MouseEnter

        '''ラベルの場合
        If TypeOf sender Is Label Then
            Dim lbl As Label = DirectCast(sender, Label)

            ' Hovering over either a label or its radio button highlights the same row label, so
            ' the whole row reacts as one control.
            ActiveCtrl(lbl, True)

            '''ラジオボタンの場合
        ElseIf TypeOf sender Is RadioButton Then
            Dim rdo As RadioButton = DirectCast(sender, RadioButton)

            If rdo Is rdo1 Then
                ActiveCtrl(lblSelect1, True)
            ElseIf rdo Is rdo2 Then
                ActiveCtrl(lblSelect2, True)
            ElseIf rdo Is rdo3 Then
                ActiveCtrl(lblSelect3, True)
            ElseIf rdo Is rdo4 Then
                ActiveCtrl(lblSelect4, True)
            End If

        End If

    End Sub

    '''<summary>マウスがラベルから離れたときのイベント</summary>
    Private Sub lblSelect_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles lblSelect1.MouseLeave, lblSelect2.MouseLeave, lblSelect3.MouseLeave, lblSelect4.MouseLeave, rdo1.MouseLeave, rdo2.MouseLeave, rdo3.MouseLeave, rdo4.MouseLeave

        '''ラベルの場合
        If TypeOf sender Is Label Then
            Dim lbl As Label = DirectCast(sender, Label)

            ActiveCtrl(lbl, False)

            '''ラジオボタンの場合
        ElseIf TypeOf sender Is RadioButton Then
            Dim rdo As RadioButton = DirectCast(sender, RadioButton)

            If rdo Is rdo1 Then
                ActiveCtrl(lblSelect1, False)
            ElseIf rdo Is rdo2 Then
                ActiveCtrl(lblSelect2, False)
            ElseIf rdo Is rdo3 Then
                ActiveCtrl(lblSelect3, False)
            ElseIf rdo Is rdo4 Then
                ActiveCtrl(lblSelect4, False)
            End If

        End If
    End Sub
    ''' <summary>マウスがラベルの上に来た時（enter=True)、離れた時（enter=False)呼び出される</summary>
    ''' <param name="lbl"></param>
    ''' <param name="enter"></param>
    Private Sub ActiveCtrl(ByVal lbl As Label, ByVal enter As Boolean)

        If enter Then
            ' Enter paints the label a pale cream; leaving restores the system control colour.
            lbl.BackColor = Color.FromArgb(255, 255, 232)
        ElseIf Not enter Then
            lbl.BackColor = SystemColors.Control
        End If

    End Sub
#End Region

#Region "検討ボタンイベント"

    Private Sub btnKentou_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKentou.Click
        ' Only the checked radio button's dialog is opened; each branch disposes its dialog in
        ' Finally, whether or not it threw.
        If rdo1.Checked Then   '仮上げ時鉄塔腕金に加わる垂直荷重（無風時）

            Dim fKtu As New FrmK_KTUSK
            Try
                fKtu.ShowDialog(Me)
                ' The check is marked done as soon as the dialog returns without an exception,
                ' whatever result the dialog gives.
                KentouJyoutai(0, True)
                btnKentouIchiranPrint.Enabled = True

            Catch ex As Exception
                Me.Visible = True
                MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                fKtu.Dispose()
            End Try

        ElseIf rdo2.Checked Then    '仮上げ時の延線金車台付けロープ張力（無風時）

            Dim fKkD As New FrmK_KKDRT
            Try
                fKkD.ShowDialog(Me)
                ' This check is the only one whose completion depends on the dialog's Safety flag;
                ' when the flag is False, the check is marked not done.
                If fKkD.Safety = True Then
                    KentouJyoutai(1, True)
                    btnKentouIchiranPrint.Enabled = True
                Else
                    KentouJyoutai(1, False)
                    '''ほかに検討済みの項目がなければ検討結果一覧印刷ボタンを無効にする
                    If KentouEnd(0) = False AndAlso KentouEnd(2) = False AndAlso KentouEnd(3) = False Then
                        ' The print button is disabled only when none of the other three checks is
                        ' done, so one completed check keeps printing available.
                        btnKentouIchiranPrint.Enabled = False
                    End If
                End If
            Catch ex As Exception
                ' On error, this form is made visible again before the message box is shown.
                Me.Visible = True
                MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                fKkD.Dispose()
            End Try

        ElseIf rdo3.Checked Then    '仮上げ時の延線金車横振れ角
            Dim fKkYk As New FrmK_KKYK
            Try
                fKkYk.ShowDialog(Me)
                KentouJyoutai(2, True)
                btnKentouIchiranPrint.Enabled = True

            Catch ex As Exception
                Me.Visible = True
                MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                fKkYk.Dispose()
            End Try

        ElseIf rdo4.Checked Then    '仮上げ時のカテナリー角、金車接触角を行う
            Dim fKkKksk As New FrmK_KKKKSK
            Try
                fKkKksk.ShowDialog(Me)
                KentouJyoutai(3, True)
                btnKentouIchiranPrint.Enabled = True
            Catch ex As Exception
                Me.Visible = True
                MessageBoxCust.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                fKkKksk.Dispose()
            End Try

        End If

    End Sub

    Private Sub KentouJyoutai(ByVal kentouKoumoku As Integer, _
                              ByVal kEnd As Boolean)
        ' kentouKoumoku is the check index from 0 to 3, matching _kentouEnd and lblSelect1 to
        ' lblSelect4; any other value changes nothing.
        If kEnd Then
            '''検討済みなら色を変える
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
            End If
        ElseIf Not kEnd Then
            '''検討未済なら色を戻す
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
            End If
        End If
    End Sub

    Private Sub KentouJyoutaiAllReset()
        lblSelect1.ForeColor = Color.Black
        lblSelect2.ForeColor = Color.Black
        lblSelect3.ForeColor = Color.Black
        lblSelect4.ForeColor = Color.Black
        ' Clears every element of the completion array, all four at its current size.
        For i As Integer = 0 To _kentouEnd.Length - 1
            _kentouEnd(i) = False
        Next
    End Sub
#End Region

#Region "検討結果一覧印刷"
    '''<summary>検討結果一覧印刷</summary>
    Private Sub btnKentouIchiranPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKentouIchiranPrint.Click
        Dim frm As New FrmReport
        Try
            ' Any exception raised while the report dialog runs is shown as a print failure rather
            ' than stopping the program.
            frm.ShowDialog(Me)
        Catch ex As Exception
            MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            frm.Dispose()
        End Try
    End Sub

#End Region

#Region "保存処理イベント"
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFileSave.Click, tspFileSave.Click, tspFileOverWrite.Click

        ' The data to save is built from the stored condition rows before the branch, so both save
        ' paths write identical content.
        Dim preserveObject As PreserveDataKariage = SaveObject()

        ' The sender decides the mode: the button and the Save menu item ask for a path, while the
        ' overwrite item reuses the path of the loaded file.
        If sender.Equals(btnFileSave) OrElse sender.Equals(tspFileSave) Then

            Using sfd As New SaveFileDialog

                '''初期設定
                With sfd
                    .AddExtension = True
                    .DefaultExt = "kar"
                    ' The suggested name includes today's date in yyyyMMdd form, giving one
                    ' default file name per day.
                    .FileName = "架線仮上げ(" & DateTime.Now.Date.ToString("yyyyMMdd") & ").kar"
                    .Filter = "架線仮上げファイル(*.kar)|*.kar"
                    .Title = "保存先のファイルを選択してください"
                    .RestoreDirectory = True
                    .OverwritePrompt = True
                    .CheckPathExists = True
                End With

                '''保存実行、戻り値で結果判定
                Select Case ClsFIO.SaveToBinaryFile(preserveObject, sfd)
                    Case FileSOResult.Completed
                        '''MainFormのタイトル設定（ファイル名表示）
                        Dim i As Integer = sfd.FileName.LastIndexOf("\"c) + 1
                        Dim pathName As String = sfd.FileName.Substring(i)
                        _IstFrmMain.Text = _IstFrmMain.FormTitle & "---【" & pathName & "】"

                        '''成功したらメッセージ
                        MessageBoxCust.Show(sfd.FileName & "に保存しました。", _
                                            "保存完了", MessageBoxButtons.OK, _
                                            MessageBoxIcon.Information)
                    Case FileSOResult.Failed
                        '''失敗したらメッセージ
                        MessageBoxCust.Show("ファイルの保存に失敗しました。", _
                                            "ファイルの保存失敗", MessageBoxButtons.OK, _
                                            MessageBoxIcon.Warning)
                    Case FileSOResult.Cancel
                        '''ダイアログがキャンセルボタンによって終了された場合は無反応
                End Select

            End Using
        ElseIf sender.Equals(tspFileOverWrite) Then
            ' If no file has been loaded the path is empty, and overwrite does nothing, with no
            ' message.
            If _IstFrmMain.LoadFilePath <> "" Then
                ' This overload takes a path and returns a Boolean, unlike the dialog overload
                ' above, which returns a FileSOResult.
                If ClsFIO.SaveToBinaryFile(preserveObject, _IstFrmMain.LoadFilePath) Then
                    '''成功したらメッセージ
                    MessageBoxCust.Show(_IstFrmMain.LoadFilePath & "に上書き保存しました。", _
                                                    "上書き保存", MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Information)
                Else
                    '''失敗したら
                    MessageBoxCust.Show("上書き保存に失敗しました。", _
                                                    "上書き保存の失敗", MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error)
                End If
            End If
        End If

    End Sub

    Private Function SaveObject() As PreserveDataKariage

        Using preserveObject As New PreserveDataKariage

            With preserveObject
                .ControlCode = _IstFrmMain.ControlCode
                ' The tower count is the row count of the table that the main form returns for the
                ' current unit flag.
                .TettouKisuu = _IstFrmMain(My.Settings.tani).Rows.Count
                .LineName = _IstFrmMain.LineName
                .Tani = My.Settings.tani


                ' Convert.ToInt32 throws if any of these cells is DBNull or not numeric, so these
                ' conditions must be entered before saving.
                .S01ShijiKouteisa = Convert.ToInt32(_drS01("支持点高低差"))
                .S01WeightKinsya = _drS01("使用金車重量").ToString
                .S01WeightSagyouin = _drS01("作業員重量").ToString
                ' The 電力線 cell holds a DataRow. Its table's schema is cloned with no rows, and
                ' that single row is imported, so the saved table holds one copied row.
                Dim dtPL As DataTable = DirectCast(_IstFrmMain.DtS01.Rows(0)("電力線"), DataRow).Table.Clone
                dtPL.ImportRow(DirectCast(_IstFrmMain.DtS01.Rows(0)("電力線"), DataRow))
                .S01_PowerLineDt = dtPL
                .S01DoujiKariageSuu = Convert.ToInt32(_drS01("同時仮上げ条数"))
                .S01AnritsuKinsyaCode = _drS01("金車コードの安全率").ToString

                .S02KariageArm = Convert.ToInt32(_drS02("仮上げアーム"))
                .S02KariageHoukou = Convert.ToInt32(_drS02("仮上げ方向"))
                .S02KariageStartNo = _drS02("仮上げ開始径間番号").ToString
                .S02KariageKansokuNo = _drS02("仮上げ時(後)観測径間番号").ToString
                ' The tension is saved from the SI or the CGS column according to the unit
                ' setting, not according to the radio button on this form.
                If My.Settings.tani Then
                    .S02KansokuKeikanKinsenT = _drS02("仮上げ径間緊線張力_SI").ToString
                Else
                    .S02KansokuKeikanKinsenT = _drS02("仮上げ径間緊線張力_CGS").ToString
                End If
                .S02KansokuTemp = _drS02("観測温度").ToString
                .S02KariageKinsenT = _drS02("仮上げ張力/緊線張力").ToString
                .S02KariageKinsyaTeikouKeisuu = _drS02("仮上げ時(後)金車抵抗係数").ToString

            End With

            Return preserveObject
        End Using

    End Function

#End Region

#End Region

End Class
