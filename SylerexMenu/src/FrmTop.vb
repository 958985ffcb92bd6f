' Top menu form that checks a precondition, loads the master list, and launches the work screens.
' The constructor ends the process unless FrmHsck.IstFrmHaspCheck is set, then stores this form
' and shared icon and version data. On load, Setting reads the master table into lbxLineName and
' enables the work buttons only when rows exist. Each work screen gets the selected control code
' and line name, and this form stays hidden while the screen runs as a modal dialog.
' Data-maintenance dialogs that return Yes cause Setting to run again.
Imports Sylerex
Imports Kariage
Imports Cls
Imports gshsck
Imports Gslsn08.Win.Forms
Imports DMSylerexSekou
Imports DMPowerLine
Imports DMWire

Public Class FrmTop
    Inherits Gslsn08.Win.Forms.Form_Cust

    Private _ControlCode As String 'コントロールコード
    Private _LineName As String '工事件名


    ''' <summary>
    ''' Set in the constructor so other code can reach the running menu instance.
    ''' </summary>
    Public Shared Property IstFrmTop As FrmTop

    '仮上げ終了後のメッセージ有無
    Private _exitMsg As Boolean = True

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        If FrmHsck.IstFrmHaspCheck Is Nothing Then
            ' Makes the form invisible before the process ends with exit code 1, so the menu never
            ' shows.
            Me.Opacity = 0
            System.Environment.Exit(1)
        End If

        'フォームの初期値設定
        IstFrmTop = Me

        ' Shared values kept on ClsMy so other forms can reuse this application's icon and
        ' version.
        Cls.ClsMy.MyIcon = My.Resources.icon
        Cls.ClsMy.Version = My.Application.Info.Version

    End Sub


    'フォームロード
    Private Sub FrmTop_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Setting()
    End Sub

    '終了時のチェック
    Private Sub FrmTop_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If _exitMsg Then
            ' Windows shutdown and an MDI parent closing skip the prompt; only a user close asks,
            ' and any other reason closes without asking.
            Select Case e.CloseReason
                Case CloseReason.WindowsShutDown
                    Return
                Case CloseReason.MdiFormClosing
                    Return
                Case CloseReason.UserClosing
                    ' Button2 makes No the default, so pressing Enter cancels the close.
                    Dim msgResult As DialogResult = MessageBoxCust.Show("プログラムを終了してもよろしいですか？", "プログラムの終了", _
                                                                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                                                        MessageBoxDefaultButton.Button2)
                    If msgResult = Windows.Forms.DialogResult.No Then
                        '処理を中止する
                        e.Cancel = True
                        Return
                    End If
            End Select
        End If
    End Sub


#Region "共通処理"

    ''' <summary>
    ''' Runs at load and again after a maintenance dialog returns Yes, so it must be safe to repeat.
    ''' </summary>
    Private Sub Setting()
        '起動中のフォームアイコン設定
        Me.Icon = ClsMy.MyIcon

        'マスタの読込
        If Not ReadMasterTable(lbxLineName) Then
            Dim Mes As String = "バックアップファイルが存在しない為復元できませんでした。" & _
                               System.Environment.NewLine & _
                               "アプリケーションを終了します。"
            Dim Op As String = "復元の失敗"
            ' Runs only when the first read fails; on True the table is read a second time, and
            ' that result is not checked.
            If Not MdbExistent(MdbDirPath, SylerexSekouMdbName, Mes, Op) Then
                MessageBoxCust.Show("アプリケーションを終了します。", "アプリケーションの終了", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Application.Exit()
            Else
                ReadMasterTable(lbxLineName)
            End If
        End If

        'ボタンの使用可能状態設定
        BtnEnableChange()

    End Sub


    ''' <summary>
    ''' The work screens need a selected line, so an empty DtMaster disables both the buttons and
    ''' the matching menu items.
    ''' </summary>
    Private Sub BtnEnableChange()
        '工事件名が一件もない場合使用不可
        If DtMaster.Rows.Count = 0 Then
            btnSylerex.Enabled = False '延線
            tspSylerex.Enabled = False

            btnKariage.Enabled = False '仮上げ
            tspKariage.Enabled = False
        Else
            btnSylerex.Enabled = True '延線
            tspSylerex.Enabled = True
            btnKariage.Enabled = True '仮上げ
            tspKariage.Enabled = True
        End If
    End Sub

#End Region


#Region "コマンドボタン処理"

    '終了ボタンクリック
    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub


    '延線ボタンクリック
    Private Sub btnSylerex_Click(sender As System.Object, e As System.EventArgs) Handles btnSylerex.Click
        SylerexLoad()
    End Sub
    Private Sub SylerexLoad()
        ' The code comes from the list's bound value, but the name comes from DtMaster by
        ' SelectedIndex. This only matches when list order equals DtMaster row order, for example
        ' list item 2 and row 2.
        _ControlCode = lbxLineName.SelectedValue.ToString
        _LineName = DtMaster.Rows(lbxLineName.SelectedIndex).Item("LineName").ToString

        Dim frm As New Sylerex.FrmSylerexMain(_ControlCode, _LineName)
        ' Finally disposes the dialog and shows the menu again even if the dialog throws.
        Try
            Me.Visible = False
            frm.ShowDialog(Me)
        Finally
            frm.Dispose()
            Me.Visible = True
        End Try
    End Sub


    '仮上げボタンクリック
    Private Sub btnKariage_Click(sender As System.Object, e As System.EventArgs) Handles btnKariage.Click
        KariageLoad()
    End Sub
    ''' <summary>
    ''' Same pattern as SylerexLoad, but for the other work screen.
    ''' </summary>
    Private Sub KariageLoad()
        _ControlCode = lbxLineName.SelectedValue.ToString
        _LineName = DtMaster.Rows(lbxLineName.SelectedIndex).Item("LineName").ToString

        Dim frm As New Kariage.FrmKariageMain(_ControlCode, _LineName)
        Try
            Me.Visible = False
            frm.ShowDialog(Me)
        Finally
            frm.Dispose()
            Me.Visible = True
        End Try
    End Sub


#End Region


#Region "MENU処理"


    Private Sub tspExit_Click(sender As Object, e As EventArgs) Handles tspExit.Click
        '終了ボタンクリック
        Me.Close()
    End Sub

    Private Sub tsmVerInfo_Click(sender As Object, e As EventArgs) Handles tsmVerInfo.Click
        'バージョン情報
        Cls.ClsMsp.VersionInformation()
    End Sub

    Private Sub tspSylerex_Click(sender As Object, e As EventArgs) Handles tspSylerex.Click
        '延線
        SylerexLoad()
    End Sub

    Private Sub tspKariage_Click(sender As Object, e As EventArgs) Handles tspKariage.Click
        '仮上げ
        KariageLoad()
    End Sub


    '工事マスタデータメンテナンスメニュー
    Private Sub tspSylerexMainte_Click(sender As System.Object, e As System.EventArgs) Handles tspSylerexMainte.Click, btnSylerexMainte.Click
        ' Handles both the menu item and the button. ClsMsp.SylerexDataMainte runs the form and
        ' returns its DialogResult.
        Dim formSylerex As New DMSylerexSekou.FrmSylerexTop
        Dim result As DialogResult = ClsMsp.SylerexDataMainte(formSylerex)
        ' Yes means master data changed, so the list and the button states are rebuilt.
        If result = Windows.Forms.DialogResult.Yes Then
            'メンテナンスがあった場合、マスタテーブルを再読込
            Setting()
        End If
    End Sub

    '電力線マスタデータメンテナンスメニュー
    Private Sub tspPowerLineMainte_Click(sender As Object, e As EventArgs) Handles tspPowerLineMainte.Click
        Dim formPowerLine As New DMPowerLine.FrmPowerLineDataMainte
        Dim result As DialogResult = ClsMsp.PowerLinewDataMainte(formPowerLine)
        If result = Windows.Forms.DialogResult.Yes Then
        End If
    End Sub


    'ワイヤ・ロープマスタデータメンテナンスメニュー
    Private Sub tspWireMainte_Click(sender As Object, e As EventArgs) Handles tspWireMainte.Click
        ' The wire maintenance form is passed to ClsMsp.WireDataMainte, which returns the dialog
        ' result.
        Dim formWire As New DMWire.FrmWireMainte
        Dim result As DialogResult = ClsMsp.WireDataMainte(formWire)
        If result = Windows.Forms.DialogResult.Yes Then
        End If
    End Sub
#End Region

End Class
