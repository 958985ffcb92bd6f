' Shows a per-tower table of vertical load V, horizontal lateral load H and η for temporary
' lifting. The table comes from CalcKariagejiKinsyaYokohureKaku, fed with data held by the main
' form, and is displayed in kgf or kN depending on the unit setting. On Load, Setting places the
' form over the previous screen, and CalcKinsyaYokohureKaku builds a CGS table and an SI copy,
' fills the summary labels and binds the grid. The back button reopens the previous form. Any
' other close offers to exit the whole application, and the print button opens the report form.
Imports Cls
Imports Cls.ClsCalc

#Region "FrmK_KKYK"
Public Class FrmK_KKYK
#Region " Field "
    '**********************************************************************************
    '*                              フィールドの定義
    '**********************************************************************************
    '----DataTable---------------------------
    Private _dtKKYK_Cgs As New DataTable
    ''' <summary>
    ''' Both tables are replaced in CalcKinsyaYokohureKaku; the SI one is a copy of the CGS one with
    ''' V and H converted from kgf to kN.
    ''' </summary>
    Private _dtKKYK_Si As New DataTable   '金車横振れ角の検討DataTable
    '----Form--------------------------------
    Private _IstMain As FrmKariageMain
    Private _IstKSNow As FrmKSNow
    ''' <summary>
    ''' Refers to the most recently constructed instance and is returned by IstFrmK_KKYK.
    ''' </summary>
    Private Shared _IstFrmK_KKYK As FrmK_KKYK
    '----その他------------------------------
    Private _Pref As Boolean = False
#End Region

#Region " Initialize "
    '**********************************************************************************
    '*                              コンストラクタ
    '**********************************************************************************
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        '自身のインスタンス
        _IstFrmK_KKYK = Me

        ' Both forms must already have published their shared instances before this constructor
        ' runs; otherwise later accesses such as _IstKSNow.Location throw NullReferenceException.
        Me._IstMain = FrmKariageMain.IstFrmKariageMain
        Me._IstKSNow = FrmKSNow.IstFrmKSNow

        ' tani = True selects SI (kN) labels and radio button; otherwise CGS (kgf) is used.
        If My.Settings.tani = True Then
            Me.rdoSi.Checked = True
            ' Appends the unit to the designer caption instead of replacing it.
            Me.gbxKTUSK.Text += "【SI単位系[kN]】"
            Me.lblColumnV.Text = "仮上げ時垂直荷重" & Environment.NewLine & _
                                    "[kN]" & Environment.NewLine & _
                                    "（V）"

            Me.lblColumnH.Text = "仮上げ時水平横荷重" & Environment.NewLine & _
                                    "[kN]" & Environment.NewLine & _
                                    "（H）"
            Me.lblVw.Text = "（V ： 仮上げ時垂直荷重（kN））"
            Me.lblVt.Text = "（H ： 仮上げ時水平横荷重（kN））"
        Else
            Me.rdoCgs.Checked = True
            Me.gbxKTUSK.Text += "【CGS単位系[kgf]】"
            Me.lblColumnV.Text = "仮上げ時垂直荷重" & Environment.NewLine & _
                                    "[kgf]" & Environment.NewLine & _
                                    "（V）"

            Me.lblColumnH.Text = "仮上げ時水平横荷重" & Environment.NewLine & _
                                    "[kgf]" & Environment.NewLine & _
                                    "（H）"
            Me.lblVw.Text = "（V ： 仮上げ時垂直荷重（kgf））"
            Me.lblVt.Text = "（H ： 仮上げ時水平横荷重（kgf））"
        End If
    End Sub
#End Region

#Region " Property "
    '**********************************************************************************
    '*                              プロパティ定義
    '**********************************************************************************
    Public Shared ReadOnly Property IstFrmK_KKYK() As FrmK_KKYK
        Get
            Return _IstFrmK_KKYK
        End Get
    End Property

    Public ReadOnly Property PrintTani() As Boolean
        Get
            ' Follows the radio button the user can change, not the saved tani setting used for
            ' display.
            Return Me.rdoSi.Checked
        End Get
    End Property

    'si = True　　 SI単位系
    'si = Falseの時CGS単位系
    Default Public ReadOnly Property DtKinsyaYokohureKaku(ByVal si As Boolean) As DataTable
        Get
            ' Callers receive copies, so changes they make do not reach the tables bound to the
            ' grid.
            If si Then
                Return Me._dtKKYK_Si.Copy
            Else
                Return Me._dtKKYK_Cgs.Copy
            End If
        End Get
    End Property

#End Region

#Region " Events "
    '**********************************************************************************
    '*                              イベント
    '**********************************************************************************
    Private Sub FrmK_KKYK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setting must come first so the form is positioned before the tables and grid are filled.
        Call Setting()

        Call CalcKinsyaYokohureKaku()

    End Sub

    Private Sub FrmK_KKYK_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A close started by the back button skips the prompt entirely.
        If Me._Pref = False Then
            ' AppExit is set before Application.Exit, so the closings it triggers in open forms do
            ' not ask again.
            If ClsMy.AppExit = False Then
                Dim ret As Windows.Forms.DialogResult
                ret = Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了します。よろしいですか？", _
                                                            "プログラムの終了", _
                                                            MessageBoxButtons.YesNo, _
                                                            MessageBoxIcon.Question, _
                                                            MessageBoxDefaultButton.Button2)
                If ret = Windows.Forms.DialogResult.Yes Then
                    ClsMy.AppExit = True
                    Application.Exit()
                ElseIf ret = Windows.Forms.DialogResult.No Then
                    ' Cancelling keeps this form open; only Yes ends the program.
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    Private Sub FrmK_KKYK_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' The previous form is hidden only once this one is on screen, so no moment passes with
        ' neither visible.
        Me._IstKSNow.Visible = False
    End Sub

    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
        ' Must be set before Close, because Close raises FormClosing synchronously.
        Me._Pref = True
        Me._IstKSNow.Location = Me.Location
        Me._IstKSNow.Visible = True
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim ReportFrm As FrmReport

        ReportFrm = New FrmReport

        Try
            ' Exceptions raised while the report dialog runs are shown to the user instead of
            ' propagating; the dialog is disposed either way.
            ReportFrm.ShowDialog(Me)
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, _
                                                  "印刷", _
                                                  MessageBoxButtons.OK, _
                                                  MessageBoxIcon.Error)
        Finally
            ReportFrm.Dispose()

        End Try

    End Sub
#End Region

#Region " Method "
    ''' <summary>
    ''' Reads _IstKSNow.Location, so it relies on the constructor having taken that instance.
    ''' </summary>
    Private Sub Setting()

        'アイコンの設定
        Me.Icon = ClsMy.MyIcon
        'フォームの表示位置
        Me.Location = Me._IstKSNow.Location

    End Sub
    '----データ抽出用のメソッド
    Private Sub CalcKinsyaYokohureKaku()

        Dim i As Integer
        ' Index into the CGS table's rows of the largest η, used to name the tower.
        Dim max_index As Integer

        '金車横振れ角の検討用のデータセットを抽出
        Me._dtKKYK_Cgs = CalcKariagejiKinsyaYokohureKaku(Me._IstMain(False), _
                                                         Me._IstMain.DtS01.Rows(0), _
                                                         Me._IstMain.DtS02.Rows(0), _
                                                         Me._IstMain.DtShijitenHosei)

        'si単位系に変換
        Me._dtKKYK_Si = Me._dtKKYK_Cgs.Copy
        '余長行を除き、全ての行のそれぞれの値を変換
        For i = 1 To Me._dtKKYK_Si.Rows.Count - 2
            ' The loop skips the first and last rows. For 5 rows, indices 1 to 3 are converted,
            ' while rows 0 and 4 keep their kgf values in the SI table as well. η is not
            ' converted.
            Me._dtKKYK_Si.Rows(i)("V") = _
                ClsMy.TaniTrans(Convert.ToDecimal(Me._dtKKYK_Si.Rows(i)("V")), ClsMy.TaniTrans_Type.kgfkN)
            Me._dtKKYK_Si.Rows(i)("H") = _
                ClsMy.TaniTrans(Convert.ToDecimal(Me._dtKKYK_Si.Rows(i)("H")), ClsMy.TaniTrans_Type.kgfkN)
        Next

        'フォームのコントロールに値をセット
        If My.Settings.tani Then

            ' SI values are shown with four decimals, CGS values with two; η uses two decimals in
            ' both.
            Me.lblVMax.Text = ClsMy.ScopeMaxValue(Me._dtKKYK_Si.Columns("V"), True).ToString("0.0000")
            Me.lblHMax.Text = ClsMy.ScopeMaxValue(Me._dtKKYK_Si.Columns("H"), True).ToString("0.0000")
            Me.lblEMax.Text = ClsMy.ScopeMaxValue(Me._dtKKYK_Si.Columns("η"), True).ToString("0.00")
        Else

            Me.lblVMax.Text = ClsMy.ScopeMaxValue(Me._dtKKYK_Cgs.Columns("V"), True).ToString("0.00")
            Me.lblHMax.Text = ClsMy.ScopeMaxValue(Me._dtKKYK_Cgs.Columns("H"), True).ToString("0.00")
            Me.lblEMax.Text = ClsMy.ScopeMaxValue(Me._dtKKYK_Cgs.Columns("η"), True).ToString("0.00")
        End If

        '最大横振角発生鉄塔番号の抽出
        max_index = ClsMy.ScopeMaxValueIndex(Me._dtKKYK_Cgs.Columns("η"), True)
        ' Because η is identical in both tables, the index found in the CGS table also matches
        ' rows in the SI table.
        Me.lblMaxSKajyuuTettouValue.Text = "No." & Me._dtKKYK_Cgs.Rows(max_index)("鉄塔番号").ToString

        '使用金車重量セット
        Me.lblKinsyaWeightValue.Text = _
            Convert.ToDecimal(Me._IstMain.DtS01.Rows(0)("使用金車重量")).ToString _
            & "(kg)"

        '仮上げアームセット
        Me.lblArmValue.Text = Me._IstMain.KariageArm

        '仮上げ方向セット
        Me.lblKariageHoukouValue.Text = Me._IstMain.KariageHoukou

        'dgvKKYKに値をセット
        Call DgvKKYKSetting()

    End Sub

    Private Sub DgvKKYKSetting()

        With Me.dgvKKYK
            'データソースをセット
            If My.Settings.tani Then
                ' The grid is bound to the field itself, not a copy, so the grid and
                ' DtKinsyaYokohureKaku share the same source data.
                .DataSource = Me._dtKKYK_Si
            Else
                .DataSource = Me._dtKKYK_Cgs
            End If
            '行選択時の色設定
            .DefaultCellStyle.SelectionForeColor = Color.Black
            ' Keeps selected rows readable with black text on a light background instead of the
            ' default highlight.
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)
            '各列幅の設定
            .Columns("鉄塔番号").Width = 70
            .Columns("V").Width = 126
            .Columns("H").Width = 126
            ' η fills whatever width remains after the fixed-width columns.
            .Columns("η").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            Dim i As Integer
            ' Formatting is chosen by header text. The tower column is centred, η gets two
            ' decimals, and every other column, V and H included, gets four decimals in SI or two
            ' in CGS.
            For i = 0 To .Columns.Count - 1
                If .Columns(i).HeaderText = "鉄塔番号" Then
                    .Columns(i).DefaultCellStyle.Alignment = _
                        DataGridViewContentAlignment.MiddleCenter
                ElseIf .Columns(i).HeaderText = "η" Then
                    '列の書式設定
                    '数値を"0.00"書式に設定
                    .Columns(i).DefaultCellStyle.Format = "0.00"
                    .Columns(i).DefaultCellStyle.Alignment = _
                        DataGridViewContentAlignment.MiddleRight
                Else
                    '列の書式設定
                    '数値を"0.0000"書式に設定
                    If My.Settings.tani Then
                        .Columns(i).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(i).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(i).DefaultCellStyle.Alignment = _
                        DataGridViewContentAlignment.MiddleRight
                End If
            Next

        End With

    End Sub

#End Region

End Class
#End Region
