' Computes stringing loads for a line of towers: the supporting tensions and sags of each span,
' the safety factor of the pulling rope or power line, and the pulling force each tower must bear
' as a joint moves along the line. CalcTettouUGaneSuiKajyuu builds tables with one column per
' stage and one row per tower. It sends each cell to the joint-passing, behind-the-joint or
' pulling-wire calculation, depending on where the joint is at that stage. It then folds the
' per-stage values into its result through CalsTsukeSub or CalcHikiSub. It reads the shared tables
' _dtTsxh_Cgs, _dtToh_Cgs and _dtTohE, which must be filled before it runs, and keeps its results
' in _dtTettouUdegane and _dtTuskV.
Imports System.Math


Partial Public Class ClsCalc
#Region "変数"


#End Region '変数

#Region "処理"

    ''' <summary>延線時の支持張力を求める（始点側）</summary>
    Private Shared Sub EnsenjiShijiTyoRyokuDistSub1(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drS03 As DataRow, _
                                                    ByRef dtTsh As DataTable, ByRef dtTsx As DataTable, _
                                                    ByVal jo As Integer, ByVal i As Integer)

        Dim dblKeisuu As Decimal   '金車抵抗係数

        ' Column 0 is the starting stage and takes no sheave resistance, so its coefficient is 1;
        ' other columns use the rope or power-line coefficient from drS03, chosen by the selection
        ' in the first row of dtS02.
        If jo = 0 Then
            dblKeisuu = 1D
        ElseIf dtS02.Rows(0)("ワイヤOR電力線の選択").ToString = "ロープ" Then
            dblKeisuu = CDec(drS03("金車抵抗係数(ワイヤ)"))
        ElseIf dtS02.Rows(0)("ワイヤOR電力線の選択").ToString = "電力線" Then
            dblKeisuu = CDec(drS03("金車抵抗係数(電力線)"))
        End If

        ' The sum takes Tsx1 up to Tsx(n-1) of row i, where n is the row count of dtS02, so two
        ' rows add one term and five rows add four; for any other count neither table is written,
        ' and dtTsx gets the same value as dtTsh.
        If dtS02.Rows.Count = 2 Then
            dtTsh.Rows(i)(jo) = dblKeisuu * CDec(_dtTsxh_Cgs.Rows(i)("Tsx1"))
            dtTsx.Rows(i)(jo) = dtTsh.Rows(i)(jo)
        ElseIf dtS02.Rows.Count = 3 Then
            dtTsh.Rows(i)(jo) = dblKeisuu * (CDec(_dtTsxh_Cgs.Rows(i)("Tsx1")) + CDec(_dtTsxh_Cgs.Rows(i)("Tsx2")))
            dtTsx.Rows(i)(jo) = dtTsh.Rows(i)(jo)
        ElseIf dtS02.Rows.Count = 4 Then
            dtTsh.Rows(i)(jo) = dblKeisuu * (CDec(_dtTsxh_Cgs.Rows(i)("Tsx1")) + CDec(_dtTsxh_Cgs.Rows(i)("Tsx2")) + CDec(_dtTsxh_Cgs.Rows(i)("Tsx3")))
            dtTsx.Rows(i)(jo) = dtTsh.Rows(i)(jo)
        ElseIf dtS02.Rows.Count = 5 Then
            dtTsh.Rows(i)(jo) = dblKeisuu * (CDec(_dtTsxh_Cgs.Rows(i)("Tsx1")) + CDec(_dtTsxh_Cgs.Rows(i)("Tsx2")) + CDec(_dtTsxh_Cgs.Rows(i)("Tsx3")) + CDec(_dtTsxh_Cgs.Rows(i)("Tsx4")))
            dtTsx.Rows(i)(jo) = dtTsh.Rows(i)(jo)
        End If

    End Sub

    ''' <summary>延線時の支持張力・弛度を求める（区間ごと）</summary>
    Private Shared Sub EnsenjiShijiTyoRyokuDistSub2(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drS03 As DataRow, _
                                                    ByVal dtHHosei As DataTable, _
                                                    ByRef dtTsh As DataTable, ByRef dtTsx As DataTable, ByRef dtToh As DataTable, _
                                                    ByVal dtDip As DataTable, ByVal jo As Integer, ByVal i As Integer)

        Dim dblHanbetsu, dblH As Decimal
        ' Unit weight comes from the first wire-data row; span S and corrected height H come from
        ' row i-1, so i must be at least 1.
        Dim dblWD As Decimal = CDec(DtWirePLData(dtS02).Rows(0)("WD単位重量"))   '単位重量
        Dim dblKeisuu As Decimal   '金車抵抗係数
        Dim dblS As Decimal = CDec(dtSylerex.Rows(i - 1)("S"))   '径間長
        dblH = CDec(dtHHosei.Rows(i - 1)("TdhHoseiH"))   '補正鉄塔高さ

        ' The row whose index equals the row count of dtSylerex takes coefficient 1, as column 0
        ' does in EnsenjiShijiTyoRyokuDistSub1.
        If i = dtSylerex.Rows.Count Then
            dblKeisuu = 1D
        ElseIf dtS02.Rows(0)("ワイヤOR電力線の選択").ToString = "ロープ" Then
            dblKeisuu = CDec(drS03("金車抵抗係数(ワイヤ)"))
        ElseIf dtS02.Rows(0)("ワイヤOR電力線の選択").ToString = "電力線" Then
            dblKeisuu = CDec(drS03("金車抵抗係数(電力線)"))
        End If

        ' Tension before this support is the tension after the previous one plus the weight of a
        ' height H of wire; dtTsh row i-1 must already hold a value from
        ' EnsenjiShijiTyoRyokuDistSub1 or from the call for i-1, so rows are filled in increasing
        ' order.
        dtTsx.Rows(i)(jo) = CDec(dtTsh.Rows(i - 1)(jo)) + dblWD * dblH
        dtTsh.Rows(i)(jo) = dblKeisuu * CDec(dtTsx.Rows(i)(jo))

        ' Discriminant of the quadratic for the horizontal tension Toh of span i-1; example
        ' T=1000, WD=1, H=0, S=100 gives 4,000,000 - 20,000 = 3,980,000.
        dblHanbetsu = CDec(4 * CDec(dtTsh.Rows(i - 1)(jo)) ^ 2 + 4 * dblWD * dblH * CDec(dtTsh.Rows(i - 1)(jo)) - 2 * dblWD ^ 2 * dblS ^ 2)

        ' With a negative discriminant the root term is dropped and Toh depends only on WD, H and
        ' S.
        If dblHanbetsu < 0 Then
            dtToh.Rows(i - 1)(jo) = dblWD * (dblH ^ 2 + 2 * dblS ^ 2) ^ 0.5 / (4 + 2 * (dblH / dblS) ^ 2)
        Else
            ' Continuing the example, Toh = (2000 + 0 + 1995.0) / 4 ≈ 998.7, and the sag written
            ' next is WD*S^2/8/Toh = 10000/8/998.7 ≈ 1.25.
            dtToh.Rows(i - 1)(jo) = (2 * CDec(dtTsh.Rows(i - 1)(jo)) + dblWD * dblH + dblHanbetsu ^ 0.5) / (4 + 2 * (dblH / dblS) ^ 2)
        End If

        '弛度
        dtDip.Rows(i - 1)(jo) = dblWD * dblS ^ 2 / 8 / CDec(dtToh.Rows(i - 1)(jo))

    End Sub

    ''' <summary>引き及びロープ側牽引ロープの安全率</summary>
    Public Shared Function HikiRopeSafety(ByVal dtS02 As DataTable, ByVal drS03 As DataRow, ByVal twMax As Decimal) As String(,)
        Dim dblCgs As Decimal
        Dim dblSi As Decimal
        Dim drn As DataRow

        ' Row 0 holds the CGS results and row 1 the SI results; the columns are 0 label, 1
        ' verdict, 2 load description, 3 T formula, 4 safety factor and 5 breaking load.
        Dim sData(1, 5) As String '配列の初期化
        ' The chosen rope or power-line record is stored as a DataRow inside the first row of
        ' dtS02.
        drn = dtS02.Rows(0)("ワイヤOR電力線の種別の選択DataRow")

        '引き及びロープ側牽引ロープの安全率 CGS
        If dtS02.Rows(0)("ワイヤOR電力線の選択").ToString = "ロープ" Then
            sData(0, 0) = "・引きロープ発生安全率 (SFw)"
            ' The safety factor is breaking load over the maximum tension twMax, passed through
            ' ClsMy.MyRound; a twMax of zero makes the Decimal division throw. Example: 5000 /
            ' 1000 gives 5.
            dblCgs = ClsMy.MyRound(CDec(drn("切断荷重_CGS")) / twMax, 2, False, "")
            sData(0, 2) = "(" & drn("径").ToString & "[mm]ロープ 切断荷重 T)"
            ' Dividing by 1000 shows the CGS breaking load in tf, so 5000 is shown as 5.
            sData(0, 3) = "T = " & (CDec(drn("切断荷重_CGS")) / 1000D).ToString & " [tf]"
            sData(0, 4) = dblCgs.ToString
            sData(0, 5) = (CDec(drn("切断荷重_CGS")) / 1000D).ToString & " (tf)"

            '引き及びロープ側牽引ロープの安全率 SI
            sData(1, 0) = sData(0, 0)
            ' For SI the kgf tension is converted to kN before dividing, so the SI breaking load
            ' is compared in like units.
            dblSi = ClsMy.MyRound(CDec(drn("切断荷重_SI")) / ClsMy.TaniTrans(twMax, ClsMy.TaniTrans_Type.kgf_To_kN), 2, False, "")
            sData(1, 2) = sData(0, 2)
            sData(1, 3) = "T = " & CDec(drn("切断荷重_SI")).ToString & " [kN]"
            sData(1, 4) = dblSi.ToString
            sData(1, 5) = CDec(drn("切断荷重_SI")).ToString & " (kN)"

        ElseIf dtS02.Rows(0)("ワイヤOR電力線の選択").ToString = "電力線" Then
            sData(0, 0) = "・引き電力線発生安全率 (SFw)"
            ' For a power line the tension columns act as the breaking load and are shown in kgf
            ' without scaling.
            dblCgs = ClsMy.MyRound(CDec(drn("張力_CGS")) / twMax, 2, False, "")
            sData(0, 2) = "(" & drn("サイズ").ToString & "[mm²]電力線 切断荷重 T)"
            sData(0, 3) = "T = " & drn("張力_CGS").ToString & " [kgf]"
            sData(0, 4) = dblCgs.ToString
            sData(0, 5) = drn("張力_CGS").ToString & " (kgf)"

            '引き及びロープ側牽引ロープの安全率 SI
            sData(1, 0) = sData(0, 0)
            dblSi = ClsMy.MyRound(CDec(drn("張力_SI")) / ClsMy.TaniTrans(twMax, ClsMy.TaniTrans_Type.kgf_To_kN), 2, False, "")
            sData(1, 2) = sData(0, 2)
            sData(1, 3) = "T = " & drn("張力_SI").ToString & " [kN]"
            sData(1, 4) = dblSi.ToString
            sData(1, 5) = drn("張力_SI").ToString & " (kN)"
        End If


        '引き及びロープ側牽引ロープの安全率 判定
        '安全率が数値以上
        If dblCgs >= CDec(drS03("延線ワイヤロープ安全率")) Then
            sData(0, 1) = "SFw = " & dblCgs.ToString("0.00") & " ≧ " & String.Format("{0:0.00}", drS03("延線ワイヤロープ安全率")) & "     OK"
            '安全率が数値未満
        Else
            sData(0, 1) = "SFw = " & dblCgs.ToString("0.00") & " < " & String.Format("{0:0.00}", drS03("延線ワイヤロープ安全率")) & "  Not OK"
        End If

        '引き及びロープ側牽引ロープの安全率 判定
        '安全率が数値以上
        If dblSi >= CDec(drS03("延線ワイヤロープ安全率")) Then
            sData(1, 1) = "SFw = " & dblSi.ToString("0.00") & " ≧ " & String.Format("{0:0.00}", drS03("延線ワイヤロープ安全率")) & "     OK"
            '安全率が数値未満
        Else
            sData(1, 1) = "SFw = " & dblSi.ToString("0.00") & " < " & String.Format("{0:0.00}", drS03("延線ワイヤロープ安全率")) & "  Not OK"
        End If

        Return sData

    End Function




    ''' <summary>
    ''' Fブランチサイドバックアップテンション追加享受W(Ws)及(Wt)を除く条件からの各鉄塔所要牽引力(T)を確認する。
    ''' </summary>
    ''' <param name="dtSylerex">鉄塔共通情報　DataTable</param>
    ''' <param name="dtS02">延線時使用金車の選択　DataTable</param>
    ''' <param name="drS03">金車情報　DataRow</param>
    ''' <param name="dtHhosei">弛度補正値　DataTable</param>
    ''' <remarks>作成日 2012/02/07</remarks>
    Public Shared Function CalcTettouUGaneSuiKajyuu(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drS03 As DataRow, ByVal dtHhosei As DataTable) As DataTable

        Dim i, ii As Integer

        Dim dtTettouUdegane As New DataTable  '各鉄塔所要牽引力
        Dim drTettouUdegane As DataRow
        Dim dtHv As New DataTable             '線路内の傾度 HV
        Dim dtVo As New DataTable
        Dim dtVs As New DataTable
        Dim dtVh As New DataTable
        Dim dtTuskV As New DataTable          '鉄塔ごとの必要牽引力
        Dim dtVow As New DataTable
        Dim dtVot As New DataTable
        Dim dtVsw As New DataTable
        Dim dtVst As New DataTable
        Dim dtVhw As New DataTable
        Dim dtVht As New DataTable

        Dim dtPL As DataTable                 '電力線重量情報
        Dim dblTawireJyuryo As Decimal        '単位重量の合計
        Dim dblDendoryokusen As Decimal       '電力線単位重量
        Dim iKaneguruma As Integer            '金車の種別

        ' Row 0's unit weight is passed on as hwWeight, and rows 1 up to the dtS02 row count minus
        ' one are summed into twWeightSum.
        dtPL = DtWirePLData(dtS02)
        dblDendoryokusen = dtPL.Rows(0)("WD単位重量")

        For i = 1 To dtS02.Rows.Count - 1
            dblTawireJyuryo += CDec(dtPL.Rows(i)("WD単位重量"))
        Next

        ' Sheave type 1 combined with three or four rows in dtS02 selects the behind-the-joint
        ' tables for V2 further down.
        iKaneguruma = CInt(drS03("金車種別"))

        ' V1 columns hold the joint-passing stage of a tower, and V2 columns the largest value
        ' over all stages.
        dtTettouUdegane.Columns.Add("No", GetType(String))
        dtTettouUdegane.Columns.Add("Vw1", GetType(Decimal))
        dtTettouUdegane.Columns.Add("Vt1", GetType(Decimal))
        dtTettouUdegane.Columns.Add("V1", GetType(Decimal))
        dtTettouUdegane.Columns.Add("Vw2", GetType(Decimal))
        dtTettouUdegane.Columns.Add("Vt2", GetType(Decimal))
        dtTettouUdegane.Columns.Add("V2", GetType(Decimal))

        dtHv.Columns.Add("HV1", GetType(Decimal))
        dtHv.Columns.Add("HV2", GetType(Decimal))
        dtHv.Columns.Add("HV3", GetType(Decimal))
        dtHv.Columns.Add("HV4", GetType(Decimal))

        ' Each pass i is one stage of the joint's position. There is one column per stage 0 to n
        ' for n rows of dtSylerex, and towers are rows 0 to n-2.
        For i = 0 To CInt(dtSylerex.Rows.Count)

            ' Every work table gets n+1 stage columns named "0" to "n" and n-1 tower rows; the
            ' rows are added only on the first pass, so later passes can index any row.
            dtVo.Columns.Add(i.ToString)
            dtVs.Columns.Add(i.ToString)
            dtVh.Columns.Add(i.ToString)
            dtTuskV.Columns.Add(i.ToString)
            dtVow.Columns.Add(i.ToString)
            dtVot.Columns.Add(i.ToString)
            dtVsw.Columns.Add(i.ToString)
            dtVst.Columns.Add(i.ToString)
            dtVhw.Columns.Add(i.ToString)
            dtVht.Columns.Add(i.ToString)

            For ii = 0 To dtSylerex.Rows.Count - 2
                '0周目にテーブルの行追加
                If i = 0 Then
                    dtTettouUdegane.Rows.Add("", CDec(0), CDec(0), CDec(0), CDec(0), CDec(0), CDec(0))
                    dtHv.Rows.Add()
                    dtVo.Rows.Add()
                    dtVs.Rows.Add()
                    dtVh.Rows.Add()
                    dtTuskV.Rows.Add()
                    dtVow.Rows.Add()
                    dtVot.Rows.Add()
                    dtVsw.Rows.Add()
                    dtVst.Rows.Add()
                    dtVhw.Rows.Add()
                    dtVht.Rows.Add()
                End If

                If ii <> CInt(dtSylerex.Rows.Count) Then
                    dtTettouUdegane.Rows(ii)("No") = dtSylerex.Rows(ii)("鉄塔番号")
                End If

                ' At stage i+1 tower ii is being passed by the joint; at later stages it is behind
                ' the joint, and at earlier ones it is still on the pulling wire. Example with
                ' four rows: at stage 2, tower 1 is passing, tower 0 is behind and tower 2 is
                ' pulling; at stage 4 all towers are behind.
                If ii = i - 1 Then

                    ' Each tower reaches this branch at one stage only, so Vw1, Vt1 and V1 come
                    ' from its joint-passing stage.
                    CalcSetsuzokutenTsuukaji(dtSylerex, dtS02, drS03, dtHhosei, _
                                              ii, i, dblDendoryokusen, dblTawireJyuryo, _
                                              dtVsw, dtTettouUdegane, dtHv, dtVst, dtVs, dtTuskV)


                ElseIf ii < i - 1 Then

                    CalcTsukeSenTsuukaji(dtSylerex, dtS02, drS03, dtHhosei, _
                                         dblDendoryokusen, dblTawireJyuryo, _
                                         ii, i, _
                                         dtVhw, dtVht, dtVh, dtTuskV)


                Else

                    CalcHikiWireTsuukaji(dtSylerex, dtS02, drS03, dtHhosei, _
                                         ii, i, dblDendoryokusen, dblTawireJyuryo, _
                                         dtVow, dtVot, dtVo, dtTuskV)

                End If
            Next

        Next

        '追加 20130422
        If CDec(dtPL.Rows(1)("WD単位重量")) > dblDendoryokusen Then

            ' If the second wire is heavier than row 0, V2 is taken from the behind-the-joint
            ' tables; otherwise the second condition is checked.
            CalsTsukeSub(dtSylerex, dtVh, dtVhw, dtVht, dtTettouUdegane)

        ElseIf dtS02.Rows.Count = 3 AndAlso iKaneguruma = 1 OrElse dtS02.Rows.Count = 4 AndAlso iKaneguruma = 1 Then

            ' AndAlso binds tighter than OrElse, so this reads (3 rows and type 1) or (4 rows and
            ' type 1); failing both, V2 comes from the pulling-wire tables.
            CalsTsukeSub(dtSylerex, dtVh, dtVhw, dtVht, dtTettouUdegane)

        Else

            '引きV2
            CalcHikiSub(dtSylerex, dtVo, dtVow, dtVot, dtTettouUdegane)

        End If

        ' "(D)" heads the table and "(E)" closes it; both set only No, so their numeric cells stay
        ' DBNull, and every tower row moves down by one.
        drTettouUdegane = dtTettouUdegane.NewRow
        drTettouUdegane("No") = "(D)"
        dtTettouUdegane.Rows.InsertAt(drTettouUdegane, 0)     '最上位行に追加

        dtTettouUdegane.Rows.Add("(E)")

        ' Results stay in shared fields for later use; the caller receives a copy, so changing it
        ' leaves _dtTettouUdegane as it was.
        _dtTettouUdegane = dtTettouUdegane : dtTettouUdegane.Dispose()
        _dtTuskV = dtTuskV : dtTuskV.Dispose()

        dtHv.Dispose()
        dtVo.Dispose()
        dtVs.Dispose()
        dtVh.Dispose()
        dtVow.Dispose()
        dtVot.Dispose()
        dtVsw.Dispose()
        dtVst.Dispose()
        dtVhw.Dispose()
        dtVht.Dispose()

        Return _dtTettouUdegane.Copy

    End Function

    ''' <summary>線路内の傾度を求める</summary>
    Private Shared Sub CalsTsukeSub(ByVal dtSylerex As DataTable, ByVal dtVt As DataTable, _
                                        ByVal dtVtw As DataTable, ByVal dtVtt As DataTable, ByRef dtTUdegane As DataTable)

        Dim dblVt, dblV2 As Decimal
        Dim dblVtw, dblVtt As Decimal

        ' After all stages have run, V2 for each tower ends as the largest V over all stage
        ' columns, with Vw2 and Vt2 from that same stage; empty cells count as 0.
        dblVt = 0 : dblVtw = 0 : dblVtt = 0 : dblV2 = 0

        Dim i, ii As Integer
        For i = 0 To dtSylerex.Rows.Count
            For ii = 0 To dtSylerex.Rows.Count - 2


                If dtVt.Rows(ii)(i) Is DBNull.Value Then
                    dblVt = 0
                Else
                    dblVt = CDec(dtVt.Rows(ii)(i))
                End If

                If dtVtw.Rows(ii)(i) Is DBNull.Value Then
                    dblVtw = 0
                Else
                    dblVtw = CDec(dtVtw.Rows(ii)(i))
                End If

                If dtVtt.Rows(ii)(i) Is DBNull.Value Then
                    dblVtt = 0
                Else
                    dblVtt = CDec(dtVtt.Rows(ii)(i))
                End If

                If dtTUdegane.Rows(ii)("V2") Is DBNull.Value Then
                    dblV2 = 0
                Else
                    dblV2 = CDec(dtTUdegane.Rows(ii)("V2"))
                End If

                ' Strict greater-than keeps the first stage on ties, and a tower whose values
                ' never exceed 0 keeps V2 = 0; stages 3.2, 5.7 and 5.7 set V2 to 5.7 from the
                ' first 5.7.
                If dblVt > dblV2 Then
                    dtTUdegane.Rows(ii)("V2") = ClsMy.MyRound(dblVt, 2, False, "")
                    dtTUdegane.Rows(ii)("Vw2") = ClsMy.MyRound(dblVtw, 2, False, "")
                    dtTUdegane.Rows(ii)("Vt2") = ClsMy.MyRound(dblVtt, 2, False, "")
                End If
            Next
        Next

    End Sub

    ''' <summary>引きの傾度を求める</summary>
    Private Shared Sub CalcHikiSub(ByVal dtSylerex As DataTable, ByVal dtVh As DataTable, _
                                       ByVal dtVhw As DataTable, ByVal dtVht As DataTable, ByRef dtTUdegane As DataTable)

        Dim dblVh, dblV2 As Decimal
        Dim dblVhw, dblVht As Decimal

        ' Applies the same maximum-over-stages rule as CalsTsukeSub to the pulling-wire tables,
        ' which arrive as dtVh, dtVhw and dtVht.
        dblVh = 0 : dblVhw = 0 : dblVht = 0 : dblV2 = 0

        Dim i, ii As Integer
        For i = 0 To dtSylerex.Rows.Count
            For ii = 0 To dtSylerex.Rows.Count - 2

                If dtVh.Rows(ii)(i) Is DBNull.Value Then
                    dblVh = 0
                Else
                    dblVh = CDec(dtVh.Rows(ii)(i))
                End If

                If dtVhw.Rows(ii)(i) Is DBNull.Value Then
                    dblVhw = 0
                Else
                    dblVhw = CDec(dtVhw.Rows(ii)(i))
                End If

                If dtVht.Rows(ii)(i) Is DBNull.Value Then
                    dblVht = 0
                Else
                    dblVht = CDec(dtVht.Rows(ii)(i))
                End If

                If dtTUdegane.Rows(ii)("V2") Is DBNull.Value Then
                    dblV2 = 0
                Else
                    dblV2 = CDec(dtTUdegane.Rows(ii)("V2"))
                End If

                ' The comparison is with the value already stored in V2, so only a larger stage
                ' replaces it.
                If dblVh > dblV2 Then
                    dtTUdegane.Rows(ii)("V2") = ClsMy.MyRound(dblVh, 2, False, "")
                    dtTUdegane.Rows(ii)("Vw2") = ClsMy.MyRound(dblVhw, 2, False, "")
                    dtTUdegane.Rows(ii)("Vt2") = ClsMy.MyRound(dblVht, 2, False, "")
                End If
            Next
        Next

    End Sub

    ''' <summary>引留・張力・許容テンションを計算する　Ｖ1値計算に必要</summary>
    Private Shared Sub CalcSetsuzokutenTsuukaji(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, _
                                                ByVal drS03 As DataRow, ByVal dtHhosei As DataTable, _
                                                ByVal i As Integer, ByVal j As Integer, _
                                                ByVal hwWeight As Decimal, ByVal twWeightSum As Decimal, _
                                                ByRef dtVsw As DataTable, _
                                                ByRef dtTettouUdegane As DataTable, ByRef dtHv As DataTable, _
                                                ByRef dtvst As DataTable, ByRef dtVs As DataTable, ByRef dtV As DataTable)

        ' i is the tower row and j the stage column. S1 comes from row i and S from row i+1, so i
        ' must not exceed the row count of dtSylerex minus 2. _dtToh_Cgs and _dtTohE must already be
        ' filled.
        Dim tw_cgs As Decimal
        Dim dblS As Decimal

        '接続点がある区間 距離を求める
        Dim dblS1 As Decimal = dtSylerex.Rows(i)("S")
        ' S1 is the span behind the tower (row i) and S the span ahead (row i+1); H is also taken
        ' from row i+1.
        dblS = dtSylerex.Rows(i + 1)("S")

        '補正鉄塔高さを求める
        Dim dblH As Decimal = dtHhosei.Rows(i + 1)("TdhHoseiH")

        '金車重量
        Dim dblW As Decimal = drS03("使用金車重量")

        'アーム負担作業員重量
        Dim dblGenngo As Decimal = drS03("アーム負担作業員重量")
        Dim dblCw As Decimal = drS03("Cウェイト+延線ヨーク等重量")

        Dim i_HVIV As Decimal   '傾度HV

        ' The number of wires strung at once multiplies the wire-weight, slope and counterweight
        ' terms, but not the sheave or worker weight.
        Dim dblWsxint As Integer

        dblWsxint = CInt(drS03("同時延線条数"))

        '追加金車重量
        tw_cgs = 0
        ' A missing tension for span i+1 at stage j counts as 0, which drops the H/S term.
        If _dtToh_Cgs.Rows(i + 1)(j) IsNot DBNull.Value Then
            tw_cgs = CDec(_dtToh_Cgs.Rows(i + 1)(j))
        End If

        ' Half the weight of each adjacent span: 2 wires, twWeightSum 3, S1 200, hwWeight 1.5 and
        ' S 300 give 2 × (300 + 225) = 1050.
        dtVsw.Rows(i)(j) = dblWsxint * (twWeightSum * dblS1 / 2 + hwWeight * dblS / 2)   '折図場積W
        dtTettouUdegane.Rows(i)("Vw1") = ClsMy.MyRound(dtVsw.Rows(i)(j), 2, False, "")

        '支持工法による載荷重量の決定
        '斜度　HV
        If dtS02.Rows.Count <> 2 AndAlso dtS02.Rows.Count <> 3 Then
            If dtS02.Rows.Count <> 4 Then
                '4～5
                dtHv.Rows(i)("HV4") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, _
                                                         dtS02.Rows(4)("延線時使用アームの選択").ToString, i)
                i_HVIV = i_HVIV + CDec(_dtTohE.Rows(i)("Toh4")) * CDec(dtHv.Rows(i)("HV4")) / dblS1
            End If

            '3～4
            dtHv.Rows(i)("HV3") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, _
                                                     dtS02.Rows(3)("延線時使用アームの選択").ToString, i)
            i_HVIV = i_HVIV + CDec(_dtTohE.Rows(i)("Toh3")) * CDec(dtHv.Rows(i)("HV3")) / dblS1
        End If

        If dtS02.Rows.Count <> 2 Then
            '2～3
            dtHv.Rows(i)("HV2") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, _
                                                         dtS02.Rows(2)("延線時使用アームの選択").ToString, i)
            i_HVIV = i_HVIV + CDec(_dtTohE.Rows(i)("Toh2")) * CDec(dtHv.Rows(i)("HV2")) / dblS1
        End If

        '1～2
        dtHv.Rows(i)("HV1") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, _
                                                     dtS02.Rows(1)("延線時使用アームの選択").ToString, i)
        i_HVIV = i_HVIV + CDec(_dtTohE.Rows(i)("Toh1")) * CDec(dtHv.Rows(i)("HV1")) / dblS1


        '折増V1
        dtvst.Rows(i)(j) = dblWsxint * (i_HVIV + (tw_cgs * -1) * dblH / dblS)
        ' Vt1 is N times the summed slope terms minus the tension of the span ahead times H/S.
        dtTettouUdegane.Rows(i)("Vt1") = ClsMy.MyRound(dtvst.Rows(i)(j), 2, False, "")

        '鉄塔ごとの牽引力の確認　{V1}
        dtVs.Rows(i)(j) = CDec(dtVsw.Rows(i)(j)) + CDec(dtvst.Rows(i)(j)) + dblW + dblGenngo + (dblWsxint * dblCw)
        ' V1 adds the sheave weight, the worker weight and N counterweights to Vw1 and Vt1, and
        ' the unrounded value is also copied into dtTuskV at stage j.
        dtTettouUdegane.Rows(i)("V1") = ClsMy.MyRound(dtVs.Rows(i)(j), 2, False, "")

        '______________________________________________________________________________

        '鉄塔ごとの必要牽引力
        dtV.Rows(i)(j) = dtVs.Rows(i)(j)


    End Sub


#End Region


End Class
