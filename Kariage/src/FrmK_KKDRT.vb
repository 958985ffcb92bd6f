''' <summary>
''' Computes and shows, per tower, the V, H and G values from ClsCalc for either the during-lift (no
''' wind) or the after-lift (strong wind) case, chosen by the main form's KariageJi flag. It then
''' checks a selected rope's breaking load against the largest G as a safety factor. On Load,
''' Setting positions the form and binds the rope combo; CalcKinsyaDaitsukeRopeT builds the kgf
''' table and its kN copy, fills the labels, and finally runs CalcDRopeAnzenritsu and
''' DgvKKDRTSetting. After load, combo changes rerun only the safety check. Results leave the form
''' as copies through its properties, and the shared _WireIndex keeps the rope choice for the next
''' instance after going back.
''' </summary>
Public Class FrmK_KKDRT
#Region "＜宣言部＞"
    Private _dtKKDRT_Cgs As New DataTable　　'台付けロープ張力算出結果テーブル(F_D_ROPE_T(Σ))検索用(単位:kgf)
    Private _dtKKDRT_Si As New DataTable　　 '台付けロープ張力算出結果テーブル(F_D_ROPE_T(Σ))表示用(単位:kN)
    ''' <summary>
    ''' Rope catalogue taken from the main form; it is both the combo's data source and the table
    ''' that CalcDRopeAnzenritsu indexes by combo position.
    ''' </summary>
    Private _dtWire As DataTable
    ''' <summary>
    ''' Holds two rows that are filled on every safety check: row 0 has CGS values and row 1 has SI
    ''' values.
    ''' </summary>
    Private _dtAnritsu As New DataTable      '選択した情報テーブル出力用
    Private _IstMain As FrmKariageMain
    ''' <summary>
    ''' Only the one of _IstKSNow and _IstKSAft that matches KariageJi is assigned in the
    ''' constructor, and the other stays Nothing, so every use of them is gated on the same flag.
    ''' </summary>
    Private _IstKSNow As FrmKSNow  'フォームのインスタンス
    Private _IstKSAft As FrmKSAft  'フォームのインスタンス
    Private _gMax_Cgs As Decimal                       '金車台付けロープ張力Gmax値(単位：kgf)
    Private _gMax_Si As Decimal                        '金車台付けロープ張力Gmax値(単位：KN)
    Private Shared _IstFrmK_KKDRT As FrmK_KKDRT  'フォームのインスタンス
    ''' <summary>
    ''' Shared, so it outlives this form; it is written only when going back with btnPre and read by
    ''' Setting when the next instance loads.
    ''' </summary>
    Private Shared _WireIndex As Integer

    Private _safety As Boolean = False               '安全率チェック結果
    ''' <summary>
    ''' True while Load runs, so that binding the combo does not trigger a safety check before the
    ''' Gmax values exist.
    ''' </summary>
    Private _LoadingFlag As Boolean = False          'フォームロード中フラグ
    ''' <summary>
    ''' Set before Close so that FormClosing treats the close as navigation rather than quitting the
    ''' program.
    ''' </summary>
    Private _Pref As Boolean = False                 '左へ矢印ボタンをクリック
#End Region
#Region "＜コンストラクタ＞"
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmK_KKDRT = Me
        ' Registered statically before anything else, so other code can reach this instance as
        ' soon as it is constructed.
        _IstMain = FrmKariageMain.IstFrmKariageMain
        _dtWire = _IstMain.DtWire

        Dim strTani As String
        '単位判別
        If My.Settings.tani = True Then
            rdoSi.Checked = True
            strTani = "【SI単位系[kN]】"
            lblColumnV.Text = lblColumnV.Text.Replace("kgf", "kN")
            lblColumnH.Text = lblColumnH.Text.Replace("kgf", "kN")
            lblColumnG.Text = lblColumnG.Text.Replace("kgf", "kN")
            lblG.Text = lblG.Text.Replace("kgf", "kN")
            lblV.Text = lblV.Text.Replace("kgf", "kN")
            lblH.Text = lblH.Text.Replace("kgf", "kN")
        Else
            rdoCgs.Checked = True
            strTani = "【CGS単位系[kgf]】"
        End If

        ' The "@", "@1" and "@2" placeholders in the designer texts are filled with the
        ' during-lift or after-lift wording, and the matching previous form is captured.
        If _IstMain.KariageJi Then
            _IstKSNow = FrmKSNow.IstFrmKSNow
            pnlKariageGo.Visible = False
            Me.Text = Me.Text.Replace("@1", "時").Replace("@2", "無")
            gpbKKDRT.Text = "仮上げ時金車台付けロープ張力の検討（無風時）" + strTani
            lblV.Text = lblV.Text.Replace("@", "時")
            lblH.Text = lblH.Text.Replace("@", "時")
            lblColumnV.Text = lblColumnV.Text.Replace("@", "時")
            lblColumnH.Text = lblColumnH.Text.Replace("@", "時")
        Else
            _IstKSAft = FrmKSAft.IstFrmAft
            Me.Text = Me.Text.Replace("@1", "後").Replace("@2", "強")
            gpbKKDRT.Text = "仮上げ後金車台付けロープ張力の検討（強風時）" + strTani
            lblV.Text = lblV.Text.Replace("@", "後")
            lblH.Text = lblH.Text.Replace("@", "後")
            lblColumnV.Text = lblColumnV.Text.Replace("@", "後")
            lblColumnH.Text = lblColumnH.Text.Replace("@", "後")
        End If

        '安全率出力用データテーブル用の設定
        _dtAnritsu.Columns.Add("金車台付けロープ(安)", GetType(String))
        _dtAnritsu.Columns.Add("金車台付けロープの切断荷重(安)", GetType(Decimal))
        _dtAnritsu.Columns.Add("最大金車台付けロープ張力(安)", GetType(Decimal))
        _dtAnritsu.Columns.Add("金車台付けロープ安全率(安)", GetType(Decimal))
        ' Two empty rows are added in advance because CalcDRopeAnzenritsu writes into rows 0 and 1
        ' by index and never adds rows.
        _dtAnritsu.Rows.Add() 'cgs
        _dtAnritsu.Rows.Add() 'si

    End Sub

#End Region

#Region "プロパティ"
    Public Shared ReadOnly Property IstFrmK_KKDRT() As FrmK_KKDRT
        Get
            Return _IstFrmK_KKDRT
        End Get
    End Property

    Public ReadOnly Property PrintTani() As Boolean
        Get
            Return rdoSi.Checked
        End Get
    End Property

    ''' <summary>
    ''' Default indexed property: a True argument gives the kN table and False gives the kgf table,
    ''' each as a copy, so callers cannot change the grid's data.
    ''' </summary>
    Default Public ReadOnly Property DtKinsyaDRopeT(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return _dtKKDRT_Si.Copy
            Else
                Return _dtKKDRT_Cgs.Copy
            End If
        End Get
    End Property

    Public Shared ReadOnly Property WireIndex() As Integer
        Get
            Return _WireIndex
        End Get
    End Property

    Public ReadOnly Property DtAnritsuData() As DataTable
        Get
            Return _dtAnritsu.Copy
        End Get
    End Property

    ReadOnly Property Safety() As Boolean
        Get
            Return _safety
        End Get
    End Property

#End Region

#Region "Click"

    '＜左へ矢印ボタン＞================================================================================
    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
        ' Must be set before Close so that the closing handler skips the exit prompt.
        _Pref = True

        '前の画面を表示
        If _IstMain.KariageJi Then
            ' The previous form takes this form's position, so the window appears not to move.
            ' FrmK_KKDRT_Shown does the reverse hiding when this form opens.
            _IstKSNow.Location = Me.Location
            _IstKSNow.Visible = True
        Else
            _IstKSAft.Location = Me.Location
            _IstKSAft.Visible = True
        End If

        _WireIndex = cmbWire.SelectedIndex
        'フォームを閉じる
        Me.Close()
    End Sub

    '＜印刷ボタン＞======================================================================================
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim Report As New FrmReport

        Try
            ' Shown modally with this form as owner. The button is only enabled when the last
            ' safety check passed.
            Call Report.ShowDialog(Me)

        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show( _
                "印刷に失敗しました。" & Environment.NewLine & ex.Message, _
                "印刷", _
                System.Windows.Forms.MessageBoxButtons.OK, _
                System.Windows.Forms.MessageBoxIcon.Error)
        Finally
            Report.Dispose()
        End Try
    End Sub

#End Region

#Region "＜ロード・初期化メソッド＞"

    '＜ロード時処理＞====================================================================================
    Private Sub FrmK_KKDRT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Because the flag is on for both calls, binding the combo in Setting does not reach
        ' CalcDRopeAnzenritsu through the change handler. That method is instead called once,
        ' explicitly, at the end of CalcKinsyaDaitsukeRopeT after _gMax_Cgs and _gMax_Si are set.
        _LoadingFlag = True

        '初期設定処理
        Call Setting()

        '台付けロープ張力テーブル取得
        Call CalcKinsyaDaitsukeRopeT()

        _LoadingFlag = False
    End Sub

    '＜フォーム初期設定関数＞================================================================================
    Private Sub Setting()
        'フォームアイコンを指定
        Me.Icon = Cls.ClsMy.MyIcon

        'フォームの位置指定
        If _IstMain.KariageJi Then
            Me.Location = _IstKSNow.Location
        Else
            Me.Location = _IstKSAft.Location
        End If

        'ワイヤーコンボボックスの初期設定
        With cmbWire
            .DataSource = _dtWire
            .DisplayMember = "合成種別名"
            .ValueMember = "切断荷重_CGS"

            ' A remembered index beyond the current table falls back to the first rope. For
            ' example, a saved index 5 with a 4-row table selects 0.
            If _WireIndex > _dtWire.Rows.Count - 1 Then
                .SelectedIndex = 0
            Else
                .SelectedIndex = _WireIndex
            End If
        End With

    End Sub

    '＜台付けロープ張力計算関数＞========================================================================
    Private Sub CalcKinsyaDaitsukeRopeT()

        '--- 計算関数呼出し(遷移元にて単位系は混ぜない) ---
        If _IstMain.KariageJi Then      '仮上げ時（無風時）
            ' Both branches pass the same main-form inputs; only the after-lift case adds the wind
            ' value from FrmKSAft. The result is always treated as kgf.
            _dtKKDRT_Cgs = Cls.ClsCalc.CalcKariageJiKinsyaDaitsukeRopeT(_IstMain(False), _IstMain.DtS01.Rows(0), _IstMain.DtS02.Rows(0), _IstMain.DtShijitenHosei)
        Else                            '仮上げ後（強風時）
            _dtKKDRT_Cgs = Cls.ClsCalc.CalcKariageGoKinsyaDaitsukeRopeT(_IstMain(False), _IstMain.DtS01.Rows(0), _IstMain.DtS02.Rows(0), _IstMain.DtShijitenHosei, _IstKSAft.WindPre)
        End If
        ' The kN table starts as a copy, so the kgf table stays untouched for the maximum search
        ' and the tower-number lookup below.
        _dtKKDRT_Si = _dtKKDRT_Cgs.Copy()

        Dim intI As Integer
        ' Only rows 1 through Count-2 are converted to kN: the first and last rows are the (D) and
        ' (E) label rows, which hold no V, H or G.
        For intI = 1 To _dtKKDRT_Si.Rows.Count - 2
            _dtKKDRT_Si.Rows(intI)("V") = Cls.ClsMy.TaniTrans(Convert.ToDecimal(_dtKKDRT_Si.Rows(intI)("V")), Cls.ClsMy.TaniTrans_Type.KtoK)
            _dtKKDRT_Si.Rows(intI)("H") = Cls.ClsMy.TaniTrans(Convert.ToDecimal(_dtKKDRT_Si.Rows(intI)("H")), Cls.ClsMy.TaniTrans_Type.KtoK)
            _dtKKDRT_Si.Rows(intI)("G") = Cls.ClsMy.TaniTrans(Convert.ToDecimal(_dtKKDRT_Si.Rows(intI)("G")), Cls.ClsMy.TaniTrans_Type.KtoK)
        Next

        'gmaxの丸め処理
        _gMax_Cgs = Cls.ClsMy.MyRound(Cls.ClsMy.ScopeMaxValue(_dtKKDRT_Cgs.Columns("G"), True), 2, False, "")
        _gMax_Si = Cls.ClsMy.MyRound(Cls.ClsMy.ScopeMaxValue(_dtKKDRT_Si.Columns("G"), True), 4, False, "")

        '単位により表示桁数を指定
        If My.Settings.tani Then  'SI単位の精度は小数点第4位まで
            Me.lblVMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKKDRT_Si.Columns("V"), True).ToString("0.0000")
            Me.lblHMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKKDRT_Si.Columns("H"), True).ToString("0.0000")
            Me.lblGMax.Text = _gMax_Si.ToString
        Else     'CGS単位は元が小数点第1位までのため、小数点第2位固定
            Me.lblVMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKKDRT_Cgs.Columns("V"), True).ToString("0.00")
            Me.lblHMax.Text = Cls.ClsMy.ScopeMaxValue(_dtKKDRT_Cgs.Columns("H"), True).ToString("0.00")
            Me.lblGMax.Text = _gMax_Cgs.ToString
        End If

        '想定最大風速(強風時のみ)
        If _IstMain.KariageJi = False Then
            Me.lblSouteiMaxWindValue.Text = _IstKSAft.WindPre.ToString & " m/sec"
            ' The 電力線 field of the first DtS01 row is itself used as a DataRow, and its elastic
            ' modulus is shown in the active unit system.
            Dim dr As DataRow = _IstMain.DtS01.Rows(0)("電力線")
            'SI単位系
            If My.Settings.tani = True Then
                Dim strSi As String
                strSi = dr("弾性係数_SI").ToString
                Me.lblPLDanseiKeisuuValue.Text = strSi & " kN/mm²"
            Else
                'CGS単位系
                Dim strCgs As String
                strCgs = dr("弾性係数_CGS").ToString
                Me.lblPLDanseiKeisuuValue.Text = strCgs & " × 10³ kgf/mm²"
            End If
        End If

        '最大台付けロープ張力発生鉄塔番号
        Dim maxT As Integer
        ' The index of the largest G is searched in the kgf table, and the same row index gives
        ' the tower number that is shown.
        maxT = Cls.ClsMy.ScopeMaxValueIndex(_dtKKDRT_Cgs.Columns("G"), True)
        Me.lblMaxDRopeTTettouValue.Text = "No." & _dtKKDRT_Cgs.Rows(maxT)("鉄塔番号").ToString

        '金車重量
        Me.lblKinsyaWeightValue.Text = Convert.ToDecimal(_IstMain.DtS01.Rows(0)("使用金車重量")).ToString & "(kg)"

        ' 仮上げアーム
        Me.lblArmValue.Text = _IstMain.KariageArm

        ' 仮上げ方向
        Me.lblKariageHoukouValue.Text = _IstMain.KariageHoukou

        'メソッド：台付けロープ安全率(ｸﾞﾘｯﾌﾟの安全率)計算
        Call CalcDRopeAnzenritsu(_IstMain)

        'データグリッドの設定
        Call DgvKKDRTSetting()

    End Sub

    '＜金車台付けロープ安全率計算処理メソッド＞==========================================================
    Private Sub CalcDRopeAnzenritsu(ByVal frmMain As FrmKariageMain)

        ' Both unit versions are always computed, and both are stored in _dtAnritsu, whatever unit
        ' is active; the settings only choose which one is displayed and judged.
        Dim sfCgs As Decimal = 0        '安全率計算値
        Dim sfSi As Decimal = 0        '安全率計算値(si)

        '安全率
        '台付けロープの切断荷重
        '(最大)台付けロープ張力(Gmax)

        '--- 検索用テーブルより得る情報 ---
        Dim SFg As Decimal       '金車コードの安全率:フォーム表示用変数にセット(instance)
        SFg = Convert.ToDecimal(frmMain.DtS01.Rows(0)("金車コードの安全率"))


        '--- 金車台付けロープの切断荷重(cgs:kgf) ---
        Dim T As Decimal        '金車台付けロープの切断荷重:フォーム表示用変数にセット
        ' Indexing _dtWire by the combo's position is valid because Setting binds the combo
        ' directly to _dtWire.
        T = Convert.ToDecimal(_dtWire.Rows(cmbWire.SelectedIndex)("切断荷重_CGS"))

        '--- 金車台付けロープの切断荷重(si:kN) ---
        Dim TSi As Decimal        '金車台付けロープの切断荷重:フォーム表示用変数にセット
        TSi = Convert.ToDecimal(_dtWire.Rows(cmbWire.SelectedIndex)("切断荷重_SI"))

        '単位により表示を変更
        Me.lblRopeSKajyuuValue.Text = Cls.ClsMy.MyIIF(My.Settings.tani, TSi.ToString & " [kN]", T.ToString & " [kgf]")

        '値を表示
        Me.lblKDRopeMaxTValue.Text = "Gmax = " & Cls.ClsMy.MyIIF(My.Settings.tani, _gMax_Si.ToString & " [kN]", _gMax_Cgs.ToString & " [kgf]")

        '--- 計算 ---
        sfCgs = Cls.ClsMy.MyRound(Convert.ToDecimal(T / _gMax_Cgs), 2, False, "")      'cgs
        sfSi = Cls.ClsMy.MyRound(Convert.ToDecimal(TSi / _gMax_Si), 2, False, "")     'si

        '--- 計算値をフォームに表示 ---
        Me.lblAnritsuValue.Text = Cls.ClsMy.MyIIF(My.Settings.tani, sfSi.ToString, sfCgs.ToString)

        '--- 安全率の判定 ---
        '判定するデータで切り替え
        If (Cls.ClsMy.MyIIF(My.Settings.tani, sfSi, sfCgs) >= SFg) Then
            Me.lblResult.Text = "sf = " & Cls.ClsMy.MyIIF(My.Settings.tani, sfSi.ToString, sfCgs.ToString) _
            & " ≧ " & SFg.ToString & " ・・・OK"
            Me.lblResult.ForeColor = Color.Blue
            Me.btnPrint.Enabled = True
            _safety = True
        Else
            Me.lblResult.Text = "sf = " & Cls.ClsMy.MyIIF(My.Settings.tani, sfSi.ToString, sfCgs.ToString) _
            & " < " & SFg.ToString & " ・・・Not OK"
            Me.lblResult.ForeColor = Color.Red
            Me.btnPrint.Enabled = False
            _safety = False
        End If

        ' Row 0 (CGS) and row 1 (SI) are overwritten together, so DtAnritsuData always reflects
        ' the rope selected most recently.
        _dtAnritsu.Rows(0)("金車台付けロープ(安)") = _dtWire.Rows(cmbWire.SelectedIndex)("合成種別名")
        _dtAnritsu.Rows(0)("金車台付けロープの切断荷重(安)") = T
        _dtAnritsu.Rows(0)("最大金車台付けロープ張力(安)") = _gMax_Cgs
        _dtAnritsu.Rows(0)("金車台付けロープ安全率(安)") = sfCgs

        _dtAnritsu.Rows(1)("金車台付けロープ(安)") = _dtWire.Rows(cmbWire.SelectedIndex)("合成種別名")
        _dtAnritsu.Rows(1)("金車台付けロープの切断荷重(安)") = TSi
        _dtAnritsu.Rows(1)("最大金車台付けロープ張力(安)") = _gMax_Si
        _dtAnritsu.Rows(1)("金車台付けロープ安全率(安)") = sfSi

    End Sub

    '＜金車台付けロープ選択時安全率再計算＞================================================================================
    Private Sub cmbWire_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbWire.SelectedIndexChanged

        ' Skipped during Load, because the Gmax values used by the division are not yet computed
        ' at that point.
        If _LoadingFlag = False Then
            'メソッド：台付けロープ安全率(ｸﾞﾘｯﾌﾟの安全率)再計算
            Call CalcDRopeAnzenritsu(_IstMain)
        End If

    End Sub

    '＜グリッド初期設定関数＞==========================================================================
    Private Sub DgvKKDRTSetting()
        With dgvKKDRT
            '表示データの設定
            If My.Settings.tani Then  'SI単位
                ' The grid binds to the live table rather than a copy. The kN version already
                ' holds the converted V, H and G.
                .DataSource = _dtKKDRT_Si
            Else
                .DataSource = _dtKKDRT_Cgs
            End If

            '選択時の色
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)

            '列幅
            .Columns("鉄塔番号").Width = 70

            .Columns("V").Width = 126
            .Columns("H").Width = 126
            .Columns("G").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Dim intI As Integer
            ' Every column except the tower number is right-aligned and formatted to the unit's
            ' precision, the same 4 or 2 decimals used for the maximum labels.
            For intI = 0 To .Columns.Count - 1
                If .Columns(intI).HeaderText = "鉄塔番号" Then
                    .Columns(intI).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    '単位により表示桁数を指定
                    If My.Settings.tani Then
                        .Columns(intI).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(intI).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(intI).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next
        End With
    End Sub

#End Region

#Region "＜Shownイベント＞"
    '戻り部
    Private Sub FrmK_KKDRT_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' The exit prompt appears only for a close that is not navigation and before the program
        ' has started exiting. Setting AppExit before Application.Exit stops the other forms that
        ' close as a result from asking again.
        If _Pref = False AndAlso Cls.ClsMy.AppExit = False Then

            '"YesNo"ダイアログを表示する
            Dim result As System.Windows.Forms.DialogResult = _
                Gslsn08.Win.Forms.MessageBoxCust.Show( _
                "プログラムを終了します。よろしいですか？", _
                "プログラムの終了", _
                System.Windows.Forms.MessageBoxButtons.YesNo, _
                System.Windows.Forms.MessageBoxIcon.Question, _
                System.Windows.Forms.MessageBoxDefaultButton.Button2)
            '何が選択されたか調べる
            If result = DialogResult.Yes Then
                Cls.ClsMy.AppExit = True
                Application.Exit()
            ElseIf result = DialogResult.No Then
                ' Answering No cancels only this close, so the form stays open.
                e.Cancel = True  'アプリケーションの終了をキャンセル
            End If
        End If

    End Sub

    Private Sub FrmK_KKDRT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        '前の画面を非表示
        If _IstMain.KariageJi Then
            ' The previous form is hidden only once this one is on screen, so no moment passes
            ' with neither form visible.
            _IstKSNow.Visible = False
        Else
            _IstKSAft.Visible = False
        End If
    End Sub
#End Region

End Class
