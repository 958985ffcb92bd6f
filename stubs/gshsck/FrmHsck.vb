' Stand-in for the maker's HASP key check (gshsck), which can't be had. The key device is not
' rebuilt: its stand-in (HaspKey) always answers that no key is present, so the check refuses.

''' <summary>
''' The key check form: shown before the program's menu. When the key is present it keeps itself
''' in IstFrmHaspCheck; otherwise it says so and closes, and the menu refuses to start.
''' </summary>
Public Class FrmHsck
    Inherits Form

    ''' <summary>The key check that found the key; Nothing when none did.</summary>
    Public Shared Property IstFrmHaspCheck As FrmHsck

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If HaspKey.IsPresent() Then
            IstFrmHaspCheck = Me
        Else
            MessageBox.Show("プロテクトキーが見つかりません。", "キーの確認", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
        Close()
    End Sub
End Class

''' <summary>Stand-in for the HASP key device: no key is ever present.</summary>
Friend NotInheritable Class HaspKey

    Private Sub New()
    End Sub

    Public Shared Function IsPresent() As Boolean
        Return False
    End Function
End Class
