' Works out the support-point tensions during stringing and the pulling-rope safety check, shows
' them, and lets the user go back, go on, print or save the input. The constructor caches the main
' form's tables and applies the unit setting. Load then places the form over FrmEHT and gets the
' maximum tensions from Cls.ClsCalc. It fills the result tables, runs the rope safety check,
' formats the grid and fills the rope list. KentouValue gathers TwMax, TeMax and two rope figures
' in both units. Entering a tension column selects the matching rope row, and entering a rope row
' selects the matching tension column.
Imports Gslsn08.Win.Forms

''' <summary>
''' Screen for stringing-time support tensions. It needs FrmSylerexMain.IstFrmSylerexMain and
''' FrmEHT.IstFrmEHTension to exist before it is built or loaded, and it keeps a CGS (kgf) and an SI
''' (kN) copy of every result so either can be shown or printed.
''' </summary>
Public Class FrmESPT

#Region "変数"

    '単位系でSIを選択した場合に必要なデータテーブル
    Private _dtSylerexSpTension_Cgs As New DataTable
    ''' <summary>
    ''' Gets its columns once, as a Clone of the CGS table's schema, in DgvDataSourceSetting. Clear
    ''' keeps the columns, so later loads reuse both schemas.
    ''' </summary>
    Private _dtSylerexSpTension_Si As New DataTable

    ''' <summary>
    ''' The main form and the tables below are cached once in the constructor, so each one reflects
    ''' the main form's data as it was when this screen was built.
    ''' </summary>
    Private _IstFrmMain As FrmSylerexMain

    Private _dtSylerex As DataTable
    Private _dtS02 As DataTable
    Private _drS03 As DataRow
    Private _dtWire As DataTable
    Private _dtPowerLine As DataTable

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Holds the most recently constructed instance; the constructor sets it, so other code reaches
    ''' this screen through IstFrmESPTension.
    ''' </summary>
    Private Shared _IstFrmESPTension As FrmESPT


    Public Shared ReadOnly Property IstFrmESPTension() As FrmESPT
        Get
            Return _IstFrmESPTension
        End Get
    End Property

    ''' <summary>
    ''' A 2 x 4 grid: row 0 holds kgf text with 2 decimals and row 1 holds kN text with 4. Columns 0
    ''' and 1 are TwMax and TeMax from DgvDataSourceSetting. Columns 2 and 3 are the rope figures
    ''' from HikiAnzenritsu.
    ''' </summary>
    Private _KentouValue(1, 3) As String
    Public ReadOnly Property KentouValue() As String(,)
        Get
            Return _KentouValue
        End Get
    End Property


    ''' <summary>
    ''' Reports the SI radio button, which the constructor sets from My.Settings.tani. The grid and
    ''' labels, however, read the setting directly rather than this button.
    ''' </summary>
    Public ReadOnly Property PrintTani() As Boolean
        Get
            Return rdoSi.Checked
        End Get
    End Property

#End Region

#Region "新規作成"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        _IstFrmESPTension = Me

        ' The main form must already exist, and DtSekkeiJyouken03 must have at least one row, or
        ' the Rows(0) read below throws.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain

        _dtSylerex = _IstFrmMain.DtSylerex

        _dtS02 = _IstFrmMain.DtSekkeiJyouken02

        _drS03 = _IstFrmMain.DtSekkeiJyouken03.Rows(0)

        _dtWire = _IstFrmMain.DtWire
        _dtPowerLine = _IstFrmMain.DtPowerLine

        If My.Settings.tani Then
            'SI単位系
            Me.rdoSi.Checked = True
            ' The unit suffix is appended to the designer's caption, so each new instance shows it
            ' exactly once.
            Me.gbxSylerexShijitenTyouryoku.Text &= "【SI単位系[kN]】"
        Else
            'CGS単位系
            Me.rdoCgs.Checked = True
            Me.gbxSylerexShijitenTyouryoku.Text &= "【CGS単位系[kgf]】"
        End If

    End Sub

#End Region

#Region "ロード時"

    ''' <summary>
    ''' The order matters: Setting only positions the form, CalcSylerexSPointTension builds the data
    ''' and labels, and DgvRopeSetting fills the rope list that the CellEnter handler relies on.
    ''' </summary>
    Private Sub FrmESPT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '①
        '基本設定
        Setting()

        '②～
        '延線時の支持点張力計算等
        CalcSylerexSPointTension()

        'ロープの検討時のDGV
        DgvRopeSetting()

    End Sub

    '集計結果
    Private Sub CalcSylerexSPointTension()

        'ⅰ～ⅶ
        Dim MaxTension() As Decimal =
            Cls.ClsCalc.CalcEnsenjiShijiTyoRyokuDist(
                _IstFrmMain.DtSylerex,
                _IstFrmMain.DtSekkeiJyouken02,
                _IstFrmMain.DtSekkeiJyouken03.Rows(0),
                _IstFrmMain.DtShijitenHosei)


        'グリッドコントロールに代入
        DgvDataSourceSetting(_IstFrmMain.DtSylerex, MaxTension)

        'Ⅷ引きロープの発生安全率

        HikiAnzenritsu(_IstFrmMain, MaxTension(4))

        '表示・書式の設定
        DgvESPTSetting()


    End Sub

    '設定(初期)
    Private Sub Setting()
        'フォームのアイコン
        Me.Icon = Cls.ClsMy.MyIcon

        '位置の設定
        Location = FrmEHT.IstFrmEHTension.Location

    End Sub

#Region "Datasourceの設定"

    ''' <summary>
    ''' Builds the display tables row by row from the precomputed Ts/Te tables, fills the per-column
    ''' maximum labels, and stores TwMax and TeMax in both units. maxTension is taken to be in kgf,
    ''' since its SI text is made with CgsToSi.
    ''' </summary>
    Private Sub DgvDataSourceSetting(ByVal dtSylerex As DataTable, ByVal maxTension() As Decimal)
        Dim drTs As DataRow
        Dim drTe As DataRow

        Dim preserveSenzai As String

        Dim dtTS As DataTable
        Dim dtTE As DataTable

        ' Only the first design row decides whether the TwMax caption says rope or power line.
        preserveSenzai = FrmSylerexMain.IstFrmSylerexMain.DtSekkeiJyouken02.Rows(0).Item("ワイヤOR電力線の選択").ToString
        ' Rows are read by the display-row index up to dtSylerex.Rows.Count, so both tables need at
        ' least one row more than dtSylerex.
        dtTS = Cls.ClsCalc.DtTsxh(False)    'Csvの読み込み時
        dtTE = Cls.ClsCalc.DtTsxh(True)     'SIに変換されたもの

        ' The last row of DtTsx holds Te, read by column index i. It needs at least
        ' dtSylerex.Rows.Count columns.
        drTs = Cls.ClsCalc.DtTsx(False).Rows(Cls.ClsCalc.DtTsx(False).Rows.Count - 1)

        ' DtTsx(True) is the SI counterpart of DtTsx(False); Te rows are rounded to 2 places for
        ' kgf and 4 places for kN, matching the grid formats set later.
        drTe = Cls.ClsCalc.DtTsx(True).Rows(Cls.ClsCalc.DtTsx(True).Rows.Count - 1)


        'データソース作成

        _dtSylerexSpTension_Cgs.Clear()
        _dtSylerexSpTension_Si.Clear()

        If _dtSylerexSpTension_Cgs.Columns.Count = 0 Then
            _dtSylerexSpTension_Cgs.Columns.Add("No", GetType(String))
            _dtSylerexSpTension_Cgs.Columns.Add("Ts1", GetType(Decimal))
            _dtSylerexSpTension_Cgs.Columns.Add("Ts2", GetType(Decimal))
            _dtSylerexSpTension_Cgs.Columns.Add("Ts3", GetType(Decimal))
            _dtSylerexSpTension_Cgs.Columns.Add("Ts4", GetType(Decimal))
            _dtSylerexSpTension_Cgs.Columns.Add("Te", GetType(Decimal))

            _dtSylerexSpTension_Si = _dtSylerexSpTension_Cgs.Clone
        End If

        '②延線時の支持点張力データソース
        For i As Integer = 0 To dtSylerex.Rows.Count

            ' The loop runs from 0 to Rows.Count inclusive, so it makes Count+1 rows. Row 0 is
            ' "(D)", the middle rows take tower numbers from dtSylerex rows 0 to Count-2, and the
            ' last row is "(E)" with Te left unset. With 3 dtSylerex rows the result is (D),
            ' tower[0], tower[1], (E).
            _dtSylerexSpTension_Cgs.Rows.Add()
            _dtSylerexSpTension_Si.Rows.Add()


            ' Row 0 is labelled "(D)" and still gets Te from column 0 of the Te row, the same as
            ' the tower rows.
            If i = 0 Then
                '第一行


                _dtSylerexSpTension_Cgs.Rows(i).Item("No") = "(D)"
                _dtSylerexSpTension_Cgs.Rows(i).Item("Te") =
                    Cls.ClsMy.MyRound(
                        Convert.ToDecimal(drTs(i)),
                        2)

                _dtSylerexSpTension_Si.Rows(i).Item("No") = "(D)"
                _dtSylerexSpTension_Si.Rows(i).Item("Te") =
                    Cls.ClsMy.MyRound(
                        Convert.ToDecimal(drTe.Item(i)),
                        4)

            ElseIf i = dtSylerex.Rows.Count Then
                '最終行

                '最終行はNo.
                _dtSylerexSpTension_Cgs.Rows(i).Item("No") = "(E)"
                _dtSylerexSpTension_Si.Rows(i).Item("No") = "(E)"
            Else

                ' Display row i shows the tower number from dtSylerex row i-1, but its Te comes
                ' from column i, so the Te row carries one leading value for (D).
                _dtSylerexSpTension_Cgs.Rows(i).Item("No") = dtSylerex.Rows(i - 1).Item("鉄塔番号")
                _dtSylerexSpTension_Cgs.Rows(i).Item("Te") =
                    Cls.ClsMy.MyRound(
                        Convert.ToDecimal(drTs(i)),
                        2)

                _dtSylerexSpTension_Si.Rows(i).Item("No") = dtSylerex.Rows(i - 1).Item("鉄塔番号")
                _dtSylerexSpTension_Si.Rows(i).Item("Te") =
                    Cls.ClsMy.MyRound(
                        Convert.ToDecimal(drTe.Item(i)),
                        4)
            End If

            With FrmSylerexMain.IstFrmSylerexMain

                _dtSylerexSpTension_Cgs.Rows(i).Item("Ts1") =
                    Cls.ClsMy.MyRound(
                        Convert.ToDecimal(dtTS.Rows(i).Item("Tsh1")),
                        2)

                _dtSylerexSpTension_Si.Rows(i).Item("Ts1") =
                    Cls.ClsMy.MyRound(
                        Convert.ToDecimal(dtTE.Rows(i).Item("Tsh1")),
                        4)

                ' The design row count sets how many Ts columns are live: 2 rows means Ts1 only, 3
                ' means Ts1 and Ts2, 4 means Ts1 to Ts3, and 5 means Ts1 to Ts4. Unused columns
                ' are set to 0 rather than left empty. Any other count leaves Ts2 to Ts4 unset.
                If .DtSekkeiJyouken02.Rows.Count = 2 Then
                    '施工用ロープ2条なら
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts2") = 0D
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts3") = 0D
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts4") = 0D
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts2") = 0D
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts3") = 0D
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts4") = 0D

                ElseIf .DtSekkeiJyouken02.Rows.Count = 3 Then
                    '施工用ロープ3条なら

                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts2") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTS.Rows(i).Item("Tsh2")),
                            2)
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts3") = 0D
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts4") = 0D
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts2") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTE.Rows(i).Item("Tsh2")),
                            4)
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts3") = 0D
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts4") = 0D

                ElseIf .DtSekkeiJyouken02.Rows.Count = 4 Then
                    '施工用ロープ4条なら

                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts2") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTS.Rows(i).Item("Tsh2")),
                            2)
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts3") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTS.Rows(i).Item("Tsh3")),
                            2)
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts4") = 0D
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts2") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTE.Rows(i).Item("Tsh2")),
                            4)
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts3") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTE.Rows(i).Item("Tsh3")),
                            4)
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts4") = 0D

                ElseIf .DtSekkeiJyouken02.Rows.Count = 5 Then

                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts2") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTS.Rows(i).Item("Tsh2")),
                            2)
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts3") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTS.Rows(i).Item("Tsh3")),
                            2)
                    _dtSylerexSpTension_Cgs.Rows(i).Item("Ts4") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTS.Rows(i).Item("Tsh4")),
                            2)

                    _dtSylerexSpTension_Si.Rows(i).Item("Ts2") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTE.Rows(i).Item("Tsh2")),
                            4)
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts3") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTE.Rows(i).Item("Tsh3")),
                            4)
                    _dtSylerexSpTension_Si.Rows(i).Item("Ts4") =
                        Cls.ClsMy.MyRound(
                            Convert.ToDecimal(dtTE.Rows(i).Item("Tsh4")),
                            4)
                End If
            End With

        Next

        ' The maximum labels use the same table and decimal places that the grid will show. For
        ' unused ropes, DgvESPTSetting later overwrites these labels with dashes.
        If My.Settings.tani Then
            'SI単位系だったら
            lblTs1Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Si.Columns("Ts1"),
                    True).ToString("0.0000")
            lblTs2Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Si.Columns("Ts2"),
                    True).ToString("0.0000")
            lblTs3Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Si.Columns("Ts3"),
                    True).ToString("0.0000")
            lblTs4Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Si.Columns("Ts4"),
                    True).ToString("0.0000")
            lblTeMax.Text = Cls.ClsMy.ScopeMaxValue(_dtSylerexSpTension_Si.Columns("Te"), True).ToString("0.0000")

        Else
            lblTs1Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Cgs.Columns("Ts1"),
                    True).ToString("0.00")
            lblTs2Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Cgs.Columns("Ts2"),
                    True).ToString("0.00")
            lblTs3Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Cgs.Columns("Ts3"),
                    True).ToString("0.00")
            lblTs4Max.Text =
                Cls.ClsMy.ScopeMaxValue(
                    _dtSylerexSpTension_Cgs.Columns("Ts4"),
                    True).ToString("0.00")

            lblTeMax.Text = Cls.ClsMy.ScopeMaxValue(_dtSylerexSpTension_Cgs.Columns("Te"), True).ToString("0.00")

        End If

        ' Any other value of the first design row leaves the caption as the designer set it.
        If preserveSenzai = "ロープ" Then
            Me.lblTwMaxView.Text = "・区間内最大引きロープ張力 (TwMax)"
        ElseIf preserveSenzai = "電力線" Then
            Me.lblTwMaxView.Text = "・区間内最大引き電力線張力 (TwMax)"

        End If

        ' Index 4 of the calculated array is TwMax and index 1 is TeMax. The same two numbers are
        ' stored as kgf text and, after CgsToSi, as kN text, so both units stay available whatever
        ' is shown.
        _KentouValue(0, 0) = maxTension(4).ToString("0.00")
        _KentouValue(0, 1) = maxTension(1).ToString("0.00")
        _KentouValue(1, 0) = Cls.ClsMy.TaniTrans(maxTension(4), Cls.ClsMy.TaniTrans_Type.CgsToSi).ToString("0.0000")
        _KentouValue(1, 1) = Cls.ClsMy.TaniTrans(maxTension(1), Cls.ClsMy.TaniTrans_Type.CgsToSi).ToString("0.0000")

        If My.Settings.tani Then
            lblTwMaxValue.Text = String.Concat("TwMax = ", _KentouValue(1, 0), " (kN)")
            lblTeMaxValue.Text = String.Concat("TeMax = ", _KentouValue(1, 1), " (kN)")
        Else
            lblTwMaxValue.Text = String.Concat("TwMax = ", _KentouValue(0, 0), " (kgf)")
            lblTeMaxValue.Text = String.Concat("TeMax = ", _KentouValue(0, 1), " (kgf)")
        End If

    End Sub

#End Region


#Region "引きロープ"

    ''' <summary>
    ''' Asks Cls.ClsCalc for the rope safety result as a string grid whose row 0 is kgf text and row
    ''' 1 is kN text. Columns 0 to 3 go to the labels of the current unit, and columns 4 and 5 of
    ''' both rows go into KentouValue.
    ''' </summary>
    Private Sub HikiAnzenritsu(ByVal frmMain As FrmSylerexMain, ByVal twMax As Decimal)
        Dim ropeBai(,) As String =
            Cls.ClsCalc.HikiRopeSafety(
                frmMain.DtSekkeiJyouken02,
                frmMain.DtSekkeiJyouken03.Rows(0),
                twMax)


        If My.Settings.tani Then
            Me.lblHikiHasseiAnritsu.Text = ropeBai(1, 0)
            Me.lblHikiHasseiAnritsu2.Text = ropeBai(1, 1)
            Me.lblRopeSetsudanKajyuu.Text = ropeBai(1, 2)
            Me.lblRopeSetsudanKajyuuValue.Text = ropeBai(1, 3)
        Else
            Me.lblHikiHasseiAnritsu.Text = ropeBai(0, 0)
            Me.lblHikiHasseiAnritsu2.Text = ropeBai(0, 1)
            Me.lblRopeSetsudanKajyuu.Text = ropeBai(0, 2)
            Me.lblRopeSetsudanKajyuuValue.Text = ropeBai(0, 3)
        End If

        _KentouValue(0, 2) = ropeBai(0, 4)
        _KentouValue(0, 3) = ropeBai(0, 5)
        _KentouValue(1, 2) = ropeBai(1, 4)
        _KentouValue(1, 3) = ropeBai(1, 5)

        If My.Settings.tani Then
            ' When the result text in column 1 contains "Not", the user cannot go on or print from
            ' this screen, and the text turns red. Only the row for the current unit is checked.
            If ropeBai(1, 1).Contains("Not") Then
                btnNext.Enabled = False
                btnPrint.Enabled = False
                Me.lblHikiHasseiAnritsu2.ForeColor = Color.Red
            End If
        Else
            If ropeBai(0, 1).Contains("Not") Then
                btnNext.Enabled = False
                btnPrint.Enabled = False
                Me.lblHikiHasseiAnritsu2.ForeColor = Color.Red
            End If
        End If


    End Sub
#End Region

#Region "DGV関連設定"

    'データソース・列幅・書式の設定
    Private Sub DgvESPTSetting()

        ' Must run after DgvDataSourceSetting: the data tables have to exist, and the dashes
        ' written to unused maximum labels would otherwise be replaced by numbers.
        Dim i As Integer

        With Me.dgvSylerexShijiTyoryoku


            ' The grid is bound to one of the two tables once per load, chosen by My.Settings.tani
            ' rather than the radio buttons.
            If My.Settings.tani Then

                .DataSource = _dtSylerexSpTension_Si
            Else

                .DataSource = _dtSylerexSpTension_Cgs
            End If

            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(&HE6, &HFF, &HFF)

            ' Columns are matched by header text, which equals the DataTable column names. "No"
            ' gets 100 pixels, Te fills the remaining width, and each Ts column gets 112.
            For i = 0 To .Columns.Count - 1
                Select Case .Columns(i).HeaderText
                    Case "No"
                        .Columns(i).Width = 100
                    Case "Te"
                        .Columns(i).AutoSizeMode =
                            DataGridViewAutoSizeColumnMode.Fill
                    Case Else
                        .Columns(i).Width = 112
                End Select

            Next

            With FrmSylerexMain.IstFrmSylerexMain


                '▼ 施工用ロープの条数に応じて使わない列を灰色にする
                If .DtSekkeiJyouken02.Rows.Count = 2 Then
                    Me.lblTs2Max.BackColor = Color.Silver
                    Me.lblTs2Max.Text = "―――――"
                    Me.dgvSylerexShijiTyoryoku.Columns("Ts2").DefaultCellStyle.BackColor = Color.Silver
                    Me.lblTs3Max.BackColor = Color.Silver
                    Me.lblTs3Max.Text = "―――――"
                    Me.dgvSylerexShijiTyoryoku.Columns("Ts3").DefaultCellStyle.BackColor = Color.Silver
                    Me.lblTs4Max.BackColor = Color.Silver
                    Me.lblTs4Max.Text = "―――――"
                    Me.dgvSylerexShijiTyoryoku.Columns("Ts4").DefaultCellStyle.BackColor = Color.Silver

                ElseIf .DtSekkeiJyouken02.Rows.Count = 3 Then
                    Me.lblTs3Max.BackColor = Color.Silver
                    Me.lblTs3Max.Text = "―――――"
                    Me.dgvSylerexShijiTyoryoku.Columns("Ts3").DefaultCellStyle.BackColor = Color.Silver

                    Me.lblTs4Max.BackColor = Color.Silver
                    Me.lblTs4Max.Text = "―――――"
                    Me.dgvSylerexShijiTyoryoku.Columns("Ts4").DefaultCellStyle.BackColor = Color.Silver

                ElseIf .DtSekkeiJyouken02.Rows.Count = 4 Then

                    Me.lblTs4Max.BackColor = Color.Silver
                    Me.lblTs4Max.Text = "―――――"
                    Me.dgvSylerexShijiTyoryoku.Columns("Ts4").DefaultCellStyle.BackColor = Color.Silver
                End If


            End With


            ' Every value column gets the same decimal places as its rounding: 4 for kN and 2 for
            ' kgf. The text column "No" is centred.
            For i = 0 To .Columns.Count - 1
                With .Columns(i)
                    If Not .HeaderText = "No" Then

                        If My.Settings.tani Then

                            .DefaultCellStyle.Format = "0.0000"
                        Else

                            .DefaultCellStyle.Format = "0.00"
                        End If

                        .DefaultCellStyle.Alignment =
                            DataGridViewContentAlignment.MiddleRight
                    Else
                        .DefaultCellStyle.Alignment =
                            DataGridViewContentAlignment.MiddleCenter

                    End If
                End With
            Next

        End With

    End Sub

    ''' <summary>
    ''' Adds one row per design row, labelled in the order Te, Ts1, Ts2, Ts3, Ts4, so 3 design rows
    ''' give Te, Ts1, Ts2. Row i shows column 1 of row i of DtWireFullName, so that table's row
    ''' order must follow the design rows.
    ''' </summary>
    Private Sub DgvRopeSetting()

        With FrmSylerexMain.IstFrmSylerexMain

            Me.dgvRope.RowCount = .DtSekkeiJyouken02.Rows.Count
            Dim dtTbl As DataTable = .DtWireFullName()

            With Me.dgvRope
                Dim strTsx() As String = {"Te", "Ts1", "Ts2", "Ts3", "Ts4"}
                For i As Integer = 0 To .Rows.Count - 1

                    .Rows(i).Cells(0).Value = strTsx(i)

                    '▼ロープの種類(フルネーム)
                    .Rows(i).Cells(1).Value = dtTbl.Rows(i).Item(1)


                Next

                ' Clears the selection so that no rope row looks selected before the user enters a
                ' tension cell.
                .CurrentCell = Nothing

            End With
        End With


    End Sub

#End Region

#End Region

#Region "遷移(前画面、次画面）"

#Region "閉じる時"

    ''' <summary>
    ''' Closing asks for confirmation only when the back button did not start it and the application
    ''' is not already exiting. No (or dismissing the box) cancels the close.
    ''' </summary>
    Private Sub FrmESPT_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Not _Pref AndAlso Not Cls.ClsMy.AppExit Then
            '  自身(自分)が閉じるのでない(前画面表示要求出なかった)時かつ
            '  アプリケーション終了でなかった時
            Dim ret As DialogResult =
                MessageBoxCust.Show(
                    "プログラムを終了します。よろしいですか？",
                    "プログラムの終了",
                    MessageBoxButtons.YesNo,
                    MessageBoxIcon.Question,
                    MessageBoxDefaultButton.Button2)

            If ret = Windows.Forms.DialogResult.Yes Then
                'OKクリック時(プログラムの終了)

                Cls.ClsMy.AppExit = True

                ' AppExit is set first, so closing passes that reach this handler during
                ' Application.Exit skip the prompt.
                Application.Exit()

            ElseIf ret = Windows.Forms.DialogResult.No Then
                'キャンセルクリックor×ボタンクリック時

                e.Cancel = True

            End If

        End If


    End Sub

    '延線時の支持点張力等を計算し終わってからVisible=しないと
    '見えてしまう。
    Private Sub FrmESPT_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        FrmEHT.IstFrmEHTension.Visible = False

    End Sub


#End Region

    ''' <summary>
    ''' Keeps the two grids in step: tension column Te or Ts1..Ts4 selects rope row 0..4, and rope
    ''' row 0..4 selects that column on the current tension row, or row 0 when nothing is current.
    ''' The Focused checks stop the echo, since the grid being set in code is not the focused one.
    ''' </summary>
    Private Sub dgv_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSylerexShijiTyoryoku.CellEnter, dgvRope.CellEnter

        Dim dgv As DMSylerexSekou.DataGridView_Cust

        dgv = DirectCast(sender, DMSylerexSekou.DataGridView_Cust)

        'セルのフォーカスの状態
        'Enter・Tab   方向：左→右・上→下
        '上矢印キー　 方向：右→左・下→上
        '下矢印キー　 方向：右→左・上→下
        'Shfit＋Tab　 方向：右→左・下→上
        '左矢印キー　 方向：右→左・上→下
        '右矢印キー　 方向：左→右・上→下

        If dgv Is dgvSylerexShijiTyoryoku AndAlso dgvSylerexShijiTyoryoku.Focused Then
            ' Ts1 maps to rope row 1 without a row count guard. The Ts2 to Ts4 checks keep the
            ' index within dgvRope's rows, whose count equals the design row count.
            If dgv.Columns(e.ColumnIndex).HeaderText = "Ts1" Then
                dgvRope.CurrentCell = dgvRope(0, 1)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Ts2" AndAlso dgvRope.Rows.Count >= 3 Then
                dgvRope.CurrentCell = dgvRope(0, 2)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Ts3" AndAlso dgvRope.Rows.Count >= 4 Then
                dgvRope.CurrentCell = dgvRope(0, 3)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Ts4" AndAlso dgvRope.Rows.Count >= 5 Then
                dgvRope.CurrentCell = dgvRope(0, 4)
            ElseIf dgv.Columns(e.ColumnIndex).HeaderText = "Te" Then
                dgvRope.CurrentCell = dgvRope(0, 0)
            Else
                '人力引の場合

                dgvRope.CurrentCell = Nothing


            End If

        ElseIf dgv Is dgvRope Then

            ' The DataSource check stops this running before the tension grid is bound, when its
            ' columns cannot be looked up by name.
            If dgvRope.Focused AndAlso Not dgvSylerexShijiTyoryoku.DataSource Is Nothing Then


                If e.RowIndex = 0 Then

                    dgvSylerexShijiTyoryoku.CurrentCell = dgvSylerexShijiTyoryoku(dgvSylerexShijiTyoryoku.Columns("Te").Index, If(dgvSylerexShijiTyoryoku.CurrentCell Is Nothing, 0, dgvSylerexShijiTyoryoku.CurrentRow.Index))

                ElseIf e.RowIndex = 1 Then

                    dgvSylerexShijiTyoryoku.CurrentCell = dgvSylerexShijiTyoryoku(dgvSylerexShijiTyoryoku.Columns("Ts1").Index, If(dgvSylerexShijiTyoryoku.CurrentCell Is Nothing, 0, dgvSylerexShijiTyoryoku.CurrentRow.Index))


                ElseIf e.RowIndex = 2 Then
                    dgvSylerexShijiTyoryoku.CurrentCell = dgvSylerexShijiTyoryoku(dgvSylerexShijiTyoryoku.Columns("Ts2").Index, If(dgvSylerexShijiTyoryoku.CurrentCell Is Nothing, 0, dgvSylerexShijiTyoryoku.CurrentRow.Index))


                ElseIf e.RowIndex = 3 Then

                    dgvSylerexShijiTyoryoku.CurrentCell = dgvSylerexShijiTyoryoku(dgvSylerexShijiTyoryoku.Columns("Ts3").Index, If(dgvSylerexShijiTyoryoku.CurrentCell Is Nothing, 0, dgvSylerexShijiTyoryoku.CurrentRow.Index))

                ElseIf e.RowIndex = 4 Then

                    dgvSylerexShijiTyoryoku.CurrentCell = dgvSylerexShijiTyoryoku(dgvSylerexShijiTyoryoku.Columns("Ts4").Index, If(dgvSylerexShijiTyoryoku.CurrentCell Is Nothing, 0, dgvSylerexShijiTyoryoku.CurrentRow.Index))


                End If

            End If

        End If


    End Sub


    '<前へボタン>

    Private _Pref As Boolean = False

    Private Sub btnPre_Click(sender As Object, e As EventArgs) Handles btnPre.Click
        PrefMove()

    End Sub

    ''' <summary>
    ''' Marks the close as a back move, so FormClosing does not ask to quit, then ends the modal
    ''' loop with Cancel. With visible False, the previous screen is neither moved nor shown.
    ''' </summary>
    Public Sub PrefMove(Optional ByVal visible As Boolean = True)

        _Pref = True
        If visible Then
            ' The previous screen takes this form's current position, so the user sees it appear
            ' in the same place.
            FrmEHT.IstFrmEHTension.Location = Me.Location
            FrmEHT.IstFrmEHTension.Visible = True
        End If



        ' モーダル画面は DialogResult で閉じる: Mono は別のモーダル画面が表示中の Close を
        ' 無視する（FrmKS から戻るとき）
        Me.DialogResult = DialogResult.Cancel

    End Sub

#Region "次へボタン"
    ''' <summary>
    ''' FrmKS runs modally on top of this screen; any exception from it is shown as a message box,
    ''' and the form is disposed either way.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim frmKS As New FrmKS
        Try

            frmKS.ShowDialog(Me)

        Catch ex As Exception
            MessageBoxCust.Show(
                ex.Message,
                "エラー",
                MessageBoxButtons.OK,
                MessageBoxIcon.Error)

        Finally
            frmKS.Dispose()

        End Try

    End Sub
#End Region

#Region "印刷ボタン"
    ''' <summary>
    ''' FrmReport runs modally; an exception is reported with the print failure message, and the
    ''' form is always disposed.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        Dim frmReport As New FrmReport
        Try

            frmReport.ShowDialog(Me)

        Catch ex As Exception
            MessageBoxCust.Show(
                "印刷に失敗しました。" & Environment.NewLine & ex.Message,
                "印刷",
                MessageBoxButtons.OK,
                MessageBoxIcon.Error)

        Finally
            frmReport.Dispose()

        End Try

    End Sub
#End Region



#End Region


#Region "保存"

#Region "外観"


#End Region

#Region "動き"

    ''' <summary>
    ''' Copies the current input (span c and δ, design rows with their wire or power-line rows, and
    ''' the design conditions) into a PreserveDataSylerex and passes it with the dialog to
    ''' SaveToBinaryFile.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click


        Using sf As New SaveFileDialog

            '次のコマンドで保存する。SaveToBinaryFile


            sf.AddExtension = True
            sf.DefaultExt = "ens"

            ' The default file name is built from today's date in yyyyMMdd form and the .ens
            ' extension.
            sf.FileName = "架線延線(" & Date.Now.Date.ToString("yyyyMMdd") & ").ens"

            sf.Filter = "架線延線ファイル(*.ens)|*.ens"
            sf.Title = "保存先のファイルを選択してください"

            sf.RestoreDirectory = True
            sf.OverwritePrompt = True
            sf.CheckPathExists = True


            'ｘ保存
            Using preserve As New Cls.PreserveDataSylerex


                'まず、保存用クラスに値を設定
                Using dtKakunin As New DataTable("延線の【c】と【δ】を格納")
                Using dt As New DataTable("設計条件2")


                    preserve.ControlCode = _IstFrmMain.ControlCode


                    preserve.LineName = _IstFrmMain.LineName


                    preserve.Tani = My.Settings.tani


                    preserve.KouteiName = _IstFrmMain.KouteiName


                    dtKakunin.Columns.Add("c", GetType(String))
                    dtKakunin.Columns.Add("δ", GetType(String))

                    Dim r As Integer
                    ' Copies only the c and δ columns of every span row, as strings, in row order.
                    For r = 0 To _dtSylerex.Rows.Count - 1
                        dtKakunin.Rows.Add()
                        dtKakunin.Rows(r).Item("c") = _dtSylerex.Rows(r).Item("c")
                        dtKakunin.Rows(r).Item("δ") = _dtSylerex.Rows(r).Item("δ")

                    Next
                    Dim dtPL As DataTable
                    Dim dtWire As DataTable


                    preserve.S01DtSylerexData = dtKakunin

                    ' Stored as the design row count minus 2, so 2 rows save 0 and 5 rows save 3.
                    preserve.S02SylerexHouhou = _dtS02.Rows.Count - 2


                    dt.Columns.Add("clmWD", GetType(String))

                    dt.Columns.Add("clmArm", GetType(String))

                    dtWire = _dtWire.Clone

                    dtPL = _dtPowerLine.Clone

                    ' For each rope or power-line row, the selected DataRow is imported into the
                    ' matching clone and a blank row is added to the other. Both tables then keep
                    ' row indexes aligned with dt: a rope at row 0 and a power line at row 1 give
                    ' dtWire (data, blank) and dtPL (blank, data).
                    For r = 0 To _dtS02.Rows.Count - 1

                        If _dtS02.Rows(r).Item("ワイヤOR電力線の選択").ToString = "ロープ" Then

                            dtWire.ImportRow(DirectCast(_dtS02.Rows(r).Item("ワイヤOR電力線の種別の選択DataRow"), DataRow))
                            dtPL.Rows.Add()
                        ElseIf _dtS02.Rows(r).Item("ワイヤOR電力線の選択").ToString = "電力線" Then
                            dtWire.Rows.Add()
                            dtPL.ImportRow(DirectCast(_dtS02.Rows(r).Item("ワイヤOR電力線の種別の選択DataRow"), DataRow))

                        End If


                        dt.Rows.Add()
                        dt.Rows(r).Item("clmWD") = _dtS02.Rows(r).Item("ワイヤOR電力線の選択")


                        dt.Rows(r).Item("clmArm") = _dtS02.Rows(r).Item("延線時使用アームの選択")

                    Next

                    preserve.S02DtWD_Arm = dt


                    preserve.S02DtPL = dtPL


                    preserve.S02DtWire = dtWire


                    preserve.S03ShijiKouteisa = Convert.ToInt32(_drS03.Item("支持点高低差条件"))


                    preserve.S03WeightCWEY = _drS03.Item("Cウェイト+延線ヨーク等重量").ToString


                    preserve.S03WeightKinsya = _drS03.Item("使用金車重量").ToString


                    preserve.S03WeigthSagyouin = _drS03.Item("アーム負担作業員重量").ToString


                    preserve.S03KinsyaTeikouKPL = _drS03.Item("金車抵抗係数(電力線)").ToString


                    preserve.S03KinsyaTeikouKWR = _drS03.Item("金車抵抗係数(ワイヤ)").ToString

                    preserve.S03KinsyaSyubetsu = Convert.ToInt32(_drS03.Item("金車種別"))


                    ' Saved as the count minus 1, so 2 simultaneous lines are stored as 1.
                    preserve.S03DoujiSylerexSuu = Convert.ToInt32(_drS03.Item("同時延線条数")) - 1

                    preserve.S03AnritsuWire = _drS03.Item("延線ワイヤロープ安全率").ToString

                    preserve.S03AnritsuKinsyaCode = _drS03.Item("金車コード安全率").ToString


                    ' Only OK and NG are handled; any other result shows nothing.
                    Select Case Cls.ClsFIO.SaveToBinaryFile(preserve, sf)
                        Case Cls.FileSOResult.OK
                            'ｘ保存成功
                            Dim num As Integer = sf.FileName.LastIndexOf("\"c) + 1
                            Dim strFileName As String = sf.FileName.Substring(num)

                            'メイン画面のタイトルに保存したファイル名を表示

                            _IstFrmMain.Text = _IstFrmMain.FormTitle & "---【" & strFileName & "】"

                            MessageBoxCust.Show(
                                sf.FileName & "に保存しました。",
                                "保存完了",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)

                        Case Cls.FileSOResult.NG
                            'ｘ保存失敗

                            MessageBoxCust.Show(
                                "ファイルの保存に失敗しました。",
                                "ファイルの保存失敗",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)

                    End Select

                End Using
                End Using
            End Using
        End Using


    End Sub

#End Region

#End Region

End Class
