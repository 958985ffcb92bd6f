''' <summary>
''' レポート生成中の待ちダイアログ（進捗バー）。最後に作られたものが IstDialogWait。
''' </summary>
Public Class dlgWait
    Inherits Form

    ''' <summary>
    ''' Each constructor sets this to the new dialog, so it always refers to the latest one created.
    ''' </summary>
    Public Shared Property IstDialogWait As dlgWait

    Private ReadOnly lblFreeText As New Label With {.AutoSize = False}
    Private ReadOnly prgCount As New ProgressBar

    ''' <param name="maxCount">進捗の最大（出力するレコード数）</param>
    Public Sub New(ByVal maxCount As Integer)
        IstDialogWait = Me
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(320, 80)
        lblFreeText.SetBounds(12, 12, 296, 20)
        prgCount.SetBounds(12, 40, 296, 24)
        ' Kept at least 1, so a zero or negative record count still leaves a usable bar.
        prgCount.Maximum = Math.Max(1, maxCount)
        Me.Controls.AddRange(New Control() {lblFreeText, prgCount})
    End Sub

    ''' <summary>表示する処理内容</summary>
    Public Property FreeText As String
        Get
            Return lblFreeText.Text
        End Get
        Set(ByVal value As String)
            lblFreeText.Text = value
            ' Refresh repaints at once, so the text shows even while the calling thread is busy.
            Me.Refresh()
        End Set
    End Property

    ''' <summary>進捗の最大（状態の数）</summary>
    Public Property MaxJyoutaiCount As Integer
        Get
            Return prgCount.Maximum
        End Get
        Set(ByVal value As Integer)
            prgCount.Maximum = Math.Max(1, value)
        End Set
    End Property

    ''' <summary>処理中のレコード番号（"01" など）を進捗に表示する</summary>
    Public Sub NowCount(ByVal count As String)
        ' CInt throws on non-numeric text; the value is clamped to 0..Maximum, so "01" gives 1,
        ' and "120" with Maximum 100 gives 100.
        prgCount.Value = Math.Min(prgCount.Maximum, Math.Max(0, CInt(count)))
        Me.Refresh()
    End Sub

    Public Sub CloseDlg()
        Me.Close()
    End Sub

End Class
