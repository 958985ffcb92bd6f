' Stand-in for the maker's common library (Gslsn08.Sys), which can't be had:
' only the members that the parts call.
Namespace Sys

    Public NotInheritable Class Check

        Private Sub New()
        End Sub

        ''' <summary>
        ''' True when str is empty or a number within scpStart to scpEnd (both included); a whole
        ''' number when int is True. Otherwise says why in a message box and returns False.
        ''' </summary>
        Public Shared Function CheckValueScope(ByRef str As String, ByVal scpStart As String,
                                               ByVal scpEnd As String, Optional ByVal int As Boolean = False) As Boolean
            If str = "" Then Return True
            Dim value As Decimal
            If Not Decimal.TryParse(str, value) OrElse (int AndAlso value <> Decimal.Truncate(value)) Then
                Win.Forms.MessageBoxCust.Show(If(int, "整数", "数値") & "のみ入力してください。", "値が数値ではありません。",
                                              MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            If value < Decimal.Parse(scpStart) OrElse value > Decimal.Parse(scpEnd) Then
                Win.Forms.MessageBoxCust.Show("入力値が範囲外です。範囲:" & scpStart & "～" & scpEnd, "入力値の規定オーバー",
                                              MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            Return True
        End Function
    End Class

    Public NotInheritable Class Str

        Private Sub New()
        End Sub

        ''' <summary>Length of the text in bytes of Shift_JIS (a full-width character counts 2).</summary>
        Public Shared Function StringByteReturn(ByVal str As String) As Integer
            Return System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(str)
        End Function
    End Class

End Namespace
