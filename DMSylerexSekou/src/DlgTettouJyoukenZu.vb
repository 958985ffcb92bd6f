''' <summary>
''' Tracks in a shared flag whether the dialog is showing: Load sets it, FormClosing clears it, and
''' the close button just closes the form, so OpenUp reports the state.
''' </summary>
Public Class DlgTettouJyoukenZu

    Private Shared _OpenUp As Boolean = False
    Public Shared ReadOnly Property OpenUp() As Boolean
        Get
            Return _OpenUp
        End Get
    End Property

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises FormClosing, which clears the flag.
        Me.Close()
    End Sub

    Private Sub DlgTettouJyoukenZu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        _OpenUp = False
    End Sub

    Private Sub DlgTettouJyoukenZu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _OpenUp = True
    End Sub

End Class
