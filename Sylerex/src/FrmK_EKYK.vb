' Computes a per-row load table on load and shows it with its column maxima, keeping it in two
' unit systems at once. CalcKinsyaHurekaku takes the main form's design tables, stores the result
' as the CGS table and converts a copy to SI. It then fills the maximum labels, picks the
' pass-condition caption and binds the grid to whichever table My.Settings.tani selects. The form
' hides FrmKS once shown and shows it again through PrefMove. PrefMove sets _Pref so FormClosing
' skips the exit prompt.
Imports Cls

Public Class FrmK_EKYK

    ''' <summary>
    ''' Set by every constructor call, so it always refers to the most recently created instance.
    ''' </summary>
    Private Shared _IstFrmK_EKYK As FrmK_EKYK
    ''' <summary>
    ''' Holds the calculation result exactly as returned; the SI table is derived from it, and
    ''' maxima row lookups below read from it.
    ''' </summary>
    Private _dtKinsyaHurekaku_Cgs As New DataTable
    ''' <summary>
    ''' Same rows as the CGS table, but V1, H1, V2 and H2 are converted to kN; I1, I2 and No are
    ''' left unchanged.
    ''' </summary>
    Private _dtKinsyaHurekaku_Si As New DataTable
    ''' <summary>
    ''' Stays False until PrefMove runs; FormClosing uses it to tell a move to the previous form
    ''' from a user close.
    ''' </summary>
    Private _Pref As Boolean = False

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmK_EKYK = Me

        ' My.Settings.tani True means SI; the same flag chooses table, label units and number
        ' formats throughout the form.
        If My.Settings.tani Then
            rdoSi.Checked = True
            gbxKinsyaHureKaku.Text &= "【SI単位系[kN]】"
        Else
            rdoCgs.Checked = True
            gbxKinsyaHureKaku.Text &= "【CGS単位系[kgf]】"
        End If
    End Sub

    Public Shared ReadOnly Property IstFrmK_EKYK() As FrmK_EKYK
        Get
            Return _IstFrmK_EKYK
        End Get
    End Property

    ''' <summary>
    ''' Reports the radio button state, which the constructor initialises from the unit setting.
    ''' </summary>
    Public ReadOnly Property PrintTani() As Boolean
        Get
            Return rdoSi.Checked
        End Get
    End Property

    ''' <summary>
    ''' Returns a copy, so callers cannot change the stored tables; before Load runs both are empty
    ''' new tables.
    ''' </summary>
    Default Public ReadOnly Property DtKinsyaHurekaku(ByVal si As Boolean) As DataTable
        Get
            If si Then
                Return _dtKinsyaHurekaku_Si.Copy
            Else
                Return _dtKinsyaHurekaku_Cgs.Copy
            End If
        End Get
    End Property

    Private Sub FrmK_EKYK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Call Setting()
        Call CalcKinsyaHurekaku()

    End Sub

    Private Sub CalcKinsyaHurekaku()

        With FrmSylerexMain.IstFrmSylerexMain
            ' Requires DtSekkeiJyouken03 to have at least one row; only its first row is passed.
            _dtKinsyaHurekaku_Cgs = ClsCalc.CalcKYokoHureKaku(.DtSylerex, .DtSekkeiJyouken02, .DtSekkeiJyouken03.Rows(0), .DtShijitenHosei)
        End With

        ' Copy duplicates schema and data, so converting the SI table below leaves the CGS values
        ' intact.
        _dtKinsyaHurekaku_Si = _dtKinsyaHurekaku_Cgs.Copy

        '垂直荷重・水平横荷重はkNに変換
        For i As Integer = 1 To (_dtKinsyaHurekaku_Si.Rows.Count - 2)
            ' The loop runs from index 1 to Count-2, skipping the first and last rows; with 5
            ' rows, indexes 1 to 3 are converted, and with fewer than 3 rows nothing is.
            _dtKinsyaHurekaku_Si.Rows(i)("V1") = ClsMy.TaniTrans(CDec(_dtKinsyaHurekaku_Si.Rows(i)("V1")), ClsMy.TaniTrans_Type.KgfToKn)
            _dtKinsyaHurekaku_Si.Rows(i)("H1") = ClsMy.TaniTrans(CDec(_dtKinsyaHurekaku_Si.Rows(i)("H1")), ClsMy.TaniTrans_Type.KgfToKn)
            _dtKinsyaHurekaku_Si.Rows(i)("V2") = ClsMy.TaniTrans(CDec(_dtKinsyaHurekaku_Si.Rows(i)("V2")), ClsMy.TaniTrans_Type.KgfToKn)
            _dtKinsyaHurekaku_Si.Rows(i)("H2") = ClsMy.TaniTrans(CDec(_dtKinsyaHurekaku_Si.Rows(i)("H2")), ClsMy.TaniTrans_Type.KgfToKn)
        Next

        '垂直力や水平力の最大値を求める(今回はI1・I2の最大値)
        If My.Settings.tani Then
            ' SI maxima show four decimals, while CGS maxima below show two, matching the grid
            ' formats set in DgvEKYKSetting.
            lblV1Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Si.Columns("V1"), True).ToString("0.0000")
            lblH1Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Si.Columns("H1"), True).ToString("0.0000")
            lblI1Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Si.Columns("I1"), True).ToString("0.0000")
            lblV2Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Si.Columns("V2"), True).ToString("0.0000")
            lblH2Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Si.Columns("H2"), True).ToString("0.0000")
            lblI2Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Si.Columns("I2"), True).ToString("0.0000")
        Else
            lblV1Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Cgs.Columns("V1"), True).ToString("0.00")
            lblH1Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Cgs.Columns("H1"), True).ToString("0.00")
            lblI1Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Cgs.Columns("I1"), True).ToString("0.00")
            lblV2Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Cgs.Columns("V2"), True).ToString("0.00")
            lblH2Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Cgs.Columns("H2"), True).ToString("0.00")
            lblI2Max.Text = ClsMy.ScopeMaxValue(_dtKinsyaHurekaku_Cgs.Columns("I2"), True).ToString("0.00")
        End If

        With FrmSylerexMain.IstFrmSylerexMain
            ' Compares the unit weights in the first and second rows of DtWirePLData, so that
            ' table must have at least two rows.
            Dim 引き線になっているロープの単位重量 As Decimal = _
                        CDec(ClsCalc.DtWirePLData(.DtSekkeiJyouken02).Rows(0)("WD単位重量"))

            Dim 付け線になっているロープの単位重量 As Decimal = _
                        CDec(ClsCalc.DtWirePLData(.DtSekkeiJyouken02).Rows(1)("WD単位重量"))

            Dim 金車種別 As Integer = CInt(.DtSekkeiJyouken03.Rows(0)("金車種別"))  '1：単金車　2：連結金車

            ' A heavier second-row rope always gives the second caption. Otherwise, 3 or 4 design
            ' rows with type 1 also give it; for example, equal weights, 3 rows and type 2 give
            ' the first-pass caption.
            If 付け線になっているロープの単位重量 > 引き線になっているロープの単位重量 Then

                lblHTsuukaji.Text = "V2、H2、η2：付け線通過時"

            Else

                ' The two conditions differ only in row count, so this is true when the count is 3
                ' or 4 and the type is 1.
                If (.DtSekkeiJyouken02.Rows.Count = 3 AndAlso 金車種別 = 1) OrElse _
                   (.DtSekkeiJyouken02.Rows.Count = 4 AndAlso 金車種別 = 1) Then
                    lblHTsuukaji.Text = "V2、H2、η2：付け線通過時"
                Else
                    '引き線、付け線、新引き線の２本引きは引き線通過時
                    lblHTsuukaji.Text = "V2、H2、η2：引き線通過時"
                End If

            End If

        End With

        ' Reading the CGS table is unit independent, because I1, I2 and No are never converted, so
        ' the row found is the same in both tables.
        Dim MaxKYKIndex1 As Integer = ClsMy.ScopeMaxValueIndex(_dtKinsyaHurekaku_Cgs.Columns("I1"), True)
        lblMaxKYK1Tettou.Text = "・・・・・ No." & _dtKinsyaHurekaku_Cgs.Rows(MaxKYKIndex1)("No").ToString
        Dim MaxKYKIndex2 As Integer = ClsMy.ScopeMaxValueIndex(_dtKinsyaHurekaku_Cgs.Columns("I2"), True)
        lblMaxKYK2Tettou.Text = "・・・・・ No." & _dtKinsyaHurekaku_Cgs.Rows(MaxKYKIndex2)("No").ToString

        ' Must run after both tables are filled, since the grid binds to one of them directly.
        Call DgvEKYKSetting()

    End Sub

    Private Sub Setting()

        Me.Icon = ClsMy.MyIcon
        ' Opens at the position of FrmKS so the switch between forms appears in place.
        Me.Location = FrmKS.IstFrmKS.Location

        If My.Settings.tani Then
            lblColumnV1.Text = "垂直荷重" & Environment.NewLine & _
                               "[ kN ]" & Environment.NewLine & _
                               "(V1)"
            lblColumnH1.Text = "水平横荷重" & Environment.NewLine & _
                                 "[ kN ]" & Environment.NewLine & _
                                 "(H1)"
            lblColumnV2.Text = "垂直荷重" & Environment.NewLine & _
                               "[ kN ]" & Environment.NewLine & _
                               "(V2)"
            lblColumnH2.Text = "水平横荷重" & Environment.NewLine & _
                                 "[ kN ]" & Environment.NewLine & _
                                 "(H2)"
            lblV1.Text = "V1 [ kN ]"
            lblV2.Text = "V2 [ kN ]"
            lblH1.Text = "H1 [ kN ]"
            lblH2.Text = "H2 [ kN ]"
        Else
            lblColumnV1.Text = "垂直荷重" & Environment.NewLine & _
                               "[ kgf ]" & Environment.NewLine & _
                               "(V1)"
            lblColumnH1.Text = "水平横荷重" & Environment.NewLine & _
                                 "[ kgf ]" & Environment.NewLine & _
                                 "(H1)"
            lblColumnV2.Text = "垂直荷重" & Environment.NewLine & _
                               "[ kgf ]" & Environment.NewLine & _
                               "(V2)"
            lblColumnH2.Text = "水平横荷重" & Environment.NewLine & _
                                 "[ kgf ]" & Environment.NewLine & _
                                 "(H2)"
            lblV1.Text = "V1 [ kgf ]"
            lblV2.Text = "V2 [ kgf ]"
            lblH1.Text = "H1 [ kgf ]"
            lblH2.Text = "H2 [ kgf ]"
        End If

    End Sub

    Private Sub DgvEKYKSetting()

        '列
        Dim i As Integer

        With dgvKinsyaYHureKaku

            If My.Settings.tani Then
                ' Binds the stored table itself rather than a copy as the default property
                ' returns.
                .DataSource = _dtKinsyaHurekaku_Si
            Else
                .DataSource = _dtKinsyaHurekaku_Cgs
            End If

            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(&HE6, &HFF, &HFF)

            '列幅の設定
            For i = 0 To .Columns.Count - 1
                ' Widths are chosen by header text: No gets 70, I2 fills the remaining width, and
                ' every other column gets 98.
                If .Columns(i).HeaderText = "No" Then
                    .Columns(i).Width = 70
                ElseIf .Columns(i).HeaderText = "I2" Then
                    .Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Else
                    .Columns(i).Width = 98
                End If
            Next

            '表示形式の指定
            Dim j As Integer
            For j = 0 To .Columns.Count - 1

                ' I1 and I2 always use two decimals regardless of units; only the other columns
                ' except No switch between four and two.
                If .Columns(j).HeaderText = "I1" Then
                    .Columns(j).DefaultCellStyle.Format = "0.00"
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(j).DefaultCellStyle.ForeColor = Color.Blue
                ElseIf .Columns(j).HeaderText = "I2" Then
                    .Columns(j).DefaultCellStyle.Format = "0.00"
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(j).DefaultCellStyle.ForeColor = Color.Green
                ElseIf .Columns(j).HeaderText = "No" Then
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    If My.Settings.tani Then
                        .Columns(j).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(j).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(j).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If

            Next

        End With

    End Sub

    Private Sub FrmKS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Prompts only for a user-initiated close; PrefMove sets _Pref, and once AppExit is set no
        ' further prompt is shown.
        If Not _Pref AndAlso Not ClsMy.AppExit Then

            Dim ans As DialogResult = _
                Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了します。よろしいですか？", _
                                                      "プログラムの終了", _
                                                      MessageBoxButtons.YesNo, _
                                                      MessageBoxIcon.Question, _
                                                      MessageBoxDefaultButton.Button2)

            If ans = Windows.Forms.DialogResult.Yes Then
                ' Set before Application.Exit, so when Exit closes this form again the check above
                ' skips the prompt.
                ClsMy.AppExit = True
                Application.Exit()
            ElseIf ans = Windows.Forms.DialogResult.No Then
                ' Cancelling keeps the form open; FrmKS stays hidden, as it was on Shown.
                e.Cancel = True

            End If

        End If

    End Sub

    Private Sub FrmKS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' FrmKS is hidden only after this form is visible, so one of the two windows is always on
        ' screen.
        FrmKS.IstFrmKS.Visible = False
    End Sub

    Private Sub btnPre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPre.Click

        PrefMove()

    End Sub

    ''' <summary>
    ''' Passing False closes this form without showing FrmKS again.
    ''' </summary>
    Public Sub PrefMove(Optional ByVal visible As Boolean = True)

        ' Must be set before Close, because Close raises FormClosing, which reads it.
        _Pref = True
        If visible Then
            ' Copies this form's position back so FrmKS reappears where this form was.
            FrmKS.IstFrmKS.Location = Me.Location
            FrmKS.IstFrmKS.Visible = True
        End If
        Me.Close()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' A modal dialog is not disposed when it closes, hence the Dispose in Finally, which also
        ' runs after a failure.
        Dim frmRpt As New FrmReport

        Try
            frmRpt.ShowDialog(Me)

        Catch ex As Exception
            ' Any exception escaping ShowDialog is reported with its message instead of
            ' propagating.
            Gslsn08.Win.Forms.MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, _
                                                  "印刷", _
                                                  MessageBoxButtons.OK, _
                                                  MessageBoxIcon.Error)
        Finally
            frmRpt.Dispose()
        End Try

    End Sub

End Class
