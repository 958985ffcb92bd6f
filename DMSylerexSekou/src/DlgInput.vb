Imports Gslsn08.Win.Forms

Public Class DlgInput

    ''' <summary>
    ''' 最大鉄塔数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TETTOU_COUNT As Integer = 58

    ''' <summary>
    ''' 鉄塔基数
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared _TettouCount As Integer = 0

    Private _Icon As System.Drawing.Icon = System.Drawing.SystemIcons.Information

    ''' <summary>
    ''' クローズ時のチェックを行う
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub DlgInput_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing also runs after OK, so only non-OK closes ask before abandoning. Answering
        ' No keeps the dialog open.
        If DialogResult <> Windows.Forms.DialogResult.OK Then
            Dim DResult As DialogResult = _
                Gslsn08.Win.Forms.MessageBoxCust.Show("新規登録を中止してもよろしいですか？", "新規作成の中止", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If (DResult = DialogResult.No) Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' ロード時の処理を行う
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub DlgInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'アイコンをPictureBoxに表示
        Dim b As New Bitmap(32, 32)
        Dim g As Graphics = Graphics.FromImage(b)

        ' The icon is drawn at its natural 32x32 size, matching picIcon.
        g.DrawIcon(_Icon, 0, 0)
        Me.picIcon.Image = b
    End Sub

    ''' <summary>
    ''' ダイアログを表示し、鉄塔基数を取得する
    ''' </summary>
    ''' <returns>鉄塔基数</returns>
    ''' <remarks></remarks>
    Public Shared Function Show2() As Integer
        Using DlgTet As New DlgInput
            If DlgTet.ShowDialog() <> Windows.Forms.DialogResult.OK Then _TettouCount = 0

            ' The count is shared, so it outlives the disposed dialog. It holds 2–58 after OK and
            ' 0 otherwise.
            Show2 = _TettouCount
        End Using
    End Function

    ''' <summary>
    ''' OKボタンクリック時の処理を行う
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'スルーの場合
        If txtInputValue.Text = "" Then
            ' An empty entry is rejected before the range check, and the dialog stays open.
            MessageBoxCust.Show("鉄塔数を入力してください。", "鉄塔数の未入力", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Return
        End If

        '範囲外の場合
        If CheckValueScope(txtInputValue, "2", TETTOU_COUNT.ToString, False) = False Then
            Exit Sub
        End If

        '文字列を数値に変換
        Dim result As Boolean = Integer.TryParse(txtInputValue.Text, _TettouCount)
        If result = False Then
            Exit Sub
        End If

        ' DialogResult must be OK before Close so that FormClosing skips the abandonment prompt.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancelボタンクリック時の処理を行う
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        _TettouCount = 0
        Me.Close()
    End Sub

End Class
