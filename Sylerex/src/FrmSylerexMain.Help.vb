' A partial piece of the main form that fills the rtxtHelp rich text box with fixed guidance text
' for individual input fields, and a button handler that loads a set of sample values into the
' design grid and input controls. Each help method builds its text line by line with
' Environment.NewLine and then replaces rtxtHelp.Text wholesale, so the method called last decides
' what is shown. The help methods share no state beyond rtxtHelp.
Partial Class FrmSylerexMain
    Inherits System.Windows.Forms.Form


#Region "Help"

    ''' <summary>
    ''' Help引数-金車抵抗係数
    ''' </summary>
    Private Sub HelpKinsyaTeikouKeisuuP()

        ' The last line gets no trailing newline, so the box ends without a blank line; the stated
        ' input range is display text only and is not enforced by this method.
        Dim helpText As String = "　<<金車抵抗係数(電力線)>>" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　金車抵抗係数(電力線)を入力する。" & System.Environment.NewLine
        helpText += "　【入力可能範囲：1.000～2.000】" & System.Environment.NewLine
        helpText += "　【参考値：1.008～1.015】"

        rtxtHelp.Text = helpText

    End Sub

    ''' <summary>
    ''' Help引数-金車抵抗係数
    ''' </summary>
    Private Sub HelpKinsyaTeikouKeisuuW()

        ' This has the same layout as the power-line version, with only the title and reference
        ' range differing, so keep both in step when editing the format.
        Dim helpText As String = "　<<金車抵抗係数(ロープ)>>" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　金車抵抗係数(ロープ)を入力する。" & System.Environment.NewLine
        helpText += "　【入力可能範囲：1.000～2.000】" & System.Environment.NewLine
        helpText += "　【参考値：1.001～1.005】"

        rtxtHelp.Text = helpText

    End Sub

    ''' <summary>
    ''' Help引数-金車種別
    ''' </summary>
    Private Sub KinsyaSyubetsu()

        ' Option lines carry one extra full-width space, which indents them under the description
        ' line.
        Dim helpText As String = "　<<金車種別>>" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　金車の種別を選択する。" & System.Environment.NewLine
        helpText += "　　1輪金車" & System.Environment.NewLine
        helpText += "　　3輪金車"

        rtxtHelp.Text = helpText

    End Sub

    ''' <summary>
    ''' Help引数-同時延線条数
    ''' </summary>
    Private Sub HelpDoujiSylerexJyousuu()

        ' The listed choices are plain text and are not tied to any combo box index here.
        Dim helpText As String = "　<<同時延線条数>>" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　同時延線条数を選択する。" & System.Environment.NewLine
        helpText += "　　1条" & System.Environment.NewLine
        helpText += "　　2条"

        rtxtHelp.Text = helpText

    End Sub

    ''' <summary>
    ''' Help引数-引きロープ(既設電力線)の安全率
    ''' </summary>
    Private Sub HelpWireAnritsu()

        ' The reference note is spread over several appended lines, with leading full-width spaces
        ' giving it a hanging indent after the blank separator line.
        Dim helpText As String = "　<<引きロープ(既設電力線)の安全率>>" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　引きロープ(既設電力線)の安全率を入力する。" & System.Environment.NewLine
        helpText += "　【入力可能範囲：1.00～10.00】" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　※『改訂　送電線建設技術資料　架線編（平成14年4月）』" & System.Environment.NewLine
        helpText += "　　「第6－1表 ロープとワイヤロープの安全率」(ワイヤロープの「延線」" & System.Environment.NewLine
        helpText += "　　　については，『改訂　架線工事用ワイヤロープの安全率と廃棄基準" & System.Environment.NewLine
        helpText += "　　（送研技術資料№32）』　「第Ⅰ.1.1表　架線工事用ワイヤロープの" & System.Environment.NewLine
        helpText += "　　　用途別安全率」による)を参照"

        rtxtHelp.Text = helpText

    End Sub

    ''' <summary>
    ''' Help引数-金車コードの安全率
    ''' </summary>
    Private Sub HelpKinsyaCodeAnritsu()

        Dim helpText As String = "　<<金車コードの安全率>>" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　金車コードの安全率を入力する。" & System.Environment.NewLine
        helpText += "　【入力可能範囲：1.00～10.00】" & System.Environment.NewLine
        helpText += "" & System.Environment.NewLine
        helpText += "　※『改訂 架線工事用ワイヤロープの安全率と廃棄基準" & System.Environment.NewLine
        helpText += "　　(送研技術資料No.32)』" & System.Environment.NewLine
        helpText += "　　『第I.1.1表 架線工事用ワイヤロープの用途別安全率』を参照。"

        rtxtHelp.Text = helpText

    End Sub

#End Region

#Region "バグ"

    ''' <summary>
    ''' バグテスト用
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Try
            txtKentouKouteiName.Text = "test"
            ' Rows 0 to 4 of dgvSekkei01 must exist. A missing row makes the Rows indexer throw,
            ' and the Catch then ends the fill before any later control is set.
            Cls.ClsMy.ConversionFromDgrToDr(dgvSekkei01.Rows(0))("c") = 60
            Cls.ClsMy.ConversionFromDgrToDr(dgvSekkei01.Rows(1))("c") = 57.5
            Cls.ClsMy.ConversionFromDgrToDr(dgvSekkei01.Rows(2))("c") = 64
            Cls.ClsMy.ConversionFromDgrToDr(dgvSekkei01.Rows(3))("c") = 69
            Cls.ClsMy.ConversionFromDgrToDr(dgvSekkei01.Rows(4))("c") = 58
            For i As Integer = 0 To 4
                ' The same five rows get the "δ" column set to the Decimal value 2.
                Cls.ClsMy.ConversionFromDgrToDr(dgvSekkei01.Rows(i))("δ") = 2D
            Next
            ' This needs at least four items in cmbSylerexHouhou, or the Catch below stops the fill
            ' here.
            cmbSylerexHouhou.SelectedIndex = 3
            ' Index 1 needs at least two items; a shorter list stops the fill at this point as
            ' well.
            cmbShijitenKouteisa.SelectedIndex = 1
            ' Numeric inputs are set as text, so any parsing or range checking happens wherever
            ' these text boxes are read, not here.
            txtCounterWeightPlus.Text = "160"
            txtKinsyaWeight.Text = "60"
            txtSagyouinWeight.Text = "70"
            txtKinsyaTeikouPL.Text = "1.015"
            txtKinsyaTeikouWR.Text = "1.005"
            cmbKinsyaSyubetsu.SelectedIndex = 1
            txtSylerexWireAnzenRitsu.Text = "3"
            txtKinsyaCodeAnzenritsu.Text = "4"
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
