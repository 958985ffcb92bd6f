' Computes per-tower vertical loads and per-span tension results for lifting a conductor across a
' row of spans, where each row of dtKariage is one span and tower i sits between span i and span
' i+1. CalcKariageJiSuiKajyuu and CalcKariageJiKinsyaDaitsukeRopeT build their loads from each
' span's Tko. CalcKariageGoSuiKajyuu first calls CalcTF, which solves a cubic per span by integer
' stepping and then bisection through CalcTFsub and CalcFNC, and builds its loads from the
' resulting TF values instead. The outputs of the three public functions are zeroed on one side
' according to 仮上げ方向 and 仮上げ開始径間番号, and are framed by a "(D)" row inserted first and an "(E)" row
' appended, so tower i ends up at row i+1. CalcTF and CalcKariageGoSuiKajyuu replace the shared
' tables _dtTf_Si and _dtTf_Cgs, and CalcKariageSuiheiTSub2 writes into the shared _dtTs, so those
' fields reflect the most recent call.
Option Strict Off
Option Explicit On

Imports Gslsn08
Partial Public Class ClsCalc
    'TF仮上げ条件(鉄塔間テンション列)

    '―――――――――――――――――――――――――――――――――――――――――――
    '　機能：仮上げ計算_既設時電線数束によるＴｋの計算
    '　引数：
    '　戻値：
    '　備考：
    '―――――――――――――――――――――――――――――――――――――――――――
    Private Shared Sub CalcKariageSuiheiTSub2(ByRef dtSTC As System.Data.DataTable, _
                                                ByVal dtKariage As System.Data.DataTable, _
                                                ByVal drS01 As System.Data.DataRow, _
                                                ByVal drS02 As System.Data.DataRow, _
                                                ByVal dtHoseiH As System.Data.DataTable)

        Dim i As Integer, j As Integer, ss As Integer
        Dim ee As Integer
        Dim drElec As System.Data.DataRow
        Dim dw As Decimal

        Dim istart As Integer, iend As Integer
        Dim iHoHouko As Integer
        Dim dwt As Decimal
        Dim stf As Integer

        ' 仮上げ開始径間番号 is 1-based in the input, so iHoHouko is the zero-based row index of the start
        ' span.
        iHoHouko = Convert.ToInt32(drS02("仮上げ開始径間番号")) - 1
        iend = Convert.ToInt32(drS02("仮上げ時(後)観測径間番号")) - 1
        drElec = CType(drS01("電力線"), System.Data.DataRow)
        dwt = Convert.ToDecimal(drElec("重量"))


        ' When the start span is not the first, Tko in dtSTC and Ts1 in _dtTs are zeroed on the
        ' excluded side. With direction "0" the rows before the start are zeroed; otherwise dtSTC
        ' is zeroed after the start and _dtTs from one row later up to Rows.Count, so _dtTs needs
        ' Rows.Count+1 rows. Example: 5 spans, start 3, direction "1" zeroes dtSTC rows 3–4 and
        ' _dtTs rows 4–5.
        If iHoHouko <> 0 Then
            If drS02("仮上げ方向").ToString = "0" Then
                For i = 0 To iHoHouko - 1
                    dtSTC.Rows(i)("Tko") = 0
                    _dtTs.Rows(i)("Ts1") = 0
                Next
            Else
                For i = iHoHouko + 1 To dtKariage.Rows.Count - 1
                    dtSTC.Rows(i)("Tko") = 0
                Next i
                For i = iHoHouko + 2 To dtKariage.Rows.Count
                    _dtTs.Rows(i)("Ts1") = 0
                Next i
            End If
        End If


        '円弧の公式を使ってdを計算  流用
        'Ｓ-Ｔｋｏ単径間計算
        '仮上げ方向と仮上げ開始径間番号により計算する範囲を決める
        If iHoHouko = 0 AndAlso drS02("仮上げ方向").ToString = "1" Then

        ElseIf iHoHouko = 0 Then
            ss = 0
            ee = dtKariage.Rows.Count - 1
        ElseIf drS02("仮上げ方向").ToString = "0" Then
            ss = iHoHouko
            ee = dtKariage.Rows.Count - 1
        Else
            ss = 0
            ee = iHoHouko
        End If
        ' The range ss..ee never includes a row whose Tko was zeroed above. In the empty branch
        ' (start 0, direction "1"), ss and ee both keep their default of 0, so only span 0 gets a
        ' d value.
        For i = ss To ee
            ' d = w·S²/(8·Tko), rounded to 2 places. Example: w=1.5, S=300, Tko=1500 gives
            ' 1.5·90000/8/1500 = 11.25.
            dtSTC.Rows(i)("d") = ClsMy.MyRound(dwt * Math.Pow(Convert.ToDecimal(dtKariage.Rows(i)("S")), 2) / 8 / Convert.ToDecimal(dtSTC.Rows(i)("Tko")), 2, False, "")
        Next i
    End Sub
    '―――――――――――――――――――――――――――――――――――――――――――
    '　機能：降雨前　仮上げ慣性力　による張力の計算　(仮上げ方向によって黄色セルの箇所)
    '　引数：
    '　戻値：
    '　備考：
    '―――――――――――――――――――――――――――――――――――――――――――
    Public Shared Function CalcKariageJiSuiKajyuu(ByVal dtKariage As System.Data.DataTable, _
                                            ByVal drS01 As System.Data.DataRow, ByVal drS02 As System.Data.DataRow, ByVal dtHoseiH As System.Data.DataTable) As System.Data.DataTable

        Using dtVTG As New System.Data.DataTable
            dtVTG.Columns.Add("鉄塔番号", GetType(String))
            dtVTG.Columns.Add("Vw", GetType(Decimal))
            dtVTG.Columns.Add("Vt", GetType(Decimal))
            dtVTG.Columns.Add("V", GetType(Decimal))

            Dim i As Integer, n As Integer, ss As Integer, ee As Integer

            Dim drValkj As System.Data.DataRow
            Dim salpha As Decimal, dwm As Decimal
            Dim dKariWm As Decimal, dkariHoXYC As Decimal, dkariHoXBC As Decimal

            Dim dKarinUeageKeisu As Decimal, dW As Decimal
            Dim dTko As Decimal, dTkb As Decimal, dTkm As Decimal, drElec As System.Data.DataRow

            Dim dDaiTu As Decimal, dKinsya As Decimal, dSagyoin As Decimal
            Dim dAlphaC As Decimal, dAlphaB As Decimal, dAlpham As Decimal

            Dim dSc As Decimal, dSb As Decimal, dSm As Decimal, iHouko As Integer
            Dim dAVw As Decimal, dAVt As Decimal, dAV As Decimal
            Dim iHoHouko As Integer

            '(C)張力Ｂから順番に計算
            '円弧の公式中で使う変数の計算

            dkariHoXYC = 0

            ' n multiplies every weight and tension term below; it is 同時仮上げ条数 plus one, so an
            ' input of 0 still counts one line.
            n = Convert.ToInt32(drS01("同時仮上げ条数")) + 1
            drElec = CType(drS01("電力線"), System.Data.DataRow)
            dW = Convert.ToDecimal(drElec("重量"))


            dTko = 0

            dTkb = 0

            dDaiTu = Convert.ToDecimal(drS01("使用金車重量"))

            dSagyoin = Convert.ToDecimal(drS01("作業員重量"))

            dSc = 0

            dSb = 0

            iHouko = Convert.ToInt32(drS02("仮上げ方向"))

            iHoHouko = Convert.ToInt32(drS02("仮上げ開始径間番号")) - 1


            ' One output row per tower, so Rows.Count−1 rows are produced and none when dtKariage
            ' has fewer than two rows. dtHoseiH must have at least as many rows as dtKariage
            ' because index i+1 is read.
            For i = 0 To dtKariage.Rows.Count - 2

                dSc = Convert.ToDecimal(dtKariage.Rows(i)("S"))
                dSb = Convert.ToDecimal(dtKariage.Rows(i + 1)("S"))

                dTko = Convert.ToDecimal(dtKariage.Rows(i)("Tko"))
                dTkb = Convert.ToDecimal(dtKariage.Rows(i + 1)("Tko"))

                dKariWm = Convert.ToDecimal(dtHoseiH.Rows(i)("TdhHoseiH"))

                dkariHoXBC = Convert.ToDecimal(dtHoseiH.Rows(i + 1)("TdhHoseiH"))


                dtVTG.Rows.Add()
                dtVTG.Rows(i)("鉄塔番号") = dtKariage.Rows(i)("鉄塔番号")
                ' Each tower carries half of each adjacent span. Example: n=2, w=1.5, Sc=300,
                ' Sb=200 gives 2·1.5·250 = 750.
                dtVTG.Rows(i)("Vw") = ClsMy.MyRound(n * dW * (dSc / 2 + dSb / 2), 2, False, "")
                ' The behind span adds n·Tko·h/S and the ahead span subtracts it. Example: n=2,
                ' Tko=1500 on both spans, h=10 on Sc=300 gives 100; h=5 on Sb=200 gives 75; so Vt
                ' = 25. A span length of 0 raises a Decimal divide-by-zero error.
                dtVTG.Rows(i)("Vt") = ClsMy.MyRound(n * dTko * dKariWm / dSc + n * dTkb * (-1) * dkariHoXBC / dSb, 2, False, "")
                ' V is built from the already rounded Vw and Vt plus the 使用金車重量 and 作業員重量 weights,
                ' e.g. 750 + 25 + 50 + 80 = 905.
                dtVTG.Rows(i)("V") = ClsMy.MyRound(Convert.ToDecimal(dtVTG.Rows(i)("Vw")) + Convert.ToDecimal(dtVTG.Rows(i)("Vt")) + dDaiTu + dSagyoin, 2, False, "")
            Next i

            '仮上げ開始径間、仮上げ方向による0処理
            If iHouko <> 0 OrElse iHoHouko <> 0 Then
                If iHouko = 1 AndAlso iHoHouko = dtKariage.Rows.Count - 1 Then
                Else
                    If iHouko = 0 AndAlso iHoHouko <> 0 Then
                        For i = 0 To iHoHouko - 1
                            dtVTG.Rows(i)("Vw") = 0
                            dtVTG.Rows(i)("Vt") = 0
                            dtVTG.Rows(i)("V") = 0
                        Next
                    Else
                        For i = iHoHouko To dtKariage.Rows.Count - 2
                            dtVTG.Rows(i)("Vw") = 0
                            dtVTG.Rows(i)("Vt") = 0
                            dtVTG.Rows(i)("V") = 0
                        Next i
                    End If

                End If
            End If

            'Cの上Dの追加
            Dim drC As System.Data.DataRow
            ' The "(D)" row is inserted at index 0 and the "(E)" row appended, with their numeric
            ' cells left DBNull. Callers must therefore read tower i at row i+1.
            drC = dtVTG.NewRow
            drC("鉄塔番号") = "(D)"
            dtVTG.Rows.InsertAt(drC, 0)

            dtVTG.Rows.Add("(E)")

            Return dtVTG
        End Using

    End Function
    '―――――――――――――――――――――――――――――――――――――――――――
    '　機能：降雨後　仮上げ慣性力　による張力の計算　(計算の中でCalcTFを使用するので追加)
    '　引数：
    '　戻値：
    '　備考：
    '―――――――――――――――――――――――――――――――――――――――――――
    Public Shared Function CalcKariageGoSuiKajyuu(ByVal dtKariage As System.Data.DataTable, _
                                        ByVal drS01 As System.Data.DataRow, ByVal drS02 As System.Data.DataRow, ByVal dtHoseiH As System.Data.DataTable, ByVal wind As Integer) As System.Data.DataTable
        Dim dtTF As New System.Data.DataTable
        ' dtTF must be a fresh table, because CalcTF adds the TF column and fills one row per
        ' span. Rows outside CalcTF's range stay at 0.
        CalcTF(dtTF, dtKariage, drS01, drS02, dtHoseiH, wind)

        Using dtVTG As New System.Data.DataTable

            dtVTG.Columns.Add("鉄塔番号", GetType(String))
            dtVTG.Columns.Add("Vw", GetType(Decimal))
            dtVTG.Columns.Add("Vt", GetType(Decimal))
            dtVTG.Columns.Add("V", GetType(Decimal))

            Dim i As Integer
            Dim drElec As System.Data.DataRow

            Dim n As Integer

            Dim dAeelec As Decimal, dAvbelec As Decimal

            Dim drValkj As System.Data.DataRow

            Dim dALL As Decimal

            Dim dDai As Decimal
            Dim dW As Decimal
            Dim dKinsya As Decimal, dSagyoin As Decimal

            Dim iHouko As Integer
            Dim iHoHouko As Integer
            Dim salpha As Decimal
            Dim dKariWc As Decimal, dkariWb As Decimal, dwmc As Decimal, dwmb As Decimal
            Dim dTFXYC As Decimal
            Dim dAVw As Decimal, dAVt As Decimal, dAV As Decimal

            drElec = CType(drS01("電力線"), System.Data.DataRow)
            dDai = Convert.ToDecimal(drElec("直径"))
            dW = Convert.ToDecimal(drElec("重量"))

            n = Convert.ToInt32(drS01("同時仮上げ条数")) + 1

            dKinsya = Convert.ToDecimal(drS01("使用金車重量"))
            dSagyoin = Convert.ToDecimal(drS01("作業員重量"))
            Dim dAlphaC As Decimal = 0
            Dim dSc As Decimal = 0
            Dim dSb As Decimal = 0
            Dim dh As Decimal = 0
            Dim dhb As Decimal = 0
            iHouko = Convert.ToInt32(drS02("仮上げ方向"))
            iHoHouko = Convert.ToInt32(drS02("仮上げ開始径間番号")) - 1
            Dim dT(2) As Decimal
            '=RADIANS(E_29+(F_29/60))
            For i = 0 To dtKariage.Rows.Count - 2
                ' Converts 度 plus 分/60 to radians, e.g. 30°30′ gives 30.5° ≈ 0.5323 rad.
                dAlphaC = (Convert.ToInt32(dtKariage.Rows(i)("θ(°)")) + Convert.ToInt32(dtKariage.Rows(i)("θ(’)")) / 60D) * Math.PI / 180
                dSc = Convert.ToDecimal(dtKariage.Rows(i)("S"))
                dSb = Convert.ToDecimal(dtKariage.Rows(i + 1)("S"))
                dh = Convert.ToDecimal(dtHoseiH.Rows(i)("TdhHoseiH"))
                dhb = Convert.ToDecimal(dtHoseiH.Rows(i + 1)("TdhHoseiH"))
                dtVTG.Rows.Add()
                dtVTG.Rows(i)("鉄塔番号") = dtKariage.Rows(i)("鉄塔番号")
                dtVTG.Rows(i)("Vw") = ClsMy.MyRound(n * dW * (dSc / 2 + dSb / 2), 2, False, "")
                ' Same moment term as before rain, but using the solved TF of each adjacent span
                ' in place of Tko. A span left at TF=0 drops its term entirely.
                dtVTG.Rows(i)("Vt") = ClsMy.MyRound(n * Convert.ToDecimal(dtTF.Rows(i)("TF")) * dh / dSc + n * Convert.ToDecimal(dtTF.Rows(i + 1)("TF")) * (-1) * dhb / dSb, 2, False, "")
                ' The after-rain V also adds 使用金車重量 and 作業員重量 on top of the rounded Vw and Vt.
                dtVTG.Rows(i)("V") = ClsMy.MyRound(Convert.ToDecimal(dtVTG.Rows(i)("Vw")) + Convert.ToDecimal(dtVTG.Rows(i)("Vt")) + dKinsya + dSagyoin, 2, False, "")
            Next i

            '仮上げ開始径間、仮上げ方向による0処理
            If iHouko <> 0 OrElse iHoHouko <> 0 Then
                If iHouko = 1 AndAlso iHoHouko = dtKariage.Rows.Count - 1 Then
                Else
                    If iHouko = 0 AndAlso iHoHouko <> 0 Then
                        For i = 0 To iHoHouko - 1
                            dtVTG.Rows(i)("Vw") = 0
                            dtVTG.Rows(i)("Vt") = 0
                            dtVTG.Rows(i)("V") = 0
                        Next
                    Else
                        For i = iHoHouko To dtKariage.Rows.Count - 2
                            dtVTG.Rows(i)("Vw") = 0
                            dtVTG.Rows(i)("Vt") = 0
                            dtVTG.Rows(i)("V") = 0
                        Next i
                    End If
                End If
            End If

            'Cの上Dの追加
            Dim drD As System.Data.DataRow, drTF As System.Data.DataRow
            drD = dtVTG.NewRow
            drD("鉄塔番号") = "(D)"
            dtVTG.Rows.InsertAt(drD, 0)

            dtVTG.Rows.Add("(E)")

            ' Clear empties the table object _dtTf_Cgs held before, which any other holder of that
            ' object also sees; a copy of the kgf TF values then replaces it before the local
            ' table is disposed.
            _dtTf_Cgs.Clear()
            _dtTf_Cgs = dtTF.Copy
            dtTF.Dispose()

            Return dtVTG
        End Using
    End Function

    '―――――――――――――――――――――――――――――――――――――――――――
    '　機能：計算_終局時 Ｔｃのうち最大張力をＴＦとする
    '　引数：
    '　戻値：
    '　備考：(註)　現在、鉄塔間電線初期張力はＴcoに等しいとして計算している。
    '　　　　よって、ＴｃoとＴｃ1が等しい或いは消去すれば以下のコーディング
    '　　　　は不要となるが、将来実際に１、２段目の鉄塔間電線張力が異なった
    '　　　　場合を考慮し、データを作成すれば解が求められるよう、Ｔｃoに
    '　　　　よる算定を行う計算を行う。
    '―――――――――――――――――――――――――――――――――――――――――――
    Private Shared Sub CalcTF(ByRef dtTf As System.Data.DataTable, ByVal dtKariage As System.Data.DataTable, ByVal drS01 As System.Data.DataRow, ByVal drS02 As System.Data.DataRow, ByVal dtHoseiH As System.Data.DataTable, ByVal wind As Integer)
        ' Adds the TF column to the caller's table and one zero row per span. Spans outside
        ' istart..iend therefore keep TF = 0.
        dtTf.Columns.Add("TF", GetType(Decimal))

        Dim i As Integer

        For i = 0 To dtKariage.Rows.Count - 1
            dtTf.Rows.Add(0D)
        Next i

        Dim drElec As System.Data.DataRow
        Dim dW As Decimal, dDai As Decimal
        Dim iHouko As Integer, iHoHouko As Integer

        Dim dWnd As Decimal, dPc As Decimal, dWt As Decimal, dGc As Decimal, dSc As Decimal
        Dim dAeElec As Decimal, dE As Decimal

        drElec = CType(drS01("電力線"), System.Data.DataRow)

        ' E is brought into kgf-based units either way: the SI value is converted from kN, and the
        ' CGS value is multiplied by 1000.
        If InputTaniKariage = True Then
            dE = Convert.ToDecimal(drElec("弾性係数_SI"))
            dE = ClsMy.TaniTrans(dE, ClsMy.TaniTrans_Type.kN_To_kgf)
        Else
            dE = Convert.ToDecimal(drElec("弾性係数_CGS")) * 1000
        End If

        dDai = Convert.ToDecimal(drElec("直径"))
        dW = Convert.ToDecimal(drElec("重量"))
        dAeElec = Convert.ToDecimal(drElec("合計断面積"))

        iHouko = Convert.ToInt32(drS02("仮上げ方向"))
        iHoHouko = Convert.ToInt32(drS02("仮上げ開始径間番号")) - 1


        '風速による風圧
        dWnd = 0.0625 * (wind ^ 2)
        'Pc（Ｐcw)　風圧荷重(kgf)
        dPc = dWnd * dDai * (10 ^ -3)
        'flgps=SQRT(Pcw^2+Wt^2)/Wt	  'flgpsは鉄塔反力(接線)から鉄塔反力(垂直・重量項)への展開率
        dGc = (dPc ^ 2 + dW ^ 2) ^ 0.5 / dW
        ' dGc = √(Pc²+W²)/W is 1 with no wind and grows with wind pressure. Example: wind 40 gives
        ' 0.0625·1600 = 100; with diameter 28.5 and W = 1.5, Pc = 2.85 and dGc ≈ 2.147. dWt is the
        ' weight per unit cross-section, so dGc·dWt is the combined load per area used in sa.
        dWt = dW / dAeElec

        Dim istart As Integer, iend As Integer

        ' The solved span range is all spans when direction 0 starts at span 0 or direction 1
        ' starts at the last span. Direction 0 with a later start solves start..last, and every
        ' other case solves 0..start.
        istart = 0
        iend = 0
        'iHouko = 1 and iHoHouko=max-1とiHouko = 0 and iHoHouko=0のとき
        If (iHouko = 0 AndAlso iHoHouko = 0) OrElse (iHouko = 1 AndAlso iHoHouko = dtKariage.Rows.Count - 1) Then
            istart = 0
            iend = dtKariage.Rows.Count - 1

        ElseIf iHouko = 0 AndAlso iHoHouko <> 0 Then
            istart = iHoHouko
            iend = dtKariage.Rows.Count - 1

        Else
            istart = 0
            iend = iHoHouko
        End If

        Dim Tko As Decimal, Ws As Decimal, k As Decimal, sa As Decimal
        Dim s1 As Decimal, sss As Decimal
        Dim s() As Decimal, fs1() As Decimal
        Dim an As Integer

        Tko = 0
        dSc = 0
        Ws = 0
        k = 0
        sa = 0
        s1 = 0
        sss = 0
        s = New Decimal(2) {}
        fs1 = New Decimal(2) {}

        For an = istart To iend

            dSc = Convert.ToDecimal(dtKariage.Rows(an)("S"))
            Tko = Convert.ToDecimal(dtKariage.Rows(an)("Tko"))

            ' Ws is the current stress Tko/A. k = Ws − Wt²S²E/(24Ws²) and sa = (Gc·Wt)²S²E/24, and
            ' the new stress s is the root of s³ − k·s² − sa = 0 evaluated by CalcFNC.
            Ws = Tko / dAeElec
            'k = [Ws - Wt^2*S^2*Ｅ/24/Ws^2]
            k = Ws - dWt ^ 2 * dSc ^ 2 * dE / 24 / Ws ^ 2
            'sa = [(Gc*Wt)^2*S^2*Ｅ/24]
            sa = (dGc * dWt) ^ 2 * dSc ^ 2 * dE / 24

            '関数値が正になるまで初期値を進める
            s1 = 0
            ' f(0) = −sa is never positive, so the loop steps s1 upward through integers at least
            ' once, until f turns positive. Example: k=10 and sa=100 give f(10) = −100 and f(11) =
            ' 21, so s1 = 11.
            sss = CalcFNC(s1, k, sa)
            While sss <= 0
                s1 = s1 + 1
                sss = CalcFNC(s1, k, sa)
            End While

            ' Brackets the root between s1−1 (f ≤ 0) and s1 (f > 0). Slot 0 holds the previous
            ' midpoint, so CalcTFsub can detect when bisection stops moving.
            s(1) = s1 - 1
            s(2) = s1
            fs1(1) = CalcFNC(s(1), k, sa)
            fs1(2) = CalcFNC(s(2), k, sa)
            s(0) = s(1)
            fs1(0) = fs1(1)

            While s(1) >= s(2) AndAlso ClsMy.MySgn(fs1(1)) = ClsMy.MySgn(fs1(2))
                fs1(1) = CalcFNC(s(1), k, sa)
                fs1(2) = CalcFNC(s(2), k, sa)
                s(0) = s(1)
                fs1(0) = fs1(1)
            End While

            '円弧の公式
            While CalcTFsub(s, fs1, s1, sss, k, sa) = False
                If ClsMy.MySgn(fs1(1)) = ClsMy.MySgn(fs1(2)) Then
                    While s(1) < s(2) AndAlso ClsMy.MySgn(fs1(1)) <> ClsMy.MySgn(fs1(2))
                        fs1(1) = CalcFNC(s(1), k, sa)
                        fs1(2) = CalcFNC(s(2), k, sa)
                        s(0) = s(1)
                        fs1(0) = fs1(1)
                    End While
                End If
            End While

            ' The stress root is rounded to 3 places and multiplied by the area, then rounded to
            ' 2. Example: a root of 10.850 with A = 300 gives TF = 3255.00.
            dtTf.Rows(an)("TF") = ClsMy.MyRound(ClsMy.MyRound(s1, 3, False, "") * dAeElec, 2, False, "")

        Next an
        ' _dtTf_Si receives a copy converted from kgf to kN, while dtTf itself stays in kgf for
        ' the caller.
        _dtTf_Si = dtTf.Copy
        For i = 0 To _dtTf_Si.Rows.Count - 1
            _dtTf_Si.Rows(i)("TF") = ClsMy.TaniTrans(Convert.ToDecimal(_dtTf_Si.Rows(i)("TF")), ClsMy.TaniTrans_Type.kgf_To_kN)
        Next
    End Sub

    ''' <summary>
    ''' Performs one bisection step on the bracket xd(1)..xd(2) with values yd(1)..yd(2), updating
    ''' the caller's arrays and root through ByRef. It returns True when an end is exactly zero, or
    ''' when the midpoint or its value repeats the previous step, meaning Decimal precision gives no
    ''' further progress.
    ''' </summary>
    Private Shared Function CalcTFsub(ByRef xd() As Decimal, ByRef yd() As Decimal, ByRef x As Decimal, ByRef y As Decimal, ByVal k As Decimal, ByVal m As Decimal) As Boolean
        If yd(1) = 0 Then
            x = xd(1)
            Return True
        ElseIf yd(2) = 0 Then
            x = xd(2)
            Return True
        End If

        ' The midpoint of the bracket is evaluated, and whichever end has the same sign as the
        ' result is replaced by it, keeping the sign change inside the bracket.
        x = (xd(1) + xd(2)) / 2
        y = CalcFNC(x, k, m)

        ' xd(0) and yd(0) hold the previous midpoint, so an unchanged midpoint or value ends the
        ' search.
        If x = xd(0) Then Return True
        If y = yd(0) Then Return True

        If ClsMy.MySgn(y) = ClsMy.MySgn(yd(1)) Then xd(1) = x : yd(1) = y
        If ClsMy.MySgn(y) = ClsMy.MySgn(yd(2)) Then xd(2) = x : yd(2) = y
        xd(0) = x : yd(0) = y

        Return False

    End Function
    ''' <summary>
    ''' Evaluates f(v) = v³ − k·v² − m using Double powers converted back to Decimal. Example: v =
    ''' 11, k = 10, m = 100 gives 1331 − 1210 − 100 = 21.
    ''' </summary>
    Private Shared Function CalcFNC(ByVal value As Decimal, ByVal k As Decimal, ByVal m As Decimal) As Decimal
        Return CDec(value ^ 3 - k * (value ^ 2) - m)

    End Function

    '―――――――――――――――――――――――――――――――――――――――――――
    '　機能：降雨前　仮上げ時の金車により生じるロープ張力（角度あり用）
    '　引数：
    '　戻値：
    '　備考：
    '―――――――――――――――――――――――――――――――――――――――――――
    Public Shared Function CalcKariageJiKinsyaDaitsukeRopeT(ByVal dtKariage As System.Data.DataTable, _
                                        ByVal drS01 As System.Data.DataRow, ByVal drS02 As System.Data.DataRow, ByVal dtHoseiH As System.Data.DataTable) As System.Data.DataTable

        Using dtVTHG As New System.Data.DataTable

            dtVTHG.Columns.Add("鉄塔番号", GetType(String))
            dtVTHG.Columns.Add("V", GetType(Decimal))
            dtVTHG.Columns.Add("H", GetType(Decimal))
            dtVTHG.Columns.Add("G", GetType(Decimal))

            Dim i As Integer
            ' Arrays of Rows.Count−1 entries, one per tower, holding the weight term and the
            ' moment term before they are combined into V.
            Dim TW(dtKariage.Rows.Count - 2) As Decimal
            Dim TMC(dtKariage.Rows.Count - 2) As Decimal
            Dim drElec As System.Data.DataRow, dW As Decimal
            Dim dTko As Decimal, dTkb As Decimal
            Dim dKariWc As Decimal, dKariWb As Decimal
            Dim dSc As Decimal, dSb As Decimal, dAlpha As Decimal
            Dim n As Integer
            Dim iHouko As Integer, iHoHouko As Integer

            Dim dKinsya As Decimal

            '(C)降雨前　仮上げ時の金車により生じるロープ張力

            n = Convert.ToInt32(drS01("同時仮上げ条数")) + 1
            drElec = CType(drS01("電力線"), System.Data.DataRow)
            dW = Convert.ToDecimal(drElec("重量"))

            dTko = 0

            dTkb = 0

            dSc = 0
            dSb = 0

            iHouko = Convert.ToInt32(drS02("仮上げ方向"))

            iHoHouko = Convert.ToInt32(drS02("仮上げ開始径間番号")) - 1

            dKinsya = Convert.ToDecimal(drS01("使用金車重量"))

            dAlpha = 0

            For i = 0 To dtKariage.Rows.Count - 2
                ' Converts 度 plus 分/60 to radians, e.g. 30°30′ gives ≈ 0.5323 rad; only half of
                ' this angle is used for H.
                dAlpha = Convert.ToDecimal((Convert.ToInt32(dtKariage.Rows(i)("θ(°)")) + Convert.ToInt32(dtKariage.Rows(i)("θ(’)")) / 60D) * Math.PI / 180)

                dSc = Convert.ToDecimal(dtKariage.Rows(i)("S"))
                dSb = Convert.ToDecimal(dtKariage.Rows(i + 1)("S"))


                dTko = Convert.ToDecimal(dtKariage.Rows(i)("Tko"))
                dTkb = Convert.ToDecimal(dtKariage.Rows(i + 1)("Tko"))

                dKariWc = Convert.ToDecimal(dtHoseiH.Rows(i)("TdhHoseiH"))
                dKariWb = Convert.ToDecimal(dtHoseiH.Rows(i + 1)("TdhHoseiH"))

                dtVTHG.Rows.Add()
                dtVTHG.Rows(i)("鉄塔番号") = dtKariage.Rows(i)("鉄塔番号")

                TW(i) = ClsMy.MyRound(n * dW * (dSc / 2 + dSb / 2), 2, False, "")
                TMC(i) = ClsMy.MyRound(n * dTko * dKariWc / dSc + n * dTkb * (-1) * dKariWb / dSb, 2, False, "")

                ' Both adjacent tensions pull sideways by sin(α/2). Example: n=2, Tko = 1500 on
                ' both spans, α = 60° gives 2·1500·0.5·2 = 3000.
                dtVTHG.Rows(i)("H") = ClsMy.MyRound(n * dTko * Math.Sin(dAlpha / 2) + n * dTkb * Math.Sin(dAlpha / 2), 2, False, "")
                ' Unlike the load tables, V here adds only 使用金車重量 and no 作業員重量.
                dtVTHG.Rows(i)("V") = ClsMy.MyRound(TW(i) + TMC(i) + dKinsya, 2, False, "")
                ' G is the resultant of the already rounded V and H, e.g. V = 4000 and H = 3000
                ' give 5000.
                dtVTHG.Rows(i)("G") = ClsMy.MyRound(((Convert.ToDecimal(dtVTHG.Rows(i)("V")) ^ 2) + (Convert.ToDecimal(dtVTHG.Rows(i)("H")) ^ 2)) ^ 0.5, 2, False, "")
            Next i

            ' Applies the same zeroing rules as the load functions, clearing V, H and G together.
            If iHouko <> 0 OrElse iHoHouko <> 0 Then
                If iHouko = 1 AndAlso iHoHouko = dtKariage.Rows.Count - 1 Then

                Else
                    If iHouko = 0 AndAlso iHoHouko <> 0 Then
                        For i = 0 To iHoHouko - 1
                            dtVTHG.Rows(i)("V") = 0
                            dtVTHG.Rows(i)("H") = 0
                            dtVTHG.Rows(i)("G") = 0
                        Next
                    Else
                        For i = iHoHouko To dtKariage.Rows.Count - 2
                            dtVTHG.Rows(i)("V") = 0
                            dtVTHG.Rows(i)("H") = 0
                            dtVTHG.Rows(i)("G") = 0
                        Next i
                    End If

                End If
            End If

            'Cの上Dの追加
            Dim drC As System.Data.DataRow
            ' As in the other outputs, the "(D)" row shifts tower i to row i+1 and "(E)" closes
            ' the table, both with DBNull values.
            drC = dtVTHG.NewRow
            drC("鉄塔番号") = "(D)"
            dtVTHG.Rows.InsertAt(drC, 0)

            dtVTHG.Rows.Add("(E)")

            Return dtVTHG
        End Using

    End Function

End Class
