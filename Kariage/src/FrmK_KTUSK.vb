' Shows, tower by tower, the vertical load on the tower arm, either during the temporary lift with
' no wind or after it in strong wind, as chosen by the main form's KariageJi flag. Load places the
' form, then builds a CGS result table from the main form's data and copies it into an SI table.
' It fills the maximum labels and the grid in the unit from My.Settings.tani. Shown hides the
' preceding form (FrmKSNow or FrmKSAft), and the Pre button restores it. The shared property
' exposes the latest instance, and the indexer hands out copies of either table.
Imports Cls.ClsMy
Imports Cls.ClsCalc
Public Class FrmK_KTUSK
    ''' <summary>
    ''' The CGS result table. It is replaced by CalcTettouUdeganeSuiKajyuu, so before Load runs the
    ''' indexer returns copies of these empty tables.
    ''' </summary>
    Dim _dtKTUSK_Cgs As New DataTable
    Dim _dtKTUSK_Si As New DataTable
    Dim _IstMain As FrmKariageMain
    Dim _IstKSNow As FrmKSNow
    Dim _IstKSAft As FrmKSAft
    ''' <summary>
    ''' Set by each constructor to the newest instance and never cleared when the form closes.
    ''' </summary>
    Private Shared _IstFrmK_KTUSK As FrmK_KTUSK

    ''' <summary>
    ''' Set True only by btnPre_Click, so that FormClosing skips the exit prompt when the user goes
    ''' back to the previous form.
    ''' </summary>
    Private _Pref As Boolean = False

    '----------------------------------------
    '-- フォームのコンストラクタ
    '----------------------------------------
    Public Sub New()
        InitializeComponent()
        ' The instance is recorded before Load runs, so other forms can reach it as soon as it is
        ' constructed.
        _IstFrmK_KTUSK = Me

        ' The main form must already exist. Only one of _IstKSNow and _IstKSAft is assigned, and
        ' the other stays Nothing, so every later use tests KariageJi again to pick the same one.
        _IstMain = FrmKariageMain.IstFrmKariageMain
        Dim sTani As String
        ' A True setting means the SI unit. The radio buttons only seed PrintTani; the labels,
        ' maximums and grid always follow the setting itself.
        If My.Settings.tani Then
            rdoSi.Checked = True
            sTani = "【SI単位系[kN]】"
        Else
            rdoCgs.Checked = True
            sTani = "【CGS単位系[kgf]】"
        End If
        lblColumnVw.Text = "電力線重量による" & Environment.NewLine & _
                           "垂直荷重 " & MyIIF(My.Settings.tani, "[kN]", "[kgf]") & Environment.NewLine & _
                           "(Vw)"
        lblVw.Text = "（Vw：電力線重量による垂直荷重" & MyIIF(My.Settings.tani, "（kN）", "（kgf）")
        If _IstMain.KariageJi Then
            _IstKSNow = FrmKSNow.IstFrmKSNow
            ' This panel holds the wind and elasticity values, which are filled only in the
            ' post-lift branch of the calculation.
            pnlKariageGo.Visible = False
            Me.Text = "架線施工設計計算・仮上げ(仮上げ時の鉄塔腕金に加わる垂直荷重（無風時）)"
            gbxKTUSK.Text = "仮上げ時の鉄塔腕金に加わる垂直荷重（無風時）" & sTani
            lblV.Text = "V：全垂直荷重" & MyIIF(My.Settings.tani, "(kN)", "（kgf）")
            lblVt.Text = "（Vt：仮上げ時水平張力による垂直分力" & MyIIF(My.Settings.tani, "(kN）)", "（kgf）)")
            lblColumnVt.Text = "仮上げ時水平張力" & Environment.NewLine & _
                               "による垂直分力 " & MyIIF(My.Settings.tani, "[kN]", "[kgf]") & Environment.NewLine & _
                               "(Vt)"
            lblColumnV.Text = "全垂直荷重" & Environment.NewLine & _
                               MyIIF(My.Settings.tani, "[kN]", "[kgf]") & Environment.NewLine & _
                               "(V)"
        Else
            _IstKSAft = FrmKSAft.IstFrmAft
            Me.Text = "架線施工設計計算・仮上げ(仮上げ後の鉄塔腕金に加わる垂直荷重（強風時）)"
            gbxKTUSK.Text = "仮上げ後の鉄塔腕金に加わる垂直荷重（強風時）" & sTani
            lblV.Text = "V：腕金に加わる垂直荷重" & MyIIF(My.Settings.tani, "（kN）", "（kgf）")
            lblVt.Text = "（Vt：仮上げ後の張力による垂直荷重" & MyIIF(My.Settings.tani, "（kN）", "（kgf））")
            lblColumnVt.Text = "仮上げ後の張力に" & Environment.NewLine & _
                               "よる垂直荷重 " & MyIIF(My.Settings.tani, "[kN]", "[kgf]") & Environment.NewLine & _
                               "(Vt)"
            lblColumnV.Text = "腕金に加わる垂直荷重" & Environment.NewLine & _
                               MyIIF(My.Settings.tani, "[kN]", "[kgf]") & Environment.NewLine & _
                               "(V)"
        End If
        lblVShiki.Text = "V = Vw + Vt + KG + SG " & MyIIF(My.Settings.tani, "[kN]", "[kgf]")
    End Sub

    Public Shared ReadOnly Property IstFrmK_KTUSK() As FrmK_KTUSK
        Get
            Return _IstFrmK_KTUSK
        End Get
    End Property

    '----------------------------------------
    '-- 設定された単位の取得
    '----------------------------------------
    Public ReadOnly Property PrintTani() As Boolean
        Get
            ' The user may change this radio button after Load, so the returned unit can differ
            ' from the unit the grid shows.
            Return rdoSi.Checked 'SI単位系ならTrue
        End Get
    End Property

    '----------------------------------------
    '-- 鉄塔腕金に加わる垂直荷重
    '----------------------------------------
    Default Public ReadOnly Property DtUdeganeSuiKajyuu(ByVal si As Boolean) As DataTable
        Get
            ' Copies are returned so callers cannot alter the form's tables. Both tables exist
            ' whichever unit is displayed.
            If si Then
                Return _dtKTUSK_Si.Copy
            End If
            Return _dtKTUSK_Cgs.Copy
        End Get
    End Property

    '----------------------------------------
    '-- 計算処理
    '----------------------------------------
    Private Sub FrmK_KTUSK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '---- 設定
        Setting()

        '---- 計算
        CalcTettouUdeganeSuiKajyuu()
    End Sub

    '----------------------------------------
    '-- 仮上げ時(後)の鉄塔腕金に加わる垂直荷重の計算
    '----------------------------------------
    Private Sub CalcTettouUdeganeSuiKajyuu()
        '---- 仮上げ時(後)の鉄塔腕金に加わる垂直荷重の計算
        With _IstMain
            ' Both calculations take the CGS lift table DtKariage(False), the first rows of DtS01
            ' and DtS02, and DtShijitenHosei. The post-lift case also takes the wind pressure from
            ' FrmKSAft.
            If _IstMain.KariageJi Then
                _dtKTUSK_Cgs = CalcKariageJiSuiKajyuu(.DtKariage(False), .DtS01.Rows(0), .DtS02.Rows(0), .DtShijitenHosei)
            Else
                _dtKTUSK_Cgs = CalcKariageGoSuiKajyuu(.DtKariage(False), .DtS01.Rows(0), .DtS02.Rows(0), .DtShijitenHosei, _IstKSAft.WindPre)

            End If
        End With

        'Siデータの作成
        _dtKTUSK_Si = _dtKTUSK_Cgs.Copy
        'Si単位系変換(行ループ　＋　例外処理)
        For i As Integer = 1 To _dtKTUSK_Si.Rows.Count - 2
            _dtKTUSK_Si.Rows(i).Item("Vw") = TaniTrans(Convert.ToDecimal(_dtKTUSK_Si.Rows(i).Item("Vw")), TaniTrans_Type.Cgs_Si)
            _dtKTUSK_Si.Rows(i).Item("Vt") = TaniTrans(Convert.ToDecimal(_dtKTUSK_Si.Rows(i).Item("Vt")), TaniTrans_Type.Cgs_Si)
            _dtKTUSK_Si.Rows(i).Item("V") = TaniTrans(Convert.ToDecimal(_dtKTUSK_Si.Rows(i).Item("V")), TaniTrans_Type.Cgs_Si)
        Next

        '---- 値の設定
        If My.Settings.tani Then
            ' SI maximums are shown to four decimals and CGS maximums to two, matching the grid
            ' formats set in DgvKTUSKSetting.
            lblVwMax.Text = ScopeMaxValue(_dtKTUSK_Si.Columns("Vw"), True).ToString("0.0000")
            lblVtMax.Text = ScopeMaxValue(_dtKTUSK_Si.Columns("Vt"), True).ToString("0.0000")
            lblV1Max.Text = ScopeMaxValue(_dtKTUSK_Si.Columns("V"), True).ToString("0.0000")
        Else
            lblVwMax.Text = ScopeMaxValue(_dtKTUSK_Cgs.Columns("Vw"), True).ToString("0.00")
            lblVtMax.Text = ScopeMaxValue(_dtKTUSK_Cgs.Columns("Vt"), True).ToString("0.00")
            lblV1Max.Text = ScopeMaxValue(_dtKTUSK_Cgs.Columns("V"), True).ToString("0.00")
        End If

        If Not _IstMain.KariageJi Then

            lblSouteiMaxWindValue.Text = _IstKSAft.WindPre.ToString & " m/sec"

            ' The 電力線 cell of DtS01's first row is assigned directly to a DataRow, so that cell
            ' must hold a DataRow object.
            Dim dr As DataRow = _IstMain.DtS01.Rows(0).Item("電力線")
            If My.Settings.tani Then
                lblPLDanseiKeisuuValue.Text = dr.Item("弾性係数_SI").ToString & " kN/mm²"
            Else
                lblPLDanseiKeisuuValue.Text = dr.Item("弾性係数_CGS").ToString & " × 10³ kgf/mm²"
            End If
        End If

        ' The row index comes from the CGS V column and then reads the tower number from that same
        ' row.
        Dim index As Integer = ScopeMaxValueIndex(_dtKTUSK_Cgs.Columns("V"), True)
        lblMaxSKajyuuTettouValue.Text = "No." & _dtKTUSK_Cgs.Rows(index).Item("鉄塔番号").ToString
        ' Both weights are labelled in kg whatever unit is set.
        lblKinsyaWeightValue.Text = Convert.ToDecimal(_IstMain.DtS01.Rows(0).Item("使用金車重量")).ToString & "(kg)"
        lblSagyouinWeightValue.Text = Convert.ToDecimal(_IstMain.DtS01.Rows(0).Item("作業員重量")).ToString & "(kg)"

        ' These values are taken as they stand from the main form.
        lblArmValue.Text = _IstMain.KariageArm
        lblKariageHoukouValue.Text = _IstMain.KariageHoukou

        '---- DGVの設定
        DgvKTUSKSetting()
    End Sub

#Region "フォームの設定"
    '----------------------------------------
    '-- フォームの設定
    '----------------------------------------
    Private Sub Setting()
        ' The form opens where the preceding form stood, so the swap between the two forms appears
        ' in place.
        Icon = MyIcon

        If _IstMain.KariageJi Then
            Location = _IstKSNow.Location
        Else
            Location = _IstKSAft.Location
        End If
    End Sub

    '----------------------------------------
    '-- DGVの設定
    '----------------------------------------
    Private Sub DgvKTUSKSetting()
        With dgvKTUSK
            If My.Settings.tani Then
                ' The grid binds to the table itself, not a copy. The table matches the unit used
                ' for the maximum labels.
                .DataSource = _dtKTUSK_Si
            Else
                .DataSource = _dtKTUSK_Cgs
            End If

            .DefaultCellStyle.SelectionForeColor = Color.Black
            ' A light cyan selection with black text.
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))

            .Columns("鉄塔番号").Width = 70
            .Columns("Vw").Width = 126
            .Columns("Vt").Width = 126
            ' The V column takes whatever width remains after the fixed widths.
            .Columns("V").AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
            For i As Integer = 0 To .Columns.Count - 1
                ' The tower number column is only centred. Every other column gets the unit's
                ' number format and right alignment.
                If .Columns(i).HeaderText = "鉄塔番号" Then
                    .Columns(i).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
                    Continue For
                End If
                If My.Settings.tani Then
                    .Columns(i).DefaultCellStyle.Format = "0.0000"
                Else
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                End If
                .Columns(i).DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
            Next
        End With
    End Sub
#End Region

    Private Sub FrmK_KTUSK_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when the close did not come from the Pre button and no exit is
        ' under way. AppExit is set before Application.Exit, so forms that close during the exit
        ' do not ask again.
        If _Pref = False AndAlso
           AppExit = False Then
            Dim ret As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了します。よろしいですか？", "プログラムの終了", _
                                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                                   MessageBoxDefaultButton.Button2)
            If ret = Windows.Forms.DialogResult.Yes Then
                AppExit = True
                Application.Exit()
            ElseIf ret = Windows.Forms.DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FrmK_KTUSK_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If _IstMain.KariageJi Then
            ' The preceding form is hidden only once this one is on screen, so there is no moment
            ' when neither form is visible.
            _IstKSNow.Visible = False
        Else
            _IstKSAft.Visible = False
        End If
    End Sub

#Region "ボタンクリック時の動作"
    '各種検討時ボタン
    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
        ' The flag must be set before Close, or FormClosing would offer to end the program. The
        ' preceding form takes this form's location, mirroring Setting.
        _Pref = True
        If _IstMain.KariageJi Then
            _IstKSNow.Location = Me.Location
            _IstKSNow.Visible = True
        Else
            _IstKSAft.Location = Me.Location
            _IstKSAft.Visible = True
        End If
        Me.Close()
    End Sub

    '印刷ボタン
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frm As New FrmReport
        Try
            ' The report opens modally. Any exception raised while it runs is reported with its
            ' message, and Dispose in Finally releases the form, because ShowDialog does not
            ' dispose it.
            frm.ShowDialog(Me)
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", _
                                                  MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            frm.Dispose()
        End Try
    End Sub

#End Region

End Class
