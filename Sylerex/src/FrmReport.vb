Imports Cls.ClsMy
Imports DataDynamics.ActiveReports.Export.Pdf
Imports DataDynamics.ActiveReports.Toolbar
Imports Gslsn08.Win.Forms

''' <summary>
''' レポート出力画面：開いたフォーム（Owner）に応じたレポートを表示し、PDF の保存を加える
''' </summary>
Public Class FrmReport
    ''' <summary>
    ''' Set by NewReport as a side effect and read by AReport for the caption and by Export for the
    ''' default file name. It stays empty when no Case in NewReport matches.
    ''' </summary>
    Private _title As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmReport_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' AddExportMenu は ChangeMenu より先に呼ぶ: ChangeMenu のインデックスは 3 に挿入したボタンを含めて数える
        Call Setting()
        Call AddExportMenu()
        Call ChangeMenu()
        Call AReport()
    End Sub

    Private Sub Setting()
        Me.Icon = MyIcon                    'アイコンセット

        Dim h As Integer
        '使用しているモニターの大きさから使用できる最大の高さを求める
        If SystemInformation.WorkingArea.Height > 1000 Then
            ' A working area taller than 1000 gives a fixed height of 960. A smaller one leaves a
            ' 100-pixel margin, so a height of 900 gives 800.
            h = 960
        Else
            h = SystemInformation.WorkingArea.Height - 100
        End If
        Me.ClientSize = New System.Drawing.Size(1200, h)
        ChangeFormSize(Me, False, 869, 1186, 50, 50)
        ' Manual start position is set before CenterToScreen, so the form is centred using the
        ' size computed above.
        Me.StartPosition = FormStartPosition.Manual
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' 開いたフォームのレポートとその題名。フォームごとに Case を一つ置く
    ''' </summary>
    Private Function NewReport() As DataDynamics.ActiveReports.ActiveReport3
        ' Compares the owner by identity against each form's registered instance. The first match
        ' wins, and no match returns Nothing, so Owner must be set before the form is shown.
        Select Case True
            Case Me.Owner Is FrmESPT.IstFrmESPTension
                _title = "架線施工設計計算・延線(延線張力計算)"
                Return New ARptET
            Case Me.Owner Is FrmKS.IstFrmKS
                _title = "架線施工設計計算・延線(検討結果一覧)"
                Return New ARptKS
            Case Me.Owner Is FrmK_ETUSK.IstFrmK_USK
                _title = "架線施工設計計算・延線(腕金垂直荷重の検討)"
                Return New ARptTUSK
            Case Me.Owner Is FrmK_EKDRT.IstFrmK_EKDT
                _title = "架線施工設計計算・延線(延線金車台付けロープ張力の検討)"
                Return New ARptKDRT
            Case Me.Owner Is FrmK_EKYK.IstFrmK_EKYK
                _title = "架線施工設計計算・延線(延線金車横振れ角の検討)"
                Return New ARptKYK
            Case Me.Owner Is FrmK_EKKKSK.IstFrmK_KKKSK
                _title = "架線施工設計計算・延線(カテナリー角、金車接触角(抱き角)の検討)"
                Return New ARptKKKSK
            Case Me.Owner Is FrmK_ECYK.IstFrmK_ECYK
                _title = "架線施工設計計算・延線(弛度、横振れ角、横振れ巾の検討)"
                Return New ARptCYK
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' 帳票の本文サブレポート：鉄塔数に合う列数（21、42、63）のもの
    ''' </summary>
    Friend Shared Function SubByTowerCount(Of S21 As {DataDynamics.ActiveReports.ActiveReport3, New}, _
                                              S42 As {DataDynamics.ActiveReports.ActiveReport3, New}, _
                                              S63 As {DataDynamics.ActiveReports.ActiveReport3, New})() As DataDynamics.ActiveReports.ActiveReport3
        ' Reads the tower count from the main form's table. For example, 35 rows gives S42 and 41
        ' rows gives S63. Zero rows falls into the first case and gives S21.
        Select Case FrmSylerexMain.IstFrmSylerexMain.DtSylerex.Rows.Count
            Case Is <= 20
                Return New S21
            Case Is <= 40
                Return New S42
            Case Else
                Return New S63
        End Select
    End Function

    Private Sub AReport()
        Dim R As DataDynamics.ActiveReports.ActiveReport3 = NewReport()   '帳票オブジェクト

        ' NewReport must run before this line, because it fills _title for the caption.
        Text = _title & "[" & Date.Now.Date.ToString("yyyyMMdd") & "]"
        ' The report runs inside Try, so a failing report shows its message and the form stays
        ' open.
        Try
            R.Run()
            Viewer.Document = R.Document
        Catch ex As Exception
            MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            R.Dispose()                                                     'レポートオブジェクトを破棄
        End Try
    End Sub

    ''' <summary>
    ''' ボタンの変更（高い番号から消すので、残る番号は変わらない）
    ''' </summary>
    Private Sub ChangeMenu()
        ' These indexes count the PDF button inserted at 3. After the eight removals it sits at
        ' index 1.
        Viewer.Toolbar.Tools.RemoveAt(24)
        Viewer.Toolbar.Tools.RemoveAt(23)
        Viewer.Toolbar.Tools.RemoveAt(22)
        Viewer.Toolbar.Tools.RemoveAt(21)
        Viewer.Toolbar.Tools.RemoveAt(6)
        Viewer.Toolbar.Tools.RemoveAt(5)
        Viewer.Toolbar.Tools.RemoveAt(1)
        Viewer.Toolbar.Tools.RemoveAt(0)

        ' Entries that were at indexes 2 to 4 are now two lower, and entries from 7 to 20 are four
        ' lower. So Tools(3) is the entry that was at 7, and Tools(15) is the one that was at 19.
        Viewer.Toolbar.Tools(0).Caption = "印刷"
        Viewer.Toolbar.Tools(0).ToolTip = "印刷"
        Viewer.Toolbar.Tools(3).ToolTip = "検索"
        Viewer.Toolbar.Tools(5).ToolTip = "単一ページ"
        Viewer.Toolbar.Tools(6).ToolTip = "複数ページ"
        Viewer.Toolbar.Tools(7).ToolTip = "連続ページ"
        Viewer.Toolbar.Tools(9).ToolTip = "縮小"
        Viewer.Toolbar.Tools(10).ToolTip = "拡大"
        Viewer.Toolbar.Tools(11).ToolTip = "ズーム"
        Viewer.Toolbar.Tools(13).ToolTip = "前ページ"
        Viewer.Toolbar.Tools(14).ToolTip = "次ページ"
        Viewer.Toolbar.Tools(15).ToolTip = "現在のページ番号"
    End Sub

    ''' <summary>
    ''' Export（PDF)　ボタンの追加
    ''' </summary>
    Private Sub AddExportMenu()
        Dim ExpBtn As New Button
        ExpBtn.ImageIndex = 13
        ExpBtn.ButtonStyle = ButtonStyle.DropDown
        ExpBtn.Caption = "PDFの保存"
        ExpBtn.Id = 1000        'Viewer_ToolClick はこの Id で振り分ける
        ExpBtn.ToolTip = "PDF形式でファイルに保存を行います。"
        Viewer.Toolbar.Tools.Insert(3, ExpBtn)
    End Sub

    Private Sub Viewer_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer.ToolClick
        Try
            ' Only Id 1000 is handled here. A click on any other tool does nothing in this
            ' handler.
            Select Case e.Tool.Id
                Case 1000
                    Call Export()
            End Select
        Catch ex As Exception
            ' ToString includes the exception type and stack trace, not just the message.
            MessageBoxCust.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' 画面と同じレポートを作り直して PDF に保存する
    ''' </summary>
    Private Sub Export()
        Dim pdfDialog As New SaveFileDialog
        Dim pdf As New PdfExport
        ' A fresh report is built because the instance shown on screen was disposed in AReport.
        ' Calling NewReport again also sets _title to the same value.
        Dim R As DataDynamics.ActiveReports.ActiveReport3 = NewReport()

        Try
            With pdfDialog
                .AddExtension = True
                .DefaultExt = "pdf"
                .Filter = "PDFファイル(*.pdf)|*.pdf"
                ' The default name matches the window caption, and AddExtension appends .pdf to
                ' it.
                .FileName = _title & "[" & Date.Now.Date.ToString("yyyyMMdd") & "]"

                If .ShowDialog() = DialogResult.OK Then
                    ' The report runs only after the user confirms, so a cancelled dialog costs no
                    ' report run.
                    R.Run(False)
                    pdf.Export(R.Document, .FileName)
                Else
                    ' Leaving from inside Try still runs Finally, so all three objects are
                    ' disposed.
                    Exit Sub
                End If
            End With

        Catch ex As Exception
            MessageBoxCust.Show("PDFの保存に失敗しました。" & ControlChars.NewLine & ControlChars.NewLine & ex.Message, "PDFの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ' This skips the completion message. Finally still disposes the dialog, the report and
            ' the exporter.
            Exit Sub
        Finally
            pdfDialog.Dispose()
            R.Dispose()
            pdf.Dispose()
        End Try

        ' This line is reached only after a successful export, because both cancel and failure
        ' leave earlier.
        MessageBoxCust.Show(pdfDialog.FileName & ControlChars.NewLine & "に保存しました。", "PDFの保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
