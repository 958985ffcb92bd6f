' Shows a calculation report in an ActiveReports viewer and can save the same report as a PDF.
' Load runs four steps in a fixed order: size the form, insert the PDF button, trim and relabel
' the toolbar, then build and show the report. Both AReport and Export pick the report class the
' same way, from the main form's KariageJi flag and from which form owns this one. AReport also
' sets _title, which Export reuses as the default PDF file name.
Imports Cls.ClsCalc
Imports Cls.ClsMy
Imports DataDynamics.ActiveReports.Toolbar
Imports Gslsn08.Win.Forms
Imports DataDynamics.ActiveReports.Export
Imports DataDynamics.ActiveReports.Export.Pdf

Public Class FrmReport
	''' <summary>
	''' Read by AReport and Export for KariageJi, so the main form's shared instance must exist
	''' before this form is constructed.
	''' </summary>
	Private _IstFrmMain As FrmKariageMain										'このフォーム起動実行したフォーム
	''' <summary>
	''' Filled by AReport; Export uses it for the suggested file name, so it stays empty if AReport
	''' has not run.
	''' </summary>
	Private _title As String = ""

	''' <summary>
	''' レポート出力画面生成
	''' </summary>
	Public Sub New()
		InitializeComponent()
		_IstFrmMain = FrmKariageMain.IstFrmKariageMain	'実行フォームは必ず架線メイン
	End Sub

	Private Sub FrmReport_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		Call Setting()
		Call AddExportMenu()
		' Must come after AddExportMenu, because the fixed indices in ChangeMenu count the PDF
		' button already inserted at position 3.
		Call ChangeMenu()
		Call AReport()
	End Sub
	''' <summary>
	''' 全体的な変更をメソッドにまとめる
	''' </summary>
	Private Sub Setting()
		Me.Icon = Cls.ClsMy.MyIcon					'アイコンセット

		Dim h As Integer, w As Integer, mmh As Integer, mmw As Integer
		Dim ws As Integer, hs As Integer, capHi As Integer
		ws = SystemInformation.WorkingArea.Width()
		hs = SystemInformation.WorkingArea.Height()
		capHi = SystemInformation.CaptionHeight

		w = 1200

		'<<<<<<<使用しているモニターの大きさから使用できる最大の高さを求める>>>>>>>
		If hs > 1000 Then
			h = 960
		Else
			' Leaves 100 pixels for the taskbar and caption. For example, a 900-pixel working area
			' gives 800, and a 1080-pixel area is capped at 960.
			h = hs - 100
		End If

		With Me
			.ClientSize = New System.Drawing.Size(w, h)						'マイフォームのサイズ

			ChangeFormSize(Me, False, 869, 1186, 50, 50)				'ウィンドウサイズの保存、再取得、～％で開く
			' Manual placement is set so that the centring below is not overridden by the
			' designer's start position.
			.StartPosition = FormStartPosition.Manual
			.CenterToScreen()												'フォームをスクリーンの中心に移動する

		End With
	End Sub

	''' <summary>
	''' サイズ設定後にデータの設定を行う
	''' </summary>
	Private Sub AReport()
		Dim R As DataDynamics.ActiveReports.ActiveReport3	'帳票オブジェクト

		' Reports exist for two states, during and after the temporary lift. In the after state
		' only three owner forms get their own report, so the yaw-angle and catenary-angle owners
		' fall through to the summary list.
		If _IstFrmMain.KariageJi = True Then
			' The owner is compared by reference, and the first form that matches wins. An owner
			' that matches none, or no owner at all, gets the summary report in the final Else.
			If Not FrmKariageMain.IstFrmKariageMain Is Nothing AndAlso Me.Owner Is FrmKariageMain.IstFrmKariageMain Then
				_title = "架線施工設計計算・仮上げ(仮上げ時発生支持点張力、水平張力、弛度)"
				R = New ARptKT
			ElseIf Not FrmK_KTUSK.IstFrmK_KTUSK Is Nothing AndAlso Me.Owner Is FrmK_KTUSK.IstFrmK_KTUSK Then
				_title = "架線施工設計計算・仮上げ(仮上げ時鉄塔腕金垂直荷重の検討)"
				R = New ARptTUSK_Now
			ElseIf Not FrmK_KKDRT.IstFrmK_KKDRT Is Nothing AndAlso Me.Owner Is FrmK_KKDRT.IstFrmK_KKDRT Then
				_title = "架線施工設計計算・仮上げ(仮上げ時金車台付けロープ張力の検討)"
				R = New ARptKDRT_Now
			ElseIf Not FrmK_KKYK.IstFrmK_KKYK Is Nothing AndAlso Me.Owner Is FrmK_KKYK.IstFrmK_KKYK Then
				_title = "架線施工設計計算・仮上げ(金車横振れ角の検討)"
				R = New ARptKYK
			ElseIf Not FrmK_KKKKSK.IstFrmK_KKKKSK Is Nothing AndAlso Me.Owner Is FrmK_KKKKSK.IstFrmK_KKKKSK Then
				_title = "架線施工設計計算・仮上げ(カテナリー角、金車接触角の検討)"
				R = New ARptKKKSK
			Else
				_title = "架線施工設計計算・仮上げ(仮上げ時検討一覧)"
				R = New ARptKSNow
			End If

			' The window title ends with today's date as eight digits in brackets; Export builds
			' the default file name the same way.
			Text = _title & "[" & Date.Now.Date.ToString("yyyyMMdd") & "]"
		Else
			If Not FrmKariageMain.IstFrmKariageMain Is Nothing AndAlso Me.Owner Is FrmKariageMain.IstFrmKariageMain Then
				_title = "架線施工設計計算・仮上げ(仮上げ後発生支持点張力、水平張力、弛度)"
				R = New ARptKT
			ElseIf Not FrmK_KTUSK.IstFrmK_KTUSK Is Nothing AndAlso Me.Owner Is FrmK_KTUSK.IstFrmK_KTUSK Then
				_title = "架線施工設計計算・仮上げ(仮上げ後鉄塔腕金垂直荷重の検討)"
				R = New ARptTUSK_Aft
			ElseIf Not FrmK_KKDRT.IstFrmK_KKDRT Is Nothing AndAlso Me.Owner Is FrmK_KKDRT.IstFrmK_KKDRT Then
				_title = "架線施工設計計算・仮上げ(仮上げ後金車台付けロープ張力の検討)"
				R = New ARptKDRT_Aft
			Else
				_title = "架線施工設計計算・仮上げ(仮上げ後検討一覧)"
				R = New ARptKSAft
			End If

			Text = _title & "[" & Date.Now.Date.ToString("yyyyMMdd") & "]"
		End If

		Try
			' The document is handed to the viewer before Finally disposes the report object, so
			' disposing R does not empty the viewer.
			R.Run()

			Viewer.Document = R.Document
		Catch ex As Exception
			MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			R.Dispose()															'レポートオブジェクトを破棄
		End Try
	End Sub

	''' <summary>
	''' ボタンの変更、移動
	''' </summary>
	Private Sub ChangeMenu()
		' Tools are removed from the highest index down, so each removal leaves the lower indices
		' still to be removed unchanged.
		Viewer.Toolbar.Tools.RemoveAt(24)		'2ページ表示
		Viewer.Toolbar.Tools.RemoveAt(23)		'セパレータ
		Viewer.Toolbar.Tools.RemoveAt(22)		'目次
		Viewer.Toolbar.Tools.RemoveAt(21)		'セパレータ
		Viewer.Toolbar.Tools.RemoveAt(6)		'枠つき
		Viewer.Toolbar.Tools.RemoveAt(5)		'セパレータ
		Viewer.Toolbar.Tools.RemoveAt(1)		'ファイルを開く
		Viewer.Toolbar.Tools.RemoveAt(0)		'他名前でファイルを保存

		' These indices refer to positions after the eight removals above, not to the toolbar's
		' original layout.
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
	''' <remarks>
	''' ※Exportで不具合　
	''' 　入力仮受などがあったとき（過去実績では複合試験結果）
	''' 　帳票としては作成されるが上の値が下に、下の値が上に入力されたりする。
	''' 　（詳細は　帳票上ではセクション　　Client.autoName　で表されているので過去実績を参照のこと
	''' </remarks>
	Private Sub AddExportMenu()
		Dim ExpBtn As Button

		'以下　PDFの保存　を追加する
		ExpBtn = New Button
		ExpBtn.ImageIndex = 13
		ExpBtn.ButtonStyle = ButtonStyle.DropDown
		ExpBtn.Caption = "PDFの保存"
		' ToolClick recognises the button by this Id, so the two values must stay equal.
		ExpBtn.Id = 1000
		ExpBtn.ToolTip = "PDF形式でファイルに保存を行います。"
		Viewer.Toolbar.Tools.Insert(3, ExpBtn)	'保存(3)の下へ移動
	End Sub

	Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer.ToolClick
		Try
			' Only Id 1000 is handled here; clicks on other tools do nothing in this handler.
			Select Case e.Tool.Id
				Case 1000
					Call Export()
			End Select
		Catch ex As Exception
			MessageBoxCust.Show(ex.ToString)
		End Try
	End Sub

	Private Sub Export()
		Dim pdfDialog As New SaveFileDialog
		Dim pdf As New PdfExport
		' A new report object is built because AReport disposed its own after display; the
		' selection must match AReport so the PDF shows the same report as the viewer.
		Dim R As DataDynamics.ActiveReports.ActiveReport3	'帳票オブジェクト

		If _IstFrmMain.KariageJi = True Then
			If Not FrmKariageMain.IstFrmKariageMain Is Nothing AndAlso Me.Owner Is FrmKariageMain.IstFrmKariageMain Then
				R = New ARptKT
			ElseIf Not FrmK_KTUSK.IstFrmK_KTUSK Is Nothing AndAlso Me.Owner Is FrmK_KTUSK.IstFrmK_KTUSK Then
				R = New ARptTUSK_Now
			ElseIf Not FrmK_KKDRT.IstFrmK_KKDRT Is Nothing AndAlso Me.Owner Is FrmK_KKDRT.IstFrmK_KKDRT Then
				R = New ARptKDRT_Now
			ElseIf Not FrmK_KKYK.IstFrmK_KKYK Is Nothing AndAlso Me.Owner Is FrmK_KKYK.IstFrmK_KKYK Then
				R = New ARptKYK
			ElseIf Not FrmK_KKKKSK.IstFrmK_KKKKSK Is Nothing AndAlso Me.Owner Is FrmK_KKKKSK.IstFrmK_KKKKSK Then
				R = New ARptKKKSK
			Else
				R = New ARptKSNow
			End If
		Else
			If Not FrmKariageMain.IstFrmKariageMain Is Nothing AndAlso Me.Owner Is FrmKariageMain.IstFrmKariageMain Then
				R = New ARptKT
			ElseIf Not FrmK_KTUSK.IstFrmK_KTUSK Is Nothing AndAlso Me.Owner Is FrmK_KTUSK.IstFrmK_KTUSK Then
				R = New ARptTUSK_Aft
			ElseIf Not FrmK_KKDRT.IstFrmK_KKDRT Is Nothing AndAlso Me.Owner Is FrmK_KKDRT.IstFrmK_KKDRT Then
				R = New ARptKDRT_Aft
			Else
				R = New ARptKSAft
			End If
		End If

		Try
			With pdfDialog
				.AddExtension = True
				.DefaultExt = "pdf"
				.Filter = "PDFファイル(*.pdf)|*.pdf"

				.FileName = _title & "[" & Date.Now.Date.ToString("yyyyMMdd") & "]"

				If .ShowDialog() = DialogResult.OK Then
					' Passing False runs the report synchronously, so the document is complete
					' before it is exported.
					R.Run(False)
					pdf.Export(R.Document, .FileName)
				Else
					' On cancel, Finally still disposes the dialog, report and exporter, and the
					' success message below is skipped.
					Exit Sub
				End If
			End With

		Catch ex As Exception
			MessageBoxCust.Show("PDFの保存に失敗しました。" & ControlChars.NewLine & ControlChars.NewLine & ex.Message, "PDFの保存失敗", MessageBoxButtons.OK, MessageBoxIcon.Hand)
			Exit Sub
		Finally
			pdfDialog.Dispose()
			R.Dispose()															'レポートオブジェクトを破棄
			pdf.Dispose()
		End Try

		MessageBoxCust.Show(pdfDialog.FileName & ControlChars.NewLine & "に保存しました。", "PDFの保存完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
	End Sub
End Class
