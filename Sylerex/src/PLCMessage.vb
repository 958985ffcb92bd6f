Namespace Global.PLCMessage

    ''' <summary>延線（S005）の計算メッセージ</summary>
    Public NotInheritable Class S005Gasen

        ''' <summary>
        ''' Private and empty, so no instance can be made; each message is called as a Shared
        ''' method.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>水平張力が表示上限値を超えた</summary>
        Public Shared Sub MSG_HorizontalTensionCalcError()
            ' The 99.99kN limit is fixed in the message text.
            Gslsn08.Win.Forms.MessageBoxCust.Show("水平張力が表示上限値（99.99kN）を超えています。" & vbCrLf & "設計条件を見直してください。", _
                                                  "水平張力計算エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub
    End Class
End Namespace
