' Fills an unbound ActiveReports detail section from a table built when the report starts.
' ReportStart first builds _dtSource by transposing _dtV under a header row of tower numbers
' framed by "(D)" and "(E)". It then sizes txtPosition3 from that table and opens a wait dialog.
' Each FetchData call prints one data row of _dtSource and advances the shared counter
' _fetchCount.
Partial Public Class ARptTUSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private Sub ARptTUSK_Sub3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        If _fetchCount < _dtSource.Rows.Count - 1 Then

            eArgs.EOF = False
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            'All鉄塔
            For j As Integer = 1 To _dtSource.Columns.Count
                Dim sIndex As String = String.Format("{0:00}", j)


                '鉄塔番号
                If _fetchCount = 0 Then CType(Detail.Controls("txtTNo" & sIndex), DataDynamics.ActiveReports.TextBox).Text = _dtSource.Rows(0).Item(j - 1).ToString

                ' "{0,5}" right-aligns the value in five characters. Row _fetchCount+1 is read
                ' because row 0 holds the tower numbers, which are written only on the first
                ' fetch.
                CType(Detail.Controls("txtV" & sIndex), DataDynamics.ActiveReports.TextBox).Text = String.Format("{0,5}", _dtSource.Rows(_fetchCount + 1).Item(j - 1))
                txtJyoutaiNo.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo2.Text = "(" & _fetchCount + 1 & ")"
                txtJyoutaiNo3.Text = "(" & _fetchCount + 1 & ")"

            Next

            ' Records fall into blocks of 21. In each block, one label shows CwPos for the
            ' record's offset and the others show the all-Tsuke or all-Hiki text. For example,
            ' _fetchCount 25 puts CwPos(4) in txtPosition2.
            If _fetchCount < 21 Then
                txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki

            ElseIf _fetchCount < 42 Then

                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 21)
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki
            Else

                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition2.Text = Cls.ClsCH.CwPosAllTsuke
                txtPosition3.Text = Cls.ClsCH.CwPos(_fetchCount - 42)
            End If

            _fetchCount += 1

        End If

        ' When the row check fails, EOF is not set here and keeps its incoming value. If that
        ' value is True, the wait dialog closes.
        If eArgs.EOF = True Then
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

    Private Sub ARptTUSK_Sub3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        '転送元となるデータテーブルの生成
        MakeSourceDt()

        '数量欄の幅を設定
        Setting()

        Dim dlg As New dlgWait(_dtSylerex.Rows.Count + 1)
        dlgWait.IstDialogWait.FreeText = "鉄塔腕金垂直荷重のレポートを生成中"
        dlg.Show()

    End Sub

    Private Sub Setting()

        '数量欄の横幅を設定
        Dim sIndex As String = String.Format("{0:00}", _dtSource.Columns.Count)
        ' MakeSourceDt must run first, because the last txtV box is found from _dtSource's column
        ' count.
        Dim PointV As PointF = CType(Detail.Controls("txtV" & sIndex), DataDynamics.ActiveReports.TextBox).Location
        Dim LocX As Single = PointV.X
        txtPosition3.Width = LocX

    End Sub

    Private Sub MakeSourceDt()

        '列項目の設定
        For xx As Integer = 0 To _IstFrmMain.DtSylerex.Rows.Count
            _dtSource.Columns.Add(xx.ToString)
        Next

        '行項目の設定
        For jj As Integer = 0 To _dtV.Columns.Count
            _dtSource.Rows.Add()

            ' Index ii runs to _dtV.Rows.Count+1, so _dtSource needs at least that many columns
            ' plus one.
            For ii As Integer = 0 To _dtV.Rows.Count + 1
                If jj = 0 AndAlso ii = 0 Then
                    _dtSource.Rows(jj).Item(ii) = "(D)"
                ElseIf jj = 0 AndAlso ii = _dtV.Rows.Count + 1 Then
                    _dtSource.Rows(jj).Item(ii) = "(E)"
                ElseIf jj = 0 Then
                    _dtSource.Rows(jj).Item(ii) = _dtSylerex.Rows(ii - 1).Item("鉄塔番号")
                End If
                Select Case ii
                    Case 1 To _dtV.Rows.Count
                        If jj <> 0 Then
                            ' Cell (jj, ii) takes _dtV row ii-1, column jj-1, so each _dtV column
                            ' becomes one report record. Columns 0 and the last stay empty in data
                            ' rows.
                            _dtSource.Rows(jj).Item(ii) = String.Format(Cls.ClsMy.MyIIF(_printTani, "{0:0.00}", "{0:0}"), Convert.ToDecimal(_dtV.Rows(ii - 1).Item(jj - 1)))
                        End If

                    Case Else
                End Select
            Next
        Next

    End Sub
End Class
