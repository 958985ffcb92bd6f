''' <summary>
''' Computes vertical loads on tower arms from the main form's tables, keeps the result in CGS units
''' plus an SI copy, and shows whichever set matches My.Settings.tani in labels and a grid. On load,
''' Setting writes unit captions and positions the form, then the calculation fills the value labels
''' and finally binds the grid through DgvTUSKSetting. A shared field exposes the latest instance,
''' and the default property hands out copies of either table. Closing asks whether to quit the
''' program unless PrefMove has flagged the close as a move back to FrmKS, which it re-shows at this
''' form's position.
''' </summary>
Public Class FrmK_ETUSK
  ''' <summary>
  ''' CGS result of ClsCalc.CalcTettouUGaneSuiKajyuu; the empty table here is replaced during Load.
  ''' </summary>
  Private _dtUdeganeSuiKajyuu_Cgs As New DataTable
  ''' <summary>
  ''' Copy of the CGS table whose six load columns are converted to SI for interior rows only.
  ''' </summary>
  Private _dtUdeganeSuiKajyuu_Si As New DataTable
  ''' <summary>
  ''' Assigned in the constructor, so it refers to the most recently constructed instance, whether
  ''' or not that form is still open.
  ''' </summary>
  Private Shared _IstFrmK_USK As FrmK_ETUSK
  ''' <summary>
  ''' Set by PrefMove before Close so FormClosing skips the exit prompt when the user is only going
  ''' back a page.
  ''' </summary>
  Private _Pref As Boolean = False

#Region "■ Constructor（FrmK_USKを初期化する）"
  Sub New()
    ' この呼び出しはデザイナーで必要です。
    InitializeComponent()

    ' InitializeComponent() 呼び出しの後で初期化を追加します。
    _IstFrmK_USK = Me

    ' The caption is appended to, not replaced, which is why this runs once per instance in the
    ' constructor.
    If My.Settings.tani = True Then
      rdoSi.Checked = True
      gbxSylerexUdeganeKajyuu.Text &= "【SI単位系[kN]】"
    Else
      rdoCgs.Checked = True
      gbxSylerexUdeganeKajyuu.Text &= "【CGS単位系[kgf]】"
    End If
  End Sub
#End Region

#Region "■ Property"
  Public Shared ReadOnly Property IstFrmK_USK() As FrmK_ETUSK
#Region "☆ Property テスト表示"
    Get
      Return _IstFrmK_USK
    End Get
#End Region
  End Property

  ''' <summary>
  ''' Follows the radio button, which the constructor initialises from the unit setting.
  ''' </summary>
  Public ReadOnly Property PrintTani() As Boolean
    Get
      Return rdoSi.Checked
    End Get
  End Property

  ''' <summary>
  ''' Default property, so callers can write form(True) for SI. Copy lets callers change rows
  ''' without touching the tables bound to the grid.
  ''' </summary>
  Default Public ReadOnly Property DtUdeganeSuiKajyuu(ByVal si As Boolean) As DataTable
#Region "☆ Property テスト表示"
    Get
      If si = True Then
        Return Me._dtUdeganeSuiKajyuu_Si.Copy()
      Else
        Return Me._dtUdeganeSuiKajyuu_Cgs.Copy()
      End If
    End Get
#End Region
  End Property
#End Region

#Region "■ フォームロード時"
  ''' <summary>
  ''' Setting must run first so the unit captions exist before the calculation fills values and
  ''' binds the grid.
  ''' </summary>
  Private Sub FrmK_USK_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Call Setting()                                     '設定
    Call CalcTettouUGaneSuiKajyuu()                    '鉄塔腕金垂直荷重算定
  End Sub
#End Region

#Region "■ 鉄塔腕金垂直荷重算定"
  Private Sub CalcTettouUGaneSuiKajyuu()
    ' Reads the main form's shared instance, whose tables must already be filled.
    Dim FrmSylerexMain As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain

    Dim UseWeightKinsya As Decimal
    Dim UseWeightSagyouin As Decimal
    Dim UseWeightWirePl As Decimal
    Dim Kinsyasyubetu As Integer
    Dim MaxSK1Index As Integer
    Dim MaxSK2Index As Integer

    ' DtSekkeiJyouken03 must have at least one row, since row 0 is passed.
    _dtUdeganeSuiKajyuu_Cgs = Cls.ClsCalc.CalcTettouUGaneSuiKajyuu(FrmSylerexMain.DtSylerex, FrmSylerexMain.DtSekkeiJyouken02, FrmSylerexMain.DtSekkeiJyouken03.Rows(0), FrmSylerexMain.DtShijitenHosei)
    ' Copy gives independent rows, so the conversion below leaves the CGS table unchanged.
    _dtUdeganeSuiKajyuu_Si = _dtUdeganeSuiKajyuu_Cgs.Copy

    ' Only rows 1 to Count-2 are converted; with 5 rows, rows 1, 2 and 3 change while rows 0 and 4
    ' keep their CGS values. With fewer than 3 rows the loop body never runs.
    For i As Integer = 1 To _dtUdeganeSuiKajyuu_Cgs.Rows.Count - 2
      _dtUdeganeSuiKajyuu_Si.Rows(i)("Vw1") = Cls.ClsMy.TaniTrans(CDec(_dtUdeganeSuiKajyuu_Si.Rows(i)("Vw1")), Cls.ClsMy.TaniTrans_Type.CgsToSi)
      _dtUdeganeSuiKajyuu_Si.Rows(i)("Vt1") = Cls.ClsMy.TaniTrans(CDec(_dtUdeganeSuiKajyuu_Si.Rows(i)("Vt1")), Cls.ClsMy.TaniTrans_Type.CgsToSi)
      _dtUdeganeSuiKajyuu_Si.Rows(i)("V1") = Cls.ClsMy.TaniTrans(CDec(_dtUdeganeSuiKajyuu_Si.Rows(i)("V1")), Cls.ClsMy.TaniTrans_Type.CgsToSi)
      _dtUdeganeSuiKajyuu_Si.Rows(i)("Vw2") = Cls.ClsMy.TaniTrans(CDec(_dtUdeganeSuiKajyuu_Si.Rows(i)("Vw2")), Cls.ClsMy.TaniTrans_Type.CgsToSi)
      _dtUdeganeSuiKajyuu_Si.Rows(i)("Vt2") = Cls.ClsMy.TaniTrans(CDec(_dtUdeganeSuiKajyuu_Si.Rows(i)("Vt2")), Cls.ClsMy.TaniTrans_Type.CgsToSi)
      _dtUdeganeSuiKajyuu_Si.Rows(i)("V2") = Cls.ClsMy.TaniTrans(CDec(_dtUdeganeSuiKajyuu_Si.Rows(i)("V2")), Cls.ClsMy.TaniTrans_Type.CgsToSi)
    Next

    ' Maximum labels use four decimals for SI and two for CGS, the same formats DgvTUSKSetting
    ' gives the grid columns.
    If My.Settings.tani Then
      lblVw1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Si.Columns("Vw1"), True).ToString("0.0000")
      lblVt1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Si.Columns("Vt1"), True).ToString("0.0000")
      lblV1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Si.Columns("V1"), True).ToString("0.0000")
      lblVw2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Si.Columns("Vw2"), True).ToString("0.0000")
      lblVt2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Si.Columns("Vt2"), True).ToString("0.0000")
      lblV2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Si.Columns("V2"), True).ToString("0.0000")
    Else
      lblVw1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Cgs.Columns("Vw1"), True).ToString("0.00")
      lblVt1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Cgs.Columns("Vt1"), True).ToString("0.00")
      lblV1Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Cgs.Columns("V1"), True).ToString("0.00")
      lblVw2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Cgs.Columns("Vw2"), True).ToString("0.00")
      lblVt2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Cgs.Columns("Vt2"), True).ToString("0.00")
      lblV2Max.Text = Cls.ClsMy.ScopeMaxValue(_dtUdeganeSuiKajyuu_Cgs.Columns("V2"), True).ToString("0.00")
    End If

    ' Row 0 and row 1 of the table returned by DtWirePLData are compared below, so that table
    ' needs at least two rows.
    UseWeightWirePl = CDec(Cls.ClsCalc.DtWirePLData(FrmSylerexMain.DtSekkeiJyouken02).Rows(0)("WD単位重量"))
    UseWeightKinsya = CDec(Cls.ClsCalc.DtWirePLData(FrmSylerexMain.DtSekkeiJyouken02).Rows(1)("WD単位重量"))
    Kinsyasyubetu = CInt(FrmSylerexMain.DtSekkeiJyouken03.Rows(0)("金車種別"))

    ' The 付け線 caption is chosen when row 1 weighs more than row 0, or when DtSekkeiJyouken02 has 3
    ' or 4 rows and 金車種別 is 1. For example, weights 1.2 against 0.8 take the first branch; equal
    ' weights with 3 rows and type 2 fall through to 引き線.
    If UseWeightKinsya > UseWeightWirePl Then
      lblHTsuukaji.Text = "V2、VW2、Vt2：付け線通過時"

    ElseIf FrmSylerexMain.DtSekkeiJyouken02.Rows.Count = 3 AndAlso Kinsyasyubetu = 1 Then
      lblHTsuukaji.Text = "V2、VW2、Vt2：付け線通過時"

    ElseIf FrmSylerexMain.DtSekkeiJyouken02.Rows.Count = 4 AndAlso Kinsyasyubetu = 1 Then
      lblHTsuukaji.Text = "V2、VW2、Vt2：付け線通過時"

    Else
      lblHTsuukaji.Text = "V2、VW2、Vt2：引き線通過時"
    End If

    ' Shown as stored with a [kg] suffix whatever the unit setting.
    lblKinsyaWeightValue.Text = FrmSylerexMain.DtSekkeiJyouken03.Rows(0)("使用金車重量").ToString & " [kg]"
    lblSagyouinWeightValue.Text = FrmSylerexMain.DtSekkeiJyouken03.Rows(0)("アーム負担作業員重量").ToString & " [kg]"

    ' The index comes from the CGS table, and "No" is read from that same table.
    MaxSK1Index = Cls.ClsMy.ScopeMaxValueIndex(_dtUdeganeSuiKajyuu_Cgs.Columns("V1"), True)
    lblMaxSK1Tettou.Text = "・・・・・ No." & _dtUdeganeSuiKajyuu_Cgs.Rows(MaxSK1Index)("No").ToString()

    MaxSK2Index = Cls.ClsMy.ScopeMaxValueIndex(_dtUdeganeSuiKajyuu_Cgs.Columns("V2"), True)
    lblMaxSK2Tettou.Text = "・・・・・ No." & _dtUdeganeSuiKajyuu_Cgs.Rows(MaxSK2Index)("No").ToString()

    ' The grid is bound last, once both tables hold their final values.
    Call DgvTUSKSetting()                              'データグリッドの設定
  End Sub
#End Region

#Region "■ 設定"
  Private Sub Setting()                               '設定
    Me.Icon = Cls.ClsMy.MyIcon                        'アイコン設定
    ' Opens where FrmKS stood, so the page switch appears in place; FrmKS.IstFrmKS must already
    ' exist.
    Me.Location = FrmKS.IstFrmKS.Location

    If My.Settings.tani Then
      lblColumnV1.Text = "全垂直荷重" & Environment.NewLine & "[ kN ]" & Environment.NewLine & "（V1）"
      lblColumnV2.Text = "全垂直荷重" & Environment.NewLine & "[ kN ]" & Environment.NewLine & "（V2）"

      lblV1.Text = "V1 [ kN ]"
      lblV2.Text = "V2 [ kN ]"

      lblVw1.Text = "VW1 [ kN ]"
      lblVw2.Text = "VW2 [ kN ]"

      lblVt1.Text = "Vt1 [ kN ]"
      lblVt2.Text = "Vt2 [ kN ]"
    Else
      lblColumnV1.Text = "全垂直荷重" & Environment.NewLine & "[ kgf ]" & Environment.NewLine & "（V1）"
      lblColumnV2.Text = "全垂直荷重" & Environment.NewLine & "[ kgf ]" & Environment.NewLine & "（V2）"

      lblV1.Text = "V1 [ kgf ]"
      lblV2.Text = "V2 [ kgf ]"

      lblVw1.Text = "VW1 [ kg ]"
      lblVw2.Text = "VW2 [ kg ]"

      lblVt1.Text = "Vt1 [ kgf ]"
      lblVt2.Text = "Vt2 [ kgf ]"
    End If
  End Sub
#End Region

#Region "■ 延線時腕金垂直荷重および水平荷重表示用DataGridView設定"
  Private Sub DgvTUSKSetting()                         '鉄塔腕金垂直荷重算定DataGridView設定
    Dim i As Integer
    Dim j As Integer

    ' The grid binds the field itself, not a copy, so it shows the SI or CGS table directly.
    With dgvTettouUdegane                              'DataGridView

      If My.Settings.tani Then
        .DataSource = _dtUdeganeSuiKajyuu_Si
      Else
        .DataSource = _dtUdeganeSuiKajyuu_Cgs
      End If

      .DefaultCellStyle.SelectionForeColor = Color.Black
        .DefaultCellStyle.SelectionBackColor = Color.FromArgb(&HE6, &HFF, &HFF)

        ' First pass sets widths: 70 for No, Fill for V2 so it takes the remaining space, 98 for
        ' all other columns.
        For i = 0 To .Columns.Count - 1                ',、列数分下記処理を繰り返す．
          If .Columns(i).HeaderText = "No" Then        '列名が“№”なら

            .Columns(i).Width = 70                     '幅を70にする

          ElseIf .Columns(i).HeaderText = "V2" Then    '列名が“V2”なら
            .Columns(i).AutoSizeMode =
                DataGridViewAutoSizeColumnMode.Fill    '列のAutoSizeModeをFillにする

          Else                                         '列名が上記以外なら

            .Columns(i).Width = 98                     '幅を98にする
          End If
        Next i

        ' Second pass sets number formats and right alignment for the load columns, marks V1 blue
        ' and V2 green, and centres No.
        For j = 0 To .Columns.Count - 1                ',、列数分下記処理を繰り返す．
          If .Columns(j).HeaderText = "V1" Then        '列名が“V1”なら
            If My.Settings.tani Then
              .Columns(j).DefaultCellStyle.Format = "0.0000" '列の表示形式を指定する(小数点以下４位までの数値)
            Else
              .Columns(j).DefaultCellStyle.Format = "0.00" '列の表示形式を指定する(小数点以下２位までの数値)
            End If
            .Columns(j).DefaultCellStyle.Alignment =
                    DataGridViewContentAlignment.MiddleRight
            .Columns(j).DefaultCellStyle.ForeColor = Color.Blue

          ElseIf .Columns(j).HeaderText = "V2" Then '列名が“V2”なら
            If My.Settings.tani Then
              .Columns(j).DefaultCellStyle.Format = "0.0000" '列の表示形式を指定する(小数点以下４位までの数値)
            Else
              .Columns(j).DefaultCellStyle.Format = "0.00" '列の表示形式を指定する(小数点以下２位までの数値)
            End If
            .Columns(j).DefaultCellStyle.Alignment =
                    DataGridViewContentAlignment.MiddleRight
            .Columns(j).DefaultCellStyle.ForeColor = Color.Green

          ElseIf .Columns(j).HeaderText = "No" Then '列名が“№”なら
            .Columns(j).DefaultCellStyle.Alignment =
                    DataGridViewContentAlignment.MiddleCenter

          Else                                        'それ以外なら
            If My.Settings.tani Then
              .Columns(j).DefaultCellStyle.Format = "0.0000" '列の表示形式を指定する(小数点以下４位までの数値)
            Else
              .Columns(j).DefaultCellStyle.Format = "0.00" '列の表示形式を指定する(小数点以下２位までの数値)
            End If
            .Columns(j).DefaultCellStyle.Alignment =
                    DataGridViewContentAlignment.MiddleRight
          End If

        Next j
      End With
  End Sub
#End Region

#Region "■ フォームクロース時"
  Private Sub FrmKS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    ' Prompts only when this is not a page move and an application exit is not already under way.
    If _Pref = False AndAlso Cls.ClsMy.AppExit = False Then
      Dim result As System.Windows.Forms.DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了します。よろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

      '何が選択されたか調べる 
      If result = DialogResult.Yes Then
        'ボタンは「はい」, クリックされた 
        Cls.ClsMy.AppExit = True
        ' AppExit is set first, so if this handler runs again during the exit it skips the prompt.
        Application.Exit()

      ElseIf result = DialogResult.No Then
        'ボタンは「いいえ」, クリックされた 
        e.Cancel = True
        ' Cancel keeps the form open after the user declines.
        Exit Sub
      End If
    End If
  End Sub

  Private Sub FrmKS_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    ' The previous page is hidden only once this form is on screen.
    FrmKS.IstFrmKS.Visible = False                 'FrmKSを消す
  End Sub
#End Region

#Region "■ 前ページへ移動"
  Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click
    Call PrefMove(True)
  End Sub

  ''' <summary>
  ''' With visible False the form closes without showing FrmKS again; either way _Pref must be set
  ''' before Close so FormClosing does not prompt.
  ''' </summary>
  Public Sub PrefMove(Optional ByVal visible As Boolean = True)
    _Pref = True
    If visible Then
      FrmKS.IstFrmKS.Location = Me.Location
      FrmKS.IstFrmKS.Visible = True
    End If
    Me.Close()
  End Sub
#End Region

#Region "■ 印刷"
  Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
    Dim FrmReport As New FrmReport

    Try
      ' Shown modally with this form as owner; Finally disposes the report form whether or not an
      ' exception was caught.
      FrmReport.ShowDialog(Me)

    Catch ex As Exception
      Gslsn08.Win.Forms.MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Error)

    Finally
      FrmReport.Dispose()
    End Try
  End Sub
#End Region

End Class
