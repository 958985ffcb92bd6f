''' <summary>
''' Shows the sag and sideways-swing check for the wind speed passed to the constructor: a grid of
''' per-row results, plus labels giving each column's maximum and the "No" of the row that holds it.
''' The results come from Cls.ClsCalc.CalcChidoYokohureKaku, fed with the main form's data. On Load,
''' Setting places the form over FrmKS and sets the unit captions. CalcChido then builds the CGS
''' table, derives an SI copy with only Th and Tt converted, fills the labels, and binds the grid to
''' the table that matches My.Settings.tani. The constructor stores the instance in a shared field,
''' so IstFrmK_ECYK returns the most recently constructed form. Once this form is shown, FrmKS is
''' hidden; leaving through PrefMove sets _Pref so closing skips the exit prompt and can show FrmKS
''' again.
''' </summary>
Public Class FrmK_ECYK


#Region "【変数】"

    ''' <summary>弛度・横振れ角（巾）の検討（CGS単位系）</summary>
    Private _dtChido_Cgs As New DataTable
    ''' <summary>弛度・横振れ角（巾）の検討（SI単位系）</summary>
    Private _dtChido_Si As New DataTable
    ''' <summary>検討風速</summary>
    Private _WindVelocity As Integer
    ''' <summary>唯一のフォームクラスインスタンス</summary>
    Private Shared _IstFrmK_ECYK As FrmK_ECYK
    ''' <summary>FORM切り替え用</summary>
    Private _Pref As Boolean = False
#End Region

#Region "【コンストラクタ】"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="windPre">検討風速</param>
    Public Sub New(ByVal windPre As Integer)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmK_ECYK = Me
        ' The wind speed must be stored here, before Load, because CalcChido passes it to the
        ' calculation and writes it into lblWind.
        _WindVelocity = windPre
        ' The radio buttons and the group caption follow My.Settings.tani once, at construction.
        ' CalcChido, Setting and DgvECYKSetting read the setting itself, not these buttons.
        If My.Settings.tani Then
            Me.rdoSi.Checked = True
            Me.gbxChido.Text &= "【SI単位系[kN]】"
        Else
            Me.rdoCgs.Checked = True
            Me.gbxChido.Text &= "【CGS単位系[kgf]】"
        End If

    End Sub

#End Region

#Region "【プロパティ】"
    ''' <summary>
    ''' 唯一のフォームクラスインスタンスを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Shared ReadOnly Property IstFrmK_ECYK As FrmK_ECYK
        Get
            ' Returns Nothing until a constructor has run, and each later construction replaces
            ' the stored instance.
            Return _IstFrmK_ECYK
        End Get
    End Property

    ''' <summary>
    ''' 印刷帳票帳票出力単位系
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public ReadOnly Property PrintTani As Boolean
        Get
            ' Reports the radio button selection rather than My.Settings.tani, so a print caller
            ' gets the unit system currently chosen on the form.
            Return rdoSi.Checked
        End Get
    End Property

    ''' <summary>
    ''' 弛度・横振れ角（巾）の検討
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Default Public ReadOnly Property DtChido(ByVal si As Boolean) As DataTable
        Get
            ' Returns a copy, so callers can change the returned table without touching the one
            ' bound to dgvChido. Both fields stay empty DataTables until Load has run CalcChido.
            If si Then
                Return _dtChido_Si.Copy
            End If
            Return _dtChido_Cgs.Copy
        End Get
    End Property

    ''' <summary>
    ''' 検討風速
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public ReadOnly Property WindVerocity As Integer
        Get
            Return _WindVelocity
        End Get
    End Property
#End Region

#Region "【弛度・横振れ角（巾）の検討】"
    ''' <summary>
    ''' FRM読み込み
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmK_ECYK_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Results exist only after this handler has run. Setting handles the icon, position and
        ' tension captions, then CalcChido computes and displays everything else.
        Setting()
        CalcChido()
    End Sub

    ''' <summary>
    ''' 弛度・横振れ角（巾）の検討
    ''' </summary>
    Private Sub CalcChido()

        ' All inputs come from the main form's shared instance: DtSylerex, DtSekkeiJyouken02 and
        ' DtWireFullName.
        With FrmSylerexMain.IstFrmSylerexMain

            ' The computed table is the CGS baseline. Every column except Th and Tt is displayed
            ' from values identical to this table in both unit systems.
            _dtChido_Cgs = Cls.ClsCalc.CalcChidoYokohureKaku(.DtSylerex, .DtSekkeiJyouken02, _WindVelocity)

            ' Copy duplicates both structure and rows, so converting Th and Tt in the SI table
            ' leaves the CGS values intact. The loop converts only those two tension columns with
            ' T_Kgf_kN; dh, Shitah, Lh, dt, Shitat and Lt keep the same values in both tables.
            _dtChido_Si = _dtChido_Cgs.Copy
            For index As Integer = 0 To _dtChido_Si.Rows.Count - 1
                _dtChido_Si.Rows(index)("Th") = Cls.ClsMy.TaniTrans(Convert.ToDecimal(_dtChido_Si.Rows(index)("Th")), Cls.ClsMy.TaniTrans_Type.T_Kgf_kN)
                _dtChido_Si.Rows(index)("Tt") = Cls.ClsMy.TaniTrans(Convert.ToDecimal(_dtChido_Si.Rows(index)("Tt")), Cls.ClsMy.TaniTrans_Type.T_Kgf_kN)
            Next

            ' The tension maxima use four decimals in SI and two in CGS, the same formats
            ' DgvECYKSetting gives the Th and Tt grid columns.
            If My.Settings.tani Then
                lblThMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Si.Columns("Th"), True).ToString("0.0000")
                lblTtMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Si.Columns("Tt"), True).ToString("0.0000")
            Else
                lblThMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("Th"), True).ToString("0.00")
                lblTtMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("Tt"), True).ToString("0.00")
            End If
            ' The non-tension maxima are read from the CGS table, whose values for these columns
            ' are the same as in the SI table.
            lbldhMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("dh"), True).ToString("0.00")
            lblShitahMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("Shitah"), True).ToString("0.00")
            lblLhMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("Lh"), True).ToString("0.00")

            lbldtMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("dt"), True).ToString("0.00")
            lblShitatMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("Shitat"), True).ToString("0.00")
            lblLtMax.Text = Cls.ClsMy.ScopeMaxValue(_dtChido_Cgs.Columns("Lt"), True).ToString("0.00")

            ' Each index from ScopeMaxValueIndex is used directly on _dtChido_Cgs.Rows, so it must
            ' fall within that table's rows. The row's "No" value is shown after the "・・ No,"
            ' prefix.
            Dim maxindex As Integer
            maxindex = Cls.ClsMy.ScopeMaxValueIndex(_dtChido_Cgs.Columns("Th"), True)
            lblMaxTyoryokuHKeikan.Text = "・・ No," & _dtChido_Cgs.Rows(maxindex)("No").ToString
            maxindex = Cls.ClsMy.ScopeMaxValueIndex(_dtChido_Cgs.Columns("Tt"), True)
            lblMaxTyoryokuTKeikan.Text = "・・ No," & _dtChido_Cgs.Rows(maxindex)("No").ToString
            maxindex = Cls.ClsMy.ScopeMaxValueIndex(_dtChido_Cgs.Columns("dh"), True)
            lblMaxChidoHKeikan.Text = "・・ No," & _dtChido_Cgs.Rows(maxindex)("No").ToString
            maxindex = Cls.ClsMy.ScopeMaxValueIndex(_dtChido_Cgs.Columns("dt"), True)
            lblMaxChidoTKeikan.Text = "・・ No," & _dtChido_Cgs.Rows(maxindex)("No").ToString
            maxindex = Cls.ClsMy.ScopeMaxValueIndex(_dtChido_Cgs.Columns("Lh"), True)
            lblMaxYHureHKeikan.Text = "・・ No," & _dtChido_Cgs.Rows(maxindex)("No").ToString
            maxindex = Cls.ClsMy.ScopeMaxValueIndex(_dtChido_Cgs.Columns("Lt"), True)
            lblMaxYHureTKeikan.Text = "・・ No," & _dtChido_Cgs.Rows(maxindex)("No").ToString

            ' Row 0 of DtWireFullName supplies the pulling-side ([引]) captions and row 1 the
            ' attached-side ([付]) ones, so both rows must exist or the index access throws. WD
            ' selects the wording: mm for a rope, mm² for a power line. Any other WD value leaves
            ' the label text unchanged.
            Dim wires As DataTable = .DtWireFullName
            If wires.Rows(0)("WD").ToString = "ロープ" Then
                Me.lblHikiTsuukaji.Text = "<<[引] " & wires.Rows(0)("サイズ").ToString & "mmロープ通過時>>"
                Me.lblColumnHikiTsuukaji.Text = "引き " & wires.Rows(0)("サイズ").ToString & "mmロープ通過時"
            ElseIf wires.Rows(0)("WD").ToString = "電力線" Then
                Me.lblHikiTsuukaji.Text = "<<[引] " & wires.Rows(0)("サイズ").ToString & "mm² 電力線通過時>>"
                Me.lblColumnHikiTsuukaji.Text = "引き " & wires.Rows(0)("サイズ").ToString & "mm² 電力線通過時"
            End If

            If wires.Rows(1)("WD").ToString = "ロープ" Then
                Me.lblTsukeTsuukaji.Text = "<<[付] " & wires.Rows(1)("サイズ").ToString & "mmロープ通過時>>"
                Me.lblColumnTsukeTsuukaji.Text = "付け " & wires.Rows(1)("サイズ").ToString & "mmロープ通過時"
            ElseIf wires.Rows(1)("WD").ToString = "電力線" Then
                Me.lblTsukeTsuukaji.Text = "<<[付] " & wires.Rows(1)("サイズ").ToString & "mm² 電力線通過時>>"
                Me.lblColumnTsukeTsuukaji.Text = "付け " & wires.Rows(1)("サイズ").ToString & "mm² 電力線通過時"
            End If
            ' The grid is configured last, so it binds to the tables that were just computed.
            Me.lblWind.Text = "検討風速：" & _WindVelocity.ToString & " [ｍ/sec]"
            DgvECYKSetting()

        End With
    End Sub
#End Region

#Region "【Formイベント】"
    ''' <summary>
    ''' FORM基本設定
    ''' </summary>
    Private Sub Setting()

        Me.Icon = Cls.ClsMy.MyIcon

        ' The form opens where FrmKS sits; PrefMove copies this form's position back before
        ' showing FrmKS again.
        Me.Location = FrmKS.IstFrmKS.Location

        ''特注単位系設定
        If My.Settings.tani Then
            Me.lblSTyoryokuH.Text = "Th：延線時水平張力 [kN]"
            Me.lblSTyoryokuT.Text = "Tt：延線時水平張力 [kN]"
        Else
            Me.lblSTyoryokuH.Text = "Th：延線時水平張力 [kgf]"
            Me.lblSTyoryokuT.Text = "Tt：延線時水平張力 [kgf]"
        End If

    End Sub

    ''' <summary>
    ''' 弛度・横振れ角（巾）の検討グリット設定
    ''' </summary>
    Private Sub DgvECYKSetting()

        ' The grid is bound to the live field table, not a copy, which is why DtChido hands out
        ' copies instead.
        With dgvChido

            If My.Settings.tani Then
                .DataSource = _dtChido_Si
            Else
                .DataSource = _dtChido_Cgs
            End If

            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(&HFF, &HF4, &HFE)

            ' Columns are identified by header text. No is centred at width 121, and Lt fills the
            ' remaining width. Th and Tt get width 71 with the unit-dependent precision. Every
            ' other column gets width 67 and two decimals.
            For Index As Integer = 0 To .Columns.Count - 1
                If .Columns(Index).HeaderText = "No" Then
                    .Columns(Index).Width = (120 + 1)
                    .Columns(Index).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ElseIf .Columns(Index).HeaderText = "Lt" Then
                    .Columns(Index).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    .Columns(Index).DefaultCellStyle.Format = "0.00"
                    .Columns(Index).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf .Columns(Index).HeaderText = "Th" Then
                    .Columns(Index).Width = (70 + 1)
                    If My.Settings.tani Then
                        .Columns(Index).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(Index).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(Index).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ElseIf .Columns(Index).HeaderText = "Tt" Then
                    .Columns(Index).Width = (70 + 1)
                    If My.Settings.tani Then
                        .Columns(Index).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(Index).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(Index).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Else
                    .Columns(Index).Width = (66 + 1)
                    .Columns(Index).DefaultCellStyle.Format = "0.00"
                    .Columns(Index).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next

            ' Th, dh, Shitah and Lh share one background colour, and every other column except No
            ' gets a second colour. This visually separates the h-suffixed results from the
            ' t-suffixed ones.
            For Index As Integer = 0 To .Columns.Count - 1
                If .Columns(Index).HeaderText = "Th" OrElse _
                    .Columns(Index).HeaderText = "dh" OrElse _
                    .Columns(Index).HeaderText = "Shitah" OrElse _
                    .Columns(Index).HeaderText = "Lh" Then
                    .Columns(Index).DefaultCellStyle.BackColor = Color.FromArgb(&HE3, &HFC, &HFF)
                Else
                    If .Columns(Index).HeaderText <> "No" Then .Columns(Index).DefaultCellStyle.BackColor = Color.FromArgb(&HFE, &HFD, &HE9)
                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' FORM閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmKS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' _Pref is set only by PrefMove, so a close made through it returns to FrmKS without
        ' prompting. Any other close asks whether to end the program, unless AppExit is already
        ' True.
        If _Pref = False Then
            If Cls.ClsMy.AppExit = False Then
                Dim msdg As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show( _
                                           "プログラムを終了します。よろしいですか？", _
                                           "プログラムの終了", _
                                            MessageBoxButtons.YesNo, _
                                            MessageBoxIcon.Question, _
                                            MessageBoxDefaultButton.Button2)

                If msdg = Windows.Forms.DialogResult.Yes Then
                    ' Because the flag is set before Application.Exit, this handler and any other
                    ' that checks AppExit will not ask again while the application shuts down.
                    Cls.ClsMy.AppExit = True
                    ''フォーム閉じる
                    Application.Exit()
                ElseIf msdg = Windows.Forms.DialogResult.No Then
                    ' Cancelling keeps this form open. A dismissed dialog returning neither Yes
                    ' nor No lets the close proceed.
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' フォームが表示された直後
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmKS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' FrmKS stays hidden while this form is open; PrefMove is the only path here that makes it
        ' visible again.
        FrmKS.IstFrmKS.Visible = False
    End Sub


    ''' <summary>
    ''' 各種検討へ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
        PrefMove()
    End Sub

    ''' <summary>
    ''' 各種検討へ
    ''' </summary>
    Public Sub PrefMove(Optional ByVal visible As Boolean = True)
        ' The flag must be set before Close so that FormClosing skips the exit prompt. With
        ' visible = False, FrmKS stays hidden and keeps its own position.
        _Pref = True
        If visible Then
            FrmKS.IstFrmKS.Location = MyBase.Location
            FrmKS.IstFrmKS.Visible = True
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' 印　刷
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' The report is a modal dialog owned by this form. Finally disposes it whether ShowDialog
        ' returns normally or throws, and any exception is reported as a print failure instead of
        ' propagating.
        Dim report As FrmReport = New FrmReport
        Try
            report.ShowDialog(Me)
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show( _
                "印刷に失敗しました。" & Environment.NewLine & ex.Message, _
                "印刷", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
        Finally
            report.Dispose()
        End Try
    End Sub
#End Region
End Class
