' Computes and displays the tension on the rope that ties the sheave to its base for every support
' point, in both CGS (kgf) and SI (kN), and checks the rope's safety factor. On load, Setting
' fills the labels and the wire combo box. CalcSylerexDRopeTension then builds both tension
' tables, records the G1/G2 maxima and calls CalcDRopeAnzenritsu. CalcDRopeAnzenritsu compares the
' selected wire's breaking load with the larger maximum and enables printing only when the factor
' is met. Choosing another wire reruns only that check against the stored maxima. Other forms read
' the results through the shared instance and the copy-returning properties.
Imports Cls.ClsMy
Imports Cls.ClsCalc

Public Class FrmK_EKDRT
    ''' <summary>
    ''' Tension table in kgf as returned by CalcDRopeTension. _dtDRopeTension_Si is a copy of it
    ''' whose inner rows are converted to kN.
    ''' </summary>
    Private _dtDRopeTension_Cgs As New DataTable
    Private _dtDRopeTension_Si As New DataTable
    Private _dtWire As DataTable
    Private _dtAnritsu As New DataTable
    ''' <summary>
    ''' Per-unit maxima of columns G1 and G2. They are filled by CalcSylerexDRopeTension and read by
    ''' every later CalcDRopeAnzenritsu call. _gMax_* holds the rounded larger of the pair.
    ''' </summary>
    Private _g1Max_Cgs As Decimal
    Private _g2Max_Cgs As Decimal
    Private _gMax_Cgs As Decimal
    Private _g1Max_Si As Decimal
    Private _g2Max_Si As Decimal
    Private _gMax_Si As Decimal
    '《設定値》
    Private Shared _IstFrmK_EKDT As FrmK_EKDRT
    ''' <summary>
    ''' Shared, so the wire chosen before leaving through PrefMove is selected again the next time
    ''' this form is created.
    ''' </summary>
    Private Shared _WireIndex As Integer
    ''' <summary>
    ''' Result of the last safety-factor check. It is False until CalcDRopeAnzenritsu finds the
    ''' factor met.
    ''' </summary>
    Private _safety As Boolean = False
    Private _LoadingFlag As Boolean = False '起動時かどうか
    ''' <summary>
    ''' Set by PrefMove so that the close it triggers skips the exit-confirmation dialog in
    ''' FormClosing.
    ''' </summary>
    Private _Pref As Boolean = False

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _IstFrmK_EKDT = Me

        _dtWire = FrmSylerexMain.IstFrmSylerexMain.DtWire

        ' My.Settings.tani True means SI units. It also decides which table, labels and formats
        ' are shown throughout the form.
        If My.Settings.tani Then
            rdoSi.Checked = True
            gbxSylerexKinsyaDaitsukeT.Text += "【SI単位系[kN]】"
        Else
            rdoCgs.Checked = True
            gbxSylerexKinsyaDaitsukeT.Text += "【CGS単位系[kgf]】"
        End If

        ' Summary table for other forms. Row 0 receives the CGS values and row 1 the SI values,
        ' both written by CalcDRopeAnzenritsu.
        _dtAnritsu.Columns.Add("金車台付けロープ(安)", GetType(String))
        _dtAnritsu.Columns.Add("金車台付けロープの切断荷重(安)", GetType(Decimal))
        _dtAnritsu.Columns.Add("最大金車台付けロープ張力(安)", GetType(Decimal))
        _dtAnritsu.Columns.Add("金車台付けロープ安全率(安)", GetType(Decimal))
        _dtAnritsu.Rows.Add()
        _dtAnritsu.Rows.Add()

    End Sub

    Public Shared ReadOnly Property IstFrmK_EKDT() As FrmK_EKDRT
        Get
            Return _IstFrmK_EKDT
        End Get
    End Property
    ''' <summary>
    ''' Reports whether the SI radio button is checked. The constructor sets that button from
    ''' My.Settings.tani.
    ''' </summary>
    Public ReadOnly Property PrintTani As Boolean
        Get
            Return rdoSi.Checked
        End Get
    End Property
    Public ReadOnly Property DtDRopeTension() As DataTable
        Get
            ' Always the kgf table, whatever unit is selected, and returned as a copy so callers
            ' cannot change the form's data.
            Return _dtDRopeTension_Cgs.Copy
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
    Public ReadOnly Property Safety() As Boolean
        Get
            Return _safety
        End Get
    End Property

    Private Sub FrmK_EKDT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Stays True while Setting assigns SelectedIndex, which raises
        ' cmbWire_SelectedIndexChanged. It is cleared afterwards so later user selections
        ' recompute the safety factor.
        _LoadingFlag = True

        '起動時設定
        Call Setting()

        '延線金車台付けロープ張力を計算する
        Call CalcSylerexDRopeTension()

        _LoadingFlag = False

    End Sub

    Private Sub CalcSylerexDRopeTension()

        Dim frmMain As FrmSylerexMain = FrmSylerexMain.IstFrmSylerexMain

        ' Inputs come from the main form's tables, and only the first row of DtSekkeiJyouken03 is
        ' used. The result replaces the previous kgf table.
        _dtDRopeTension_Cgs = CalcDRopeTension(frmMain.DtSylerex, frmMain.DtSekkeiJyouken02, frmMain.DtSekkeiJyouken03.Rows(0), frmMain.DtShijitenHosei)
        _dtDRopeTension_Si = _dtDRopeTension_Cgs.Copy

        ' Only rows 1 through Count-2 are converted, so the first and last rows keep their kgf
        ' values in the SI copy. For example, with 5 rows, rows 1, 2 and 3 are converted.
        For i As Integer = 1 To _dtDRopeTension_Si.Rows.Count - 2
            _dtDRopeTension_Si.Rows(i).Item("V1") = TaniTrans(Convert.ToDecimal(_dtDRopeTension_Si.Rows(i).Item("V1")), TaniTrans_Type.CgsToSi)
            _dtDRopeTension_Si.Rows(i).Item("H1") = TaniTrans(Convert.ToDecimal(_dtDRopeTension_Si.Rows(i).Item("H1")), TaniTrans_Type.CgsToSi)
            _dtDRopeTension_Si.Rows(i).Item("G1") = TaniTrans(Convert.ToDecimal(_dtDRopeTension_Si.Rows(i).Item("G1")), TaniTrans_Type.CgsToSi)
            _dtDRopeTension_Si.Rows(i).Item("V2") = TaniTrans(Convert.ToDecimal(_dtDRopeTension_Si.Rows(i).Item("V2")), TaniTrans_Type.CgsToSi)
            _dtDRopeTension_Si.Rows(i).Item("H2") = TaniTrans(Convert.ToDecimal(_dtDRopeTension_Si.Rows(i).Item("H2")), TaniTrans_Type.CgsToSi)
            _dtDRopeTension_Si.Rows(i).Item("G2") = TaniTrans(Convert.ToDecimal(_dtDRopeTension_Si.Rows(i).Item("G2")), TaniTrans_Type.CgsToSi)
        Next

        ' Maxima are taken separately from each table rather than converted afterwards, so the SI
        ' maxima reflect the converted rows only.
        _g1Max_Cgs = ScopeMaxValue(_dtDRopeTension_Cgs.Columns("G1"), True)
        _g2Max_Cgs = ScopeMaxValue(_dtDRopeTension_Cgs.Columns("G2"), True)
        _g1Max_Si = ScopeMaxValue(_dtDRopeTension_Si.Columns("G1"), True)
        _g2Max_Si = ScopeMaxValue(_dtDRopeTension_Si.Columns("G2"), True)

        ' SI values are shown with four decimals and CGS values with two, matching the grid
        ' formats set in DgvEKDTSetting.
        If My.Settings.tani Then
            lblV1Max.Text = ScopeMaxValue(_dtDRopeTension_Si.Columns("V1"), True).ToString("0.0000")
            lblH1Max.Text = ScopeMaxValue(_dtDRopeTension_Si.Columns("H1"), True).ToString("0.0000")
            lblG1Max.Text = _g1Max_Si.ToString("0.0000")
            lblV2Max.Text = ScopeMaxValue(_dtDRopeTension_Si.Columns("V2"), True).ToString("0.0000")
            lblH2Max.Text = ScopeMaxValue(_dtDRopeTension_Si.Columns("H2"), True).ToString("0.0000")
            lblG2Max.Text = _g2Max_Si.ToString("0.0000")
        Else
            lblV1Max.Text = ScopeMaxValue(_dtDRopeTension_Cgs.Columns("V1"), True).ToString("0.00")
            lblH1Max.Text = ScopeMaxValue(_dtDRopeTension_Cgs.Columns("H1"), True).ToString("0.00")
            lblG1Max.Text = _g1Max_Cgs.ToString("0.00")
            lblV2Max.Text = ScopeMaxValue(_dtDRopeTension_Cgs.Columns("V2"), True).ToString("0.00")
            lblH2Max.Text = ScopeMaxValue(_dtDRopeTension_Cgs.Columns("H2"), True).ToString("0.00")
            lblG2Max.Text = _g2Max_Cgs.ToString("0.00")
        End If

        '付線重量（kg/m)
        Dim WDTankii As Decimal = Convert.ToDecimal(DtWirePLData(frmMain.DtSekkeiJyouken02).Rows(0)("WD単位重量"))
        '引線重量（kg/m)
        Dim WDHikii As Decimal = Convert.ToDecimal(DtWirePLData(frmMain.DtSekkeiJyouken02).Rows(1)("WD単位重量"))
        '金車種別
        Dim KinsyaSyubetu As Integer = Convert.ToInt32(frmMain.DtSekkeiJyouken03.Rows(0)("金車種別"))

        ' The note below the grid says which wire the V2/H2/G2 case refers to. A heavier pulling
        ' wire is labelled as the attached-wire passage.
        If WDHikii > WDTankii Then
            lblHTsuukaji.Text = "V2、H2、G2：付け線通過時"
        Else
            ' AndAlso binds tighter than OrElse, so this is true when sheave type is 1 and
            ' DtSekkeiJyouken02 has 3 or 4 rows.
            If frmMain.DtSekkeiJyouken02.Rows.Count = 3 AndAlso KinsyaSyubetu = 1 OrElse frmMain.DtSekkeiJyouken02.Rows.Count = 4 AndAlso KinsyaSyubetu = 1 Then
                lblHTsuukaji.Text = "V2、H2、G2：付け線通過時"
            Else
                lblHTsuukaji.Text = "V2、H2、G2：引き線通過時"
            End If
        End If

        ' The support-point numbers for the largest G1 and G2 are looked up in the kgf table only,
        ' even when SI is displayed.
        Dim maxDT1Index As Integer = ScopeMaxValueIndex(_dtDRopeTension_Cgs.Columns("G1"), True)
        lblMaxDT1Tettou.Text = "・・・・・ No." & _dtDRopeTension_Cgs.Rows(maxDT1Index)("No").ToString

        Dim maxDT2Index As Integer = ScopeMaxValueIndex(_dtDRopeTension_Cgs.Columns("G2"), True)
        lblMaxDT2Tettou.Text = "・・・・・ No." & _dtDRopeTension_Cgs.Rows(maxDT2Index)("No").ToString

        '金車台付けロープの切断荷重を計算
        Call CalcDRopeAnzenritsu(frmMain)

        '表示設定
        Call DgvEKDTSetting()

    End Sub

    Private Sub CalcDRopeAnzenritsu(frmMain As FrmSylerexMain)

        '安全率
        Dim sf As Decimal = 0
        Dim sfSi As Decimal = 0
        '金車台付けロープの安全率
        Dim kdrAnzenritsu As Decimal = Convert.ToDecimal(frmMain.DtSekkeiJyouken03.Rows(0)("金車コード安全率"))
        '金車台付けロープの切断荷重
        Dim DRTCutT As Decimal = Convert.ToDecimal(_dtWire.Rows(cmbWire.SelectedIndex).Item("切断荷重_CGS"))
        Dim DRTCutTSi As Decimal = Convert.ToDecimal(_dtWire.Rows(cmbWire.SelectedIndex).Item("切断荷重_SI"))

        ' The larger of G1max and G2max becomes Gmax. It is passed to MyRound with 0 digits for
        ' kgf and 2 digits for kN. Equal maxima take G1.
        If _g1Max_Cgs >= _g2Max_Cgs Then
            _gMax_Cgs = MyRound(_g1Max_Cgs, 0, False, "")
        ElseIf _g1Max_Cgs < _g2Max_Cgs Then
            _gMax_Cgs = MyRound(_g2Max_Cgs, 0, False, "")
        End If

        If _g1Max_Si >= _g2Max_Si Then
            _gMax_Si = MyRound(_g1Max_Si, 2, False, "")
        ElseIf _g1Max_Si < _g2Max_Si Then
            _gMax_Si = MyRound(_g2Max_Si, 2, False, "")
        End If

        If My.Settings.tani Then
            lblRopeSKajyuuValue.Text = DRTCutTSi.ToString() & " [kN]"
            lblKDRopeMaxTValue.Text = "Gmax = " & _gMax_Si.ToString & " [kN]"
        Else
            lblRopeSKajyuuValue.Text = DRTCutT.ToString() & " [kgf]"
            lblKDRopeMaxTValue.Text = "Gmax = " & _gMax_Cgs.ToString & " [kgf]"
        End If

        ' Safety factor = breaking load / Gmax, passed to MyRound with 2 digits. For example, 3000
        ' kgf / 1000 kgf gives 3.00. Both units are computed, but only the displayed unit decides
        ' OK.
        sf = MyRound(DRTCutT / _gMax_Cgs, 2, False, "")
        sfSi = MyRound(DRTCutTSi / _gMax_Si, 2, False, "")

        If My.Settings.tani Then
            lblAnritsuValue.Text = sfSi.ToString

            ' Meeting the required factor exactly counts as OK. The result turns the label blue,
            ' enables Print and sets Safety. A failure turns the label red and disables Print.
            If sfSi >= kdrAnzenritsu Then
                lblResult.Text = "sf = " & sfSi.ToString & " ≧ " & kdrAnzenritsu.ToString & " ・・・OK"
                lblResult.ForeColor = Color.Blue
                btnPrint.Enabled = True
                _safety = True
            Else
                lblResult.Text = "sf = " & sfSi.ToString & " < " & kdrAnzenritsu.ToString & " ・・・Not OK"
                lblResult.ForeColor = Color.Red
                btnPrint.Enabled = False
                _safety = False
            End If

        Else
            lblAnritsuValue.Text = sf.ToString

            If sf >= kdrAnzenritsu Then
                lblResult.Text = "sf = " & sf.ToString & " ≧ " & kdrAnzenritsu.ToString & " ・・・OK"
                lblResult.ForeColor = Color.Blue
                btnPrint.Enabled = True
                _safety = True
            Else
                lblResult.Text = "sf = " & sf.ToString & " < " & kdrAnzenritsu.ToString & " ・・・Not OK"
                lblResult.ForeColor = Color.Red
                btnPrint.Enabled = False
                _safety = False
            End If
        End If

        ' Both rows take the wire name from the currently selected combo row. Row 0 stores the kgf
        ' values and row 1 the kN values.
        _dtAnritsu.Rows(0).Item("金車台付けロープ(安)") = _dtWire.Rows(cmbWire.SelectedIndex).Item("合成種別名")
        _dtAnritsu.Rows(0).Item("金車台付けロープの切断荷重(安)") = DRTCutT
        _dtAnritsu.Rows(0).Item("最大金車台付けロープ張力(安)") = _gMax_Cgs
        _dtAnritsu.Rows(0).Item("金車台付けロープ安全率(安)") = sf
        _dtAnritsu.Rows(1).Item("金車台付けロープ(安)") = _dtWire.Rows(cmbWire.SelectedIndex).Item("合成種別名")
        _dtAnritsu.Rows(1).Item("金車台付けロープの切断荷重(安)") = DRTCutTSi
        _dtAnritsu.Rows(1).Item("最大金車台付けロープ張力(安)") = _gMax_Si
        _dtAnritsu.Rows(1).Item("金車台付けロープ安全率(安)") = sfSi

    End Sub

    Private Sub Setting()

        Me.Icon = MyIcon
        ' Opens at the previous form's position, so moving between the two forms keeps the window
        ' in place.
        Me.Location = FrmKS.IstFrmKS.Location

        If My.Settings.tani Then
            lblColumnV1.Text = "垂直荷重" & System.Environment.NewLine & "[ kN ]" & System.Environment.NewLine & "(V1)"
            lblColumnH1.Text = "水平横荷重" & System.Environment.NewLine & "[ kN ]" & System.Environment.NewLine & "(H1)"
            lblColumnG1.Text = "台付けロープ" & System.Environment.NewLine & "張力 [ kN ]" & System.Environment.NewLine & "(G1)"
            lblColumnV2.Text = "垂直荷重" & System.Environment.NewLine & "[ kN ]" & System.Environment.NewLine & "(V2)"
            lblColumnH2.Text = "水平横荷重" & System.Environment.NewLine & "[ kN ]" & System.Environment.NewLine & "(H2)"
            lblColumnG2.Text = "台付けロープ" & System.Environment.NewLine & "張力 [ kN ]" & System.Environment.NewLine & "(G2)"
            lblG1.Text = "G1 [ kN ]"
            lblG2.Text = "G2 [ kN ]"
            lblV1.Text = "V1 [ kN ]"
            lblV2.Text = "V2 [ kN ]"
            lblH1.Text = "H1 [ kN ]"
            lblH2.Text = "H2 [ kN ]"
        Else
            lblColumnV1.Text = "垂直荷重" & System.Environment.NewLine & "[ kgf ]" & System.Environment.NewLine & "(V1)"
            lblColumnH1.Text = "水平横荷重" & System.Environment.NewLine & "[ kgf ]" & System.Environment.NewLine & "(H1)"
            lblColumnG1.Text = "台付けロープ" & System.Environment.NewLine & "張力 [ kgf ]" & System.Environment.NewLine & "(G1)"
            lblColumnV2.Text = "垂直荷重" & System.Environment.NewLine & "[ kgf ]" & System.Environment.NewLine & "(V2)"
            lblColumnH2.Text = "水平横荷重" & System.Environment.NewLine & "[ kgf ]" & System.Environment.NewLine & "(H2)"
            lblColumnG2.Text = "台付けロープ" & System.Environment.NewLine & "張力 [ kgf ]" & System.Environment.NewLine & "(G2)"
            lblG1.Text = "G1 [ kgf ]"
            lblG2.Text = "G2 [ kgf ]"
            lblV1.Text = "V1 [ kgf ]"
            lblV2.Text = "V2 [ kgf ]"
            lblH1.Text = "H1 [ kgf ]"
            lblH2.Text = "H2 [ kgf ]"
        End If

        With Me.cmbWire
            .DisplayMember = "合成種別名"
            .DataSource = _dtWire
            ' A stored index beyond the current wire list falls back to the first wire. Assigning
            ' SelectedIndex here fires the change handler, which is ignored during load.
            If _WireIndex > _dtWire.Rows.Count - 1 Then
                .SelectedIndex = 0
            Else
                .SelectedIndex = _WireIndex
            End If
        End With

    End Sub

    Private Sub DgvEKDTSetting()

        With Me.dgvDRopeTension

            If My.Settings.tani Then
                ' Binds whichever table matches the unit setting. Columns are generated from the
                ' table, so the loops below style them by header text.
                .DataSource = _dtDRopeTension_Si
            Else
                .DataSource = _dtDRopeTension_Cgs
            End If
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(230, 255, 255)

            ' No gets a fixed 70 px width, G2 fills the remaining width and every other column is
            ' 98 px. G1 is drawn blue and G2 green.
            For i As Integer = 0 To .Columns.Count - 1
                If .Columns(i).HeaderText = "No" Then
                    .Columns(i).Width = 70
                ElseIf .Columns(i).HeaderText = "G2" Then
                    .Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Else
                    .Columns(i).Width = 98
                End If
            Next

            For i As Integer = 0 To .Columns.Count - 1

                If .Columns(i).HeaderText = "G1" Then
                    If My.Settings.tani Then
                        .Columns(i).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(i).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(i).DefaultCellStyle.ForeColor = Color.Blue      'フォント色（青のまま)
                ElseIf .Columns(i).HeaderText = "G2" Then
                    If My.Settings.tani Then
                        .Columns(i).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(i).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Columns(i).DefaultCellStyle.ForeColor = Color.Green
                ElseIf .Columns(i).HeaderText = "No" Then
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Else
                    If My.Settings.tani Then
                        .Columns(i).DefaultCellStyle.Format = "0.0000"
                    Else
                        .Columns(i).DefaultCellStyle.Format = "0.00"
                    End If
                    .Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If

            Next

        End With

    End Sub

    Private Sub FrmKS_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' A confirmation is shown only for a direct close, meaning not through PrefMove and not
        ' after exit was already confirmed. Yes sets AppExit before Application.Exit, so forms
        ' closed during shutdown skip this prompt. No cancels the close.
        If _Pref = False Then
            If AppExit = False Then
                Dim result As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了します。よろしいですか？", "プログラムの終了", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

                If result = Windows.Forms.DialogResult.Yes Then
                    AppExit = True
                    Application.Exit()
                ElseIf result = Windows.Forms.DialogResult.No Then
                    e.Cancel = True '破棄しない = 終了しない
                End If
            End If
        End If

    End Sub

    Private Sub FrmKS_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' The previous form stays alive but hidden while this one is shown. PrefMove makes it
        ' visible again.
        FrmKS.IstFrmKS.Visible = False
    End Sub

    Private Sub btnPre_Click(sender As System.Object, e As System.EventArgs) Handles btnPre.Click
        PrefMove()
    End Sub

    Public Sub PrefMove(Optional ByVal visible As Boolean = True)

        ' Must be set before Close so the FormClosing handler treats this as a move back, not an
        ' application exit.
        _Pref = True

        If visible Then
            FrmKS.IstFrmKS.Location = Me.Location
            FrmKS.IstFrmKS.Visible = True
        End If
        ' Saves the selection into the shared field before closing, for restoration by Setting
        ' next time.
        _WireIndex = cmbWire.SelectedIndex
        Me.Close()

    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

        ' The report form is shown modally and disposed afterwards. Any exception raised while it
        ' runs is reported in a message box instead of propagating.
        Using report As New FrmReport

            Try
                report.ShowDialog(Me)
            Catch ex As Exception
                Gslsn08.Win.Forms.MessageBoxCust.Show("印刷に失敗しました。" & Environment.NewLine & ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End Using

    End Sub

    Private Sub cmbWire_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbWire.SelectedIndexChanged

        ' During Load, CalcSylerexDRopeTension runs the check itself once the maxima are set.
        If _LoadingFlag Then Exit Sub

        ' Recomputes only the safety factor for the new wire. It relies on the maxima already
        ' stored by CalcSylerexDRopeTension during load.
        Call CalcDRopeAnzenritsu(FrmSylerexMain.IstFrmSylerexMain)

    End Sub

End Class
