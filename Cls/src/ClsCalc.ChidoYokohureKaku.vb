' Computes two groups of per-span wire angles and the wind-driven sideways swing of wires. The two
' KKKSK routines each take span i and its neighbour i + 1. They add two support slope angles into
' a total angle, then combine it with the row's horizontal angle into a second angle, writing
' results into column j of the caller's tables. CalcChidoYokohureKaku turns wind speed into a
' swing angle per wire kind and fills a span-by-column grid of tension, sag and sideways offset
' through the two ECYK routines. It then keeps, for each span, the column with the largest offset,
' reads the shared tables _dtToh_Cgs and _dtTohE, and leaves results in shared fields as well as
' returning a copy.
Option Strict Off
Option Explicit On

Imports System.Math

Partial Public Class ClsCalc


    ''' <summary>
    ''' Works on span i for case j. It reads rows i and i + 1 of dtHhosei, dtSylerex and _dtToh_Cgs,
    ''' so i must be below the last row. Results go into column j of row i of dtAr1, dtAr2, dtAr and
    ''' dtFi.
    ''' </summary>
    Private Shared Sub CalcSetsuzokutenTsuukajiKKKSK(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drS03 As DataRow,
                                                     ByVal dtHhosei As DataTable, ByVal hwWeight As Decimal, ByVal twWeight As Decimal,
                                                     ByVal i As Integer, ByVal j As Integer,
                                                     ByRef dtTmp As DataTable, ByRef dtAr1 As DataTable, ByRef dtAr2 As DataTable, ByRef dtAr As DataTable,
                                                     ByRef dtFi As DataTable)

        ' Alpha holds the summed angle in radians; L0 and L04 hold the two part angles in degrees,
        ' whose difference enters the FIS formula.
        Dim Alpha, L0 As Decimal

        '吊上温度
        Dim ttq As Decimal
        '吊下温度
        Dim ttq1 As Decimal
        '支点高低差
        Dim S As Decimal
        '勾配
        Dim S1 As Decimal
        '水平角
        Dim Theta As Decimal

        Dim ToT As Decimal
        Dim Sss As Decimal
        '吊上温度
        ttq = Convert.ToDecimal(dtHhosei.Rows(i)("TdhHoseiH"))
        ttq1 = Convert.ToDecimal(dtHhosei.Rows(i + 1)("TdhHoseiH"))

        '支点高低差
        S = Convert.ToDecimal(dtSylerex.Rows(i).Item("S"))
        ' Theta below joins whole degrees and minutes and turns them into radians, e.g. 30° 30'
        ' gives 30.5°, about 0.532 rad; both parts pass through Convert.ToInt32, so fractional
        ' cell values are rounded to whole numbers first.
        S1 = Convert.ToDecimal(dtSylerex.Rows(i + 1).Item("S"))
        '水平角
        Theta = Convert.ToDecimal(CDbl(Convert.ToInt32(dtSylerex.Rows(i).Item("θ(°)")) + Convert.ToInt32(dtSylerex.Rows(i).Item("θ(’)")) / 60D) * PI / 180)
        ToT = 0
        ' An empty cell leaves ToT at 0, and the second angle divides by ToT.
        If Not _dtToh_Cgs.Rows(i + 1).Item(j) Is DBNull.Value Then
            '張線時の温度差による②以降のサグToTを求める
            ToT = Convert.ToDecimal(_dtToh_Cgs.Rows(i + 1).Item(j))
        End If
        '吊下単位荷重によるKKKSK(ARS)計算
        Sss = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(1)("延線時使用アームの選択").ToString, i)

        ' First angle, in degrees rounded to 2 places: atan(w·S/(2·Toh1) + Sss/S) for span i, with
        ' Toh1 from the shared _dtTohE row i and Sss from ShijiKouteisaSuiKajyuu.
        dtTmp.Rows(i)("ARS1") = ClsMy.MyRound(Convert.ToDecimal(Atan(twWeight * S / 2 / Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh1")) + Sss / S) * 180 / PI), 2, False, "")

        ' The second angle is taken on the next span, using its length S1, tension ToT and ttq1,
        ' with the ttq1/S1 term subtracted instead of added.
        dtTmp.Rows(i)("ARS2") = ClsMy.MyRound(Convert.ToDecimal(Atan(hwWeight * S1 / 2 / ToT - ttq1 / S1) * 180 / PI), 2, False, "")

        ' Sum of the two already-rounded angles, e.g. 10.00 + 5.50 = 15.50 degrees.
        dtTmp.Rows(i)("ARS") = Convert.ToDecimal(dtTmp.Rows(i).Item("ARS1")) + Convert.ToDecimal(dtTmp.Rows(i).Item("ARS2"))

        ' Converts the sum to radians for Cos, e.g. 15.50° gives about 0.2705.
        Alpha = Convert.ToDecimal(Convert.ToDecimal(dtTmp.Rows(i).Item("ARS")) * PI / 180) '実務では単位はラジアンを用い、小数点第3位まで 


        'ARS()計算
        L0 = Convert.ToDecimal(dtTmp.Rows(i).Item("ARS1"))
        Dim L04 As Decimal = Convert.ToDecimal(dtTmp.Rows(i).Item("ARS2"))

        ' With c = cos α − sin²(θ/2)·(cos α + cos(L0 − L04)), atan(√(1/c² − 1)) is the angle whose
        ' cosine is c when 0 < c ≤ 1; with θ = 0, c = cos α and FIS equals the summed angle; if
        ' |c| > 1 the root has no real value and the decimal conversion fails.
        dtTmp.Rows(i)("FIS") = ClsMy.MyRound(Convert.ToDecimal(Atan((1 / (Cos(Alpha) - Sin(Theta / 2) ^ 2 * (Cos(Alpha) + Cos((L0 - L04) * PI / 180))) ^ 2 - 1) ^ 0.5) * 180 / PI), 2, False, "")

        'Fis()計算
        dtAr1.Rows(i).Item(j) = dtTmp.Rows(i).Item("ARS1")
        ' Copies the four working values from dtTmp into column j, so each case j keeps its own
        ' set per span.
        dtAr2.Rows(i).Item(j) = dtTmp.Rows(i).Item("ARS2")

        dtAr.Rows(i).Item(j) = dtTmp.Rows(i).Item("ARS")
        dtFi.Rows(i).Item(j) = dtTmp.Rows(i).Item("FIS")

    End Sub


    ''' <summary>
    ''' Same two-angle and combined-angle calculation as CalcSetsuzokutenTsuukajiKKKSK, but both
    ''' angles use twWeight and the Toh1 tension of _dtTohE rows i and i + 1, the first angle adds
    ''' ttq/S rather than a computed term, and working values go into the ART columns of dtKatenary.
    ''' </summary>
    Private Shared Sub CalcTsukesenTsuukajiKKKSK(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drS03 As DataRow,
                                                 ByVal dtHhosei As DataTable, ByVal twWeight As Decimal, ByVal i As Integer,
                                                 ByVal j As Integer, ByRef dtKatenary As DataTable, ByRef dtAr1 As DataTable,
                                                 ByRef dtAr2 As DataTable, ByRef dtAr As DataTable, ByRef dtFi As DataTable)

        Dim Alpha As Decimal

        '吊上温度
        Dim ttq As Decimal
        '吊下温度
        Dim ttq1 As Decimal
        '支点高低差
        Dim S As Decimal
        '勾配
        Dim S1 As Decimal
        '水平角
        Dim Theta As Decimal

        '吊上温度
        ttq = Convert.ToDecimal(dtHhosei.Rows(i)("TdhHoseiH"))
        ttq1 = Convert.ToDecimal(dtHhosei.Rows(i + 1)("TdhHoseiH"))

        '支点高低差
        S = Convert.ToDecimal(dtSylerex.Rows(i).Item("S"))
        S1 = Convert.ToDecimal(dtSylerex.Rows(i + 1).Item("S"))
        '水平角
        Theta = Convert.ToDecimal(CDbl(Convert.ToInt32(dtSylerex.Rows(i).Item("θ(°)")) + Convert.ToInt32(dtSylerex.Rows(i).Item("θ(’)")) / 60D) * PI / 180)

        ' ART1 = atan(w·S/(2·Toh1) + ttq/S) in degrees, rounded to 2 places; ART2 mirrors it on
        ' span i + 1 with the ttq1/S1 term subtracted.
        dtKatenary.Rows(i)("ART1") = ClsMy.MyRound(Convert.ToDecimal(Atan(twWeight * S / 2 / Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh1")) + ttq / S) * 180 / PI), 2, False, "")
        dtKatenary.Rows(i)("ART2") = ClsMy.MyRound(Convert.ToDecimal(Atan(twWeight * S1 / 2 / Convert.ToDecimal(_dtTohE.Rows(i + 1).Item("Toh1")) - ttq1 / S1) * 180 / PI), 2, False, "")
        ' ART sums the rounded parts, so it can differ by up to 0.01 from a sum of unrounded
        ' angles.
        dtKatenary.Rows(i)("ART") = Convert.ToDecimal(dtKatenary.Rows(i).Item("ART1")) + Convert.ToDecimal(dtKatenary.Rows(i).Item("ART2"))

        Alpha = Convert.ToDecimal(Convert.ToDecimal(dtKatenary.Rows(i).Item("ART")) * PI / 180) '実務では単位はラジアンを用い、小数点第3位まで 


        'ARS()計算
        Dim L0 As Decimal = Convert.ToDecimal(dtKatenary.Rows(i).Item("ART1"))
        Dim L01 As Decimal = Convert.ToDecimal(dtKatenary.Rows(i).Item("ART2"))

        ' Same cosine relation as FIS; with θ = 0 the result is ART itself.
        dtKatenary.Rows(i)("FIT") = ClsMy.MyRound(Convert.ToDecimal(Atan((1 / (Cos(Alpha) - Sin(Theta / 2) ^ 2 * (Cos(Alpha) + Cos((L0 - L01) * PI / 180))) ^ 2 - 1) ^ 0.5) * 180 / PI), 2, False, "")

        ' Results land in column j of row i of the caller's tables, beside the values for other
        ' cases.
        dtAr1.Rows(i).Item(j) = dtKatenary.Rows(i).Item("ART1")
        dtAr2.Rows(i).Item(j) = dtKatenary.Rows(i).Item("ART2")

        dtAr.Rows(i).Item(j) = dtKatenary.Rows(i).Item("ART")
        dtFi.Rows(i).Item(j) = dtKatenary.Rows(i).Item("FIT")

    End Sub

    '風圧による横振れ角・懸垂・水平離隔を計算する
    '(関数の元はECSCOM4関数。同名がすでにあるので名前を一部変更)
    Public Shared Function CalcChidoYokohureKaku(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal wind As Integer) As DataTable
        ' Result table: one row per span with its label, then tension, sag, swing angle and
        ' largest sideways offset for the H side (Th, dh, Shitah, Lh) and the T side (Tt, dt,
        ' Shitat, Lt).
        Dim dt As New DataTable

        ' Each grid below gets one column per value of yj (row count + 1 columns) and one row per
        ' span; cell (xj, yj) holds the value for span xj under case yj.
        Dim dtToht As New DataTable '綱線部の張力(Tt_kgf)
        Dim dtDipt As New DataTable 'dip:綱線部の懸垂　(Ft_m)
        Dim dtYhat As New DataTable 'Dt:綱線部の水平離隔　(Dt_m)
        Dim dtSit As New DataTable '腕金部のY方向 水平角 Sit	(θ_deg)
        Dim dtTohh As New DataTable '塔頭の基準ワイヤ1の張力(e_kgf)
        Dim dtDiph As New DataTable 'dip:腕金部のY方向 懸垂　(Fh_m)
        Dim dtYhah As New DataTable 'Dh:腕金部のY方向 離隔　(Dh_m)
        Dim dtT As New DataTable '腕金部のY方向 張力 T	(T_kgf)
        Dim dtDip As New DataTable 'Dip:腕金部のY方向 懸垂	　(Fe_m)
        Dim dtYha As New DataTable '腕金部のY方向 離隔
        Dim dtToh_Cgs As DataTable
        ' Works on a copy so the extra column added below never reaches the shared _dtToh_Cgs.
        dtToh_Cgs = _dtToh_Cgs.Copy

        ' The added column starts empty, giving the copy one more column index than the shared
        ' table.
        dtToh_Cgs.Columns.Add("tmp", GetType(Decimal))

        dt.Columns.Add("No", GetType(String))
        dt.Columns.Add("Th", GetType(Decimal))
        dt.Columns.Add("dh", GetType(Decimal))
        dt.Columns.Add("Shitah", GetType(Decimal))
        dt.Columns.Add("Lh", GetType(Decimal))
        dt.Columns.Add("Tt", GetType(Decimal))
        dt.Columns.Add("dt", GetType(Decimal))
        dt.Columns.Add("Shitat", GetType(Decimal))
        dt.Columns.Add("Lt", GetType(Decimal))

        ' Row 0 of the wire data feeds the H side and row 1 the T side, each with its diameter and
        ' unit weight.
        Dim dlt1 As Decimal = Convert.ToDecimal(DtWirePLData(dtS02).Rows(0).Item("径"))
        Dim x11 As Decimal = Convert.ToDecimal(DtWirePLData(dtS02).Rows(0).Item("WD単位重量"))
        Dim dlt2 As Decimal = Convert.ToDecimal(DtWirePLData(dtS02).Rows(1).Item("径"))
        Dim x12 As Decimal = Convert.ToDecimal(DtWirePLData(dtS02).Rows(1).Item("WD単位重量"))

        'ここでは風速の2乗で計算している!!!!（ECSKCF2は0.0411）
        _WindPre = Convert.ToDecimal(0.0625 * wind ^ 2)
        ' Wind load per unit length is pressure times diameter times 0.001, rounded to 3 places;
        ' for wind 10 the pressure is 0.0625 × 100 = 6.25, and a diameter of 20 gives 0.125.
        _UnitWindPreH = ClsMy.MyRound(Convert.ToDecimal(_WindPre * dlt1 * 0.001), 3, False, "")
        _UnitWindPreT = ClsMy.MyRound(Convert.ToDecimal(_WindPre * dlt2 * 0.001), 3, False, "")

        '水平角
        Dim ZTheatH, ZTheatT As Decimal
        ' Swing angle in radians from wind load over unit weight; 0.125 against 0.5 gives
        ' atan(0.25), about 0.245 rad or 14.04°.
        ZTheatH = Convert.ToDecimal(Atan(_UnitWindPreH / x11))
        ZTheatT = Convert.ToDecimal(Atan(_UnitWindPreT / x12))

        ' yj runs to Count inclusive, so in the last pass every span takes the T-side routine.
        For yj As Integer = 0 To dtSylerex.Rows.Count
            dtToht.Columns.Add(yj.ToString)
            dtDipt.Columns.Add(yj.ToString)
            dtYhat.Columns.Add(yj.ToString)
            dtSit.Columns.Add(yj.ToString)
            dtTohh.Columns.Add(yj.ToString)
            dtDiph.Columns.Add(yj.ToString)
            dtYhah.Columns.Add(yj.ToString)
            dtT.Columns.Add(yj.ToString)
            dtDip.Columns.Add(yj.ToString)
            dtYha.Columns.Add(yj.ToString)

            '力の算出

            '全ての線から吹く風について計算する
            For xj As Integer = 0 To dtSylerex.Rows.Count - 1
                ' Rows are created only during the first pass; later passes just add a column and
                ' fill it.
                If yj = 0 Then
                    dt.Rows.Add("", 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D)
                    dtToht.Rows.Add()
                    dtDipt.Rows.Add()
                    dtYhat.Rows.Add()
                    dtSit.Rows.Add()
                    dtTohh.Rows.Add()
                    dtDiph.Rows.Add()
                    dtYhah.Rows.Add()
                    dtT.Rows.Add()
                    dtDip.Rows.Add()
                    dtYha.Rows.Add()

                    If dtSylerex.Rows.Count > xj Then
                        dt.Rows(xj).Item("No") = dtSylerex.Rows(xj).Item("No～No")
                    End If


                End If

                ' Spans before yj use the T-side routine and the rest the H-side routine; with 4
                ' spans and yj = 2, spans 0 and 1 are T side and spans 2 and 3 H side.
                If xj <= yj - 1 Then

                    CalcTsukesenTsuukajiECYK(dtSylerex, dtS02, xj, yj, wind, ZTheatT, x12, dtToht, dtT, dtSit, dtDip, dtDipt, dtYha, dtYhat, dt)

                Else
                    '基準形状はY方向、振り合ひ軸はX方向のことだと思われる。
                    '餘長法基準0m時のコードの長さの使われる関数もここである
                    CalcHikiWireTsuukajiECYK(dtSylerex, dtS02, xj, yj, wind, dtToh_Cgs, ZTheatH, x11, dtTohh, dtT, dtSit, dtDip, dtDiph, dtYha, dtYhah, dt)
                End If

            Next
        Next

        '一番大きい辺を求めるための計算
        For yj As Integer = 0 To dtSylerex.Rows.Count

            '通過していく電線（柱間）に対するループ
            For xj As Integer = 0 To dtSylerex.Rows.Count - 1
                ' Empty cells, which each grid has for spans handled on the other side, count as
                ' 0.
                Dim DipJyouyu, DipBac As Decimal '柱の上、下の最大Dip
                DipJyouyu = 0
                If Not dtYhah.Rows(xj).Item(yj) Is DBNull.Value Then
                    '柱の上部のDipの最大値
                    DipJyouyu = Convert.ToDecimal(dtYhah.Rows(xj).Item(yj))
                End If

                DipBac = 0
                If Not dtYhat.Rows(xj).Item(yj) Is DBNull.Value Then
                    '柱の下部のDipの最大値
                    DipBac = Convert.ToDecimal(dtYhat.Rows(xj).Item(yj))
                End If

                '塔頭の基準ワイヤー1の水平離隔が大きい場合は比較電線との水平離隔を採用する
                If Convert.ToDecimal(dt.Rows(xj).Item("Lh")) < DipJyouyu Then
                    '小さい時に書き込む
                    dt.Rows(xj).Item("Lh") = DipJyouyu
                    ' Tension and sag come from the same column as the new largest offset; because
                    ' the test is strict, a tie keeps the earlier column, and offsets never above
                    ' 0 leave the row's zeros.
                    dt.Rows(xj).Item("Th") = dtTohh.Rows(xj).Item(yj)
                    dt.Rows(xj).Item("dh") = dtDiph.Rows(xj).Item(yj)
                End If
                If Convert.ToDecimal(dt.Rows(xj).Item("Lt")) < DipBac Then
                    '小さい時に書き込む
                    dt.Rows(xj).Item("Lt") = DipBac
                    ' Same rule for the T side, using the T-side grids.
                    dt.Rows(xj).Item("Tt") = dtToht.Rows(xj).Item(yj)
                    dt.Rows(xj).Item("dt") = dtDipt.Rows(xj).Item(yj)
                End If

            Next

        Next

        'dt_モジュール変数にコピー
        _dtChidoYokohureKaku = dt
        dt.Dispose()

        ' dtT, dtDip, dtSit and dtYha are written by both routines, so these shared grids mix
        ' H-side and T-side cells.
        _dtCykT = dtT
        dtT.Dispose()

        _dtCykDip = dtDip
        dtDip.Dispose()

        _dtCykSit = dtSit
        dtSit.Dispose()

        _dtCykYha = dtYha
        dtYha.Dispose()

        dtToht.Dispose()
        dtDipt.Dispose()
        dtYhat.Dispose()

        dtTohh.Dispose()
        dtDiph.Dispose()
        dtYhah.Dispose()

        ' Returns a copy so the caller can change it without touching the shared table.
        Return _dtChidoYokohureKaku.Copy
    End Function

    ''' <summary>
    ''' H-side cell: tension from the Toh_Cgs copy at (i, j), sag from the parabola w·S²/(8·T), and
    ''' sideways offset as sag times sin of the swing angle; results go to the mixed grids and the
    ''' H-only grids.
    ''' </summary>
    Private Shared Sub CalcHikiWireTsuukajiECYK(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal i As Integer, ByVal j As Integer, ByVal wind As Integer, _
                                                          ByVal dtTohTmp As DataTable, ByVal shitaH As Decimal, ByVal hwWeight As Decimal, _
                                                          ByRef dtTohh As DataTable, ByRef dtT As DataTable, ByRef dtSit As DataTable, _
                                                          ByRef dtDip As DataTable, ByRef dtDiph As DataTable, _
                                                          ByRef dtYha As DataTable, ByRef dtYhah As DataTable, ByRef dtChido As DataTable)

        Dim StH As Decimal = 0

        '--------------
        '塔頭の基準ワイヤ1の張力(e_kgf)
        '--------------
        If Not dtTohTmp.Rows(i).Item(j) Is DBNull.Value Then
            ' An empty cell leaves StH at 0; the sag then has no finite value and its conversion
            ' fails.
            StH = Convert.ToDecimal(dtTohTmp.Rows(i).Item(j))
        End If

        Dim SSh As Decimal = Convert.ToDecimal(dtSylerex.Rows(i).Item("S"))

        dtTohh.Rows(i).Item(j) = ClsMy.MyRound(StH, 2, False, "")
        dtT.Rows(i).Item(j) = ClsMy.MyRound(StH, 2, False, "")

        ' The swing angle in degrees is the same for every span and column, so Shitah is simply
        ' rewritten each call.
        dtSit.Rows(i).Item(j) = ClsMy.MyRound(Convert.ToDecimal((shitaH * 180) / PI), 2, False, "")
        dtChido.Rows(i).Item("Shitah") = dtSit.Rows(i).Item(j)

        ' Example: w = 0.5, S = 100, T = 500 gives 0.5 × 10000 / 8 / 500 = 1.25.
        dtDip.Rows(i).Item(j) = ClsMy.MyRound(Convert.ToDecimal(hwWeight * SSh ^ 2 / 8 / StH), 2, False, "")
        dtDiph.Rows(i).Item(j) = dtDip.Rows(i).Item(j)
        ' Uses the rounded sag: 1.25 × sin(0.245) is about 0.30.
        dtYha.Rows(i).Item(j) = ClsMy.MyRound(Convert.ToDecimal(Convert.ToDecimal(dtDip.Rows(i).Item(j)) * Sin(shitaH)), 2, False, "")
        dtYhah.Rows(i).Item(j) = dtYha.Rows(i).Item(j)


    End Sub

    ''' <summary>
    ''' T-side cell: the same sag and offset formulas as the H side, but tension comes from Toh1 of
    ''' _dtTohE row i and so is the same in every column j.
    ''' </summary>
    Private Shared Sub CalcTsukesenTsuukajiECYK(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal i As Integer, ByVal j As Integer, ByVal wind As Integer, _
                                                          ByVal shitaT As Decimal, ByVal twWeight As Decimal, _
                                                          ByRef dtToht As DataTable, ByRef dtT As DataTable, ByRef dtSit As DataTable, _
                                                          ByRef dtDip As DataTable, ByRef dtDipt As DataTable, _
                                                          ByRef dtYha As DataTable, ByRef dtYhat As DataTable, ByRef dtChido As DataTable)
        '-------------
        '塔頭の基準ワイヤ1の張力(e_kgf)
        '-------------
        Dim StT As Decimal = Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh1"))
        Dim SSt As Decimal = Convert.ToDecimal(dtSylerex.Rows(i).Item("S"))

        ' Unlike the H side, the tension is stored without rounding.
        dtToht.Rows(i).Item(j) = StT
        dtT.Rows(i).Item(j) = StT

        dtSit.Rows(i).Item(j) = ClsMy.MyRound(Convert.ToDecimal((shitaT * 180) / PI), 2, False, "")
        ' Shitat is rewritten with the same value on every call.
        dtChido.Rows(i).Item("Shitat") = dtSit.Rows(i).Item(j)

        dtDip.Rows(i).Item(j) = ClsMy.MyRound(Convert.ToDecimal(twWeight * SSt ^ 2 / 8 / StT), 2, False, "")
        dtDipt.Rows(i).Item(j) = dtDip.Rows(i).Item(j)

        ' Offset is the rounded sag times sin of the T-side swing angle, rounded to 2 places.
        dtYha.Rows(i).Item(j) = ClsMy.MyRound(Convert.ToDecimal(Convert.ToDecimal(dtDip.Rows(i).Item(j)) * Sin(shitaT)), 2, False, "")
        dtYhat.Rows(i).Item(j) = dtYha.Rows(i).Item(j)


    End Sub
End Class
