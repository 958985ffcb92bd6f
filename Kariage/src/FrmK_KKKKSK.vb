' Shows the catenary-angle and pulley-contact-angle study at pulling tension for the current
' calculation conditions. On load it does three things: it builds the result table from the main
' form's data, puts column maxima and the tower numbers with the extreme α and φ into labels, and
' binds the table to the grid. The form takes the place of the current-conditions form. It opens
' at that form's position, hides it once shown, and on the back button moves it here and shows it
' again before closing. Closing any other way asks whether to quit the whole program.
Imports Cls.ClsMy
Imports Cls.ClsCalc
Imports Gslsn08.Win.Forms


Public Class FrmK_KKKKSK
    Private _dtKKKKSK As New DataTable  '仮上げ時カテナリー角、金車接触角データテーブル
    Private _IstMain As FrmKariageMain  'フォームのインスタンス
    Private _IstKSNow As FrmKSNow        '現在の計算条件のフォームインスタンス
    ''' <summary>
    ''' Overwritten by each new instance, so it always refers to the most recently constructed form.
    ''' </summary>
    Private Shared _IstFrmK_KKKKSK As FrmK_KKKKSK
    ''' <summary>
    ''' Set only by the back button just before Close, so FormClosing can tell navigation from a
    ''' user close and skip the quit prompt.
    ''' </summary>
    Private _Pref As Boolean = False          '各種検討(前のフォーム)ボタンが押されたのか、×ボタンを押されたのかを判断するためのフラグ

    'このフォームのインスタンス
    Public Shared ReadOnly Property IstFrmK_KKKKSK() As FrmK_KKKKSK
        Get
            Return _IstFrmK_KKKKSK
        End Get
    End Property
    '印刷帳票のCGS単位系・SI単位系フラグのプロパティ
    Public ReadOnly Property PrintTani() As Boolean
        Get
            ' Reports the radio button state, so the print unit follows the user's current choice
            ' rather than the saved setting.
            Return rdoSi.Checked
        End Get
    End Property

    Public ReadOnly Property DtKatenaryKinsyaSKaku() As DataTable
        Get
            ' Returns a copy so callers cannot alter the table the grid is bound to.
            Return _dtKKKKSK.Copy
        End Get
    End Property
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        '最初の処理
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        _IstFrmK_KKKKSK = Me            'インスタンスの定義
        ' Both instances are read once here, so the main form and the current-conditions form must
        ' already exist when this form is constructed.
        _IstMain = FrmKariageMain.IstFrmKariageMain
        _IstKSNow = FrmKSNow.IstFrmKSNow


        ' The unit caption is appended with &=, so the designer's group box text stays as the
        ' prefix.
        If My.Settings.tani = True Then         'SI単位系
            rdoSi.Checked = True
            gbxKKKKSK.Text &= "【SI単位系[kN]】"
        Else                                    'CGS単位系
            rdoCgs.Checked = True
            gbxKKKKSK.Text &= "【CGS単位系[kgf]】"
        End If
    End Sub
#Region "フォームイベント"
    ''' <summary>
    '''ロード時に呼ばれるプロシージャ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmK_KKKKSK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'コントロール・変数の初期設定
        Setting()

        'カテナリー角・金車接触角の検討（引張り張力でのカテナリー角）
        CalcKatenaryKinsyaSKaku()

    End Sub
    ''' <summary>
    ''' コントロールの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Setting()
        ' Copying the current-conditions form's position makes this form appear exactly over it;
        ' Shown then hides that form.
        Icon = ClsMy.MyIcon

        '■最初のフォームの位置を格納(起動しているメニューフォームの座標を取得)
        Location = _IstKSNow.Location
    End Sub
    ''' <summary>
    ''' カテナリー角・金車接触角の検討（引張り張力でのカテナリー角）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcKatenaryKinsyaSKaku()
        'カテナリー角・金車接触角の検討（引張り張力でのカテナリー角）データテーブル作成
        _dtKKKKSK = CalcKatenaryKinsyaYHureKaku(_IstMain(False), _IstMain.DtS01.Rows(0), _IstMain.DtS02.Rows(0), _IstMain.DtShijitenHosei)

        '各項目列の最大値の表示
        'αd
        lblAlphaDMax.Text = ScopeMaxValue(_dtKKKKSK.Columns("αd"), True).ToString("0.00")
        'αe
        lblAlphaEMax.Text = ScopeMaxValue(_dtKKKKSK.Columns("αe"), True).ToString("0.00")
        'α
        lblAlphaMax.Text = ScopeMaxValue(_dtKKKKSK.Columns("α"), True).ToString("0.00")
        'φ
        lblFaiMax.Text = ScopeMaxValue(_dtKKKKSK.Columns("φ"), True).ToString("0.00")

        '最小カテナリー角の取得範囲の初期値(第１条件)---START----------------------
        Dim nS As Integer '取得開始行
        Dim nE As Integer '取得終了行
        '【取得開始行】
        '   ⅰ)仮上げ方向が”上り”の場合---->最初(始点)
        '   ⅱ)仮上げ方向が”下り”の場合---->仮上げ開始径間番号の1行目
        '【取得終了行】
        '   ⅰ)仮上げ方向が”上り”の場合---->仮上げ開始径間番号+1行目
        '   ⅱ)仮上げ方向が”下り”の場合---->最後(終点)
        If Convert.ToInt32(_IstMain.DtS02.Rows(0)("仮上げ方向")) = 0 Then
            ' Direction 0 searches from the row at the start span number to the last row; any
            ' other direction searches from row 0 to the row before it. With start span 3 and 10
            ' rows, direction 0 gives rows 3 to 9 and another value gives rows 0 to 2.
            nS = Convert.ToInt32(_IstMain.DtS02.Rows(0)("仮上げ開始径間番号"))
            nE = _dtKKKKSK.Rows.Count - 1
        Else
            nS = 0
            nE = Convert.ToInt32(_IstMain.DtS02.Rows(0)("仮上げ開始径間番号")) - 1
        End If

        ' Uses the range overload with False, unlike the whole-column call for φ below, which
        ' passes True.
        Dim nRowIdxMin As Integer
        '第一条件の範囲でαの最小値の行番号を取得
        nRowIdxMin = ScopeMaxValueIndex(_dtKKKKSK.Columns("α"), nS, nE, False)

        '最小カテナリー角の表示
        lblMinKatenaryTettouValue.Text = "No." & _dtKKKKSK.Rows(nRowIdxMin)("鉄塔番号").ToString()
        '最小カテナリー角の取得範囲の初期値(第１条件)---END------------------------

        '最大金車接触角はカテナリー角のように範囲を狭めず全鉄塔範囲から検討
        Dim nRowIdxMax As Integer            '最大金車接触角となる行番号
        '全範囲における金車接触前角最大値の行番号を取得
        nRowIdxMax = ScopeMaxValueIndex(_dtKKKKSK.Columns("φ"), True)

        '最大金車接触角の表示
        lblMaxKinsyaSessyokuTettouValue.Text = "No." & _dtKKKKSK.Rows(nRowIdxMax)("鉄塔番号").ToString()

        '金車重量
        lblKinsyaWeightValue.Text = Convert.ToDecimal(_IstMain.DtS01.Rows(0)("使用金車重量")).ToString() & "(kg)"

        '仮上げアーム・方向
        lblArmValue.Text = _IstMain.KariageArm
        lblKariageHoukouValue.Text = _IstMain.KariageHoukou
        ' Binding is done last, after the table has been rebuilt and the labels filled.
        DgvKKKKSK()
    End Sub
    '''<summary>
    ''' カテナリー角・金車接触角の検討（引張り張力でのカテナリー角）　時のデータグリッドビュー設定プロシージャ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DgvKKKKSK()
        'カテナリー角・金車接触角の検討（引張り張力でのカテナリー角）データテーブル DataGridView(dgvKKYK)にデータソースとしてセットし、設定を行う
        With dgvKKYK
            ' The widths below look columns up by name, so the calculation must produce columns
            ' named 鉄塔番号, αd, αe, α and φ.
            .DataSource = _dtKKKKSK

            'セルの選択色を水色にする
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)

            'セルの幅を指定
            .Columns("鉄塔番号").Width = 70
            .Columns("αd").Width = 100
            .Columns("αe").Width = 100
            .Columns("α").Width = 100
            .Columns("φ").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            '全列位置設定
            For i As Integer = 0 To .Columns.Count - 1
                ' Header text is compared because it defaults to the bound column name. Every
                ' column other than the tower number is treated as numeric and shown with two
                ' decimals.
                If .Columns(i).HeaderText = "鉄塔番号" Then
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next
        End With
    End Sub

    ''' <summary>
    '''閉じるときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmK_KKKKSK_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' AppExit is set before Application.Exit, so the FormClosing events that the exit raises
        ' on open forms do not prompt again.
        If _Pref = False AndAlso AppExit = False Then
            Dim btn As DialogResult = MessageBoxCust.Show("プログラムを終了します。よろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If btn = System.Windows.Forms.DialogResult.Yes Then
                AppExit = True
                Application.Exit()
            ElseIf btn = System.Windows.Forms.DialogResult.No Then
                ' Cancelling keeps the form open. A result other than Yes or No leaves the close
                ' to proceed.
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' 表示されたら
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmK_KKKKSK_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        _IstKSNow.Visible = False
    End Sub
    ''' <summary>
    ''' 各種検討ボタンを押したとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
        _Pref = True            '推移したことをセット
        ' Passes this form's current position back so the previous form reappears where the user
        ' left this one.
        _IstKSNow.Location = Location
        _IstKSNow.Visible = True
        Me.Close()
    End Sub
#End Region
    ''' <summary>
    ''' 印刷ボタンが押されたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim ist As New FrmReport                '帳票用フォームを定義
        Try
            ist.ShowDialog(Me)                  '帳票用フォームをモーダルで起動
        Catch ex As Exception
            MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here
            ' whether printing succeeds or fails.
            ist.Dispose()                       '帳票用フォーム、リソースの解放
        End Try
    End Sub

End Class
