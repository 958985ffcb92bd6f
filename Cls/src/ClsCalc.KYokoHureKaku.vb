' Computes, for each tower row of the span table, the vertical load, horizontal load and resulting
' angle at the sheave, then records per row the largest angle found. CalcKYokoHureKaku builds
' grids in which the row is a span index k and the column is a step j. For each cell it chooses
' one of three cases from k and j: the connection-point case, the attached-wire passing case or
' the pulling case. Afterwards CalcTsukeEKYKSub or CalcHikiEKYKSub keeps, for each row, the column
' with the largest angle. The cases read the shared tables _dtToh_Cgs and _dtTohE. The results are
' stored in the shared fields _dtKinsyaHurekaku, _dtKykV, _dtKykY and _dtKykE.
Option Strict Off
Option Explicit On

Imports System.Math
Imports Microsoft.VisualBasic

Partial Public Class ClsCalc


    'I532
    'I533
    'I534

    ''' <summary>
    ''' 鉄塔金車中心位置振れ角の算出(エンドポイント方式)
    ''' </summary>
    ''' <param name="dtSylerex">延線区間テーブル</param>
    ''' <param name="dtS02">作業図S02(自動引抜-複導)</param>
    ''' <param name="drS03">作業図S03(作業要領表)</param>
    ''' <param name="dtHhosei">補正高さテーブル</param>
    ''' <returns>金車振れ角テーブル</returns>
    Public Shared Function CalcKYokoHureKaku(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drS03 As DataRow, ByVal dtHhosei As DataTable) As DataTable
        'Sheet(I521)出力用テーブル
        Dim dtKinsyaHurekaku As New DataTable
        'Sheet(I503)出力用テーブル
        Dim dtHv As New DataTable
        '引抜時
        Dim dtVh As New DataTable
        ' Each case has its own vertical, horizontal and angle grid. The report grids dtV, dtY and
        ' dtI combine all cases, and every grid shares the same row and column layout.
        Dim dtHh As New DataTable
        Dim dtIh As New DataTable
        '接続点通過時
        Dim dtVs As New DataTable
        Dim dtHs As New DataTable
        Dim dtIs As New DataTable
        '付線通過時
        Dim dtVt As New DataTable
        Dim dtHt As New DataTable
        Dim dtIt As New DataTable
        'Sheet(I532～I534)出力用テーブル
        Dim dtV As New DataTable
        Dim dtY As New DataTable
        Dim dtI As New DataTable

        '作業図S02(自動引抜-複導)から導体・架空地線重量を取り出す
        Dim dtWireW As DataTable = DtWirePLData(dtS02)
        ' HWweight is the unit weight in the first row of the wire table. The loop adds the unit
        ' weights of rows 1 up to dtS02's row count minus one into TWweight, so dtWireW must have
        ' at least as many rows as dtS02.
        Dim HWweight As Decimal = Convert.ToDecimal(dtWireW.Rows(0)("WD単位重量"))
        Dim TWweight As Decimal = 0
        Dim i As Integer
        ' When dtS02 has a single row this loop does not run and TWweight stays 0.
        For i = 1 To dtS02.Rows.Count - 1
            TWweight += Convert.ToDecimal(dtWireW.Rows(i)("WD単位重量"))
        Next

        '金車種別
        Dim hikiNum_S03 As Integer = Convert.ToInt32(drS03("金車種別"))

        '各列のカラム設定
        dtKinsyaHurekaku.Columns.Add("No", GetType(String))
        ' V1, H1 and I1 are filled only by the connection-point case. V2, H2 and I2 receive the
        ' per-row maximum chosen after the main loops, and each row starts with zeros so that
        ' maximum search begins from 0.
        dtKinsyaHurekaku.Columns.Add("V1", GetType(Decimal))
        dtKinsyaHurekaku.Columns.Add("H1", GetType(Decimal))
        dtKinsyaHurekaku.Columns.Add("I1", GetType(Decimal))
        dtKinsyaHurekaku.Columns.Add("V2", GetType(Decimal))
        dtKinsyaHurekaku.Columns.Add("H2", GetType(Decimal))
        dtKinsyaHurekaku.Columns.Add("I2", GetType(Decimal))

        ' HV1 to HV4 take the ShijiKouteisaSuiKajyuu results for the wire slots the
        ' connection-point case uses.
        dtHv.Columns.Add("HV1", GetType(Decimal))
        dtHv.Columns.Add("HV2", GetType(Decimal))
        dtHv.Columns.Add("HV3", GetType(Decimal))
        dtHv.Columns.Add("HV4", GetType(Decimal))

        Dim j As Integer
        ' Columns run from 0 to the span row count inclusive, while rows run from 0 to count minus
        ' 2. With 5 span rows, each grid gets columns "0" to "5" and 4 rows, because the pulling
        ' and connection cases read rows k and k+1 of dtSylerex and dtHhosei.
        For j = 0 To dtSylerex.Rows.Count
            dtVh.Columns.Add(j.ToString)
            dtHh.Columns.Add(j.ToString)
            dtIh.Columns.Add(j.ToString)
            dtVs.Columns.Add(j.ToString)
            dtHs.Columns.Add(j.ToString)
            dtIs.Columns.Add(j.ToString)
            dtVt.Columns.Add(j.ToString)
            dtHt.Columns.Add(j.ToString)
            dtIt.Columns.Add(j.ToString)
            dtV.Columns.Add(j.ToString)
            dtY.Columns.Add(j.ToString)
            dtI.Columns.Add(j.ToString)
            Dim k As Integer
            '行追加ループ
            For k = 0 To dtSylerex.Rows.Count - 2
                '初回のみ行を追加
                If (j = 0) Then
                    dtKinsyaHurekaku.Rows.Add("", 0D, 0D, 0D, 0D, 0D, 0D)
                    dtHv.Rows.Add()
                    dtVh.Rows.Add()
                    dtHh.Rows.Add()
                    dtIh.Rows.Add()
                    dtVs.Rows.Add()
                    dtHs.Rows.Add()
                    dtIs.Rows.Add()
                    dtVt.Rows.Add()
                    dtHt.Rows.Add()
                    dtIt.Rows.Add()
                    dtV.Rows.Add()
                    dtY.Rows.Add()
                    dtI.Rows.Add()
                End If
                '区間の出力
                If (k <> dtSylerex.Rows.Count) Then
                    ' Each output row takes its No label from the tower number of the same span
                    ' row.
                    dtKinsyaHurekaku.Rows(k).Item("No") = dtSylerex.Rows(k).Item("鉄塔番号")
                End If

                ' The case is chosen by comparing k with j. For j = 3, row 2 is the connection
                ' point, rows 0 and 1 are attached-wire passing, and rows 3 onward are pulling. In
                ' column 0 every row is pulling, and each row k reaches the connection case
                ' exactly once, at j = k + 1.
                If (k = j - 1) Then
                    '接続点通過時
                    CalcSetsuzokutenTsuukajiEKYK(dtSylerex, dtS02, drS03, dtHhosei, HWweight, TWweight,
                                           k, j, dtKinsyaHurekaku, dtHv, dtVs, dtHs, dtIs, dtV, dtY, dtI)

                ElseIf (k < j - 1) Then
                    '付線通過時
                    CalcTsukesenTsuukajiEKYK(dtSylerex, dtS02, drS03, dtHhosei, HWweight, TWweight,
                                           k, j, dtVt, dtHt, dtIt, dtV, dtY, dtI)
                Else
                    '引抜時
                    CalcHikiWireTsuukajiEKYK(dtSylerex, drS03, dtHhosei,
                                           k, j, HWweight, TWweight,
                                           dtVh, dtHh, dtIh, dtV, dtY, dtI)
                End If
            Next
        Next

        '共通処理
        If (Convert.ToDecimal((dtWireW.Rows(1)("WD単位重量"))) > HWweight) Then
            ' The attached-wire grids are chosen when the second wire's unit weight exceeds the
            ' first's, or when dtS02 has 3 or 4 rows and the sheave type is 1. AndAlso binds
            ' tighter than OrElse here, so the row-count and type tests pair up as written.
            CalcTsukeEKYKSub(dtSylerex, dtIt, dtVt, dtHt, dtKinsyaHurekaku)
        ElseIf (dtS02.Rows.Count = 3 AndAlso hikiNum_S03 = 1 OrElse dtS02.Rows.Count = 4 AndAlso hikiNum_S03 = 1) Then
            CalcTsukeEKYKSub(dtSylerex, dtIt, dtVt, dtHt, dtKinsyaHurekaku)
        Else
            ' In every other case the per-row maximum is taken from the pulling grids.
            CalcHikiEKYKSub(dtSylerex, dtIh, dtVh, dtHh, dtKinsyaHurekaku)
        End If

        ' A "(D)" row is inserted at index 0 and an "(E)" row is appended, so output row n + 1
        ' corresponds to span row n. The numeric columns of both added rows are left as null.
        Dim drEnd As DataRow
        drEnd = dtKinsyaHurekaku.NewRow()
        drEnd("No") = "(D)"
        dtKinsyaHurekaku.Rows.InsertAt(drEnd, 0)

        dtKinsyaHurekaku.Rows.Add("(E)")


        '作業図S21 金車振れ角
        _dtKinsyaHurekaku = dtKinsyaHurekaku
        ' The result and report tables are kept in shared fields for use by other members of the
        ' class.
        dtKinsyaHurekaku.Dispose()

        'I532
        _dtKykV = dtV
        dtV.Dispose()
        'I533
        _dtKykY = dtY
        dtY.Dispose()
        'I534
        _dtKykE = dtI
        dtI.Dispose()

        'Dispose
        dtHv.Dispose()
        ' The per-case grids are not kept; their values remain only through dtV, dtY, dtI and the
        ' result table.
        dtVh.Dispose()
        dtHh.Dispose()
        dtIh.Dispose()
        dtVs.Dispose()
        dtHs.Dispose()
        dtVt.Dispose()
        dtHt.Dispose()
        dtIs.Dispose()
        dtIt.Dispose()

        ' A copy is returned, so changes made by the caller do not reach the shared
        ' _dtKinsyaHurekaku.
        Return _dtKinsyaHurekaku.Copy()
    End Function

    '共通処理
    Private Shared Sub CalcTsukeEKYKSub(ByVal dtSylerex As DataTable, ByVal dtIt As DataTable, ByVal dtVt As DataTable, ByVal dtHt As DataTable, ByRef dtKinsyaHurekaku As DataTable)
        ' The loops scan every cell of the attached-wire grids and keep, per row, the column with
        ' the largest angle, writing it rounded to two places into I2, V2 and H2. Null cells count
        ' as 0. Only a strictly larger angle replaces the stored one, so on ties the earliest
        ' column wins, and a row whose angles never exceed 0 keeps 0.
        Dim vt, ht, it, it3 As Decimal
        Dim j, i As Integer
        it = 0
        For j = 0 To dtSylerex.Rows.Count
            For i = 0 To dtSylerex.Rows.Count - 2
                If dtIt.Rows(i).Item(j) Is DBNull.Value Then
                    it = 0
                Else
                    it = Convert.ToDecimal(dtIt.Rows(i).Item(j))
                End If

                If dtVt.Rows(i).Item(j) Is DBNull.Value Then
                    vt = 0
                Else
                    vt = Convert.ToDecimal(dtVt.Rows(i).Item(j))
                End If

                If dtHt.Rows(i).Item(j) Is DBNull.Value Then
                    ht = 0
                Else
                    ht = Convert.ToDecimal(dtHt.Rows(i).Item(j))
                End If

                If dtKinsyaHurekaku.Rows(i).Item("I2") Is DBNull.Value Then
                    it3 = 0
                Else
                    it3 = Convert.ToDecimal(dtKinsyaHurekaku.Rows(i).Item("I2"))
                End If

                ' The comparison is made against the already-rounded I2. For example, after 1.234
                ' is stored as 1.23, a later 1.232 still counts as larger and replaces it.
                If it > it3 Then
                    dtKinsyaHurekaku.Rows(i).Item("I2") = ClsMy.MyRound(it, 2, False, "")
                    dtKinsyaHurekaku.Rows(i).Item("V2") = ClsMy.MyRound(vt, 2, False, "")
                    dtKinsyaHurekaku.Rows(i).Item("H2") = ClsMy.MyRound(ht, 2, False, "")
                End If
            Next
        Next
    End Sub

    '共通処理
    Private Shared Sub CalcHikiEKYKSub(ByVal dtSylerex As DataTable, ByVal dtIh As DataTable, ByVal dtVh As DataTable, ByVal dtHh As DataTable, ByRef dtKinsyaHurekaku As DataTable)
        ' The same maximum search as CalcTsukeEKYKSub is run here over the pulling grids, with the
        ' same null, tie and rounding behaviour.
        Dim vh, hh, ih, ih2 As Decimal
        Dim k, j As Integer
        ih = 0
        For k = 0 To dtSylerex.Rows.Count
            For j = 0 To dtSylerex.Rows.Count - 2
                If dtIh.Rows(j).Item(k) Is DBNull.Value Then
                    ih = 0
                Else
                    ih = Convert.ToDecimal(dtIh.Rows(j).Item(k))
                End If

                If dtVh.Rows(j).Item(k) Is DBNull.Value Then
                    vh = 0
                Else
                    vh = Convert.ToDecimal(dtVh.Rows(j).Item(k))
                End If

                If dtHh.Rows(j).Item(k) Is DBNull.Value Then
                    hh = 0
                Else
                    hh = Convert.ToDecimal(dtHh.Rows(j).Item(k))
                End If

                If dtKinsyaHurekaku.Rows(j).Item("I2") Is DBNull.Value Then
                    ih2 = 0
                Else
                    ih2 = Convert.ToDecimal(dtKinsyaHurekaku.Rows(j).Item("I2"))
                End If

                If ih > ih2 Then
                    dtKinsyaHurekaku.Rows(j).Item("I2") = ClsMy.MyRound(ih, 2, False, "")
                    dtKinsyaHurekaku.Rows(j).Item("V2") = ClsMy.MyRound(vh, 2, False, "")
                    dtKinsyaHurekaku.Rows(j).Item("H2") = ClsMy.MyRound(hh, 2, False, "")
                End If
            Next
        Next
    End Sub

    '引抜時
    Private Shared Sub CalcHikiWireTsuukajiEKYK(ByVal dtSylerex As DataTable, ByVal drS03 As DataRow, ByVal dtHhosei As DataTable,
                                     ByVal i As Integer, ByVal j As Integer, ByVal HWweight As Decimal, ByVal TWweightSum As Decimal,
                                     ByRef dtVh As DataTable, ByRef dtHh As DataTable, ByRef dtIh As DataTable,
                                     ByRef dtV As DataTable, ByRef dtY As DataTable, ByRef dtI As DataTable)
        '補正高さテーブル(編集用)
        Dim Hns1 As Decimal = Convert.ToDecimal(dtHhosei.Rows(i).Item("TdhHoseiH"))
        ' The values come from rows i and i+1 of the height and span tables, so i may be at most
        ' the span row count minus 2. Ls1 and Ls2 are divisors below and must not be zero.
        Dim Hns2 As Decimal = Convert.ToDecimal(dtHhosei.Rows(i + 1).Item("TdhHoseiH"))
        '延線テーブル(編集用)
        Dim Ls1 As Decimal = Convert.ToDecimal(dtSylerex.Rows(i).Item("S"))
        Dim Ls2 As Decimal = Convert.ToDecimal(dtSylerex.Rows(i + 1).Item("S"))
        '金車使用重量
        Dim hikiWeight As Decimal
        '同時延線条数
        Dim jikanNum As Integer
        ' The sheave weight and the simultaneous wire count are read from the S03 row on every
        ' call.
        hikiWeight = Convert.ToDecimal(drS03("使用金車重量"))
        jikanNum = Convert.ToInt32(drS03("同時延線条数"))

        Dim BetaT3 As Decimal

        '上向き角
        Dim tt1 As Decimal = CDec(Convert.ToInt32(dtSylerex.Rows(i).Item("θ(°)"))) + (CDec(Convert.ToInt32(dtSylerex.Rows(i).Item("θ(’)"))) / 60)
        ' The angle in degrees plus minutes divided by 60 is converted to radians; for example,
        ' 10° 30' gives 10.5°, about 0.1833 rad. Both parts pass through Convert.ToInt32 first, so
        ' any fraction is rounded to a whole number. Half of this angle is used for the horizontal
        ' load.
        BetaT3 = tt1 * PI / 180

        '水平分力
        Dim Hh1 As Decimal = 0
        ' Tensions are read from rows i and i+1 of _dtToh_Cgs in the same column j, and a null
        ' cell counts as zero tension.
        If _dtToh_Cgs.Rows(i).Item(j) Is DBNull.Value = False Then
            Hh1 = Convert.ToDecimal(_dtToh_Cgs.Rows(i).Item(j))
        End If
        Dim Hh2 As Decimal = 0
        If _dtToh_Cgs.Rows(i + 1).Item(j) Is DBNull.Value = False Then
            Hh2 = Convert.ToDecimal(_dtToh_Cgs.Rows(i + 1).Item(j))
        End If

        ' The vertical load has three parts. The first is jikanNum times the unit weight over half
        ' of each adjacent span; for example, 2 × 1.5 × (150 + 100) = 750. The second adds tension
        ' times corrected height over span for both sides, with the forward side negated. The
        ' third is the sheave weight. The horizontal load is jikanNum × (Hh1 + Hh2) × sin(half
        ' angle), and the angle is atan(H/V) in degrees, so a vertical load of zero makes the
        ' Decimal division throw.
        Dim dtVh_Yujy As Decimal
        '電線重量による荷重(Hn11)
        Dim Hn11 As Decimal = jikanNum * HWweight * (Ls1 / 2 + Ls2 / 2)

        '張力による垂直分力
        dtVh_Yujy = jikanNum * ((Hh1 * Hns1) / Ls1 + (Hh2 * -1 * Hns2) / Ls2)

        '鉄塔荷重垂直成分(dtVh)
        dtVh.Rows(i).Item(j) = Hn11 + dtVh_Yujy + hikiWeight

        '鉄塔荷重水平成分(dtHh)
        '1分目は上向き角を利用
        dtHh.Rows(i).Item(j) = jikanNum * (Hh1 * Sin(BetaT3 / 2) + Hh2 * Sin(BetaT3 / 2))
        '鉄塔荷重角度(dtIh)
        dtIh.Rows(i).Item(j) = Atan(Convert.ToDecimal(dtHh.Rows(i).Item(j)) / Convert.ToDecimal(dtVh.Rows(i).Item(j))) * 180 / PI
        '帳票用
        dtV.Rows(i).Item(j) = dtVh.Rows(i).Item(j)
        ' The report grids take this cell's values, so each report cell holds whichever case its
        ' position selected.
        dtY.Rows(i).Item(j) = dtHh.Rows(i).Item(j)
        dtI.Rows(i).Item(j) = dtIh.Rows(i).Item(j)

    End Sub

    '接続点通過時
    Private Shared Sub CalcSetsuzokutenTsuukajiEKYK(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drs03 As DataRow, ByVal dtHhosei As DataTable,
                                         ByVal HWweight As Decimal, ByVal TWweightSum As Decimal,
                                         ByVal i As Integer, ByVal j As Integer,
                                         ByRef dtKinsyaHurekaku As DataTable, ByRef dtHv As DataTable, ByRef dtVs As DataTable, ByRef dtHs As DataTable, ByRef dtIs As DataTable,
                                         ByRef dtV As DataTable, ByRef dtY As DataTable, ByRef dtI As DataTable)
        '補正高さテーブル(編集用)
        Dim Hns1 As Decimal = Convert.ToDecimal(dtHhosei.Rows(i).Item("TdhHoseiH"))
        ' Reads the same row i and i+1 inputs as the pulling case, under the same index and span
        ' rules.
        Dim Hns2 As Decimal = Convert.ToDecimal(dtHhosei.Rows(i + 1).Item("TdhHoseiH"))
        '延線テーブル(編集用)
        Dim Ls1 As Decimal = Convert.ToDecimal(dtSylerex.Rows(i).Item("S"))
        Dim Ls2 As Decimal = Convert.ToDecimal(dtSylerex.Rows(i + 1).Item("S"))
        '金車使用重量
        Dim hikiWeight As Decimal
        'Cウェイト+延線ヨーク等重量
        Dim cWeight As Decimal
        Dim jikanNum As Integer
        hikiWeight = Convert.ToDecimal(drs03("使用金車重量"))
        ' cWeight is added once per simultaneous wire in the vertical total.
        cWeight = Convert.ToDecimal(drs03("Cウェイト+延線ヨーク等重量"))
        jikanNum = Convert.ToInt32(drs03("同時延線条数"))
        Dim BetaT3 As Decimal

        '上向き角
        Dim tt1 As Decimal = CDec(Convert.ToInt32(dtSylerex.Rows(i).Item("θ(°)"))) + (CDec(Convert.ToInt32(dtSylerex.Rows(i).Item("θ(’)"))) / 60)
        ' The up-angle is built the same way as in the pulling case, and only its half is used.
        BetaT3 = tt1 * PI / 180


        '水平分力
        Dim Hh1 As Decimal = 0
        ' Hh2 enters the vertical and horizontal sums below; a null cell counts as zero.
        If _dtToh_Cgs.Rows(i).Item(j) Is DBNull.Value = False Then
            Hh1 = Convert.ToDecimal(_dtToh_Cgs.Rows(i).Item(j))
        End If
        Dim Hh2 As Decimal = 0
        If _dtToh_Cgs.Rows(i + 1).Item(j) Is DBNull.Value = False Then
            Hh2 = Convert.ToDecimal(_dtToh_Cgs.Rows(i + 1).Item(j))
        End If

        ' The vertical total is sum_h_wire + jikanNum × (slot sum − Hh2 × Hns2 / Ls2) + hikiWeight
        ' + jikanNum × cWeight. The slot sums start at zero.
        Dim dtVs_Yujy As Decimal
        Dim sum_h_wire, dtHv1_wire, dtHh1_wire As Decimal

        '自重による引抜き力に伴う鉄塔荷重(Vh(1))
        sum_h_wire = jikanNum * ((TWweightSum * Ls1 / 2) + (HWweight * Ls2) / 2)

        ' The dtS02 row count decides which slots take part. With 4 rows slots 3, 2 and 1 are
        ' used, with 3 rows slots 2 and 1, and with 2 rows only slot 1. Slot n reads dtS02 row n
        ' and column Toh n of _dtTohE.
        Dim wireCount As Integer = dtS02.Rows.Count

        If wireCount < 2 OrElse wireCount > 4 Then
            '上向きに配置
            dtHv.Rows(i).Item("HV4") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(4).Item("延線時使用アームの選択").ToString, i)
            ' Each active slot adds Toh n × HV n / Ls1 to the vertical sum and Toh n × sin(half
            ' angle) to the horizontal sum.
            dtHv1_wire = dtHv1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh4")) * Convert.ToDecimal(dtHv.Rows(i).Item("HV4")) / Ls1
            dtHh1_wire = dtHh1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh4")) * Sin(BetaT3 / 2)
        End If

        If wireCount < 2 OrElse wireCount > 3 Then
            '上向きに配置
            dtHv.Rows(i).Item("HV3") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(3).Item("延線時使用アームの選択").ToString, i)
            dtHv1_wire = dtHv1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh3")) * Convert.ToDecimal(dtHv.Rows(i).Item("HV3")) / Ls1
            dtHh1_wire = dtHh1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh3")) * Sin(BetaT3 / 2)
        End If

        If wireCount <> 2 Then
            '上向きに配置
            dtHv.Rows(i).Item("HV2") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(2).Item("延線時使用アームの選択").ToString, i)
            dtHv1_wire = dtHv1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh2")) * Convert.ToDecimal(dtHv.Rows(i).Item("HV2")) / Ls1
            dtHh1_wire = dtHh1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh2")) * Sin(BetaT3 / 2)
        End If

        '上向きに配置
        dtHv.Rows(i).Item("HV1") = ShijiKouteisaSuiKajyuu(dtSylerex, dtS02, dtHhosei, dtS02.Rows(1).Item("延線時使用アームの選択").ToString, i)
        ' Slot 1 is added for every row count.
        dtHv1_wire = dtHv1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh1")) * Convert.ToDecimal(dtHv.Rows(i).Item("HV1")) / Ls1
        dtHh1_wire = dtHh1_wire + Convert.ToDecimal(_dtTohE.Rows(i).Item("Toh1")) * Sin(BetaT3 / 2)

        '垂直分力
        dtVs_Yujy = jikanNum * (dtHv1_wire + (-1 * Hh2 * Hns2) / Ls2)

        '鉄塔荷重垂直成分(dtVs)
        dtVs.Rows(i).Item(j) = sum_h_wire + dtVs_Yujy + hikiWeight + jikanNum * cWeight

        ' V1, H1 and I1 are written only by this case, rounded to two places, once per row at
        ' column j = i + 1.
        dtKinsyaHurekaku.Rows(i).Item("V1") = ClsMy.MyRound(Convert.ToDecimal(dtVs.Rows(i).Item(j)), 2, False, "")

        '鉄塔荷重水平成分(dtHs)
        '1分目は上向き角を利用
        dtHs.Rows(i).Item(j) = jikanNum * (dtHh1_wire + Hh2 * Sin(BetaT3 / 2))

        ' The horizontal load is jikanNum times the slot sum plus Hh2 × sin(half angle).
        dtKinsyaHurekaku.Rows(i).Item("H1") = ClsMy.MyRound(Convert.ToDecimal(dtHs.Rows(i).Item(j)), 2, False, "")
        '鉄塔荷重角度(dtIs)
        dtIs.Rows(i).Item(j) = Atan(Convert.ToDecimal(dtHs.Rows(i).Item(j)) / Convert.ToDecimal(dtVs.Rows(i).Item(j))) * 180 / PI

        ' The angle is atan(H/V) in degrees, so a vertical load of zero makes the division throw.
        dtKinsyaHurekaku.Rows(i).Item("I1") = ClsMy.MyRound(Convert.ToDecimal(dtIs.Rows(i).Item(j)), 2, False, "")

        '帳票用
        dtV.Rows(i).Item(j) = dtVs.Rows(i).Item(j)
        ' The report grids receive this case's values for cell (i, j).
        dtY.Rows(i).Item(j) = dtHs.Rows(i).Item(j)
        dtI.Rows(i).Item(j) = dtIs.Rows(i).Item(j)
    End Sub

End Class
