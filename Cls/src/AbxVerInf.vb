''' <summary>バージョン情報（ClsMy.Version を表示する）</summary>
Public Class AbxVerInf
    Inherits Form

    Friend WithEvents lblVersion As New Label
    Friend WithEvents btnOK As New Button

    Public Sub New()
        Me.Text = "バージョン情報"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(280, 100)
        If ClsMy.MyIcon IsNot Nothing Then Me.Icon = ClsMy.MyIcon
        lblVersion.SetBounds(12, 20, 256, 20)
        ' When ClsMy.Version is Nothing the label shows just "Version " with nothing after it.
        lblVersion.Text = "Version " & If(ClsMy.Version Is Nothing, "", ClsMy.Version.ToString())
        btnOK.SetBounds(193, 62, 75, 25)
        btnOK.Text = "OK"
        ' Giving the button a DialogResult closes a modal dialog on click without a Click handler,
        ' and AcceptButton makes Enter do the same.
        btnOK.DialogResult = DialogResult.OK
        Me.AcceptButton = btnOK
        Me.Controls.AddRange(New Control() {lblVersion, btnOK})
    End Sub

End Class
