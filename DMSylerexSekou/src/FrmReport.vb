' Shows a report built from a copied data table in an ActiveReports viewer and lets the user save
' the same report as a PDF. On load the form sizes itself, adds a PDF toolbar button, trims and
' relabels the stock toolbar, then runs the report into the viewer. The order of these load steps
' matters because the toolbar index positions assume the PDF button is already inserted. Clicking
' the added button re-creates the report from the stored table, line name and count, and exports
' it to a file chosen in a save dialog.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Export.Pdf
Imports DataDynamics.ActiveReports.Toolbar
Imports Gslsn08.Win.Forms

Public Class FrmReport
    Private _TettouCount As Integer
    Private _LineName As String
    Private _dtReportTable As New DataTable

    Public Sub New(ByVal dt As DataTable, ByVal lineName As String, ByVal tettouCount As Integer)
        InitializeComponent()

        ' DataTable.Copy takes both structure and rows, so later edits to the caller's table do
        ' not change what this form prints or exports.
        _dtReportTable = dt.Copy
        _TettouCount = tettouCount
        _LineName = lineName
    End Sub

    Private Sub FrmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Setting()
        Call AddExportMenu()
        Call ChangeMenu()
        Call AReport()
    End Sub

    '各種設定
    Private Sub Setting()
        Me.Icon = My.Resources.icon

        Dim WindowWidth As Integer
        Dim WindowHeight As Integer
        Dim WorkAreaWidth As Integer = SystemInformation.WorkingArea.Width
        Dim WorkAreaHeight As Integer = SystemInformation.WorkingArea.Height
        Dim CaptionHeight As Integer = SystemInformation.CaptionHeight


        ' Width is fixed, while height follows the work area: above 1000 it is 960, otherwise the
        ' area minus 100, so a work area of 900 gives 800.
        WindowWidth = 1200
        If WorkAreaHeight > 1000 Then
            WindowHeight = 960
        Else
            WindowHeight = WorkAreaHeight - 100
        End If


        Me.ClientSize = New System.Drawing.Size(WindowWidth, WindowHeight)
        Call ChangeFormSize(Me, False, 869, 1186, 50, 50)        'Form自体のサイズ
        ' Manual start position followed by CenterToScreen centers the window using the size just
        ' set.
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.CenterToScreen()
    End Sub

    'Reportの生成
    Private Sub AReport()
        'インスタンス
        Dim ActiveReportTest As RptSylerexSekouMain         '←レポート名

        ' The title gets the line name plus today's date as eight digits in year-month-day order.
        ActiveReportTest = New RptSylerexSekouMain(_dtReportTable, _LineName, _TettouCount)
        Me.Text = "延線施工データ (" & _LineName & "[" & Date.Now.Date.ToString("yyyyMMdd") & "])"

        '実行
        Try
            ActiveReportTest.Run()

            '取得したDocumentの要素をvieweに展開
            Me.Viewer1.Document = ActiveReportTest.Document

        Catch ex As Exception
            MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The report is disposed even after a successful run; only its Document stays with the
            ' viewer, so Export has to build a new report instance.
            ActiveReportTest.Dispose()

        End Try
    End Sub

    'メニューの変更
    Private Sub ChangeMenu()
        '非表示にするAcitveRepotr既存メニュー
        Me.Viewer1.Toolbar.Tools.RemoveAt(24)  'ダイレクトPDF
        ' Removal runs from the highest index down so each RemoveAt does not shift the positions
        ' still to be removed. These indices count the PDF button that AddExportMenu has already
        ' inserted at position 3.
        Me.Viewer1.Toolbar.Tools.RemoveAt(23)  'ダイレクトWord
        Me.Viewer1.Toolbar.Tools.RemoveAt(22)  'ダイレクトExcel
        Me.Viewer1.Toolbar.Tools.RemoveAt(21)  'エクスポート
        Me.Viewer1.Toolbar.Tools.RemoveAt(6)   '連続ページ
        Me.Viewer1.Toolbar.Tools.RemoveAt(5)   '複数ページ
        Me.Viewer1.Toolbar.Tools.RemoveAt(1)   '印刷設定
        Me.Viewer1.Toolbar.Tools.RemoveAt(0)   'ファイルを開く(印刷)

        'メニュー名の変更
        Me.Viewer1.Toolbar.Tools(0).Caption = "印刷"     'A4P
        Me.Viewer1.Toolbar.Tools(0).ToolTip = "印刷"     'A4P

        Me.Viewer1.Toolbar.Tools(3).ToolTip = "検索"     '検索
        Me.Viewer1.Toolbar.Tools(5).ToolTip = "単一ページ"     '単一ページ
        Me.Viewer1.Toolbar.Tools(6).ToolTip = "複数ページ"     '連続ページ
        Me.Viewer1.Toolbar.Tools(7).ToolTip = "連続ページ"     '複数ページ

        Me.Viewer1.Toolbar.Tools(9).ToolTip = "縮小"     '縮小
        Me.Viewer1.Toolbar.Tools(10).ToolTip = "拡大"     '拡大
        Me.Viewer1.Toolbar.Tools(11).ToolTip = "ズーム"     'ズーム

        Me.Viewer1.Toolbar.Tools(13).ToolTip = "前ページ"     '前ページ
        Me.Viewer1.Toolbar.Tools(14).ToolTip = "次ページ"     '次ページ
        Me.Viewer1.Toolbar.Tools(15).ToolTip = "現在のページ番号"     '現在のページ番号/総ページ数

    End Sub

    'Exportボタンの追加（PDF)
    Private Sub AddExportMenu()
        Dim PDF1 As New Toolbar.Button()

        PDF1.ImageIndex = 13
        PDF1.ButtonStyle = Toolbar.ButtonStyle.ToolbarButtonButton
        PDF1.Caption = "PDFの保存"
        ' Viewer1_ToolClick recognizes this button only by the Id 1000, so both values must stay
        ' the same.
        PDF1.Id = 1000
        PDF1.ToolTip = "PDF形式でファイルに保存を行います。"
        ' Position 3 is counted before ChangeMenu removes tools; after it removes indices 1 and 0,
        ' the button ends up at position 1.
        Me.Viewer1.Toolbar.Tools.Insert(3, PDF1)
    End Sub

    'ボタンイベント
    Private Sub Viewer1_ToolClick(ByVal sender As System.Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        '追加したメニューのClickイベント処理
        Try
            Select Case e.Tool.Id()
                Case 1000
                    Call Export()
            End Select
        Catch ex As System.Exception
            MessageBoxCust.Show(ex.ToString())
        End Try
    End Sub

    'PDF保存
    Private Sub Export()
        Dim sfdlg As New SaveFileDialog
        Dim rpt As New RptSylerexSekouMain(_dtReportTable, _LineName, _TettouCount)
        Dim report As New PdfExport()

        ' Returning on cancel or on error still runs the Finally disposals, and both paths skip
        ' the completion message at the end.
        Try
            sfdlg.AddExtension = True
            sfdlg.DefaultExt = "pdf"
            sfdlg.Filter = "PDFファイル(*.pdf)|*.pdf"
            sfdlg.FileName = _LineName & "[" & Date.Now.Date.ToString("yyyyMMdd") & "]"

            '保存ダイアログを開く
            '保存をキャンセルした場合
            If sfdlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If

            rpt.Run(False)
            report.Export(rpt.Document, sfdlg.FileName)

        Catch ex As Exception
            MessageBoxCust.Show("PDFの保存に失敗しました。" & Environment.NewLine & Environment.NewLine & ex.Message, _
                                "PDFの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        Finally
            sfdlg.Dispose()
            rpt.Dispose()
            report.Dispose()
        End Try

        ' This is reached only when the export did not fail. SaveFileDialog.FileName is read here
        ' after Dispose was called on the dialog in Finally.
        MessageBoxCust.Show(sfdlg.FileName & Environment.NewLine & "に保存しました。", _
                            "PDFの保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
