' Stand-in for the maker's common WinForms library (Gslsn08.Win.Forms), which can't be had:
' only the members that the parts call.
Namespace Win.Forms

    ''' <summary>Message box of the library: hands on to MessageBox.Show.</summary>
    Public NotInheritable Class MessageBoxCust

        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String, Optional ByVal caption As String = "",
                                    Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK,
                                    Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.None,
                                    Optional ByVal defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
    End Class

    ''' <summary>
    ''' Form with size limits set in the designer: a -1 in FormMaximumSize or FormMinimumSize means
    ''' no limit, and FormMaxWidth, FormMinWidth and FormMinHeight pin that limit to the designed size.
    ''' </summary>
    Public Class Form_Cust
        Inherits Form

        Public Property FormMaximumSize As Size = New Size(-1, -1)
        Public Property FormMinimumSize As Size = New Size(-1, -1)
        Public Property FormMaxWidth As Boolean
        Public Property FormMinWidth As Boolean
        Public Property FormMinHeight As Boolean

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MinimumSize = New Size(If(FormMinWidth, Width, Math.Max(0, FormMinimumSize.Width)),
                                   If(FormMinHeight, Height, Math.Max(0, FormMinimumSize.Height)))
            MaximumSize = New Size(If(FormMaxWidth, Width, Math.Max(0, FormMaximumSize.Width)),
                                   Math.Max(0, FormMaximumSize.Height))
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class ListBox_Cust
        Inherits ListBox
    End Class

End Namespace
