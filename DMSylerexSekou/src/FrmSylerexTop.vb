' Manages the top-level list of line data: it loads the master list into a list box, opens the
' main entry form for a new or an existing line, and deletes a line's records. While a child form
' is shown, this form hides itself and then comes back, and the Change and Remove buttons are
' re-checked against the master table. The field _renew starts as No and turns Yes when a child
' form returns Yes or a delete commits. On closing it becomes the form's DialogResult, so the
' caller can tell whether anything changed. Shared flags tell other code whether the form is open
' and whether a new entry is in progress.
Imports Gslsn08.Win.Forms

Public Class FrmSylerexTop
    Private Shared _NewData As Boolean = False
    Private Shared _OpenUp As Boolean = False

    Private _ControlCode As String
    Private _LineName As String
    Private _renew As DialogResult

    Private Shared _IstFrmTop As FrmSylerexTop

    Public Sub New()
        InitializeComponent()
        ' 子画面から保存（Yes）が返るか、削除が成功するまでは No のまま
        _renew = DialogResult.No
    End Sub

    Public Shared ReadOnly Property IstFrmTop() As FrmSylerexTop
        Get
            Return _IstFrmTop
        End Get
    End Property

    Public Shared ReadOnly Property NewData() As Boolean
        Get
            Return _NewData
        End Get
    End Property

    ''' <summary>
    ''' This is an instance property, but it reads a shared field, so every instance reports the
    ''' same value.
    ''' </summary>
    Public ReadOnly Property OpenUp() As Boolean
        Get
            Return _OpenUp
        End Get
    End Property

    Private Sub FrmSylerexTop_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        _OpenUp = False
        Me.DialogResult = _renew
    End Sub

    Private Sub FrmSylerexTop_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _OpenUp = True
        Call Setting()
    End Sub

    '各種設定
    Private Sub Setting()
        Me.Icon = My.Resources.icon

        ' If the first read fails, MdbExistent gets the restore-failure message and title. The
        ' application exits only when that check also returns False; otherwise the master table is
        ' read a second time.
        If ReadMasterTable(lbxLineName) = False Then
            Dim Msg As String = "バックアップファイルが存在しない為復元できませんでした。" & Environment.NewLine & _
                                "アプリケーションを終了します。"
            Dim MsgTitle As String = "復元の失敗"
            If MdbExistent(MdbDirPath, SylerexSekouMdbName, Msg, MsgTitle) = False Then
                MessageBoxCust.Show("アプリケーションを終了します。", "アプリケーションの終了", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Application.Exit()
            Else
                ReadMasterTable(lbxLineName)
            End If
        End If

        If DtMaster.Rows.Count = 0 Then
            btnChange.Enabled = False : btnRemove.Enabled = False
        End If
    End Sub

    '変更および削除ボタンの使用可否を判別
    Private Sub BtnEnableChange()
        ' Both actions read DtMaster by the list's SelectedIndex, so they stay disabled while the
        ' master table has no rows.
        If DtMaster.Rows.Count = 0 Then
            btnChange.Enabled = False : btnRemove.Enabled = False
        Else
            btnChange.Enabled = True : btnRemove.Enabled = True
        End If
    End Sub

    Private Sub btnNewEntry_Change_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewEntry.Click, btnChange.Click
        Dim btn As System.Windows.Forms.Button = DirectCast(sender, System.Windows.Forms.Button)

        If btn Is btnNewEntry Then
            Call NewEntry()
        ElseIf btn Is btnChange Then
            Call Change()
        End If
    End Sub

    'Topフォームを閉じ、施工データメイン入力フォームをダイアログ表示する
    '新規データの場合
    Private Sub NewEntry()
        ' The new record's key is the current date-time text and the available physical memory
        ' joined by "+".
        _ControlCode = Date.Now.ToString & "+" & My.Computer.Info.AvailablePhysicalMemory.ToString
        ' A count of 0 from the input dialog ends the method before any form is created or this
        ' form is hidden.
        FrmSylerexMain.TettouCountNew = DlgInput.Show2
        If FrmSylerexMain.TettouCountNew = 0 Then
            Exit Sub
        End If

        Dim f As New FrmSylerexMain(True, _ControlCode, "")

        Try
            ' NewData stays True only while the child dialog runs; the Finally block resets it and
            ' shows this form again even if ShowDialog throws.
            _NewData = True
            Me.Visible = False
            If f.ShowDialog(Me) = DialogResult.Yes Then _renew = DialogResult.Yes

        Catch ex As Exception
            MessageBoxCust.Show(ex.Message)

        Finally
            Me.Visible = True
            f.Dispose()
            BtnEnableChange()
            _NewData = False
        End Try
    End Sub

    'Topフォームを閉じ、施工データメイン入力フォームをダイアログ表示する
    '既存データの変更および確認の場合
    Private Sub Change()
        ' Row lookup by SelectedIndex assumes the list box items are in the same order as DtMaster
        ' rows.
        _ControlCode = lbxLineName.SelectedValue.ToString
        _LineName = DtMaster.Rows(lbxLineName.SelectedIndex).Item("LineName").ToString
        Dim f As New FrmSylerexMain(False, _ControlCode, _LineName)

        Try
            Me.Visible = False
            If f.ShowDialog(Me) = DialogResult.Yes Then _renew = DialogResult.Yes
        Finally
            Me.Visible = True
            f.Dispose()
            BtnEnableChange()
        End Try
    End Sub

    '現在選択されている施工データを削除する
    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Dim LineName As String
        LineName = DtMaster.Rows(lbxLineName.SelectedIndex).Item("LineName").ToString

        ' Button2 makes No the default, so pressing Enter does not delete.
        Dim dr As DialogResult = MessageBoxCust.Show("線路データ【" & LineName & "】を削除してもよろしいですか？", "線路の削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If dr <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim conDelete As New OleDb.OleDbConnection
        conDelete.ConnectionString = CnName
        Dim cmd As New OleDb.OleDbCommand

        Dim trnDelete As OleDb.OleDbTransaction
        Try
            conDelete.Open()
            trnDelete = conDelete.BeginTransaction
        Catch ex As Exception
            MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conDelete.Close()
            conDelete.Dispose()
            cmd.Dispose()
            Exit Sub
        End Try

        Try
            cmd.Connection = conDelete
            cmd.Transaction = trnDelete
            ' OleDb binds parameters by position to the "?" markers, so this single parameter
            ' supplies the key for whichever statement is currently in CommandText.
            cmd.Parameters.AddWithValue("@ControlCode", DtMaster.Rows(lbxLineName.SelectedIndex).Item("ControlCode").ToString)

            Dim intIndex As Integer = 0
            ' The loop runs exactly twice, for indices 0 and 1, running both statements from
            ' MakeSQL inside the same transaction.
            Do While True
                cmd.CommandText = MakeSQL()(intIndex)
                cmd.ExecuteNonQuery()
                intIndex += 1
                If intIndex > 1 Then
                    Exit Do
                End If
            Loop

            ' Only after the commit is the list re-read, the buttons refreshed and _renew set, so
            ' a failed delete leaves all three as they were.
            trnDelete.Commit()

            'マスターテーブルを読み込む
            Call ReadMasterTable(lbxLineName)
            'メンテナンスボタンの再処理
            Call BtnEnableChange()

            '処理を完了し再表示情報を通知
            MessageBoxCust.Show("線路データ【" & LineName & "】を削除しました。", "削除完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
            _renew = DialogResult.Yes

        Catch ex As Exception
            ' Rolling back undoes whichever of the two deletes had already run.
            trnDelete.Rollback()
            MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conDelete.Close() : conDelete.Dispose() : cmd.Dispose()
        End Try
    End Sub

    'DB削除用のSQLコマンド文字列配列を構成する
    Private Function MakeSQL() As String()
        Dim strs(1) As String

        '削除コマンドのため、先に親テーブルから削除してしまった方がやり直しが効く
        strs(0) = "DELETE FROM Master WHERE [ControlCode] = ?"
        strs(1) = " DELETE FROM SylerexSekou WHERE [ControlCode] = ?"

        Return strs
    End Function

    'アプリケーションの終了
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    '既存データ変更
    Private Sub lbxLineName_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbxLineName.DoubleClick
        Dim lbx As ListBox
        lbx = DirectCast(sender, ListBox)

        ' IndexFromPoint on the cursor position in list coordinates filters out double-clicks on
        ' empty space below the last item, so Change runs only for a real item.
        If Not lbx.IndexFromPoint(lbx.PointToClient(Control.MousePosition)) = ListBox.NoMatches Then
            Call Change()
        End If
    End Sub

End Class
