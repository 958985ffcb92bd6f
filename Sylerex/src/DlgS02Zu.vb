Public Class DlgS02Zu
    ''' <summary>
    ''' Each constructor call overwrites this, so it holds the latest instance; nothing here clears
    ''' it on close.
    ''' </summary>
    Private Shared _IstDlgS02Zu As DlgS02Zu
    Public Shared ReadOnly Property IstDlgS02Zu() As DlgS02Zu
        Get
            Return _IstDlgS02Zu
        End Get
    End Property

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstDlgS02Zu = Me

    End Sub

    ''' <summary>
    ''' フォームを閉じる時のイベントハンドラー
    ''' </summary>
    Private Sub DlgSekkei02Zu_FormClosing(ByVal sender As Object _
            , ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                             Handles Me.FormClosing

        ' ダイアログの変数には、最初にName指定した時のname名で持たれているので
        ' 呼び出し側のフォーム変数は、直接指定する
        CType(Me.Owner, FrmSylerexMain).JyoukenZu02OpenFlag = False

    End Sub

    ''' <summary>
    ''' 閉じるボタンイベント
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object _
            , ByVal e As System.EventArgs) _
                Handles btnClose.Click

        ' Raises FormClosing, which requires Owner to be a FrmSylerexMain.
        Me.Close()
    End Sub
End Class
