' Cancels every normal startup and shows a message saying the program can only be launched from
' the main program.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            e.Cancel = True
            Gslsn08.Win.Forms.MessageBoxCust.Show("メインのプログラムからのみ起動可能です。", "起動エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Sub

    End Class

End Namespace
