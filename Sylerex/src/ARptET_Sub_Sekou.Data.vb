' Fills a printed sub-report with stringing conditions taken from the main form's data tables. The
' constructor captures the main and tension forms, builds _dtWPLData from DtSekkeiJyouken02, and
' reads the unit flag. ReportStart then passes the DtSekkeiJyouken02 row count to SekouJyouken and
' PLWRJyouken. Each of those fills the slots for rows 0 and 1 and, depending on the count, either
' fills or hides slots 2 to 4. Both tables are read with the same row index, so row n of
' _dtWPLData is assumed to describe the same line as row n of DtSekkeiJyouken02.
Imports Cls.ClsMy
Imports Gen = Cls.ClsGen
Imports Calc = Cls.ClsCalc
Partial Public Class ARptET_Sub_Sekou
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The forms are fetched through their shared instance properties, so both must already exist
    ''' before this report is constructed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        ' Derived once here and reused by both fill methods; it is not rebuilt if
        ' DtSekkeiJyouken02 changes after construction.
        _dtWPLData = Calc.DtWirePLData(_IstFrmMain.DtSekkeiJyouken02)
        ' True selects the SI (kN) breaking-load column and False the CGS (kgf) one in
        ' PLWRJyouken.
        _printTani = _IstFrmESPT.PrintTani
    End Sub

    ''' <summary>
    ''' Runs before the report renders, so the text and visibility set here are what gets printed.
    ''' </summary>
    Private Sub ARptET_Sub_Sekou_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '■表示用DataTableの仮設定
        Dim MyTableRows As Integer = _IstFrmMain.DtSekkeiJyouken02.Rows.Count

        '■固定文字を記入
        txtKentouKoutei.Text = "『工程 - " & _IstFrmMain.KouteiName & "』"
        ' Stamps the time of printing into the header.
        txtTime.Text = DateTimeJpn()

        '■印刷処理部
        'DataTableに出力桁数を記入
        Call SekouJyouken(MyTableRows)
        ' Both fill methods get the same count, so the upper and lower blocks always show the same
        ' number of slots.
        Call PLWRJyouken(MyTableRows)

        '処理終了をFrmESPTensionに通知
        dlgWait.IstDialogWait.MaxJyoutaiCount = 1
        dlgWait.IstDialogWait.FreeText = "施工条件を生成中"
        dlgWait.IstDialogWait.NowCount(String.Format("{0:00}", 1))
    End Sub

    ''' <summary>
    ''' eh is the row count and is meant to be 2 to 5. Rows 0 and 1 are read unconditionally, so
    ''' fewer than two rows throws. For any count outside 2 to 5 no branch matches, and slots 2 to 4
    ''' keep their designer text and stay visible.
    ''' </summary>
    Private Sub SekouJyouken(ByVal eh As Integer)
        txtHikiArm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(0)("延線時使用アームの選択").ToString & "アーム]"
        txtHikiLineName.Text = _dtWPLData.Rows(0)("種別名").ToString
        txtTsuke1Arm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(1)("延線時使用アームの選択").ToString & "アーム]"
        txtTsuke1LineName.Text = _dtWPLData.Rows(1)("種別名").ToString

        ' With two rows only slots 0 and 1 hold data, so each unused slot's text boxes and its
        ' three ruled lines are hidden.
        If eh = 2 Then
            txtTsuke2LineName.Visible = False
            txtTsuke2Arm.Visible = False
            lin2_1.Visible = False
            lin2_2.Visible = False
            lin2_3.Visible = False

            txtTsuke3LineName.Visible = False
            txtTsuke3Arm.Visible = False
            lin3_1.Visible = False
            lin3_2.Visible = False
            lin3_3.Visible = False

            txtTsuke4LineName.Visible = False
            txtTsuke4Arm.Visible = False
            lin4_1.Visible = False
            lin4_2.Visible = False
            lin4_3.Visible = False

        ElseIf eh = 3 Then
            ' Three rows: slot 2 takes row 2, and slots 3 and 4 are hidden.
            txtTsuke2Arm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(2)("延線時使用アームの選択").ToString & "アーム]"
            txtTsuke2LineName.Text = _dtWPLData.Rows(2)("種別名").ToString

            txtTsuke3LineName.Visible = False
            txtTsuke3Arm.Visible = False
            lin3_1.Visible = False
            lin3_2.Visible = False
            lin3_3.Visible = False

            txtTsuke4LineName.Visible = False
            txtTsuke4Arm.Visible = False
            lin4_1.Visible = False
            lin4_2.Visible = False
            lin4_3.Visible = False

        ElseIf eh = 4 Then
            ' Four rows: slots 2 and 3 take rows 2 and 3, and only slot 4 is hidden.
            txtTsuke2Arm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(2)("延線時使用アームの選択").ToString & "アーム]"
            txtTsuke2LineName.Text = _dtWPLData.Rows(2)("種別名").ToString

            txtTsuke3Arm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(3)("延線時使用アームの選択").ToString & "アーム]"
            txtTsuke3LineName.Text = _dtWPLData.Rows(3)("種別名").ToString

            txtTsuke4LineName.Visible = False
            txtTsuke4Arm.Visible = False
            lin4_1.Visible = False
            lin4_2.Visible = False
            lin4_3.Visible = False

        ElseIf eh = 5 Then
            ' Five rows fill every slot, so nothing is hidden in this branch.
            txtTsuke2Arm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(2)("延線時使用アームの選択").ToString & "アーム]"
            txtTsuke2LineName.Text = _dtWPLData.Rows(2)("種別名").ToString

            txtTsuke3Arm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(3)("延線時使用アームの選択").ToString & "アーム]"
            txtTsuke3LineName.Text = _dtWPLData.Rows(3)("種別名").ToString

            txtTsuke4Arm.Text = "[" & _IstFrmMain.DtSekkeiJyouken02.Rows(4)("延線時使用アームの選択").ToString & "アーム]"
            txtTsuke4LineName.Text = _dtWPLData.Rows(4)("種別名").ToString
        End If

        ' DtSekkeiJyouken03 is read only at row 0, which holds the single set of scalar
        ' conditions.
        txtCwEyWeightValue.Text = _IstFrmMain.DtSekkeiJyouken03.Rows(0)("Cウェイト+延線ヨーク等重量").ToString
        If _IstFrmMain.DtSekkeiJyouken03.Rows(0)("同時延線条数").ToString = "1" Then
            ' The chained Replace maps the stored code to a wheel count. "0" has no "1", so the
            ' first Replace leaves it alone and the second turns it into "1". "1" becomes "3", and
            ' the second Replace then finds no "0". Swapping the order would turn "0" into "1" and
            ' then into "3".
            txtKinsya.Text = "* 使用金車重量 (KG) " & _IstFrmMain.DtSekkeiJyouken03.Rows(0)("金車種別").ToString.Replace("1", "3").Replace("0", "1") & "輪金車------------------------------------------------"
        ElseIf _IstFrmMain.DtSekkeiJyouken03.Rows(0)("同時延線条数").ToString = "2" Then
            ' If the simultaneous count is neither "1" nor "2", txtKinsya keeps its designer text.
            txtKinsya.Text = "* 使用金車重量 (KG) 3輪金車(同時2条延線)-----------------------------------"
        End If
        txtKinsyaValue.Text = _IstFrmMain.DtSekkeiJyouken03.Rows(0)("使用金車重量").ToString
        txtSagyouinValue.Text = _IstFrmMain.DtSekkeiJyouken03.Rows(0)("アーム負担作業員重量").ToString
        txtKinsyaPlValue.Text = _IstFrmMain.DtSekkeiJyouken03.Rows(0)("金車抵抗係数(電力線)").ToString
        txtKinsyaWrValue.Text = _IstFrmMain.DtSekkeiJyouken03.Rows(0)("金車抵抗係数(ワイヤ)").ToString
        txtSylerexRopeAnritsuValue.Text = _IstFrmMain.DtSekkeiJyouken03.Rows(0)("延線ワイヤロープ安全率").ToString
        txtKinsyaCodeAnritsuValue.Text = _IstFrmMain.DtSekkeiJyouken03.Rows(0)("金車コード安全率").ToString
    End Sub

    ''' <summary>
    ''' Lists every line with its type, arm, name, unit weight and breaking load. Row 0's weight is
    ''' labelled W2, and the weights of rows 1 onward are summed into a W1 label. For counts other
    ''' than 2 to 5 only rows 0 and 1 are filled, and the W1 label is untouched.
    ''' </summary>
    Private Sub PLWRJyouken(ByVal eh As Integer)

        txtHS.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(0)("ワイヤOR電力線の選択").ToString
        txtHA.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(0)("延線時使用アームの選択").ToString & "アーム"
        txtHN.Text = _dtWPLData.Rows(0)("種別名").ToString
        ' "0.00000" always prints five decimals, for example 1.2 becomes "1.20000".
        txtHW.Text = "W2:" & String.Format("{0:0.00000}", _dtWPLData.Rows(0)("WD単位重量"))

        ' The column header and the data column are switched together so the printed unit matches
        ' the figures.
        If _printTani = True Then
            txtColumnSKajyuu.Text = "切断荷重(最小引張荷重) [kN]"
            ' "0.####" prints up to four decimals and drops trailing zeros, for example 12.50
            ' becomes "12.5".
            txtHSK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(0)("切断荷重_SI"))
        Else
            txtColumnSKajyuu.Text = "切断荷重(最小引張荷重) [kgf]"
            txtHSK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(0)("切断荷重_CGS"))
        End If

        txtT1S.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(1)("ワイヤOR電力線の選択").ToString
        txtT1A.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(1)("延線時使用アームの選択").ToString & "アーム"
        txtT1N.Text = _dtWPLData.Rows(1)("種別名").ToString
        txtT1W.Text = String.Format("{0:0.00000}", _dtWPLData.Rows(1)("WD単位重量"))

        If _printTani = True Then
            txtT1SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(1)("切断荷重_SI"))
        Else
            txtT1SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(1)("切断荷重_CGS"))
        End If

        ' With one lower line, W1 is just row 1's weight, with no Decimal conversion.
        If eh = 2 Then
            txtTwireWeightSum.Text = "W1:" & String.Format("{0:0.00000}", _dtWPLData.Rows(1)("WD単位重量"))
            ' The W1 label is moved onto txtT2W's spot, which is hidden below, so it sits in the
            ' first unused weight cell.
            txtTwireWeightSum.Location = txtT2W.Location

            txtT2J.Visible = False
            txtT2S.Visible = False
            txtT2A.Visible = False
            txtT2N.Visible = False
            txtT2W.Visible = False
            txtT2SK.Visible = False

            txtT3J.Visible = False
            txtT3S.Visible = False
            txtT3A.Visible = False
            txtT3N.Visible = False
            txtT3W.Visible = False
            txtT3SK.Visible = False

            txtT4J.Visible = False
            txtT4S.Visible = False
            txtT4A.Visible = False
            txtT4N.Visible = False
            txtT4W.Visible = False
            txtT4SK.Visible = False

        ElseIf eh = 3 Then
            ' Rows 1 and 2 are summed as Decimal before formatting, for example 0.5 + 0.25 gives
            ' "W1:0.75000". A DBNull weight makes Convert.ToDecimal throw.
            txtTwireWeightSum.Text = "W1:" & String.Format("{0:0.00000}", Convert.ToDecimal(_dtWPLData.Rows(1)("WD単位重量")) + Convert.ToDecimal(_dtWPLData.Rows(2)("WD単位重量")))
            ' Moved onto the first hidden weight cell, txtT3W.
            txtTwireWeightSum.Location = txtT3W.Location

            txtT2S.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(2)("ワイヤOR電力線の選択").ToString
            txtT2A.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(2)("延線時使用アームの選択").ToString & "アーム"
            txtT2N.Text = _dtWPLData.Rows(2)("種別名").ToString
            txtT2W.Text = String.Format("{0:0.00000}", _dtWPLData.Rows(2)("WD単位重量"))

            If _printTani = True Then
                txtT2SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(2)("切断荷重_SI"))
            Else
                txtT2SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(2)("切断荷重_CGS"))
            End If

            txtT3J.Visible = False
            txtT3S.Visible = False
            txtT3A.Visible = False
            txtT3N.Visible = False
            txtT3W.Visible = False
            txtT3SK.Visible = False

            txtT4J.Visible = False
            txtT4S.Visible = False
            txtT4A.Visible = False
            txtT4N.Visible = False
            txtT4W.Visible = False
            txtT4SK.Visible = False

        ElseIf eh = 4 Then
            ' The sum now spans rows 1 to 3.
            txtTwireWeightSum.Text = "W1:" & String.Format("{0:0.00000}", Convert.ToDecimal(_dtWPLData.Rows(1)("WD単位重量")) + Convert.ToDecimal(_dtWPLData.Rows(2)("WD単位重量")) + Convert.ToDecimal(_dtWPLData.Rows(3)("WD単位重量")))
            ' Moved onto txtT4W, the only hidden weight cell in this case.
            txtTwireWeightSum.Location = txtT4W.Location

            txtT2S.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(2)("ワイヤOR電力線の選択").ToString
            txtT2A.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(2)("延線時使用アームの選択").ToString & "アーム"
            txtT2N.Text = _dtWPLData.Rows(2)("種別名").ToString
            txtT2W.Text = String.Format("{0:0.00000}", _dtWPLData.Rows(2)("WD単位重量"))

            If _printTani = True Then
                txtT2SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(2)("切断荷重_SI"))
            Else
                txtT2SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(2)("切断荷重_CGS"))
            End If

            txtT3S.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(3)("ワイヤOR電力線の選択").ToString
            txtT3A.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(3)("延線時使用アームの選択").ToString & "アーム"
            txtT3N.Text = _dtWPLData.Rows(3)("種別名").ToString
            txtT3W.Text = String.Format("{0:0.00000}", _dtWPLData.Rows(3)("WD単位重量"))

            If _printTani = True Then
                txtT3SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(3)("切断荷重_SI"))
            Else
                txtT3SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(3)("切断荷重_CGS"))
            End If

            txtT4J.Visible = False
            txtT4S.Visible = False
            txtT4A.Visible = False
            txtT4N.Visible = False
            txtT4W.Visible = False
            txtT4SK.Visible = False

        ElseIf eh = 5 Then
            ' All four lower weights are summed. No Location is set here because no weight cell is
            ' hidden, so the label keeps its designer position.
            txtTwireWeightSum.Text = "W1:" & String.Format("{0:0.00000}", Convert.ToDecimal(_dtWPLData.Rows(1)("WD単位重量")) + Convert.ToDecimal(_dtWPLData.Rows(2)("WD単位重量")) + Convert.ToDecimal(_dtWPLData.Rows(3)("WD単位重量")) + Convert.ToDecimal(_dtWPLData.Rows(4)("WD単位重量")))

            txtT2S.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(2)("ワイヤOR電力線の選択").ToString
            txtT2A.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(2)("延線時使用アームの選択").ToString & "アーム"
            txtT2N.Text = _dtWPLData.Rows(2)("種別名").ToString
            txtT2W.Text = String.Format("{0:0.00000}", _dtWPLData.Rows(2)("WD単位重量"))

            If _printTani = True Then
                txtT2SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(2)("切断荷重_SI"))
            Else
                txtT2SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(2)("切断荷重_CGS"))
            End If

            txtT3S.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(3)("ワイヤOR電力線の選択").ToString
            txtT3A.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(3)("延線時使用アームの選択").ToString & "アーム"
            txtT3N.Text = _dtWPLData.Rows(3)("種別名").ToString
            txtT3W.Text = String.Format("{0:0.00000}", _dtWPLData.Rows(3)("WD単位重量"))

            If _printTani = True Then
                txtT3SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(3)("切断荷重_SI"))
            Else
                txtT3SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(3)("切断荷重_CGS"))
            End If

            txtT4S.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(4)("ワイヤOR電力線の選択").ToString
            txtT4A.Text = _IstFrmMain.DtSekkeiJyouken02.Rows(4)("延線時使用アームの選択").ToString & "アーム"
            txtT4N.Text = _dtWPLData.Rows(4)("種別名").ToString
            txtT4W.Text = String.Format("{0:0.00000}", _dtWPLData.Rows(4)("WD単位重量"))

            If _printTani = True Then
                txtT4SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(4)("切断荷重_SI"))
            Else
                txtT4SK.Text = String.Format("{0:0.####}", _dtWPLData.Rows(4)("切断荷重_CGS"))
            End If

        End If

    End Sub
End Class
