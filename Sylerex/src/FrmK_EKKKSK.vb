''' <summary>
''' Computes the catenary and pulley-contact angle results from the main form's tables, shows each
''' column's maximum and the tower numbers where the extremes occur, and lists every row in a grid.
''' On load, Setting places the form where FrmKS sits, then CalcKatenary fills _dtKatenary and calls
''' DgvKKKSKSetting to bind and format the grid. The constructor stores the instance in a shared
''' field so other code can read PrintTani and a copy of the results through DtKatenary. Closing
''' either returns to FrmKS through PrefMove, which sets _Pref, or asks whether to exit the whole
''' application.
''' </summary>
Public Class FrmK_EKKKSK

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' Each new instance overwrites the shared field, so IstFrmK_KKKSK refers to the most
        ' recently constructed form, even before its Load has run.
        _IstFrmK_KKKSK = Me

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        If My.Settings.tani = True Then
            rdoSi.Checked = True
            Me.gbxKatenary.Text &= "【SI単位系[kN]】"
        Else
            rdoCgs.Checked = True
            Me.gbxKatenary.Text &= "【CGS単位系[kgf]】"
        End If
    End Sub

    '初期値設定
    Private _dtKatenary As New DataTable

    'PrefMove判定用
    Private _Pref As Boolean = False

#Region "Public"
    ''' <summary>
    ''' Nothing in this class clears this field when the form closes.
    ''' </summary>
    Private Shared _IstFrmK_KKKSK As FrmK_EKKKSK
    Public Shared ReadOnly Property IstFrmK_KKKSK() As FrmK_EKKKSK
        Get
            Return _IstFrmK_KKKSK
        End Get
    End Property

    '印刷単位（trueの場合SI単位系,falseの場合CGS単位系）
    Public ReadOnly Property PrintTani() As Boolean
        Get
            ' Reads the radio button at call time, so a selection changed after construction
            ' decides the print unit rather than My.Settings.tani.
            Return Me.rdoSi.Checked
        End Get
    End Property

    Public ReadOnly Property DtKatenary() As DataTable
        Get
            ' Callers get a copy, so changes they make do not reach the table bound to the grid;
            ' before Load runs, this is the empty initial table.
            Return _dtKatenary.Copy
        End Get
    End Property

#End Region

    Private Sub FrmK_KKKSK_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Setting()
        ' CalcKatenary must follow Setting and also binds the grid itself, so no separate grid
        ' setup is needed here.
        CalcKatenary()
    End Sub

#Region "Control Setting"

    Private Sub CalcKatenary()

        ' All inputs come from the main form's shared instance, which must already hold its tables
        ' when this form loads.
        Dim F As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain

        '延線時のカテナリー計算
        _dtKatenary = Cls.ClsCalc.CalcKatenaryKSessyokuKaku(F.DtSylerex, F.DtSekkeiJyouken02, F.DtSekkeiJyouken03.Rows(0), F.DtShijitenHosei)

        'Maxの表示
        lblAlphaH1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("ARH1"), True).ToString("0.00")
        ' Each label shows ScopeMaxValue of one result column with the True flag, formatted to two
        ' decimals; for example, 12.3456 is shown as 12.35.
        lblAlphaH2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("ARH2"), True).ToString("0.00")
        lblAlphaHMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("ARH"), True).ToString("0.00")
        lblFaiHMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("FIH"), True).ToString("0.00")
        lblAlphaT1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("ART1"), True).ToString("0.00")
        lblAlphaT2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("ART2"), True).ToString("0.00")
        lblAlphaTMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("ART"), True).ToString("0.00")
        lblFaiTMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKatenary.Columns("FIT"), True).ToString("0.00")

        Dim index As Integer

        '最小カテナリー角発生鉄塔を表示
        index = Cls.ClsMy.ScopeMaxValueIndex(_dtKatenary.Columns("ARH"), False)
        ' The returned index is a row position in _dtKatenary, so the tower number is read from
        ' that same row's No column; the False flag differs from the True used for the
        ' contact-angle columns below.
        lblMinKatenaryHTettou.Text = "・・・・・ No." & _dtKatenary.Rows(index).Item("No").ToString

        index = Cls.ClsMy.ScopeMaxValueIndex(_dtKatenary.Columns("ART"), False)
        lblMinKatenaryTTettou.Text = "・・・・・ No." & _dtKatenary.Rows(index).Item("No").ToString


        '最大金車接触角発生鉄塔を表示
        index = Cls.ClsMy.ScopeMaxValueIndex(_dtKatenary.Columns("FIH"), True)
        lblKinsyaSKakuHTettou.Text = "・・・・・ No." & _dtKatenary.Rows(index).Item("No").ToString

        index = Cls.ClsMy.ScopeMaxValueIndex(_dtKatenary.Columns("FIT"), True)
        lblKinsyaSKakuTTettou.Text = "・・・・・ No." & _dtKatenary.Rows(index).Item("No").ToString

        Dim dtMST As DataTable

        '引き・付け通過時の表記変更
        dtMST = F.DtWireFullName
        ' Row 0 of the wire table describes the pulling side and row 1 the attached side, so the
        ' table needs at least two rows; when WD is neither value, the labels keep their designer
        ' text.
        If dtMST.Rows(0).Item("WD").ToString = "ロープ" Then
            lblHikiTsuukaji.Text = "<<[引] " & dtMST.Rows(0).Item("サイズ").ToString & "mmロープ通過時>>"
            lblColumnHikiTsuukaji.Text = "引き " & dtMST.Rows(0).Item("サイズ").ToString & "mmロープ通過時"
        ElseIf dtMST.Rows(0).Item("WD").ToString = "電力線" Then
            lblHikiTsuukaji.Text = "<<[引] " & dtMST.Rows(0).Item("サイズ").ToString & "mm² 電力線通過時>>"
            lblColumnHikiTsuukaji.Text = "引き " & dtMST.Rows(0).Item("サイズ").ToString & "mm² 電力線通過時"
        End If

        If dtMST.Rows(1).Item("WD").ToString = "ロープ" Then
            lblTsukeTsuukaji.Text = "<<[付] " & dtMST.Rows(1).Item("サイズ").ToString & "mmロープ通過時>>"
            lblColumnTsukeTsuukaji.Text = "付け " & dtMST.Rows(1).Item("サイズ").ToString & "mmロープ通過時"
        ElseIf dtMST.Rows(1).Item("WD").ToString = "電力線" Then
            lblTsukeTsuukaji.Text = "<<[付] " & dtMST.Rows(1).Item("サイズ").ToString & "mm² 電力線通過時>>"
            lblColumnTsukeTsuukaji.Text = "付け " & dtMST.Rows(1).Item("サイズ").ToString & "mm² 電力線通過時"
        End If

        ' Binding runs last so the grid shows the table just calculated above.
        DgvKKKSKSetting()

    End Sub
#End Region


#Region "基本設定"
    Private Sub Setting()

        Me.Icon = Cls.ClsMy.MyIcon
        ' The form opens exactly over FrmKS, which the Shown handler then hides, so the switch
        ' looks like a page change in one window.
        Me.Location = FrmKS.IstFrmKS.Location

    End Sub

    Private Sub DgvKKKSKSetting()
        With dgvKatenary
            '列の設定
            .DataSource = _dtKatenary
            '選択色の変更
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(255, 244, 254)


            ' Widths are chosen by header: No gets 70 pixels, FIT fills the remaining width, and
            ' every other column gets 73.
            For i As Integer = 0 To .Columns.Count - 1
                If .Columns(i).HeaderText = "No" Then
                    .Columns(i).Width = 70
                ElseIf .Columns(i).HeaderText = "FIT" Then
                    .Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Else
                    .Columns(i).Width = 73
                End If
            Next

            ' Every column except No ends up with two decimals and right alignment; the named
            ' branches give the same result as the Else branch.
            For i As Integer = 0 To .Columns.Count - 1
                If .Columns(i).HeaderText = "ARH" Then
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf .Columns(i).HeaderText = "FIH" Then
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf .Columns(i).HeaderText = "ART" Then
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf .Columns(i).HeaderText = "FIT" Then
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf .Columns(i).HeaderText = "No" Then
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next

            ' ARH1, ARH2, ARH and FIH get a light blue background, No keeps the grid default, and
            ' all other columns get light yellow.
            For i As Integer = 0 To .Columns.Count - 1
                If .Columns(i).HeaderText = "ARH1" OrElse _
                    .Columns(i).HeaderText = "ARH2" OrElse _
                    .Columns(i).HeaderText = "ARH" OrElse _
                    .Columns(i).HeaderText = "FIH" Then
                    .Columns(i).DefaultCellStyle.BackColor = Color.FromArgb(227, 252, 255)
                ElseIf .Columns(i).HeaderText = "No" Then
                    Continue For
                Else
                    .Columns(i).DefaultCellStyle.BackColor = Color.FromArgb(254, 253, 233)
                End If
            Next

        End With

    End Sub

#End Region

#Region "終了・画面遷移"

    '終了メソッド
    Private Sub FrmKS_FormClosing(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                    Handles Me.FormClosing

        ' The prompt is skipped when leaving through PrefMove or once exit has been confirmed;
        ' setting AppExit before Application.Exit makes this check false when the exit closes the
        ' form again, so the user is not asked twice.
        If Not _Pref AndAlso Not Cls.ClsMy.AppExit Then
            Dim ret As DialogResult = _
                Gslsn08.Win.Forms.MessageBoxCust.Show _
                ("プログラムを終了します。よろしいですか？", _
                 "プログラムの終了", _
                 MessageBoxButtons.YesNo, _
                 MessageBoxIcon.Question, _
                 MessageBoxDefaultButton.Button2)

            If ret = Windows.Forms.DialogResult.Yes Then
                Cls.ClsMy.AppExit = True
                Application.Exit()
            ElseIf ret = Windows.Forms.DialogResult.No Then
                ' Only No cancels the close; any other dialog result lets the form close without
                ' exiting the application.
                e.Cancel = True
            End If
        End If
    End Sub
    '非表示画面終了メソッド
    Private Sub FrmKS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' FrmKS is hidden only after this form is on screen, so there is no moment with neither
        ' window visible.
        FrmKS.IstFrmKS.Visible = False

    End Sub

    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
        PrefMove()
    End Sub

    ''' <summary>
    ''' _Pref is set before Close so FormClosing skips the exit prompt; with visible False, this
    ''' form closes and FrmKS stays hidden.
    ''' </summary>
    Public Sub PrefMove(Optional ByVal visible As Boolean = True)
        _Pref = True
        If visible Then
            FrmKS.IstFrmKS.Location = Me.Location
            FrmKS.IstFrmKS.Visible = visible
        End If
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        ' The report form is shown modally with this form as owner and is disposed in Finally
        ' whether showing it succeeds or throws.
        Dim frmRpt As New FrmReport
        Try
            frmRpt.ShowDialog(Me)
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show _
                ("印刷に失敗しました。" & Environment.NewLine & ex.Message, _
                 "印刷", _
                 MessageBoxButtons.OK, _
                 MessageBoxIcon.Error)
            Exit Sub
        Finally
            frmRpt.Dispose()
        End Try
    End Sub
#End Region
End Class
