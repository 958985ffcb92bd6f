' Fills a three-section report from prepared data tables, one record per FetchData call.
' ReportStart runs first: it calls MakeSourceDt, widens the third position box from the last
' heading box in Setting, and tells the wait dialog how many records to expect. Each FetchData
' call writes row _fetchCount of every source table across the numbered text boxes and chooses
' each section's position text. The shared counter _fetchCount drives the row read, the position
' choice and the stop test, and the wait dialog is closed once EOF is true.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document


Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3


#Region "ActiveReports デザイナで生成されたコード"
#End Region


#Region "導体情報欄のデータ出力"
    ''' <summary>
    ''' 導体情報欄のデータを出力します
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S3_3_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport3.FetchEventArgs) Handles Me.FetchData
        '不正な行または不正な列に対するアクセスを発生させないようにするため
        'データテーブルの行数より1だけ多く出力する処理を行う

        If (_fetchCount < _dtSylerex.Rows.Count + 1) Then
            ' Clearing EOF emits one more record, so rows.Count + 1 records are produced in total.
            eArgs.EOF = False

            'ダイアログで出力データ着目部分の状態を更新表示する
            dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", _fetchCount + 1))

            Dim Index As Integer                '帳票に表示する情報の列位置を保持するカウンタ
            Dim ColIndex As String              '列位置を示す列幅配列のインデックス

            ' Runs rows.Count + 3 times. With 5 rows, Index goes 0 to 7 and fills boxes 01 to 08,
            ' so every source table needs at least that many columns and rows.Count + 1 rows.
            For Index = 0 To _dtSylerex.Rows.Count + 2

                ' Zero-padded to match the control names, e.g. Index 9 gives "10".
                ColIndex = String.Format("{0:00}", Index + 1)

                '縦の見出し
                If _fetchCount = 0 Then

                    ' Headings are written only on the first record.
                    CType(Detail.Controls("txtTNo" & ColIndex), TextBox).Text = _AryTettouNo.Item(Index).ToString()

                End If


                '寸法テーブル
                CType(Detail.Controls("txtT1Tsd" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtTsd1Source.Rows(_fetchCount).Item(Index).ToString())
                ' Width 7 right-aligns values in the Tse boxes, against width 5 for Tsd.
                CType(Detail.Controls("txtT1Tse" & ColIndex), TextBox).Text = String.Format("{0,7}", _dtTse1Source.Rows(_fetchCount).Item(Index).ToString())
                CType(Detail.Controls("txtT2Tsd" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtTsd2Source.Rows(_fetchCount).Item(Index).ToString())
                CType(Detail.Controls("txtT2Tse" & ColIndex), TextBox).Text = String.Format("{0,7}", _dtTse2Source.Rows(_fetchCount).Item(Index).ToString())
                CType(Detail.Controls("txtT3Tsd" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtTsd3Source.Rows(_fetchCount).Item(Index).ToString())
                CType(Detail.Controls("txtT3Tse" & ColIndex), TextBox).Text = String.Format("{0,7}", _dtTse3Source.Rows(_fetchCount).Item(Index).ToString())

                '滑車SW
                Select Case Index
                    ' Pulley values fill only the first rows.Count columns, leaving the last three
                    ' columns of this part unwritten.
                    Case 0 To _dtSylerex.Rows.Count - 1
                        CType(Detail.Controls("txtT1To" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtTo1Source.Rows(_fetchCount).Item(Index).ToString())
                        CType(Detail.Controls("txtT1Dip" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtDip1Source.Rows(_fetchCount).Item(Index).ToString())
                        CType(Detail.Controls("txtT2To" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtTo2Source.Rows(_fetchCount).Item(Index).ToString())
                        CType(Detail.Controls("txtT2Dip" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtDip2Source.Rows(_fetchCount).Item(Index).ToString())
                        CType(Detail.Controls("txtT3To" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtTo3Source.Rows(_fetchCount).Item(Index).ToString())
                        CType(Detail.Controls("txtT3Dip" & ColIndex), TextBox).Text = String.Format("{0,5}", _dtDip3Source.Rows(_fetchCount).Item(Index).ToString())

                End Select


                ' The same value is rewritten on every loop pass.
                txtJyoutaiNo.Text = "(" & CStr(_fetchCount + 1) & ")"
                txtJyoutaiNo2.Text = "(" & CStr(_fetchCount + 1) & ")"
                txtJyoutaiNo3.Text = "(" & CStr(_fetchCount + 1) & ")"

            Next

            ' The bounds 21 and 41 are fixed, not derived from the row count. For example,
            ' _fetchCount 25 takes the second branch, so the second section shows CwPos(5), the
            ' first CwPosAllTsuke and the third CwPosAllHiki.
            If _fetchCount < 21 Then
                '1T送出し
                txtPosition.Text = Cls.ClsCH.CwPos(_fetchCount)
                '2T送出し(全て巻取しているため全ての行に(巻(P)表示))
                txtPosition2.Text = Cls.ClsCH.CwPosAllHiki
                '3T送出し(全て巻取しているため全ての行に(巻(P)表示))
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki
            ElseIf _fetchCount < 41 Then
                '1T送出し(全て巻取しているため全ての行に(送(P)表示))
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                '2T送出し
                txtPosition2.Text = Cls.ClsCH.CwPos(_fetchCount - 20)
                '3T送出し(全て巻取しているため全ての行に(巻(P)表示))
                txtPosition3.Text = Cls.ClsCH.CwPosAllHiki
            Else
                '1T送出し(全て巻取しているため全ての行に(送(P)表示))
                txtPosition.Text = Cls.ClsCH.CwPosAllTsuke
                '2T送出し(全て巻取しているため全ての行に(送(P)表示))
                txtPosition2.Text = Cls.ClsCH.CwPosAllTsuke
                '3T送出し
                txtPosition3.Text = Cls.ClsCH.CwPos(_fetchCount - 40)
            End If
        End If

        ' Advances even when no record was emitted.
        _fetchCount += 1

        ' When the count check fails, EOF is left as the event supplied it.
        If eArgs.EOF Then
            'あらかじめダイアログをクローズ
            'レポート生成途中にキャンセルされ、ダイアログ側からレポートを破棄する際に
            'エラーを避けるため
            dlgWait.IstDialogWait.CloseDlg()
        End If

    End Sub

#End Region

#Region "レポートの事前準備に関するイベント帳票生成用のデータテーブル生成、必要情報の計算、格納"

    ''' <summary>
    ''' レポート生成前に必要なデータテーブル生成、必要情報の計算、格納などを行います
    ''' </summary>
    Private Sub ARptET_Sub_HRope_S3_3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Runs before Setting and before any FetchData reads the source tables.
        MakeSourceDt()

        '必要な情報を設定
        Setting()


        'ダイアログ上の最初の工程までのデータを出力する処理のための初期化処理
        dlgWait.IstDialogWait.MaxJyoutaiCount = _dtSylerex.Rows.Count + 1
        ' Together with MaxJyoutaiCount, this prepares the wait dialog that FetchData updates with
        ' NowCount.
        dlgWait.IstDialogWait.FreeText = "状態別のレポートを生成中"

    End Sub

#End Region


#Region "情報の設定"

    ''' <summary>
    ''' Sets txtPosition3's width to the left edge of the last heading box.
    ''' </summary>
    Private Sub Setting()
        '-------------------------------------------------------------------------------
        '   帳票に出力する列数(_AryTettouNo)から
        '   最終列の位置を求め、位置欄の幅とする
        '-------------------------------------------------------------------------------
        Dim CurrentEndCount As Integer      '帳票に出力するべき回数
        Dim ColIndex As String              '列位置を示す列幅配列のインデックス


        ' If there are 12 heading numbers, the last box is txtTNo12.
        CurrentEndCount = _AryTettouNo.Count
        ColIndex = String.Format("{0:00}", CurrentEndCount)

        Dim tmpTextboxLocation As PointF
        Dim Left As Single

        ' Needs a box with this name to exist.
        tmpTextboxLocation = CType(Detail.Controls("txtTNo" & ColIndex), TextBox).Location

        Left = tmpTextboxLocation.X

        ' The box's width is set equal to that heading box's X offset.
        txtPosition3.Width = Left

    End Sub

#End Region

End Class
