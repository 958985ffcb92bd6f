''' <summary>
''' Read-only explanatory diagram. The shared OpenUp flag lets callers see whether an instance is
''' currently shown.
''' </summary>
Public Class DlgJyuudanJyoukenZu

    ''' <summary>
    ''' 開いている場合、TRUE
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared _OpenUp As Boolean = False
    ''' <summary>
    ''' 開いている場合、TRUE
    ''' </summary>
    ''' <value>開いている場合、TRUE</value>
    ''' <returns>開いている場合、TRUE</returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property OpenUp() As Boolean
        Get
            Return _OpenUp
        End Get
    End Property

    ''' <summary>
    ''' 閉じるボタンクリック時の処理を行う
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' クローズ時の処理を行う
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub DlgJyuudanJyoukenZu_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cleared on every close path, both the close button and the title-bar close.
        _OpenUp = False
    End Sub

    ''' <summary>
    ''' ロード時の処理を行う
    ''' </summary>
    ''' <param name="sender">呼び出し元のオブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub DlgJyuudanJyoukenZu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set on Load rather than in the constructor, so OpenUp is True only once the form has
        ' actually been shown.
        _OpenUp = True
    End Sub
End Class
