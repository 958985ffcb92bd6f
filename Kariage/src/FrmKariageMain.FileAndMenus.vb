' Part of the main form: it loads and saves the form's inputs as ".kar" files, handles the
' tool-strip menu commands, and fills the help panel rtxtHelp when a control gets focus or the
' pointer. SaveObject copies the current control values into a PreserveDataKariage object, and
' btnSave_Click writes it through ClsFIO. OpenFileCheck goes the other way: it pushes a loaded
' object back into the same controls. Both share _aryDrOpenFilePowerLine, so a power-line row read
' from a file can be saved again even when it matches no combo item. The menu handlers hand most
' of their work to ClsMsp and ClsDB and then refresh the cached _dtPowerLine and _dtWire tables.
Imports Gslsn08.Win.Forms
Imports Cls
Imports DMPowerLine
Imports DMWire

Partial Public Class FrmKariageMain
    Inherits System.Windows.Forms.Form

#Region "Get・Seter"

#End Region

#Region "不使用"
    ''' <summary>
    ''' Returns False only when the user declines to load a file from another line; otherwise it
    ''' fills every control from data, shows one summary message and returns True.
    ''' </summary>
    Private Function OpenFileCheck(ByVal data As PreserveDataKariage) As Boolean
        Dim incF As Boolean
        Dim addF As Boolean
        Dim KCnt As Integer

        ' The tower count is read once, before any control changes, and every span-number check
        ' below compares against this value.
        KCnt = _dtKariage_Cgs.Rows.Count
        If _LineName <> data.LineName Then
            ' The user is asked only when the line name differs and either the control code or the
            ' tower count also differs, so a renamed line with the same code and tower count loads
            ' without a prompt.
            If _ControlCode <> data.ControlCode OrElse _dtKariage_Cgs.Rows.Count <> data.TettouKisuu Then

                If MessageBoxCust.Show("このファイルは【" & data.LineName & "】の保存ファイルです。" &
                                       Environment.NewLine &
                                       "異なる線路情報のデータですが現在の線路に読み込みますか？", "現在の線路情報の保存ファイルではありません。",
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If
        End If

        '単位系
        If data.Tani Then
            ' The unit system is switched first, before any text boxes are filled. This file does
            ' not show what the False argument changes; the menu handler passes True.
            TaniTrans("SI単位系 [ kN ]", False)
        Else
            TaniTrans("CGS単位系 [ kgf ]", False)
        End If

        '仮上げ基本情報
        '支持点高低差
        Me.cmbShijitenKouteisa.SelectedIndex = data.S01ShijiKouteisa

        '使用金車重量
        Me.txtKinsyaWeight.Text = data.S01WeightKinsya
        '鉄塔アームが負担する作業員重量
        Me.txtSagyouinWeight.Text = data.S01WeightSagyouin

        '電力線
        _aryDrOpenFilePowerLine = data.S01_PoweLine
        ' A file without a power-line row leaves _aryDrOpenFilePowerLine as Nothing. In that case
        ' the combo falls back to its first item, and a notice is shown further down.
        If Not _aryDrOpenFilePowerLine Is Nothing Then
            Me.cmbPowerLine.SelectedIndex = -1
            ' Index -1 with free text shows the loaded row as "type size[mm²]" even if no matching
            ' row is in _dtPowerLine. SaveObject treats index -1 as "save the row kept in
            ' _aryDrOpenFilePowerLine".
            Me.cmbPowerLine.Text = _aryDrOpenFilePowerLine.Item("種別").ToString & " " & _
                                   _aryDrOpenFilePowerLine.Item("サイズ").ToString & "[mm" & "²" & "]"
        Else
            Me.cmbPowerLine.SelectedIndex = 0
        End If

        '同時仮上げ条数
        Me.cmbDoujiKariageJyousuu.SelectedIndex = data.S01DoujiKariageSuu
        Me.txtKinsyaCodeAnzenritsu.Text = data.S01AnritsuKinsyaCode

        'アーム
        Me.cmbKariageArm.SelectedIndex = data.S02KariageArm

        '仮上げ方向
        Me.cmbKariageHoukou.SelectedIndex = data.S02KariageHoukou

        ' Span numbers are kept only if they fit the current line. A number equal to the tower
        ' count passes, because the test is a strict less-than. Example: with 10 rows, start "8"
        ' and observation "12" reach the third branch; the start is restored and the observation
        ' is cleared. If a stored value cannot be converted to an integer, Convert.ToInt32 throws
        ' and the load stops here.
        If KCnt < Convert.ToInt32(data.S02KariageStartNo) AndAlso KCnt < Convert.ToInt32(data.S02KariageKansokuNo) Then
            addF = False
            incF = False

            Me.txtKariageStartKeikanNo.Clear()
            Me.txtKariageKansokuKeikanNo.Clear()

        ElseIf KCnt < Convert.ToInt32(data.S02KariageStartNo) Then
            ' The observation number depends on the start number, so both boxes are cleared when
            ' the start number is out of range, even if the observation number would fit.
            addF = False
            incF = True

            Me.txtKariageStartKeikanNo.Clear()
            Me.txtKariageKansokuKeikanNo.Clear()

        ElseIf KCnt < Convert.ToInt32(data.S02KariageKansokuNo) Then
            ' The start number fits but the observation number does not, so only the start box is
            ' filled.
            addF = True
            Me.txtKariageStartKeikanNo.Text = data.S02KariageStartNo
            incF = False
            Me.txtKariageKansokuKeikanNo.Clear()
        Else
            ' Both numbers are within the tower count, so both are restored as stored.
            addF = True
            incF = True
            Me.txtKariageStartKeikanNo.Text = data.S02KariageStartNo
            Me.txtKariageKansokuKeikanNo.Text = data.S02KariageKansokuNo
        End If

        '観測径間緊線張力
        Me.txtKansokuKeikanKinsenT.Text = data.S02KansokuKeikanKinsenT
        '計測時の気温
        Me.txtKansokuTemp.Text = data.S02KansokuTemp
        '仮上げ緊線, 仮上げ張力
        Me.txtKariageKinsenT.Text = data.S02KariageKinsenT
        '仮上げ時(後)金車抵抗係数
        Me.txtKariageKinsyaTeikou.Text = data.S02KariageKinsyaTeikouKeisuu
        ' Re-runs the section-2 input check on the loaded coefficient so its box is validated just
        ' as if the user had typed the value.
        Call CheckS02Input(Me.txtKariageKinsyaTeikou)

        ' This notice is shown in addition to the summary message below, so a file without
        ' power-line data produces two dialogs.
        If _aryDrOpenFilePowerLine Is Nothing Then
            MessageBoxCust.Show("読込まれたファイルの電力線情報に互換性がありません。" & Environment.NewLine &
                                "電力線情報は読込まれません。", "旧セーブファイルの読込み", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' addF and incF pick the summary message. Both False means both span numbers were dropped,
        ' only addF False means the start number was out of range, and only incF False means only
        ' the observation number was dropped.
        If addF = False AndAlso incF = False Then
            MessageBoxCust.Show("現在の線路に対してセーブファイルの【仮上げ開始径間番号】【仮上げ時観測径間番号】は問題があります。" &
                                Environment.NewLine & "【仮上げ開始径間番号】【仮上げ時観測径間番号】を読み込む事は出来ませんでした。",
                                "読み込み完了(一部除く)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf addF = False Then
            MessageBoxCust.Show("現在の線路に対してセーブファイルの【仮上げ開始径間番号】は問題があります。" &
                                Environment.NewLine & "【仮上げ開始径間番号】【仮上げ時観測径間番号】を読み込む事は出来ませんでした。",
                                "読み込み完了(一部除く)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf incF = False Then
            MessageBoxCust.Show("現在の線路に対してセーブファイルの【仮上げ時観測径間番号】は問題があります。" &
                                Environment.NewLine & "【仮上げ時観測径間番号】を読み込む事は出来ませんでした。",
                                "読み込み完了(一部除く)", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBoxCust.Show("線路情報の読み込みが完了しました。", "読み込み完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' The function returns True even when some fields were dropped; those cases are reported
        ' only through the dialogs above.
        Return True
    End Function

    ''' <summary>
    ''' One handler serves three commands. The button and "save" menu item always ask for a path.
    ''' The overwrite item writes straight to LoadFilePath, and does nothing at all when that path
    ''' is empty.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileSave.Click, tspFileSave.Click, tspFileOverWrite.Click
        ' The snapshot is taken before any dialog opens, so the data written reflects the controls
        ' at the moment of the click.
        Dim data As PreserveDataKariage = SaveObject()

        ' Equals on sender tells the commands apart. A sender that is neither save control falls
        ' through to the overwrite test.
        If sender.Equals(Me.btnFileSave) OrElse sender.Equals(tspFileSave) Then
            Using sfd As New System.Windows.Forms.SaveFileDialog()
                sfd.AddExtension = True
                sfd.DefaultExt = "kar"
                ' The suggested name includes today's date as yyyyMMdd. AddExtension and the
                ' filter keep the ".kar" extension on whatever name the user types.
                sfd.FileName = "架線仮上げ(" & Date.Now.Date.ToString("yyyyMMdd") & ").kar"
                sfd.Filter = "架線仮上げファイル(*.kar)|*.kar"
                sfd.Title = "保存先のファイルを選択してください"
                'ダイアログを閉じる前に現在のディレクトリを復元するようにする
                sfd.RestoreDirectory = True
                sfd.OverwritePrompt = True
                sfd.CheckPathExists = True

                Dim pi As Integer
                Dim fileN As String

                Me.Cursor = Cursors.AppStarting
                ' This overload opens the dialog itself and returns Cancel, OK or Err. The cursor
                ' is reset right after the call, before the result is examined.
                Dim result As FileSOResult = ClsFIO.SaveToBinaryFile(data, sfd)
                Me.Cursor = Cursors.Default
                Select Case result
                    Case FileSOResult.Cancel
                        Exit Sub
                    Case FileSOResult.OK
                        '"\"が最後に表示される位置を取得する
                        pi = sfd.FileName.LastIndexOf(Chr(92)) + 1
                        '最後の部分を取得する
                        fileN = sfd.FileName.Substring(pi)
                        ' The window title gains the bare file name, which is the text after the
                        ' last backslash. Example: "C:\work\a.kar" has its last backslash at index
                        ' 7, so pi is 8 and fileN is "a.kar". A name with no backslash gives pi 0
                        ' and keeps the whole string.
                        Me.Text = FormTitle & "---【" & fileN & "】"
                        MessageBoxCust.Show(sfd.FileName & "に保存しました。", "保存完了", _
                                             MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Case FileSOResult.Err
                        MessageBoxCust.Show("ファイルの保存に失敗しました。", "ファイルの保存失敗", _
                                             MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                End Select
            End Using
        ElseIf sender.Equals(tspFileOverWrite) AndAlso (LoadFilePath <> "") Then
            ' This overload takes a path instead of a dialog, and its result is used directly as
            ' the success test.
            If ClsFIO.SaveToBinaryFile(data, LoadFilePath) Then
                MessageBoxCust.Show(LoadFilePath & "に上書き保存しました。", "上書き保存",
                                     MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBoxCust.Show("上書き保存に失敗しました。", "上書き保存の失敗",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the object that btnSave_Click serializes. It copies the same fields that
    ''' OpenFileCheck reads back, plus the current line identity (control code, tower count, line
    ''' name) that OpenFileCheck compares on load.
    ''' </summary>
    Private Function SaveObject() As PreserveDataKariage
        Using preserMainObject As New PreserveDataKariage
            preserMainObject.ControlCode = ControlCode
            ' The tower count saved here is the row count that OpenFileCheck later compares with
            ' the target line's row count.
            preserMainObject.TettouKisuu = _dtKariage_Cgs.Rows.Count
            preserMainObject.LineName = _LineName

            '単位系
            preserMainObject.Tani = My.Settings.tani

            '仮上げ基本情報
            '支持点高低差
            preserMainObject.S01ShijiKouteisa = Me.cmbShijitenKouteisa.SelectedIndex
            '使用金車重量
            preserMainObject.S01WeightKinsya = Me.txtKinsyaWeight.Text
            '鉄塔アームが負担する作業員重量
            preserMainObject.S01WeightSagyouin = Me.txtSagyouinWeight.Text


            ' Clone copies only the schema of _dtPowerLine, so dtDummy holds exactly the one
            ' imported row and its columns match the master table.
            Dim dtDummy As DataTable = _dtPowerLine.Clone
            ' Index -1 means the combo is showing a row that came from a loaded file, so that
            ' stored row is saved. Otherwise the row is taken by position, which requires that row
            ' n of _dtPowerLine matches combo item n.
            If Me.cmbPowerLine.SelectedIndex = -1 Then
                dtDummy.ImportRow(_aryDrOpenFilePowerLine)
            Else
                dtDummy.ImportRow(_dtPowerLine.Rows(Me.cmbPowerLine.SelectedIndex))
            End If

            '電 力 線
            preserMainObject.S01_PowerLineDt = dtDummy
            '同時仮上げ条数
            preserMainObject.S01DoujiKariageSuu = Me.cmbDoujiKariageJyousuu.SelectedIndex
            '金 車 コ ー ド 安 全 率
            preserMainObject.S01AnritsuKinsyaCode = Me.txtKinsyaCodeAnzenritsu.Text

            '仮上げアーム
            preserMainObject.S02KariageArm = Me.cmbKariageArm.SelectedIndex
            '仮上げ方向
            preserMainObject.S02KariageHoukou = Me.cmbKariageHoukou.SelectedIndex
            '仮上げ開始径間番号
            preserMainObject.S02KariageStartNo = Me.txtKariageStartKeikanNo.Text
            '仮上げ時観測径間番号
            preserMainObject.S02KariageKansokuNo = Me.txtKariageKansokuKeikanNo.Text

            '観測径間緊線張力
            preserMainObject.S02KansokuKeikanKinsenT = Me.txtKansokuKeikanKinsenT.Text
            '計測時の気温
            preserMainObject.S02KansokuTemp = Me.txtKansokuTemp.Text
            '仮上げ緊線, 仮上げ張力
            preserMainObject.S02KariageKinsenT = Me.txtKariageKinsenT.Text
            '仮上げ時(後)金車抵抗係数
            preserMainObject.S02KariageKinsyaTeikouKeisuu = Me.txtKariageKinsyaTeikou.Text

            Return preserMainObject
        End Using
    End Function
#End Region

#Region "ToolStripMenu"
    ''' <summary>
    ''' Opens the power-line maintenance form through ClsMsp. Only a Yes result reloads the table;
    ''' any other result keeps the cached rows.
    ''' </summary>
    Private Sub tspPowerLineMainte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspPowerLineMainte.Click
        Dim result As DialogResult

        Dim frm As New FrmPowerLineDataMainte
        result = ClsMsp.PowerLinewDataMainte(frm)

        ' The table is reloaded from ClsDB so that later lookups by combo index in SaveObject use
        ' the edited data.
        If result = DialogResult.Yes Then

            _dtPowerLine.Clear()
            _dtPowerLine = ClsDB.GetDtPowerLine()

        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the power-line maintenance: the wire table is reloaded from ClsDB only when
    ''' the maintenance form returns Yes.
    ''' </summary>
    Private Sub tspWireMainte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspWireMainte.Click
        Dim result As DialogResult

        Dim frm As New FrmWireMainte
        result = ClsMsp.WireDataMainte(frm)

        If result = DialogResult.Yes Then

            _dtWire.Clear()
            _dtWire = ClsDB.GetDtWire()

        End If
    End Sub

    ''' <summary>
    ''' The menu text names the unit system to switch to. The radio buttons are set to match, and
    ''' TaniTrans is called with True, unlike the False used during a file load. Text that contains
    ''' neither label does nothing.
    ''' </summary>
    Private Sub tspTaniTrans_Click(sender As System.Object, ByVal e As System.EventArgs) Handles tspTaniTrans.Click
        If tspTaniTrans.Text.Contains("SI単位系 [ kN ]") Then
            rdoSi.Checked = True
            rdoCgs.Checked = False
            TaniTrans("SI単位系 [ kN ]", True)
        ElseIf tspTaniTrans.Text.Contains("CGS単位系 [ kgf ]") Then
            rdoCgs.Checked = True
            rdoSi.Checked = False
            TaniTrans("CGS単位系 [ kgf ]", True)
        End If
    End Sub

    ''' <summary>
    ''' Both settings menu items end in My.Settings.Save. Only the auto-save item copies its Checked
    ''' state into AutoSave first, so the other item just persists whatever settings are already in
    ''' memory.
    ''' </summary>
    Private Sub tspSaveSetting_Click(sender As System.Object, e As System.EventArgs) Handles tspSaveSetting.Click, tspAutoSaveSetting.Click
        Dim tsmnu As System.Windows.Forms.ToolStripMenuItem
        tsmnu = CType(sender, System.Windows.Forms.ToolStripMenuItem)

        ' Is compares references, so this tests which menu item fired and not its text.
        If tsmnu Is tspAutoSaveSetting Then
            My.Settings.AutoSave = tspAutoSaveSetting.Checked
        End If
        My.Settings.Save()
    End Sub

    Private Sub tsmVerInfo_Click(sender As System.Object, e As System.EventArgs) Handles tsmVerInfo.Click
        ClsMsp.VersionInformation()

    End Sub

    ''' <summary>
    ''' The confirmation defaults to the second button (No), so pressing Enter does not wipe the
    ''' form. Only an explicit Yes lets ClsMsp.ControlValueClear reset the controls.
    ''' </summary>
    Private Sub tspAllClear_Click(sender As System.Object, ByVal e As System.EventArgs) Handles tspAllClear.Click
        Dim result As DialogResult = MessageBoxCust.Show("全ての入力がクリアされますがよろしいですか？",
                                                         "全入力のクリア",
                                                         MessageBoxButtons.YesNo,
                                                         MessageBoxIcon.Question,
                                                         MessageBoxDefaultButton.Button2)
        If result = DialogResult.Yes Then
            ClsMsp.ControlValueClear(Me)
        End If
    End Sub
#End Region

#Region "ControlEvent"
    ''' <summary>
    ''' Cut, copy and paste are all passed to ClsMsp with the form itself, which decides the target
    ''' control.
    ''' </summary>
    Private Sub tspCut_Click(sender As System.Object, e As System.EventArgs) Handles tspCut.Click
        ClsMsp.Cut(Me)
    End Sub

    Private Sub tspCopy_Click(sender As System.Object, e As System.EventArgs) Handles tspCopy.Click
        ClsMsp.Copy(Me)
    End Sub

    Private Sub tspPaste_Click(sender As System.Object, e As System.EventArgs) Handles tspPaste.Click
        ClsMsp.Paste(Me)
    End Sub

    ''' <summary>
    ''' Shared Enter handler for the five combo boxes. It finds the sender by reference and shows
    ''' the matching help text; a sender matching none of them leaves the help panel unchanged.
    ''' </summary>
    Private Sub cmbDoujiSylerexJyousuu_Enter(sender As System.Object, e As System.EventArgs) _
                Handles cmbPowerLine.Enter,
                        cmbKariageArm.Enter,
                        cmbDoujiKariageJyousuu.Enter,
                        cmbKariageHoukou.Enter,
                        cmbShijitenKouteisa.Enter

        Dim iCmb As ComboBox_Cust
        ' The cast expects the custom DMPowerLine combo type, so this handler can only be wired to
        ' controls of that type.
        iCmb = CType(sender, DMPowerLine.ComboBox_Cust)
        If iCmb Is cmbDoujiKariageJyousuu Then
            Call HelpDoujiKariageJyousuu()
        ElseIf iCmb Is cmbKariageArm Then
            Call HelpKariageArm()
        ElseIf iCmb Is cmbPowerLine Then
            Call HelpPowerLine()
        ElseIf iCmb Is cmbKariageHoukou Then
            Call HelpKariageHoukou()
        ElseIf iCmb Is cmbShijitenKouteisa Then
            Call HelpShijiKouteisa()
        End If
    End Sub

    ''' <summary>
    ''' Same routing as the combo handler, for the nine custom text boxes. Each Help method replaces
    ''' the whole help panel, so the last control entered decides what is shown.
    ''' </summary>
    Private Sub txtKinsyaWeight_Enter(sender As System.Object, e As System.EventArgs) _
            Handles txtKinsyaWeight.Enter,
                    txtSagyouinWeight.Enter,
                    txtKinsyaCodeAnzenritsu.Enter,
                    txtKariageStartKeikanNo.Enter,
                    txtKariageKansokuKeikanNo.Enter,
                    txtKansokuKeikanKinsenT.Enter,
                    txtKansokuTemp.Enter,
                    txtKariageKinsenT.Enter,
                    txtKariageKinsyaTeikou.Enter

        Dim iTxt As TextBox_Cust
        iTxt = CType(sender, DMPowerLine.TextBox_Cust)
        If iTxt Is txtKinsyaWeight Then
            Call HelpKinsyaWeight()
        ElseIf iTxt Is txtSagyouinWeight Then
            Call HelpSagyouinWeight()
        ElseIf iTxt Is txtKinsyaCodeAnzenritsu Then
            Call HelpKinsyaCodeAnritsu()
        ElseIf iTxt Is txtKariageStartKeikanNo Then
            Call HelpKariageStartKeikanNo()
        ElseIf iTxt Is txtKariageKansokuKeikanNo Then
            Call HelpKariageKansokuKeikanNo()
        ElseIf iTxt Is txtKansokuKeikanKinsenT Then
            Call HelpKansokuKeikanKinsenT()
        ElseIf iTxt Is txtKansokuTemp Then
            Call HelpKansokuTemp()
        ElseIf iTxt Is txtKariageKinsenT Then
            Call HelpKariageKinsenT()
        ElseIf iTxt Is txtKariageKinsyaTeikou Then
            Call HelpKinsyaTeikouKeisuu()
        End If
    End Sub

    ''' <summary>
    ''' Also wired to MouseEnter, so hovering over a unit radio button updates the help without
    ''' moving focus. outStr starts empty, so any other sender would clear the panel.
    ''' </summary>
    Private Sub rdoSi_Enter(sender As System.Object, e As System.EventArgs) Handles rdoSi.Enter, rdoSi.MouseEnter, _
                                                                                     rdoCgs.Enter, rdoCgs.MouseEnter
        Dim outStr As String = ""
        Dim iRdo As RadioButton

        iRdo = CType(sender, System.Windows.Forms.RadioButton)
        If iRdo Is rdoSi Then
            outStr = "　<<入力(表示)単位の切替>>" & Environment.NewLine
            outStr = outStr & "" & Environment.NewLine
            outStr = outStr & "　SI単位系 [kN]で入力(表示)を行う。"
        ElseIf iRdo Is rdoCgs Then
            outStr = "　<<入力(表示)単位の切替>>" & Environment.NewLine
            outStr = outStr & "" & Environment.NewLine
            outStr = outStr & "　CGS単位系 [kgf]で入力(表示)を行う。"
        End If
        rtxtHelp.Text = outStr
    End Sub

    ''' <summary>
    ''' Same as the input-unit handler, but for the print-unit radio buttons; only the heading and
    ''' wording differ.
    ''' </summary>
    Private Sub rdoPrintSi_Enter(sender As System.Object, e As System.EventArgs) Handles rdoPrintSi.Enter, rdoPrintSi.MouseEnter,
                                                                                        rdoPrintCgs.Enter, rdoPrintCgs.MouseEnter

        Dim outStr As String = ""
        Dim iRdo As RadioButton

        iRdo = CType(sender, System.Windows.Forms.RadioButton)
        If iRdo Is rdoPrintSi Then
            outStr = "　<<印刷単位の切替>>" & Environment.NewLine
            outStr = outStr & "" & Environment.NewLine
            outStr = outStr & "　SI単位系 [kN]で印刷を行う。"
        ElseIf iRdo Is rdoPrintCgs Then
            outStr = "　<<印刷単位の切替>>" & Environment.NewLine
            outStr = outStr & "" & Environment.NewLine
            outStr = outStr & "　CGS単位系 [kgf]で印刷を行う。"
        End If
        rtxtHelp.Text = outStr
    End Sub

#End Region

#Region "Help"
    ''' <summary>
    ''' Each Help method builds its text by adding lines joined with Environment.NewLine. The blank
    ''' line after the heading sets it apart from the body.
    ''' </summary>
    Private Sub HelpShijiKouteisa()
        Dim outStr As String

        outStr = "　<<支持点高低差>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　支持点高低差設定条件を選択する。" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　GW,C1,C2(各支持点高低差)=C3(支持点高低差)" & Environment.NewLine
        outStr = outStr & "　各相単位でアーム間隔より補正"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKinsyaWeight()
        Dim outStr As String

        outStr = "　<<使用金車重量(区間内最大重量)>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "   使用金車重量(区間内最大重量)を入力する。" & Environment.NewLine
        outStr = outStr & "　【入力可能範囲：0～200 [kg]】"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpSagyouinWeight()
        Dim outStr As String

        outStr = "　<<鉄塔アームが負担する作業員重量>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　鉄塔アームが負担する作業員重量を入力する。" & Environment.NewLine
        outStr = outStr & "　【入力可能範囲：0～300 [kg]】"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpPowerLine()
        Dim outStr As String

        outStr = "　<<電力線>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　電力線を選択する。"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpDoujiKariageJyousuu()
        Dim outStr As String

        outStr = "　<<同時仮上げ条数>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　同時仮上げ条数を選択する。" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　1条" & Environment.NewLine
        outStr = outStr & "　2条"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKinsyaCodeAnritsu()
        Dim outStr As String

        outStr = "　<<金車コードの安全率>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　金車コードの安全率を入力する。" & Environment.NewLine
        outStr = outStr & "　【入力可能範囲：1.00～10.00】" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　※『改訂 架線工事用ワイヤロープの安全率と廃棄基準" & Environment.NewLine
        outStr = outStr & "　　(送研技術資料No.32)』" & Environment.NewLine
        outStr = outStr & "　　『第I.1.1表 架線工事用ワイヤロープの用途別安全率』を参照。"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKariageArm()
        Dim outStr As String

        outStr = "　<<仮上げアーム>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　仮上げアームを選択する。" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　GWアーム" & Environment.NewLine
        outStr = outStr & "　C1アーム" & Environment.NewLine
        outStr = outStr & "　C2アーム" & Environment.NewLine
        outStr = outStr & "　C3アーム"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKariageHoukou()
        Dim outStr As String

        outStr = "　<<仮上げ方向>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　仮上げ方向を選択する。" & Environment.NewLine
        outStr = outStr & "　(D)――>(E)　ドラム場からエンジン場に向かって仮上げを行う。" & Environment.NewLine
        outStr = outStr & "　(D)<――(E)　エンジン場からドラム場に向かって仮上げを行う。"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKariageStartKeikanNo()
        Dim outStr As String

        outStr = "　<<仮上げ開始径間番号(KNo)>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　仮上げ開始径間番号(KNo)を入力する。" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　※仮上げ時観測径間番号より先に入力する。"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKariageKansokuKeikanNo()
        Dim outStr As String

        outStr = "　<<仮上げ時観測径間番号(KNo)>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　仮上げ時観測径間番号(KNo)を入力する。" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　※仮上げ開始径間番号を先に入力する事"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKansokuKeikanKinsenT()
        Dim outStr As String

        outStr = "　<<観測径間緊線張力>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　観測径間緊線張力を入力する。" & Environment.NewLine
        ' Reads the current unit setting each time, so the range shown follows a unit switch.
        ' True, the SI case as in OpenFileCheck, shows 2.00–70.00; otherwise it shows 200–7000.
        If My.Settings.tani Then
            outStr = outStr & "　【入力可能範囲：2.00～70.00】"
        Else
            outStr = outStr & "　【入力可能範囲：200～7000】"
        End If
        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKansokuTemp()
        Dim outStr As String

        outStr = "　<<観測温度>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　観測温度を入力する。" & Environment.NewLine
        outStr = outStr & "　【入力可能範囲：-40～40】"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKariageKinsenT()
        Dim outStr As String

        outStr = "　<<仮上げ張力/緊線張力>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　仮上げ張力/緊線張力を入力する。" & Environment.NewLine
        outStr = outStr & "　【入力可能範囲：0.1～1.0】"

        rtxtHelp.Text = outStr
    End Sub

    Private Sub HelpKinsyaTeikouKeisuu()
        Dim outStr As String

        outStr = "　<<仮上げ時(後)金車抵抗係数>>" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　仮上げ時(後)金車抵抗係数を入力する。" & Environment.NewLine
        outStr = outStr & "　【入力可能範囲：1.000～2.000】" & Environment.NewLine
        outStr = outStr & "" & Environment.NewLine
        outStr = outStr & "　※『1』を入力すると仮上げ【後】の検討" & Environment.NewLine
        outStr = outStr & "　　それ以外の入力は仮上げ【時】の検討"

        rtxtHelp.Text = outStr
    End Sub
#End Region

#Region "Test"
    ''' <summary>
    ''' Fills the form with fixed sample inputs. It leaves the simultaneous-lift count and both
    ''' span-number boxes untouched. Setting the power-line combo to index 7 needs at least eight
    ''' items, or the assignment throws.
    ''' </summary>
    Private Sub btnTest_Click(sender As System.Object, e As System.EventArgs) Handles btnTest.Click
        '支持点高低差の設定条件
        Me.cmbShijitenKouteisa.SelectedIndex = 1

        '使用金車重量
        Me.txtKinsyaWeight.Text = "60"
        '鉄塔アームが負担する作業員重量
        Me.txtSagyouinWeight.Text = "70"

        '電力線
        Me.cmbPowerLine.SelectedIndex = 7

        '金車コードの安全率
        Me.txtKinsyaCodeAnzenritsu.Text = "4"

        '仮上げアーム
        Me.cmbKariageArm.SelectedIndex = 3
        '仮上げ方向
        Me.cmbKariageHoukou.SelectedIndex = 1

        '観測径間緊線張力
        Me.txtKansokuKeikanKinsenT.Text = "2000"
        '計測時の気温
        Me.txtKansokuTemp.Text = "25"
        '仮上げ緊線, 仮上げ張力
        Me.txtKariageKinsenT.Text = "0.8"
        '仮上げ時(後)金車抵抗係数
        Me.txtKariageKinsyaTeikou.Text = "1.05"

    End Sub
#End Region

End Class
