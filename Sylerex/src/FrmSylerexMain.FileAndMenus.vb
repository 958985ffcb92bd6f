' Loads a saved line-stringing file back into the main form, refreshes the power-line and wire
' master tables after their maintenance dialogs, switches units, saves settings, clears input, and
' writes context help into rtxtHelp. On open, ClsFIO.OpenFromBinaryFile returns a result and an
' object, which is cast to PreserveDataSylerex and handed to OpenFileCheck. OpenFileCheck restores
' design conditions 1 and 2 only when the saved line matches the current one, and always restores
' the reliability inputs. The _aryS02* control arrays are indexed by position; positions 0 through
' cmbSylerexHouhou.SelectedIndex + 1 are the active ones, so index 3 uses all five positions that
' the help handlers call 引き線 and 付け線1–4.
Imports Cls
Imports System.Windows.Forms
Imports Gslsn08.Win.Forms

Partial Public Class FrmSylerexMain
    Inherits System.Windows.Forms.Form


#Region "信頼性スキーマセットのヘルパー　ここから"
    ''' <summary>
    ''' Packs the current reliability inputs into _dtS03 as a single row, so other code can read
    ''' them as a table.
    ''' </summary>
    Private Sub S03Set()
        With _dtS03
            ' The schema is added only while the table has no columns, so the first call defines
            ' it and later calls reuse it unchanged.
            If .Columns.Count < 1 Then
                .Columns.Add("支持点高低差条件", System.Type.GetType("System.Int32"))
                .Columns.Add("Cウェイト+延線ヨーク等重量", System.Type.GetType("System.Decimal"))
                .Columns.Add("使用金車重量", System.Type.GetType("System.Decimal"))
                .Columns.Add("アーム負担作業員重量", System.Type.GetType("System.Decimal"))
                .Columns.Add("金車抵抗係数(電力線)", System.Type.GetType("System.Decimal"))
                .Columns.Add("金車抵抗係数(ワイヤ)", System.Type.GetType("System.Decimal"))
                .Columns.Add("金車種別", System.Type.GetType("System.Int32"))
                .Columns.Add("同時延線条数", System.Type.GetType("System.Int32"))
                .Columns.Add("延線ワイヤロープ安全率", System.Type.GetType("System.Decimal"))
                .Columns.Add("金車コード安全率", System.Type.GetType("System.Decimal"))
            End If
            ' Clear removes rows but keeps the columns, so after a successful call the table holds
            ' exactly one row.
            .Clear()
            ' Values are given in the same order as the columns above. Decimal.Parse throws on
            ' empty or non-numeric text; because Clear has already run, such a failure leaves
            ' _dtS03 with no rows. The simultaneous strand count is stored as SelectedIndex + 1,
            ' so index 0 is saved as 1.
            .Rows.Add(cmbShijitenKouteisa.SelectedIndex, _
                      Decimal.Parse(txtCounterWeightPlus.Text), _
                      Decimal.Parse(txtKinsyaWeight.Text), _
                      Decimal.Parse(txtSagyouinWeight.Text), _
                      Decimal.Parse(txtKinsyaTeikouPL.Text), _
                      Decimal.Parse(txtKinsyaTeikouWR.Text), _
                      cmbKinsyaSyubetsu.SelectedIndex, _
                      cmbDoujiSylerexJyousuu.SelectedIndex + 1, _
                      Decimal.Parse(txtSylerexWireAnzenRitsu.Text), _
                      Decimal.Parse(txtKinsyaCodeAnzenritsu.Text))

        End With
    End Sub
#End Region

#Region "フォーム：ファイル関連メニューのイベントハンドラのヘルパー関数　ここから"

    ''' <summary>
    ''' フォーム：[開く]ボタン[開く]メニュークリック時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileOpen.Click, tspFileOpen.Click

        'ファイルオープンダイアログの表示
        Using ofd As New OpenFileDialog
            ' These settings only configure the dialog; the dialog object itself is passed to
            ' ClsFIO.OpenFromBinaryFile below.
            With ofd
                .Filter = "架線延線ファイル(*.ens)|*.ens"                       'ファイルタイプの指定
                .Title = "開くファイルを選択してください"                         'ダイアログのタイトルを指定する
                .RestoreDirectory = True                                        '次回開いた時のための Dialog ボックス回復指定
                'ファイルが存在しない場合にメッセージを表示するかどうか指定
                .CheckFileExists = True
                'ファイルパスが存在しない場合にメッセージを表示するかどうか指定
                .CheckPathExists = True

                Dim data As PreserveDataSylerex
                Dim objFile As Object = Nothing
                ' Only this result selects the branch below, and objFile is read only when the
                ' result is OK.
                Dim result As Cls.FileSOResult

                'ファイル開処理
                result = Cls.ClsFIO.OpenFromBinaryFile(ofd, objFile)
                'ファイルの結果
                '- Fail: 読み込み失敗
                '- OK:   読み込み
                If result = FileSOResult.Fail Then
                    ' On Fail the form is left untouched: no control, path or title changes before
                    ' Exit Sub.
                    MessageBoxCust.Show("ファイルの読み込みに失敗しました。" + System.Environment.NewLine + _
                                        "ファイルが破損している可能性があります。", _
                                        "ファイルの読み込み失敗", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                ' A result that is neither Fail nor OK falls through both checks, so the form
                ' stays as it was.
                If result = FileSOResult.OK Then
                    '正常に開く処理ハンドリング
                    Try
                        ' The Catch covers both a failed cast and any exception thrown inside
                        ' OpenFileCheck. In the second case, controls set before the throw keep
                        ' their new values, while _loadFilePath and the title are not updated.
                        data = CType(objFile, PreserveDataSylerex)

                        'データクラスの各プロパティをフォームにセット
                        OpenFileCheck(data)

                        'ロードしたﾌｧｲﾙのパスをセット
                        _loadFilePath = ofd.FileName

                        'ファイル名のセット
                        Dim fileNameStart As Integer
                        Dim fileName As String

                        ' Everything after the last backslash becomes the name. For
                        ' "C:\data\line1.ens" the index is 8, so the name is "line1.ens"; a path
                        ' with no backslash gives -1 + 1 = 0 and keeps the whole string.
                        fileNameStart = ofd.FileName.LastIndexOf("\"c) + 1
                        fileName = ofd.FileName.Substring(fileNameStart)

                        ' The title shows the loaded file only after the data has been applied
                        ' without an exception.
                        Me.Text = FormTitle + "---【" + fileName + "】"
                    Catch ex As Exception

                        MessageBoxCust.Show("ファイルの形式が異なります。" + System.Environment.NewLine + _
                                            "架線延線のデータファイルを指定してください。", _
                                            "ファイル形式エラー", _
                                            MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If

            End With
        End Using

    End Sub

    ''' <summary>
    ''' Applies a loaded PreserveDataSylerex to the form in a fixed order: unit system, design
    ''' condition 1, design condition 2, reliability fields, then one summary message. Design
    ''' conditions 1 and 2 are applied only when the saved line is judged to be the same line.
    ''' </summary>
    Private Sub OpenFileCheck(ByVal data As PreserveDataSylerex)

        Me.SuspendLayout()

        ' flg records whether the saved line matches the current one. When it is False, both
        ' design-condition sections are skipped and the partial-load message is shown.
        Dim flg As Boolean = True

        '保存されていた時の単位系にする。単位系が違う時にplの値を単位系にあった数値に書き換える必要があるため
        If data.Tani = True Then
            ' The unit system is switched before any value is copied, so that the copied values
            ' are shown in the units they were saved in.
            TaniTrans("SI単位系 [ kN ]", False)
        Else
            TaniTrans("CGS単位系 [ kgf ]", False)
        End If

        '工程名をセットする
        txtKentouKouteiName.Text = data.KouteiName

        '読込み前の同一線路かのチェック
        '（１）線路名が同じであることの確認
        '（２）制御コードと区間数が同じであることの確認
        If _LineName = data.LineName OrElse _
            (_ControlCode = data.ControlCode AndAlso _
            _dtSylerex.Rows.Count = data.S01DtSylerexData.Rows.Count) Then

            '[設計条件1]　[区間内最高導体温度における各支持点高低差を求めるための設計条件]
            Dim i As Integer
            ' Iterates over the rows present in both tables and reads the saved table at the same index.
            For i = 0 To Math.Min(_dtSylerex.Rows.Count, data.S01DtSylerexData.Rows.Count) - 1
                '入力されていたかどうかを判断する 何も書かれていなかったら書き込まない
                '[c]が0以外で空白部以外であることをチェック
                If String.IsNullOrEmpty(data.S01DtSylerexData.Rows(i).Item("c").ToString()) = False AndAlso _
                        Convert.ToDouble(data.S01DtSylerexData.Rows(i).Item("c")) <> 0 Then

                    '書き込み先の[c]が未入力、または0以外であればデータを入れる
                    If String.IsNullOrEmpty(_dtSylerex.Rows(i).Item("c").ToString()) OrElse _
                        (String.IsNullOrEmpty(_dtSylerex.Rows(i).Item("c").ToString()) = False AndAlso _
                        Convert.ToDouble(_dtSylerex.Rows(i).Item("c")) <> 0) Then
                        ' c and δ are copied together, so a row never gets a new c with an old δ.
                        ' The guard on the target reduces to "target c is empty or non-zero", so a
                        ' current row whose c is exactly 0 keeps its values. A saved c that is
                        ' empty or 0 is never copied.
                        _dtSylerex.Rows(i).Item("c") = data.S01DtSylerexData.Rows(i).Item("c")
                        _dtSylerex.Rows(i).Item("δ") = data.S01DtSylerexData.Rows(i).Item("δ")
                    End If
                End If
            Next
        Else
            ' The row-by-row copy requires either the same line name, or the same control code
            ' together with the same section count; otherwise design condition 1 is skipped.
            flg = False
        End If


        ' Design condition 2 is restored only for a matching line, because its rows are positional
        ' and follow the stringing method.
        If flg Then
            '[設計条件2]　[電線・架渉線物性値及び標準条件において]
            '延線(撤去)方法の設定
            cmbSylerexHouhou.SelectedIndex = data.S02SylerexHouhou

            ' A file without S02DtWD_Arm leaves design condition 2 apart from the method combo
            ' unchanged; the compatibility message further down reports this.
            If data.S02DtWD_Arm IsNot Nothing Then

                Dim i As Integer = 0
                ' The loop covers S02SylerexHouhou + 2 positions. Method index 0 fills positions 0
                ' and 1, and index 3 fills 0 to 4. The saved tables must therefore hold at least
                ' that many rows.
                For i = 0 To data.S02SylerexHouhou + 1
                    '行数に合わせて回す

                    Dim arm As String

                    '[W/D]と[種別]をセットする
                    ' 設定で種別のリストがバインドし直されるよう、W/D を先にクリアする: Mono は選択をクリアした
                    ' バインド済みのリストを先頭行に戻す（既に先頭行のときを除く）
                    _aryS02WD(i).SelectedIndex = -1
                    ' Only the exact text ロープ selects the rope branch, which sets W/D to index 0
                    ' and takes the row from S02DtWire.
                    If data.S02DtWD_Arm.Rows(i).Item("clmWD").ToString = "ロープ" Then
                        _aryS02WD(i).SelectedIndex = 0
                        _aryS02OpenFileDr(i) = data.S02DtWire.Rows(i)

                        '一回更新がかからないとセットできないため
                        _aryS02SyubetsuPL_Wire(i).SelectedIndex = -1

                        ' The display text is rebuilt from the saved row: type, a space, the class
                        ' label, a space, then the diameter with [mm]. The Replace chain turns
                        ' digits 1–5 in 線種 into A種, B種, C種, G種 and 特種 and drops 0, so type X,
                        ' class 2, diameter 12.5 gives "X B種 12.5[mm]".
                        Dim cmbS02TmpS As DMPowerLine.ComboBox_Cust = _aryS02SyubetsuPL_Wire(i)
                        cmbS02TmpS.Text = _
                            data.S02DtWire.Rows(i).Item("種別").ToString & " " & _
                            data.S02DtWire.Rows(i).Item("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " & _
                            data.S02DtWire.Rows(i).Item("径").ToString & "[mm]"

                    Else
                        ' Any W/D text other than ロープ, including an empty one, is treated as a
                        ' power line. It sets index 1 and takes the row from S02DtPL.
                        _aryS02WD(i).SelectedIndex = 1
                        _aryS02OpenFileDr(i) = data.S02DtPL.Rows(i)

                        '一回更新がかからないとセットできないため
                        _aryS02SyubetsuPL_Wire(i).SelectedIndex = -1

                        ' ChrW(178) is the superscript two, so a size of 160 is shown as
                        ' "160[mm²]" after the type.
                        _aryS02SyubetsuPL_Wire(i).Text = _
                            data.S02DtPL.Rows(i).Item("種別").ToString & " " & _
                            data.S02DtPL.Rows(i).Item("サイズ").ToString & "[mm" & ChrW(178) & "]"
                    End If

                    ' GW, C1, C2 and C3 map to indexes 0–3; any other text leaves that arm combo's
                    ' selection as it was.
                    arm = data.S02DtWD_Arm.Rows(i).Item("clmArm").ToString
                    '[通過アーム]をセット
                    Select Case arm
                        Case "GW"
                            Me._aryS02Arm(i).SelectedIndex = 0
                        Case "C1"
                            Me._aryS02Arm(i).SelectedIndex = 1
                        Case "C2"
                            Me._aryS02Arm(i).SelectedIndex = 2
                        Case "C3"
                            Me._aryS02Arm(i).SelectedIndex = 3
                    End Select

                Next
            End If
        End If

        '信頼性はflgに関係なくアーム以外コピー
        '支持点高低差条件
        cmbShijitenKouteisa.SelectedIndex = data.S03ShijiKouteisa
        'Cウェイト+延線ヨーク等重量
        txtCounterWeightPlus.Text = data.S03WeightCWEY
        '使用金車重量
        txtKinsyaWeight.Text = data.S03WeightKinsya
        'アーム負担作業員重量
        txtSagyouinWeight.Text = data.S03WeigthSagyouin
        '金車抵抗係数P/L
        txtKinsyaTeikouPL.Text = data.S03KinsyaTeikouKPL
        '金車抵抗係数ワイヤー
        txtKinsyaTeikouWR.Text = data.S03KinsyaTeikouKWR
        '金車種別
        cmbKinsyaSyubetsu.SelectedIndex = data.S03KinsyaSyubetsu
        '同時延線条数
        cmbDoujiSylerexJyousuu.SelectedIndex = data.S03DoujiSylerexSuu
        '延線ワイヤロープ安全率
        txtSylerexWireAnzenRitsu.Text = data.S03AnritsuWire
        '金車コード安全率
        txtKinsyaCodeAnzenritsu.Text = data.S03AnritsuKinsyaCode


        'エラーメッセージ設定------------------------------------------------------
        If flg Then
            '[設計条件2][電線・架渉線物性値及び標準条件において]
            'S02DtWD_Armが保存されていたか否かで判定する

            If data.S02DtWD_Arm Is Nothing Then
                'メッセージを表示し、[設計条件2]は今まで通り空欄にする
                MessageBoxCust.Show("読込まれたファイルの【設計条件2】の【引き線、付け線】に関する項目に互換性がありません。" + System.Environment.NewLine + _
                "【設計条件2】の【引き線、付け線】に関する項目以外を読み込みました。", "旧セーブファイルの読込み", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                ' The completion message is shown only when the line matched and design condition
                ' 2 data was present in the file.
                MessageBoxCust.Show("線路情報の読み込みが完了しました。", "読み込み完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            ' On a line mismatch, the unit system, process name and reliability fields have still
            ' been loaded.
            MessageBoxCust.Show("保存されている線路情報が、現在の線路情報と異なる為" + System.Environment.NewLine + _
                           "【設計条件1】【設計条件2】以外を読み込みました。", _
                           "一部読み込み完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        '--------------------------------------------------------------------------
        Me.ResumeLayout(False)

    End Sub

#End Region

#Region "フォーム：ユーティリティ関連メニューのイベントハンドラのヘルパー関数　ここから"
    ''' <summary>
    ''' [電力線データ登録]メニュークリック時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tspPowerLineMainte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspPowerLineMainte.Click

        ' The maintenance form is handed to ClsMsp.PowerLinewDataMainte, whose DialogResult of Yes
        ' is taken to mean the data changed.
        Dim frm As New DMPowerLine.FrmPowerLineDataMainte

        Dim returnDr As DialogResult

        returnDr = ClsMsp.PowerLinewDataMainte(frm)

        '変更があった場合DBより最新データを再取得し、DGV再描写を行う
        If returnDr = Windows.Forms.DialogResult.Yes Then
            ' The old table is emptied before the variable is pointed at the freshly loaded one,
            ' so anything still holding the old reference sees no rows.
            _dtPowerLine.Clear()
            ' ClsCalc then receives its own copy, so later changes to _dtPowerLine do not reach
            ' the calculation class's table.
            _dtPowerLine = ClsDB.GetDtPowerLine()
            '計算クラスにcopy
            ClsCalc.DtPowerLine = _dtPowerLine.Copy()

            '新しいDataTableから再度更新をかけるため、配列にセットし直す
            RenewS02DtAry()

            'ループ内でデータソースを再格納する
            Dim i As Integer
            ' This runs after RenewS02DtAry, so each W/D combo is handled against arrays built
            ' from the new table.
            For i = 0 To _aryS02WD.Length - 1
                Call S02DataSourceChanged(_aryS02WD(i))
            Next
        End If

        '電力線データが変更+追加によって0個より大きい個数になった場合、使用不能だった設計条件2を復元する
        If _dtPowerLine.Rows.Count = 0 OrElse _dtWire.Rows.Count = 0 Then
            ' This check runs whatever the dialog returned. Both groups stay usable only while the
            ' power-line table and the wire table each have at least one row.
            gpb01.Enabled = False
            gpbSekkei02.Enabled = False
            MessageBoxCust.Show("電力線、もしくはワイヤ・ロープデータが1件もありません。" + System.Environment.NewLine + _
                                "電力線、ワイヤ・ロープデータの追加を行ってください。", _
                                "電力線、ワイヤ・ロープデータの未登録", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            gpb01.Enabled = True
            gpbSekkei02.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' [ワイヤ・ロープデータ登録]メニュークリック時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tspWireMainte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspWireMainte.Click

        ' Mirrors the power-line handler, but refreshes _dtWire and ClsCalc.DtWire instead.
        Dim frm As New DMWire.FrmWireMainte
        Dim returnDr As DialogResult

        returnDr = ClsMsp.WireDataMainte(frm)

        '変更があった場合DBより最新データを再取得し、DGV再描写を行う
        If returnDr = Windows.Forms.DialogResult.Yes Then
            ' The old wire table is emptied before being replaced, in the same order as in the
            ' power-line handler.
            _dtWire.Clear()
            _dtWire = ClsDB.GetDtWire()
            '計算クラスにcopy
            ClsCalc.DtWire = _dtWire.Copy()


            '新しいDataTableから再度更新をかけるため、配列にセットし直す
            RenewS02DtAry()

            'ループ内でデータソースを再格納する
            Dim i As Integer

            ' Rebinding follows RenewS02DtAry here as well, for every W/D combo in the array.
            For i = 0 To _aryS02WD.Length - 1
                Call S02DataSourceChanged(_aryS02WD(i))
            Next

        End If


        '電力線データが0個より大きい個数になった場合、使用不能だった設計条件2を復元する
        If _dtPowerLine.Rows.Count = 0 OrElse _dtWire.Rows.Count = 0 Then
            ' The same rule as in the power-line handler: an empty power-line or wire table
            ' disables both design groups.
            gpb01.Enabled = False
            gpbSekkei02.Enabled = False
            MessageBoxCust.Show("電力線、もしくはワイヤ・ロープデータが1件もありません。" + System.Environment.NewLine + _
                                "電力線、ワイヤ・ロープデータの追加を行ってください。", _
                                "電力線、ワイヤ・ロープデータの未登録", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            gpb01.Enabled = True
            gpbSekkei02.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' [単位系切替]メニュークリック時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tspTaniTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspTaniTrans.Click

        '押された方が肯定の意味となるように
        'メニュー
        If tspTaniTrans.Text.Contains("SI単位系 [ kN ]") Then
            'コントロール
            rdoSi.Checked = True
            rdoCgs.Checked = False
            ' The menu text names the target system. Both radio buttons are set explicitly so they
            ' agree with the system passed to TaniTrans.
            TaniTrans("SI単位系 [ kN ]", False)

        ElseIf tspTaniTrans.Text.Contains("CGS単位系 [ kgf ]") Then
            'コントロール
            rdoCgs.Checked = True
            rdoSi.Checked = False
            ' The CGS branch mirrors the SI one; menu text containing neither label does nothing.
            TaniTrans("CGS単位系 [ kgf ]", False)

        End If


    End Sub
#End Region

#Region "フォーム：設定関連メニューのイベントハンドラのヘルパー関数　ここから"
    ''' <summary>
    ''' [設定保存]/[自動設定保存]メニュークリック時の処理
    ''' </summary>
    ''' <remarks>
    ''' [設定保存]をクリックした場合、全てが保存される訳ではない -> 現状、保存対象は自動設定保存のみ
    ''' </remarks>
    Private Sub tspSaveSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspSaveSetting.Click, tspAutoSaveSetting.Click

        ' Both menu items share this handler, so the sender is cast back to tell them apart.
        Dim tsmnu As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)

        ' Only the auto-save item copies its check state into My.Settings.AutoSave; the plain save
        ' item just persists the current settings.
        If tsmnu Is Me.tspAutoSaveSetting Then
            My.Settings.AutoSave = Me.tspAutoSaveSetting.Checked
        End If

        ' Save runs for both items, so any setting changed elsewhere is written out as well.
        My.Settings.Save()
    End Sub
#End Region

#Region "フォーム：ヘルプ関連メニューのイベントハンドラのヘルパー関数　ここから"

    Private Sub tsmVerInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVerInfo.Click
        'バージョン情報ダイアログの表示
        ClsMsp.VersionInformation()
    End Sub
#End Region

#Region "フォーム：全クリア/切り取り/コピー/貼付関連ボタンのイベントハンドラのヘルパー関数　ここから"

    ''' <summary>
    ''' [全クリア]メニュークリック時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tspAllClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tspAllClear.Click

        ' The Yes/No prompt defaults to No (Button2), so pressing Enter does not clear the form.
        Dim rtn As DialogResult

        '確認メッセージを表示する
        rtn = MessageBoxCust.Show("全ての入力がクリアされますがよろしいですか？", "全入力のクリア", _
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If rtn = Windows.Forms.DialogResult.Yes Then
            ' ClsMsp.ControlValueClear resets the form's controls first; the loop below then
            ' selects the first entry in each active design condition 2 combo.
            ClsMsp.ControlValueClear(Me)

            Dim i As Integer
            ' The bound is read after the clear, so it uses whatever method index the clear left.
            ' An index of 1 resets positions 0 to 2, and -1 resets position 0 only.
            For i = 0 To cmbSylerexHouhou.SelectedIndex + 1
                Me._aryS02WD(i).SelectedIndex = 0
                Me._aryS02SyubetsuPL_Wire(i).SelectedIndex = 0
                Me._aryS02Arm(i).SelectedIndex = 0
            Next

        End If

    End Sub

    ''' <summary>
    ''' [切り取り]ボタン[切り取り]メニュークリック時の処理
    ''' </summary>
    ''' <remarks>
    ''' TextBoxコントロールのみ
    ''' </remarks>
    Private Sub tspCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspCut.Click
        'アクティブコントロール、選択テキストを切り取る
        ClsMsp.Cut(Me)
    End Sub

    ''' <summary>
    ''' [コピー]ボタン[コピー]メニュークリック時の処理
    ''' </summary>
    ''' <remarks>
    ''' TextBoxコントロールのみ
    ''' </remarks>
    Private Sub tspCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspCopy.Click
        'アクティブコントロール、選択テキストをコピーする
        ClsMsp.Copy(Me)
    End Sub

    ''' <summary>
    ''' [貼付]ボタン[貼付]メニュークリック時の処理
    ''' </summary>
    ''' <remarks>
    ''' TextBoxコントロールのみ
    ''' </remarks>
    Private Sub tspPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspPaste.Click
        'アクティブコントロール、クリップボードのペーストする
        ClsMsp.Paste(Me)
    End Sub

#End Region

#Region "フォーム：TextBox等でEnter/Leave/Latterでのイベントハンドラのヘルパー関数"

    ''' <summary>
    ''' [txtEnter]時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txt_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtKentouKouteiName.Enter, txtCounterWeightPlus.Enter, _
                txtKinsyaWeight.Enter, _
                txtSagyouinWeight.Enter, _
                txtKinsyaTeikouPL.Enter, _
                txtKinsyaTeikouWR.Enter, txtKinsyaCodeAnzenritsu.Enter, _
                txtSylerexWireAnzenRitsu.Enter, _
                txtLineName.Enter

        ' Every text box wired to this handler must be a TextBox_Cust, or the cast throws.
        Dim txt As DMPowerLine.TextBox_Cust = CType(sender, DMPowerLine.TextBox_Cust)

        ' Dispatch is by reference identity; txtLineName matches no branch, so entering it leaves
        ' the help text unchanged.
        If txt Is Me.txtKentouKouteiName Then
            HelpKentouKoteiName()
        ElseIf txt Is Me.txtCounterWeightPlus Then
            HelpCWEY_Weight()
        ElseIf txt Is Me.txtKinsyaWeight Then
            HelpKinsyaWeight()
        ElseIf txt Is Me.txtSagyouinWeight Then
            HelpSagyouinWeight()
        ElseIf txt Is Me.txtKinsyaTeikouPL Then
            HelpKinsyaTeikouKeisuuP()
        ElseIf txt Is Me.txtKinsyaTeikouWR Then
            HelpKinsyaTeikouKeisuuW()
        ElseIf txt Is Me.txtSylerexWireAnzenRitsu Then
            HelpWireAnritsu()
        ElseIf txt Is Me.txtKinsyaCodeAnzenritsu Then
            HelpKinsyaCodeAnritsu()
        End If

    End Sub


    Private Sub dgvSekkei01_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSekkei01.CellEnter

        ' The grid is passed on so that the help for one cell can show a range that depends on the
        ' other cell in the same row.
        HelpSekkei01Dgv(CType(sender, DMSylerexSekou.DataGridView_Cust), e)


    End Sub


    Private Sub cmb_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSylerexHouhou.Enter, cmbShijitenKouteisa.Enter, cmbDoujiSylerexJyousuu.Enter, cmbKinsyaSyubetsu.Enter

        ' The combo that raised Enter picks its help helper; each one overwrites rtxtHelp.
        Dim cmb As DMPowerLine.ComboBox_Cust = CType(sender, DMPowerLine.ComboBox_Cust)

        If cmb Is Me.cmbSylerexHouhou Then
            HelpSylerexHouhou()
        ElseIf cmb Is Me.cmbShijitenKouteisa Then
            HelpShijiKouteisa()
        ElseIf cmb Is Me.cmbKinsyaSyubetsu Then
            ' cmbKinsyaSyubetsu is the one combo here routed to KinsyaSyubetsu rather than to a
            ' Help-prefixed method.
            KinsyaSyubetsu()
        ElseIf cmb Is Me.cmbDoujiSylerexJyousuu Then
            HelpDoujiSylerexJyousuu()
        End If


    End Sub

    Private Sub cmbWD_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHikiWD.Enter, cmbTsuke1WD.Enter, cmbTsuke2WD.Enter, cmbTsuke3WD.Enter, cmbTsuke4WD.Enter

        Dim cmb As DMPowerLine.ComboBox_Cust = CType(sender, DMPowerLine.ComboBox_Cust)
        ' The five W/D combos share one helper, which works out which position was entered.
        HelpWD(cmb)
    End Sub
    Private Sub cmbSelect_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHikiSelect.Enter, cmbTsuke1Select.Enter, cmbTsuke2Select.Enter, cmbTsuke3Select.Enter, cmbTsuke4Select.Enter

        Dim cmb As DMPowerLine.ComboBox_Cust = CType(sender, DMPowerLine.ComboBox_Cust)
        ' The helper also reads the matching W/D combo, so the help names either rope or power
        ' line.
        HelpSyubetsuPL_Wire(cmb)
    End Sub
    Private Sub cmbArm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHikiArm.Enter, cmbTsuke1Arm.Enter, cmbTsuke2Arm.Enter, cmbTsuke3Arm.Enter, cmbTsuke4Arm.Enter

        Dim cmb As DMPowerLine.ComboBox_Cust = CType(sender, DMPowerLine.ComboBox_Cust)
        ' All five arm combos share one helper; only the position label in the text differs.
        HelpArm(cmb)
    End Sub

    ''' <summary>
    ''' Help is shown both when a radio button gets focus and when the mouse hovers over it.
    ''' </summary>
    Private Sub rdoTaniCgs_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSi.Enter, rdoSi.MouseEnter, rdoCgs.Enter, rdoCgs.MouseEnter
        Dim msg As String = ""

        Dim rdo As RadioButton = CType(sender, RadioButton)

        If rdo Is Me.rdoSi Then

            msg = "　<<入力(表示)単位の切替>>" + System.Environment.NewLine
            msg += "" + System.Environment.NewLine
            msg += "　SI単位系 [kN]で入力(表示)を行う。"
        ElseIf rdo Is Me.rdoCgs Then
            msg = "　<<入力(表示)単位の切替>>" + System.Environment.NewLine
            msg += "" + System.Environment.NewLine
            msg += "　CGS単位系 [kgf]で入力(表示)を行う。"
        End If

        ' A sender that is neither radio button leaves msg empty and clears the help panel.
        rtxtHelp.Text = msg
    End Sub

    Private Sub HelpKentouKoteiName()
        Dim msg As String = "　<<検討工程名>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　検討工程名を入力する。" + System.Environment.NewLine
        msg += "　【入力可能範囲：20文字以内】"

        rtxtHelp.Text = msg
    End Sub
    ''' <summary>
    ''' Overload with fixed ranges for c and δ, chosen by the column header text; any other column
    ''' clears the help.
    ''' </summary>
    Private Sub HelpSekkei01Dgv(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim msg As String

        If Me.dgvSekkei01.Columns(e.ColumnIndex).HeaderText = "c(m)" Then
            msg = "　<<障害物との高低差>>" + System.Environment.NewLine
            msg += "" + System.Environment.NewLine
            msg += "　c：両側の鉄塔支持点を結んだ線と障害物との高低差を入力する。" + System.Environment.NewLine
            msg += "　 　【入力可能範囲：0.1～1000.0】"
        ElseIf Me.dgvSekkei01.Columns(e.ColumnIndex).HeaderText = "δ(m)" Then
            msg = "　<<障害物との変動幅>>" + System.Environment.NewLine
            msg += "" + System.Environment.NewLine
            msg += "　δ：障害物と電線との変動幅(制限離隔距離)を入力する。" + System.Environment.NewLine
            msg += "　【入力可能範囲：0.1～500.0】"
        Else
            msg = ""
        End If

        rtxtHelp.Text = msg
    End Sub

    ''' <summary>
    ''' Overload used by CellEnter: the range for one column is derived from the other column's
    ''' value in the same row.
    ''' </summary>
    Private Sub HelpSekkei01Dgv(ByVal sender As DMSylerexSekou.DataGridView_Cust, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim msg As String

        If Me.dgvSekkei01.Columns(e.ColumnIndex).HeaderText = "c(m)" Then

            ' The lower bound for c is δ + 0.1 in one-decimal format, so δ = 1.5 gives
            ' "1.6～1000.0".
            Dim delta As String = sender.Item("δ", e.RowIndex).Value.ToString

            ' An empty δ gives a lower bound of 0.2, which is the smallest δ (0.1) plus 0.1.
            If delta = String.Empty Then
                delta = "0.2"
            Else
                delta = Format(CDbl(delta) + 0.1, "###0.0")
            End If


            msg = "　<<障害物との高低差>>" + System.Environment.NewLine
            msg += "" + System.Environment.NewLine
            msg += "　c：両側の鉄塔支持点を結んだ線と障害物との高低差を入力する。" + System.Environment.NewLine
            msg += "　【入力可能範囲：" & delta & "～1000.0】"
        ElseIf Me.dgvSekkei01.Columns(e.ColumnIndex).HeaderText = "δ(m)" Then

            ' The upper bound for δ is c − 0.1 while c is at most 500, so c = 3.0 gives "0.1～2.9".
            Dim c As String = sender.Item("c", e.RowIndex).Value.ToString
            If c <> String.Empty AndAlso CDbl(c) <= 500 Then
                c = Format(CDbl(c) - 0.1, "###0.0")
            Else
                ' An empty c, or one above 500, caps δ at the fixed 500.0.
                c = "500.0"
            End If


            msg = "　<<障害物との変動幅>>" + System.Environment.NewLine
            msg += "" + System.Environment.NewLine
            msg += "　δ：障害物と電線との変動幅(制限離隔距離)を入力する。" + System.Environment.NewLine
            msg += "　【入力可能範囲：0.1～" & c & "】"
        Else
            msg = ""
        End If

        rtxtHelp.Text = msg

    End Sub

    Private Sub HelpSylerexHouhou()
        Dim msg As String = "　<<延線(撤去)方法の選択>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　延線(撤去)方法を選択する。" + System.Environment.NewLine
        msg += "　　（1）：1条-1条引き" + System.Environment.NewLine
        msg += "　　（2）：1条-2条引き" + System.Environment.NewLine
        msg += "　　（3）：1条-3条引き" + System.Environment.NewLine
        msg += "　　（4）：1条-4条引き"

        rtxtHelp.Text = msg
    End Sub
    Private Sub HelpWD(ByVal cmb As DMPowerLine.ComboBox_Cust)
        Dim msg As String
        Dim strHikiTsukeStr As String = ""

        ' Each W/D combo maps to its position label; an unlisted combo leaves the label empty,
        ' giving "【】".
        If cmb Is Me.cmbHikiWD Then
            strHikiTsukeStr = "引き線"
        ElseIf cmb Is Me.cmbTsuke1WD Then
            strHikiTsukeStr = "付け線1"
        ElseIf cmb Is Me.cmbTsuke2WD Then
            strHikiTsukeStr = "付け線2"
        ElseIf cmb Is Me.cmbTsuke3WD Then
            strHikiTsukeStr = "付け線3"
        ElseIf cmb Is Me.cmbTsuke4WD Then
            strHikiTsukeStr = "付け線4"
        End If

        msg = "　<<W/D>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　【" & strHikiTsukeStr & "】に用いる物を選択する。" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　ロープ、電力線"

        rtxtHelp.Text = msg
    End Sub
    ''' <summary>
    ''' Builds help naming the position and whether a rope or a power line is expected, based on
    ''' that position's W/D combo.
    ''' </summary>
    Private Sub HelpSyubetsuPL_Wire(ByVal cmb As DMPowerLine.ComboBox_Cust)
        Dim msg As String
        Dim strHikiTsukeStr As String = ""
        Dim strWD As String = ""

        If cmb Is Me.cmbHikiSelect Then
            strHikiTsukeStr = "引き線"
            ' W/D index 0 means rope; any other index, including -1 with nothing selected, is
            ' described as power line.
            If Me.cmbHikiWD.SelectedIndex = 0 Then
                strWD = "ロープ"
            Else
                strWD = "電力線"
            End If
        ElseIf cmb Is Me.cmbTsuke1Select Then
            strHikiTsukeStr = "付け線1"
            If Me.cmbTsuke1WD.SelectedIndex = 0 Then
                strWD = "ロープ"
            Else
                strWD = "電力線"
            End If
        ElseIf cmb Is Me.cmbTsuke2Select Then
            strHikiTsukeStr = "付け線2"
            If Me.cmbTsuke2WD.SelectedIndex = 0 Then
                strWD = "ロープ"
            Else
                strWD = "電力線"
            End If
        ElseIf cmb Is Me.cmbTsuke3Select Then
            strHikiTsukeStr = "付け線3"
            If Me.cmbTsuke3WD.SelectedIndex = 0 Then
                strWD = "ロープ"
            Else
                strWD = "電力線"
            End If
        ElseIf cmb Is Me.cmbTsuke4Select Then
            strHikiTsukeStr = "付け線4"
            If Me.cmbTsuke4WD.SelectedIndex = 0 Then
                strWD = "ロープ"
            Else
                strWD = "電力線"
            End If
        End If

        msg = "　<<電力線・ロープ種別名>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　【" & strHikiTsukeStr & "】に用いる【" & strWD & "】を選択する。" + System.Environment.NewLine

        rtxtHelp.Text = msg
    End Sub
    ''' <summary>
    ''' Same position mapping as HelpWD, followed by the fixed list of arm choices.
    ''' </summary>
    Private Sub HelpArm(ByVal cmb As DMPowerLine.ComboBox_Cust)
        Dim msg As String
        Dim strHikiTsukeStr As String = ""

        If cmb Is Me.cmbHikiArm Then
            strHikiTsukeStr = "引き線"
        ElseIf cmb Is Me.cmbTsuke1Arm Then
            strHikiTsukeStr = "付け線1"
        ElseIf cmb Is Me.cmbTsuke2Arm Then
            strHikiTsukeStr = "付け線2"
        ElseIf cmb Is Me.cmbTsuke3Arm Then
            strHikiTsukeStr = "付け線3"
        ElseIf cmb Is Me.cmbTsuke4Arm Then
            strHikiTsukeStr = "付け線4"
        End If

        msg = "　<<通過アーム>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　【" & strHikiTsukeStr & "】の【通過アーム】を選択する。" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine

        msg += "　GW、C1、C2、C3"

        rtxtHelp.Text = msg
    End Sub
    ''' <summary>
    ''' Fixed text for the support-point height-difference condition; it does not depend on the
    ''' current selection.
    ''' </summary>
    Private Sub HelpShijiKouteisa()
        Dim msg As String = "　<<支持点高低差>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　支持点高低差設定条件を選択する。" + System.Environment.NewLine
        msg += "　　GW,C1,C2(各支持点高低差)=C3(支持点高低差)" + System.Environment.NewLine
        msg += "　　各相単位でアーム間隔より補正"

        rtxtHelp.Text = msg
    End Sub

    ''' <summary>
    ''' The stated ranges appear only in the help text; this method applies no range check itself.
    ''' </summary>
    Private Sub HelpCWEY_Weight()
        Dim msg As String = "　<<カウンタウェイト+延線ヨーク等重量>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　カウンタウェイト+延線ヨーク等の重量を入力する。" + System.Environment.NewLine
        msg += "　【入力可能範囲：0～400 [kg]】"

        rtxtHelp.Text = msg
    End Sub

    Private Sub HelpKinsyaWeight()
        Dim msg As String = "　<<使用金車重量(区間内最大重量)>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　使用金車重量(区間内最大重量)を入力する。" + System.Environment.NewLine
        msg += "　【入力可能範囲：0～200 [kg]】"

        rtxtHelp.Text = msg
    End Sub

    Private Sub HelpSagyouinWeight()
        Dim msg As String = "　<<鉄塔アームが負担する作業員重量>>" + System.Environment.NewLine
        msg += "" + System.Environment.NewLine
        msg += "　鉄塔アームが負担する作業員重量を入力する。" + System.Environment.NewLine
        msg += "　【入力可能範囲：0～300 [kg]】"

        rtxtHelp.Text = msg
    End Sub
#End Region
End Class
