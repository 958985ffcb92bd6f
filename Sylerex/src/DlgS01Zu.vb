''' <summary>
''' 設計条件1（障害物との高低差 c、変動幅 δ）の条件図。FrmSylerexMain からモードレスで開く。
''' </summary>
Public Class DlgS01Zu
    ''' <summary>
    ''' Holds the most recently constructed dialog. The constructor sets it and nothing here clears
    ''' it, so it still refers to the dialog after it closes.
    ''' </summary>
    Private Shared _IstDlgS01Zu As DlgS01Zu
    Public Shared ReadOnly Property IstDlgS01Zu() As DlgS01Zu
        Get
            Return _IstDlgS01Zu
        End Get
    End Property

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstDlgS01Zu = Me

    End Sub

    ''' <summary>
    ''' フォームを閉じる時のイベントハンドラー
    ''' </summary>
    Private Sub DlgS01Zu_FormClosing(ByVal sender As Object _
            , ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                             Handles Me.FormClosing

        ' The owner must be a FrmSylerexMain, or the cast throws. The flag is cleared on every
        ' close path, not just the button.
        CType(Me.Owner, FrmSylerexMain).JyoukenZu01OpenFlag = False

    End Sub

    ''' <summary>
    ''' 閉じるボタンイベント
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object _
            , ByVal e As System.EventArgs) _
                Handles btnClose.Click

        Me.Close()
    End Sub
End Class
