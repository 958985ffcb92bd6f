' For one support i and one column j, computes trial vertical, horizontal and resultant forces
' from the two spans meeting there (span i and span i+1), using one of three formula sets: a
' pull-in wire trial, the design tension at the connecting point, and the maximum forces on the
' tower. Each method reads span lengths from dtSylerex, heights from dtHhosei and settings from
' the S03 row, plus the shared tables _dtToh_Cgs or _dtTohE, which must be filled before a call.
' Each method writes its own V, H and G tables at cell (i, j) and mirrors those values into dtV,
' dtY and dtG. Horizontal parts are scaled by the sine of half the angle of span i, and each
' resultant is the square root of V² plus H².
Partial Public Class ClsCalc

#Region " フィールド"

#End Region

#Region " 逐次工程(引込線の試計算)計算処理(各径間について)"

    ''' <summary>
    ''' 逐次工程(引込線の試計算)の計算
    ''' </summary>
    ''' <param name="dtSylerex"></param>
    ''' <param name="drS03"></param>
    ''' <param name="dtHhosei"></param>
    ''' <param name="i"></param>
    ''' <param name="j"></param>
    ''' <param name="hwWeight"></param>
    ''' <param name="twWeightSum"></param>
    ''' <param name="dtVh"></param>
    ''' <param name="dtHh"></param>
    ''' <param name="dtGh"></param>
    ''' <param name="dtV"></param>
    ''' <param name="dtY"></param>
    ''' <param name="dtG"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 　[09/07/15]　単線フレーム対応に伴い、変数hwWeightの宣言と使用を追加。
    ''' </history>
    Private Shared Sub CalcHikiWireTsuukajiEKDT(ByVal dtSylerex As DataTable, ByVal drS03 As DataRow, _
                                                ByVal dtHhosei As DataTable, ByVal i As Integer, _
                                                ByVal j As Integer, ByVal hwWeight As Decimal, _
                                                ByVal twWeightSum As Decimal, _
                                                ByRef dtVh As DataTable, ByRef dtHh As DataTable, _
                                                ByRef dtGh As DataTable, ByRef dtV As DataTable, _
                                                ByRef dtY As DataTable, ByRef dtG As DataTable)

        '逐次工程(2) p.10 

        Dim Toh1 As Decimal 'i径間のi側の支点高さでの支間水平長

        Dim Toh2 As Decimal 'i+1径間のi+1側の支点高さでの支間水平長

        Dim E1 As Decimal 'i径間のi側の支点高さでの径間長

        Dim E2 As Decimal 'i+1径間のi+1側の支点高さでの径間長

        Dim W1 As Decimal '使用金車重量(kg)

        Dim Ns As Integer '同時延線条数

        Dim theta As Decimal '径間傾斜角(rad)

        Dim Cgs1 As Decimal 'i径間のi側の支点高さでの支間最低点長さ

        Dim Cgs2 As Decimal 'i+1径間のi+1側の支点高さでの支間最低点長さ

        Dim Ah1 As Decimal 'i径間作用垂直力

        Dim Ah2 As Decimal '高低差による垂直力

        ' Rows i+1 of dtHhosei, dtSylerex and _dtToh_Cgs are read, so i must be below the last row
        ' index of each table.
        Toh1 = dtHhosei.Rows(i).Item("TdhHoseiH")

        ' Row i+1 supplies the span on the far side of support i, so Toh1/E1 describe span i and
        ' Toh2/E2 describe span i+1.
        Toh2 = dtHhosei.Rows(i + 1).Item("TdhHoseiH")

        E1 = dtSylerex.Rows(i).Item("S")

        E2 = dtSylerex.Rows(i + 1).Item("S")

        W1 = drS03("使用金車重量")

        ' Ns multiplies every load term below except W1, which is added once for the support.
        Ns = drS03("同時延線条数")

        ' Degrees plus minutes over 60, converted to radians; e.g. 12° 30' gives 12.5° ≈ 0.2182
        ' rad. The minutes pass through CInt before the division, so fractional minutes are
        ' rounded to whole minutes first.
        theta = (CInt(dtSylerex.Rows(i).Item("θ(°)")) + CDec(CInt(dtSylerex.Rows(i).Item("θ(’)"))) / 60) * Math.PI / 180

        Cgs1 = 0

        ' A DBNull cell leaves Cgs1 at 0, which drops that span's share of both the
        ' height-difference force and the horizontal force instead of failing.
        If _dtToh_Cgs.Rows(i).Item(j) IsNot DBNull.Value Then

            Cgs1 = _dtToh_Cgs.Rows(i).Item(j)

        End If

        Cgs2 = 0

        If _dtToh_Cgs.Rows(i + 1).Item(j) IsNot DBNull.Value Then

            Cgs2 = _dtToh_Cgs.Rows(i + 1).Item(j)

        End If

        ' Own weight on the support: half of each adjacent span times hwWeight per wire; e.g. Ns =
        ' 2, hwWeight = 1, E1 = 200, E2 = 300 gives 2 × 1 × (100 + 150) = 500.
        Ah1 = Ns * hwWeight * (E1 / 2 + E2 / 2)

        ' Height-difference force: the span i term is added and the span i+1 term is subtracted;
        ' e.g. Cgs1 = 1000, Toh1 = 10, E1 = 200 gives 50, Cgs2 = 800, Toh2 = 15, E2 = 300 gives
        ' 40, so Ah2 = 2 × (50 − 40) = 20.
        Ah2 = Ns * (Cgs1 * Toh1 / E1 + Cgs2 * (-1) * Toh2 / E2)

        ' With the numbers above and W1 = 30, Vh = 500 + 20 + 30 = 550.
        dtVh.Rows(i).Item(j) = Ah1 + Ah2 + W1

        ' Both spans use the same half-angle from row i; e.g. theta = 10° gives sin 5° ≈ 0.0872,
        ' so Hh = 2 × (1000 + 800) × 0.0872 ≈ 313.8.
        dtHh.Rows(i).Item(j) = Ns * (Cgs1 * Math.Sin(theta / 2) + Cgs2 * Math.Sin(theta / 2))

        ' Resultant of the two components; e.g. √(550² + 313.8²) ≈ 633.2.
        dtGh.Rows(i).Item(j) = (CDec(dtVh.Rows(i).Item(j)) ^ 2 + CDec(dtHh.Rows(i).Item(j)) ^ 2) ^ 0.5

        ' All three methods write dtV, dtY and dtG at cell (i, j), so those tables hold whichever
        ' method last ran for that cell.
        dtV.Rows(i).Item(j) = dtVh.Rows(i).Item(j)

        dtY.Rows(i).Item(j) = dtHh.Rows(i).Item(j)

        dtG.Rows(i).Item(j) = dtGh.Rows(i).Item(j)


    End Sub

#End Region

#Region " 逐次工程(設置点の設計張力 Ts1,Ts2,Ts3等の)試計算"

    ''' <summary>
    ''' 逐次工程(設置点の設計張力 Ts1,Ts2,Ts3等の)試計算
    ''' </summary>
    ''' <param name="dtSylerex"></param>
    ''' <param name="dtS02"></param>
    ''' <param name="drs03"></param>
    ''' <param name="dtHhosei"></param>
    ''' <param name="hwWeight"></param>
    ''' <param name="twWeightSum"></param>
    ''' <param name="i"></param>
    ''' <param name="j"></param>
    ''' <param name="dtDRopeTension"></param>
    ''' <param name="dtHv"></param>
    ''' <param name="dtVs"></param>
    ''' <param name="dtHs"></param>
    ''' <param name="dtGs"></param>
    ''' <param name="dtV"></param>
    ''' <param name="dtY"></param>
    ''' <param name="dtG"></param>
    ''' <remarks></remarks>
    Private Shared Sub CalcSetsuzokutenTsuukajiEKDT(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, _
                                                    ByVal drs03 As DataRow, ByVal dtHhosei As DataTable, _
                                                    ByVal hwWeight As Decimal, ByVal twWeightSum As Decimal, _
                                                    ByVal i As Integer, ByVal j As Integer, _
                                                    ByRef dtDRopeTension As DataTable, ByRef dtHv As DataTable, _
                                                    ByRef dtVs As DataTable, ByRef dtHs As DataTable, _
                                                    ByRef dtGs As DataTable, ByRef dtV As DataTable, _
                                                    ByRef dtY As DataTable, ByRef dtG As DataTable)

        ' Sum over the wires listed in dtS02 (from row 1 up) of each wire's _dtTohE value times
        ' its HV from ShijiKouteisaSuiKajyuu, divided by E1.
        Dim CgsW3 As Decimal

        '逐次工程(2) p.14 

        Dim Toh1 As Decimal 'i径間のi側の支点高さでの支間水平長
        Dim Toh2 As Decimal 'i+1径間のi+1側の支点高さでの支間水平長

        Dim E1 As Decimal 'i径間のi側の支点高さでの径間長
        Dim E2 As Decimal 'i+1径間のi+1側の支点高さでの径間長

        Dim W1 As Decimal '使用金車重量(kg)
        Dim WCh3 As Decimal 'Cウェイト+延線ヨーク等重量(kg)

        Dim Th As Decimal '水平分力の総和

        Dim Ns As Integer '同時延線条数

        Dim HK1 As Decimal
        Dim HK2 As Decimal

        Dim theta As Decimal '径間傾斜角(rad)

        Dim Cgs1 As Decimal
        Dim Cgs2 As Decimal

        Toh1 = dtHhosei.Rows(i).Item("TdhHoseiH")

        Toh2 = dtHhosei.Rows(i + 1).Item("TdhHoseiH")

        E1 = dtSylerex.Rows(i).Item("S")

        E2 = dtSylerex.Rows(i + 1).Item("S")

        W1 = drs03("使用金車重量")

        WCh3 = drs03("Cウェイト+延線ヨーク等重量")

        ' Ns scales HK1, HK2, WCh3 and the horizontal force; e.g. Ns = 2, twWeightSum = 3, E1 =
        ' 200, hwWeight = 1, E2 = 300 gives HK1 = 2 × (300 + 150) = 900, with span i weighted by
        ' twWeightSum and span i+1 by hwWeight.
        Ns = drs03("同時延線条数")

        theta = (CInt(dtSylerex.Rows(i).Item("θ(°)")) + CDec(CInt(dtSylerex.Rows(i).Item("θ(’)"))) / 60) * Math.PI / 180

        Cgs1 = 0
        If _dtToh_Cgs.Rows(i).Item(j) IsNot DBNull.Value Then
            Cgs1 = _dtToh_Cgs.Rows(i).Item(j)
        End If

        Cgs2 = 0
        If _dtToh_Cgs.Rows(i + 1).Item(j) IsNot DBNull.Value Then
            Cgs2 = _dtToh_Cgs.Rows(i + 1).Item(j)
        End If

        '右辺、左辺第1項
        HK1 = Ns * (twWeightSum * E1 / 2 + hwWeight * E2 / 2)
        'カッコ内の総和(シグマ)の値
        CgsW3 = 0
        ' Th collects the same wires' _dtTohE values times sin(theta/2), giving the horizontal
        ' share that matches each CgsW3 term.
        Th = 0
        ' The row count decides which extra wires join HV1: 2 adds none, 3 adds HV2, 4 adds HV3
        ' and HV2, and any other count adds HV4, HV3 and HV2. That last branch reads
        ' dtS02.Rows(4), so it relies on at least five rows.
        Select Case dtS02.Rows.Count
            '2本架けの場合
            Case 2
            '3本架けの場合
            Case 3
                ' Each HV result is stored in dtHv row i and read back with CDec, so dtHv also
                ' carries these per-wire values out to the caller.
                dtHv.Rows(i).Item("HV2") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(2).Item("延線時使用アームの選択").ToString, i)
                CgsW3 = CgsW3 + CDec(_dtTohE.Rows(i).Item("Toh2")) * CDec(dtHv.Rows(i).Item("HV2")) / E1
                Th = Th + CDec(_dtTohE.Rows(i).Item("Toh2")) * Math.Sin(theta / 2)
            '4本架けの場合
            Case 4
                dtHv.Rows(i).Item("HV3") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(3).Item("延線時使用アームの選択").ToString, i)
                CgsW3 = CgsW3 + CDec(_dtTohE.Rows(i).Item("Toh3")) * CDec(dtHv.Rows(i).Item("HV3")) / E1
                Th = Th + CDec(_dtTohE.Rows(i).Item("Toh3")) * Math.Sin(theta / 2)
                dtHv.Rows(i).Item("HV2") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(2).Item("延線時使用アームの選択").ToString, i)
                CgsW3 = CgsW3 + CDec(_dtTohE.Rows(i).Item("Toh2")) * CDec(dtHv.Rows(i).Item("HV2")) / E1
                Th = Th + CDec(_dtTohE.Rows(i).Item("Toh2")) * Math.Sin(theta / 2)
            Case Else
                dtHv.Rows(i).Item("HV4") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(4).Item("延線時使用アームの選択").ToString, i)
                CgsW3 = CgsW3 + CDec(_dtTohE.Rows(i).Item("Toh4")) * CDec(dtHv.Rows(i).Item("HV4")) / E1
                Th = Th + CDec(_dtTohE.Rows(i).Item("Toh4")) * Math.Sin(theta / 2)
                dtHv.Rows(i).Item("HV3") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(3).Item("延線時使用アームの選択").ToString, i)
                CgsW3 = CgsW3 + CDec(_dtTohE.Rows(i).Item("Toh3")) * CDec(dtHv.Rows(i).Item("HV3")) / E1
                Th = Th + CDec(_dtTohE.Rows(i).Item("Toh3")) * Math.Sin(theta / 2)
                dtHv.Rows(i).Item("HV2") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(2).Item("延線時使用アームの選択").ToString, i)
                CgsW3 = CgsW3 + CDec(_dtTohE.Rows(i).Item("Toh2")) * CDec(dtHv.Rows(i).Item("HV2")) / E1
                Th = Th + CDec(_dtTohE.Rows(i).Item("Toh2")) * Math.Sin(theta / 2)
        End Select
        ' HV1 is added for every row count, after the Select, so dtS02 needs at least two rows;
        ' row 0 is never read here.
        dtHv.Rows(i).Item("HV1") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(1).Item("延線時使用アームの選択").ToString, i)
        CgsW3 = CgsW3 + CDec(_dtTohE.Rows(i).Item("Toh1")) * CDec(dtHv.Rows(i).Item("HV1")) / E1
        Th = Th + CDec(_dtTohE.Rows(i).Item("Toh1")) * Math.Sin(theta / 2)

        '右辺、左辺第2項
        HK2 = Ns * (CgsW3 + (-1) * Cgs2 * Toh2 / E2)

        '作用垂直力を求める
        dtVs.Rows(i).Item(j) = HK1 + HK2 + W1 + Ns * WCh3
        ' HK2 = Ns × (CgsW3 − Cgs2 × Toh2 / E2); e.g. with two rows, Toh1 in _dtTohE = 1000, HV1 =
        ' 20 and E1 = 200, CgsW3 is 100, and Cgs2 = 800, Toh2 = 15, E2 = 300 gives HK2 = 2 × (100
        ' − 40) = 120. Only dtDRopeTension gets the ClsMy.MyRound value; dtVs keeps the unrounded
        ' sum.
        dtDRopeTension.Rows(i).Item("V1") = ClsMy.MyRound(CDec(dtVs.Rows(i).Item(j)), 2, False, "")
        '水平力を求める
        dtHs.Rows(i).Item(j) = Ns * (Th + Cgs2 * Math.Sin(theta / 2))
        ' Hs is Ns times Th plus the span i+1 Cgs2 term; the unrounded dtVs and dtHs, not V1 and
        ' H1, feed Gs below.
        dtDRopeTension.Rows(i).Item("H1") = ClsMy.MyRound(CDec(dtHs.Rows(i).Item(j)), 2, False, "")

        dtGs.Rows(i).Item(j) = (CDec(dtVs.Rows(i).Item(j)) ^ 2 + CDec(dtHs.Rows(i).Item(j)) ^ 2) ^ 0.5
        dtDRopeTension.Rows(i).Item("G1") = ClsMy.MyRound(CDec(dtGs.Rows(i).Item(j)), 2, False, "")

        dtV.Rows(i).Item(j) = dtVs.Rows(i).Item(j)
        dtY.Rows(i).Item(j) = dtHs.Rows(i).Item(j)
        dtG.Rows(i).Item(j) = dtGs.Rows(i).Item(j)

    End Sub

#End Region

#Region " 逐次工程(鉄塔に作用する最大水平力と垂直力)試計算"

    ''' <summary>
    ''' 逐次工程(鉄塔に作用する最大水平力と垂直力)試計算
    ''' </summary>
    ''' <param name="dtSylerex"></param>
    ''' <param name="dtS02"></param>
    ''' <param name="drS03"></param>
    ''' <param name="dtHhosei"></param>
    ''' <param name="hwWeight"></param>
    ''' <param name="twWeightSum"></param>
    ''' <param name="i"></param>
    ''' <param name="j"></param>
    ''' <param name="dtVt"></param>
    ''' <param name="dtHt"></param>
    ''' <param name="dtGt"></param>
    ''' <param name="dtV"></param>
    ''' <param name="dtY"></param>
    ''' <param name="dtG"></param>
    ''' <remarks></remarks>
    Private Shared Sub CalcTsukesenTsuukajiEKDT(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, _
                                                ByVal drS03 As DataRow, ByVal dtHhosei As DataTable, _
                                                ByVal hwWeight As Decimal, ByVal twWeightSum As Decimal, _
                                                ByVal i As Integer, ByVal j As Integer, _
                                                ByRef dtVt As DataTable, ByRef dtHt As DataTable, _
                                                ByRef dtGt As DataTable, ByRef dtV As DataTable, _
                                                ByRef dtY As DataTable, ByRef dtG As DataTable)

        '逐次工程(2) p.17 
        Dim theta As Decimal '径間傾斜角(rad)

        Dim Toh1 As Decimal 'i径間のi側の支点高さでの支間水平長
        Dim Toh2 As Decimal 'i+1径間のi+1側の支点高さでの支間水平長

        Dim E1 As Decimal 'i径間のi側の支点高さでの径間長
        Dim E2 As Decimal 'i+1径間のi+1側の支点高さでの径間長

        Dim W1 As Decimal '使用金車重量(kg)
        Dim WCh3 As Decimal 'Cウェイト+延線ヨーク等重量(kg)

        Dim ThjikuW As Decimal '主綱の単位重量(kg/m)

        Dim Ns As Integer '同時延線条数

        Toh1 = dtHhosei.Rows(i).Item("TdhHoseiH")
        Toh2 = dtHhosei.Rows(i + 1).Item("TdhHoseiH")
        E1 = dtSylerex.Rows(i).Item("S")
        E2 = dtSylerex.Rows(i + 1).Item("S")
        W1 = drS03("使用金車重量")
        WCh3 = drS03("Cウェイト+延線ヨーク等重量")
        ' Row 1 of DtWirePLData(dtS02) gives ThjikuW, which only the fall-through branch at the
        ' end uses.
        ThjikuW = DtWirePLData(dtS02).Rows(1).Item("WD単位重量")
        ' Only the two-row, Ns = 2 branch multiplies its terms by Ns; the other branches use
        ' unscaled sums.
        Ns = drS03("同時延線条数")

        theta = (CInt(dtSylerex.Rows(i).Item("θ(°)")) + CDec(CInt(dtSylerex.Rows(i).Item("θ(’)"))) / 60) * Math.PI / 180

        '2本架け&2本延線
        If dtS02.Rows.Count = 2 AndAlso Ns = 2 Then
            '右辺、左辺第1項
            Dim HKt1 As Decimal = Ns * twWeightSum _
                                     * (E1 / 2 + E2 / 2)
            '右辺、左辺第2項
            Dim HKt2 As Decimal = Ns * (CDec(_dtTohE.Rows(i).Item("Toh1")) * Toh1 / E1 + _
                                        CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * (-1) * Toh2 / E2)
            '作用鉛直力を求める
            dtVt.Rows(i).Item(j) = HKt1 + HKt2 + W1
            '作用水平力
            dtHt.Rows(i).Item(j) = Ns * (CDec(_dtTohE.Rows(i).Item("Toh1")) * Math.Sin(theta / 2) + _
                                         CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * Math.Sin(theta / 2))
            '径間内最大作用力を求める
            dtGt.Rows(i).Item(j) = (CDec(dtVt.Rows(i).Item(j)) ^ 2 + CDec(dtHt.Rows(i).Item(j)) ^ 2) ^ 0.5

            dtV.Rows(i).Item(j) = dtVt.Rows(i).Item(j)
            dtY.Rows(i).Item(j) = dtHt.Rows(i).Item(j)
            dtG.Rows(i).Item(j) = dtGt.Rows(i).Item(j)

        Else
            ' Reached when dtS02 does not have exactly two rows or Ns is not 2. Three or four rows
            ' with 金車種別 = 1 take the block below and return; every other case, including three or
            ' four rows with any other 金車種別, falls through to the single-wire formula.
            If dtS02.Rows.Count = 3 OrElse dtS02.Rows.Count = 4 Then
                '3本、4本架けから&金車支持と懸垂支持が混合している場合
                If CInt(drS03("金車種別")) = 1 Then 'dr("金車種別")= 1 => 金車支持
                    ' Own weight uses twWeightSum without Ns, unlike the two-row branch.
                    Dim HKt1 As Decimal = twWeightSum * (E1 / 2 + E2 / 2)
                    Dim CgsWt3 As Decimal = 0
                    Dim CgsWt3n As Decimal = 0
                    ' Only a four-row setup adds the Toh3 wire; three rows go straight to Toh2 and
                    ' Toh1.
                    If dtS02.Rows.Count <> 3 Then
                        ' Each wire adds its row i value × Toh1 / E1 and subtracts its row i+1
                        ' value × Toh2 / E2; e.g. 1200 × 10 / 200 − 900 × 15 / 300 = 60 − 45 = 15.
                        CgsWt3 = CgsWt3 + CDec(_dtTohE.Rows(i).Item("Toh3")) * Toh1 / E1 _
                                        + CDec(_dtTohE.Rows(i + 1).Item("Toh3")) * (-1) * Toh2 / E2
                        CgsWt3n = CgsWt3n + CDec(_dtTohE.Rows(i).Item("Toh3")) * Math.Sin(theta / 2) _
                                          + CDec(_dtTohE.Rows(i + 1).Item("Toh3")) * Math.Sin(theta / 2)
                    End If
                    CgsWt3 = CgsWt3 + CDec(_dtTohE.Rows(i).Item("Toh2")) * Toh1 / E1 _
                                    + CDec(_dtTohE.Rows(i + 1).Item("Toh2")) * (-1) * Toh2 / E2
                    ' The horizontal sum adds the row i and row i+1 values of each wire, all
                    ' scaled by the same sin(theta/2); e.g. (1200 + 900) × 0.1089 ≈ 228.7 for
                    ' theta = 12.5°.
                    CgsWt3n = CgsWt3n + CDec(_dtTohE.Rows(i).Item("Toh2")) * Math.Sin(theta / 2) _
                                      + CDec(_dtTohE.Rows(i + 1).Item("Toh2")) * Math.Sin(theta / 2)
                    CgsWt3 = CgsWt3 + CDec(_dtTohE.Rows(i).Item("Toh1")) * Toh1 / E1 _
                                    + CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * (-1) * Toh2 / E2
                    CgsWt3n = CgsWt3n + CDec(_dtTohE.Rows(i).Item("Toh1")) * Math.Sin(theta / 2) _
                                      + CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * Math.Sin(theta / 2)

                    ' The height-difference term is the accumulated sum itself, with no further
                    ' factor.
                    Dim HKt2 As Decimal = CgsWt3

                    dtVt.Rows(i).Item(j) = HKt1 + HKt2 + W1
                    dtHt.Rows(i).Item(j) = CgsWt3n

                    '径間内最大作用力Gtを求める
                    dtGt.Rows(i).Item(j) = (CDec(dtVt.Rows(i).Item(j)) ^ 2 + CDec(dtHt.Rows(i).Item(j)) ^ 2) ^ 0.5

                    dtV.Rows(i).Item(j) = dtVt.Rows(i).Item(j)
                    dtY.Rows(i).Item(j) = dtHt.Rows(i).Item(j)
                    dtG.Rows(i).Item(j) = dtGt.Rows(i).Item(j)
                    ' Return keeps the fall-through formula from overwriting the mixed-support
                    ' results just written.
                    Return
                End If
            End If
            '1本架け or (2本架けから2本延線) or 全懸垂支持の場合
            Dim HKt1b As Decimal = ThjikuW * (E1 / 2 + E2 / 2)
            ' The fall-through uses ThjikuW as the per-metre weight and only the Toh1 column of
            ' _dtTohE for rows i and i+1.
            Dim HKt2b As Decimal = (CDec(_dtTohE.Rows(i).Item("Toh1")) * Toh1 / E1 _
                                 + CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * (-1) * Toh2 / E2)
            dtHt.Rows(i).Item(j) = CDec(_dtTohE.Rows(i).Item("Toh1")) * Math.Sin(theta / 2) _
                                 + CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * Math.Sin(theta / 2)
            '作用鉛直力を求める
            dtVt.Rows(i).Item(j) = HKt1b + HKt2b + W1

            '径間内最大作用力Gtを求める
            dtGt.Rows(i).Item(j) = (CDec(dtVt.Rows(i).Item(j)) ^ 2 + CDec(dtHt.Rows(i).Item(j)) ^ 2) ^ 0.5

            ' These copies run for every case that reaches the end, so dtV, dtY and dtG match
            ' dtVt, dtHt and dtGt whichever branch ran.
            dtV.Rows(i).Item(j) = dtVt.Rows(i).Item(j)
            dtY.Rows(i).Item(j) = dtHt.Rows(i).Item(j)
            dtG.Rows(i).Item(j) = dtGt.Rows(i).Item(j)
        End If

    End Sub

#End Region

End Class
