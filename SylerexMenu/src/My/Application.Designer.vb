Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.EnableVisualStyles = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ''' <summary>最初にキーチェックを行う。キーチェックがなければ FrmTop は起動しない</summary>
        Protected Overrides Sub OnCreateMainForm()
            Using check As New Global.gshsck.FrmHsck
                check.ShowDialog()
            End Using
            Me.MainForm = New Global.SylerexMenu.FrmTop
        End Sub
    End Class
End Namespace
