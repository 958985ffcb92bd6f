' Copies the "tani" setting into ClsCalc.InputTaniKariage whenever it changes, converting it to
' Boolean.
Option Strict On
Option Explicit On


Namespace My

	Partial Friend NotInheritable Class MySettings
		Private Sub MySettings_SettingChanging(ByVal sender As Object, ByVal e As System.Configuration.SettingChangingEventArgs) Handles Me.SettingChanging
			Select Case e.SettingName
				Case "tani"
					'単位系　変更　true　なら　MKS単位、False CGS単位（このプロジェクトだけの引数）
					Cls.ClsCalc.InputTaniKariage = Convert.ToBoolean(e.NewValue)
			End Select
		End Sub

	End Class
End Namespace
