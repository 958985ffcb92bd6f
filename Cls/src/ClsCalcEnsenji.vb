' Computes the tension carried span by span along a line strung over several points, and the sag
' that results, for up to four wires or power lines set in rows 1 to 4 of dtS02. EHTSylerexTo1 to
' EHTSylerexTo4 each walk every point of dtSylerex. Each one carries Tsh and Tsx from row i of the
' shared dtTSXH table to row i+1 and writes a Toh and a Dip for its own line. To1 also totals the
' lines into Toh0, Tsh0 and Tsx0 and compares Toh0 with a given Toh, so To2 to To4 must run before
' it. CalcEnsenjiShijiTyoRyokuDist builds triangular tension tables through two helper routines,
' reduces them to six figures and stores copies in shared class fields.
Option Explicit On

Imports System.Data.SqlClient


Partial Public Class ClsCalc

#Region "絶縁・貫入検査Para"

    ''' <summary>
    ''' ******************* 主処理関連(To単位毎) *******************
    ''' 各地点-To1
    ''' </summary>
    ''' <param name="dtSylerex">電線管の引張り一覧</param>
    ''' <param name="dtS02">手計算用データ(垂下比)</param>
    ''' <param name="drS03">手計算用データ(垂下比)の選択行</param>
    ''' <param name="dtHT">放物線へのゲノム</param>
    ''' <param name="dtHHosei">放物線へのゲノム後の補正値(小数点第3位まで)</param>
    ''' <param name="dtToh">放物線へのゲノム後のゲノムToの一覧()</param>
    ''' <param name="dtDip">放物線へのゲノム後のDip</param>
    Private Shared Sub EHTSylerexTo1(ByVal dtSylerex As DataTable, _
                                  ByVal dtS02 As DataTable, _
                                  ByVal drS03 As DataRow, _
                                  ByVal dtHT As DataTable, _
                                  ByVal dtHHosei As DataTable, _
                                  ByVal dtTSXH As DataTable, _
                                  ByRef dtToh As DataTable, _
                                  ByRef dtDip As DataTable)

        '各地点分繰り返し
        For i As Integer = 0 To dtSylerex.Rows.Count - 1

            'Tsh1の算出
            Dim TshConst1 As Decimal
            ' These locals have no initializer, so if the choice in dtS02 row 1 is neither text
            ' tested below, Mue1 and Ke1 stay zero for every point.
            Dim Ke1 As Decimal
            Dim Mue1 As Decimal
            Dim H1 As Decimal
            Dim Sum1 As Decimal

            ' The line kind in dtS02 row 1 picks both the coefficient column read from drS03 and
            ' the weight column of the linked DataRow that supplies Ke1.
            If dtS02.Rows(1)("ワイヤOR電力線の選択").ToString = "ロープ" Then
                Mue1 = Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)"))
                Ke1 = Convert.ToDecimal(CType(dtS02.Rows(1)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("単位重量"))

            ElseIf dtS02.Rows(1)("ワイヤOR電力線の選択").ToString = "電力線" Then
                Mue1 = Convert.ToDecimal(drS03("金車抵抗係数(電力線)"))
                Ke1 = Convert.ToDecimal(CType(dtS02.Rows(1)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("重量"))

            End If
            '高低差
            H1 = Convert.ToDecimal(dtHHosei.Rows(i)("TdhHoseiH"))
            ' S is a divisor in H1 / Sum1, which is Decimal division, so an S of zero raises
            ' DivideByZeroException.
            Sum1 = Convert.ToDecimal(dtSylerex.Rows(i)("S"))

            ' Row i+1 is built from row i, so dtTSXH needs one more row than dtSylerex, and row 0
            ' must already hold the starting Tsh values.
            dtTSXH.Rows(i + 1)("Tsx1") = Convert.ToDecimal(dtTSXH.Rows(i)("Tsh1")) + Ke1 * H1

            ' Tsh for the next point is the arriving Tsx scaled by Mue1. For example, Tsh 2, Ke1 1
            ' and H1 0 give Tsx 2, and with Mue1 1.1 that gives Tsh 2.2.
            dtTSXH.Rows(i + 1)("Tsh1") = Mue1 * Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx1"))

            ' In VB the ^ operator returns Double, so this expression is evaluated in Double and
            ' narrowed to Decimal on assignment. It uses the Tsh of row i, not the value just
            ' written to row i+1.
            TshConst1 = 4 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh1")) ^ 2 + _
                        4 * Ke1 * H1 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh1")) - _
                        2 * Ke1 ^ 2 * Sum1 ^ 2

            ' With Ke1 1, H1 0 and S 10: Tsh 2 gives 16 − 200 = −184, so the first branch runs.
            ' Tsh 10 gives 400 − 200 = 200, so the second branch runs.
            If TshConst1 < 0 Then

                ' This form ignores Tsh. With Ke1 1, H1 0 and S 10 it gives √200 / 4 ≈ 3.5355
                ' before ClsMy.MyRound is applied.
                dtToh.Rows(i)("Toh1") = ClsMy.MyRound(CType(Ke1 * (CType(H1 ^ 2 + 2 * Sum1 ^ 2, Double) ^ 0.5) / (4 + 2 * (H1 / Sum1) ^ 2), Decimal), 2, False, "")

            Else

                ' This is the root taken when the discriminant is not negative. With Tsh 10, Ke1
                ' 1, H1 0 and S 10 it gives (20 + 0 + √200) / 4 ≈ 8.5355 before rounding. The
                ' denominator grows with the slope H1/S, which lowers Toh on steep spans.
                dtToh.Rows(i)("Toh1") = ClsMy.MyRound(CType((2 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh1")) + Ke1 * H1 + CType(TshConst1, Double) ^ 0.5) / (4 + 2 * (H1 / Sum1) ^ 2), Decimal), 2, False, "")

            End If

            ' At the last point, row i+1 is the end of the line, and Tsh for all four lines is
            ' replaced by the arriving Tsx. This undoes the Mue1 scaling just applied to Tsh1.
            ' Tsx2 to Tsx4 on that row must already have been written by To2 to To4.
            If i = dtSylerex.Rows.Count - 1 Then
                dtTSXH.Rows(i + 1)("Tsh1") = dtTSXH.Rows(i + 1)("Tsx1")
                dtTSXH.Rows(i + 1)("Tsh2") = dtTSXH.Rows(i + 1)("Tsx2")
                dtTSXH.Rows(i + 1)("Tsh3") = dtTSXH.Rows(i + 1)("Tsx3")
                dtTSXH.Rows(i + 1)("Tsh4") = dtTSXH.Rows(i + 1)("Tsx4")
            End If


            If dtS02.Rows.Count = 2 Then
                dtToh.Rows(i)("Toh0") = dtToh.Rows(i)("Toh1")

                dtToh.Rows(i)("Toh2") = 0
                dtToh.Rows(i)("Toh3") = 0
                dtToh.Rows(i)("Toh4") = 0

                ' Totals are stored on row i+1, the point after span i. On the last point they are
                ' built from the Tsx values copied into Tsh above.
                dtTSXH.Rows(i + 1)("Tsh0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh1"))
                dtTSXH.Rows(i + 1)("Tsx0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx1"))

            ElseIf dtS02.Rows.Count = 3 Then

                ' Toh2 to Toh4 are read here, so EHTSylerexTo2 to EHTSylerexTo4 must already have
                ' filled them for row i.
                dtToh.Rows(i)("Toh0") = Convert.ToDecimal(dtToh.Rows(i)("Toh1")) + Convert.ToDecimal(dtToh.Rows(i)("Toh2"))

                dtToh.Rows(i)("Toh3") = 0
                dtToh.Rows(i)("Toh4") = 0

                dtTSXH.Rows(i + 1)("Tsh0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh1")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh2"))
                dtTSXH.Rows(i + 1)("Tsx0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx1")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx2"))

            ElseIf dtS02.Rows.Count = 4 Then
                dtToh.Rows(i)("Toh0") = Convert.ToDecimal(dtToh.Rows(i)("Toh1")) + Convert.ToDecimal(dtToh.Rows(i)("Toh2")) + Convert.ToDecimal(dtToh.Rows(i)("Toh3"))

                dtToh.Rows(i)("Toh4") = 0

                dtTSXH.Rows(i + 1)("Tsh0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh1")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh2")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh3"))
                dtTSXH.Rows(i + 1)("Tsx0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx1")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx2")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx3"))

            ElseIf dtS02.Rows.Count = 5 Then
                dtToh.Rows(i)("Toh0") = Convert.ToDecimal(dtToh.Rows(i)("Toh1")) + Convert.ToDecimal(dtToh.Rows(i)("Toh2")) + Convert.ToDecimal(dtToh.Rows(i)("Toh3")) + Convert.ToDecimal(dtToh.Rows(i)("Toh4"))


                dtTSXH.Rows(i + 1)("Tsh0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh1")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh2")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh3")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsh4"))
                dtTSXH.Rows(i + 1)("Tsx0") = Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx1")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx2")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx3")) + Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx4"))
            End If

            ' The caller must have filled Toh for row i. A zero Toh marks the row with a dash
            ' instead of making the comparison. Otherwise the mark shows whether the summed Toh0
            ' exceeds Toh.
            If Convert.ToDecimal(dtToh.Rows(i)("Toh")) = 0 Then
                dtToh.Rows(i)("＊") = "―"
            ElseIf Convert.ToDecimal(dtToh.Rows(i)("Toh0")) > Convert.ToDecimal(dtToh.Rows(i)("Toh")) Then
                dtToh.Rows(i)("＊") = ">"
            Else
                dtToh.Rows(i)("＊") = "≦"
            End If

            ' Dip1 divides by the rounded Toh1 read back from the table. With Ke1 1, S 10 and Toh1
            ' 3.54 the result is 100 / 8 / 3.54 ≈ 3.53.
            dtDip.Rows(i)("Dip1") = Ke1 * Sum1 ^ 2 / 8 / Convert.ToDecimal(dtToh.Rows(i)("Toh1"))

        Next i


    End Sub


    ''' <summary>
    ''' 各地点-To2
    ''' </summary>
    ''' <param name="dtSylerex">電線管の引張り一覧</param>
    ''' <param name="dtS02">手計算用データ(垂下比)</param>
    ''' <param name="drS03">手計算用データ(垂下比)の選択行</param>
    ''' <param name="dtHT">放物線へのゲノム</param>
    ''' <param name="dtHHosei">放物線へのゲノム後の補正値(小数点第3位まで)</param>
    ''' <param name="dtToh">放物線へのゲノム後のゲノムToの一覧()</param>
    ''' <param name="dtDip">放物線へのゲノム後のDip</param>
    Private Shared Sub EHTSylerexTo2(ByVal dtSylerex As DataTable, _
                                  ByVal dtS02 As DataTable, _
                                  ByVal drS03 As DataRow, _
                                  ByVal dtHT As DataTable, _
                                  ByVal dtHHosei As DataTable, _
                                  ByVal dtTSXH As DataTable, _
                                  ByRef dtToh As DataTable, _
                                  ByRef dtDip As DataTable)

        '各地点分繰り返し
        For i As Integer = 0 To dtSylerex.Rows.Count - 1

            'Tsh2の算出
            Dim TshConst2 As Decimal
            Dim Tsx2 As Decimal
            Dim Ke2 As Decimal
            Dim Mue2 As Decimal
            Dim H2 As Decimal
            Dim Sum2 As Decimal

            ' This follows the same scheme as To1 but reads dtS02 row 2, so dtS02 needs at least
            ' three rows. It writes only Tsx2, Tsh2, Toh2 and Dip2 and builds no totals.
            If dtS02.Rows(2)("ワイヤOR電力線の選択").ToString = "ロープ" Then
                Mue2 = Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)"))
                Ke2 = Convert.ToDecimal(CType(dtS02.Rows(2)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("単位重量"))

            ElseIf dtS02.Rows(2)("ワイヤOR電力線の選択").ToString = "電力線" Then
                Mue2 = Convert.ToDecimal(drS03("金車抵抗係数(電力線)"))
                Ke2 = Convert.ToDecimal(CType(dtS02.Rows(2)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("重量"))

            End If

            '高低差
            H2 = Convert.ToDecimal(dtHHosei.Rows(i)("TdhHoseiH"))
            Sum2 = Convert.ToDecimal(dtSylerex.Rows(i)("S"))

            ' The tension arriving at the next point is the departing Tsh2 plus Ke2 times the
            ' height difference, so a negative H2 lowers it.
            Tsx2 = Convert.ToDecimal(dtTSXH.Rows(i)("Tsh2")) + Ke2 * H2

            dtTSXH.Rows(i + 1)("Tsx2") = Tsx2

            dtTSXH.Rows(i + 1)("Tsh2") = Mue2 * Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx2"))

            ' This uses row i's Tsh2, not the value just stored on row i+1. The same Tsh2 feeds
            ' the Toh2 numerator below.
            TshConst2 = 4 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh2")) ^ 2 + _
                        4 * Ke2 * H2 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh2")) - _
                        2 * Ke2 ^ 2 * Sum2 ^ 2


            ' A negative discriminant switches to the form built only from Ke2, H2 and S, since
            ' its square root cannot be taken.
            If TshConst2 < 0 Then
                dtToh.Rows(i)("Toh2") = ClsMy.MyRound(CType(Ke2 * (CType(H2 ^ 2 + 2 * Sum2 ^ 2, Double) ^ 0.5) / (4 + 2 * (H2 / Sum2) ^ 2), Decimal), 2, False, "")
            Else
                dtToh.Rows(i)("Toh2") = ClsMy.MyRound(CType((2 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh2")) + Ke2 * H2 + CType(TshConst2, Double) ^ 0.5) / (4 + 2 * (H2 / Sum2) ^ 2), Decimal), 2, False, "")
            End If

            ' Dip2 uses the rounded Toh2, which To1 later adds into Toh0 when dtS02 has three or
            ' more rows.
            dtDip.Rows(i)("Dip2") = (Ke2 * Sum2 ^ 2) / 8 / Convert.ToDecimal(dtToh.Rows(i)("Toh2"))

        Next i


    End Sub


    ''' <summary>
    ''' 各地点-To3
    ''' </summary>
    ''' <param name="dtSylerex">電線管の引張り一覧</param>
    ''' <param name="dtS02">手計算用データ(垂下比)</param>
    ''' <param name="drS03">手計算用データ(垂下比)の選択行</param>
    ''' <param name="dtHT">放物線へのゲノム</param>
    ''' <param name="dtHHosei">放物線へのゲノム後の補正値(小数点第3位まで)</param>
    ''' <param name="dtToh">放物線へのゲノム後のゲノムToの一覧()</param>
    ''' <param name="dtDip">放物線へのゲノム後のDip</param>
    Private Shared Sub EHTSylerexTo3(ByVal dtSylerex As DataTable, _
                                  ByVal dtS02 As DataTable, _
                                  ByVal drS03 As DataRow, _
                                  ByVal dtHT As DataTable, _
                                  ByVal dtHHosei As DataTable, _
                                  ByVal dtTSXH As DataTable, _
                                  ByRef dtToh As DataTable, _
                                  ByRef dtDip As DataTable)

        '各地点分繰り返し
        For i As Integer = 0 To dtSylerex.Rows.Count - 1

            'Tsh3の算出
            Dim TshConst3 As Decimal
            Dim Ke3 As Decimal
            Dim Mue3 As Decimal
            Dim H3 As Decimal
            Dim Sum3 As Decimal

            ' This reads dtS02 row 3, so dtS02 needs at least four rows; otherwise it matches
            ' EHTSylerexTo2.
            If dtS02.Rows(3)("ワイヤOR電力線の選択").ToString = "ロープ" Then
                Mue3 = Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)"))
                Ke3 = Convert.ToDecimal(CType(dtS02.Rows(3)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("単位重量"))

            ElseIf dtS02.Rows(3)("ワイヤOR電力線の選択").ToString = "電力線" Then
                Mue3 = Convert.ToDecimal(drS03("金車抵抗係数(電力線)"))
                Ke3 = Convert.ToDecimal(CType(dtS02.Rows(3)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("重量"))

            End If

            '高低差
            H3 = Convert.ToDecimal(dtHHosei.Rows(i)("TdhHoseiH"))
            Sum3 = Convert.ToDecimal(dtSylerex.Rows(i)("S"))

            ' Tsx3 for point i+1 comes from row i's Tsh3, so row 0 must hold a starting Tsh3.
            dtTSXH.Rows(i + 1)("Tsx3") = Convert.ToDecimal(dtTSXH.Rows(i)("Tsh3")) + Ke3 * H3


            dtTSXH.Rows(i + 1)("Tsh3") = Mue3 * Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx3"))


            TshConst3 = 4 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh3")) ^ 2 + _
                        4 * Ke3 * H3 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh3")) - _
                        2 * Ke3 ^ 2 * Sum3 ^ 2
            'TshConstとToh3のKeとTDHの位置は入れ替えてNG
            If TshConst3 < 0 Then
                ' As in the other routines, the result goes through ClsMy.MyRound before Dip3
                ' reads it back.
                dtToh.Rows(i)("Toh3") = ClsMy.MyRound(CType(Ke3 * (CType(H3 ^ 2 + 2 * Sum3 ^ 2, Double) ^ 0.5) / (4 + 2 * (H3 / Sum3) ^ 2), Decimal), 2, False, "")
            Else
                dtToh.Rows(i)("Toh3") = ClsMy.MyRound(CType((2 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh3")) + Ke3 * H3 + CType(TshConst3, Double) ^ 0.5) / (4 + 2 * (H3 / Sum3) ^ 2), Decimal), 2, False, "")
            End If

            ' Dip3 is Ke3 S² / 8 over the stored Toh3. Both steps are evaluated in Double because
            ' of the ^ operator.
            dtDip.Rows(i)("Dip3") = Ke3 * Sum3 ^ 2 / 8 / Convert.ToDecimal(dtToh.Rows(i)("Toh3"))

        Next i

    End Sub


    ''' <summary>
    ''' 各地点-To4
    ''' </summary>
    ''' <param name="dtSylerex">電線管の引張り一覧</param>
    ''' <param name="dtS02">手計算用データ(垂下比)</param>
    ''' <param name="drS03">手計算用データ(垂下比)の選択行</param>
    ''' <param name="dtHT">放物線へのゲノム</param>
    ''' <param name="dtHHosei">放物線へのゲノム後の補正値(小数点第3位まで)</param>
    ''' <param name="dtToh">放物線へのゲノム後のゲノムToの一覧()</param>
    ''' <param name="dtDip">放物線へのゲノム後のDip</param>
    Private Shared Sub EHTSylerexTo4(ByVal dtSylerex As DataTable, _
                                  ByVal dtS02 As DataTable, _
                                  ByVal drS03 As DataRow, _
                                  ByVal dtHT As DataTable, _
                                  ByVal dtHHosei As DataTable, _
                                  ByVal dtTSXH As DataTable, _
                                  ByRef dtToh As DataTable, _
                                  ByRef dtDip As DataTable)

        '各地点分繰り返し
        For i As Integer = 0 To dtSylerex.Rows.Count - 1

            'Tsh4の算出
            Dim TshConst4 As Decimal
            Dim Ke4 As Decimal
            Dim Mue4 As Decimal
            Dim H4 As Decimal
            Dim Sum4 As Decimal

            ' Rows(4) exists only when dtS02 has five rows. That is the one count for which To1
            ' keeps Toh4 instead of zeroing it.
            If dtS02.Rows(4)("ワイヤOR電力線の選択").ToString = "ロープ" Then
                Mue4 = Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)"))
                Ke4 = Convert.ToDecimal(CType(dtS02.Rows(4)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("単位重量"))

            ElseIf dtS02.Rows(4)("ワイヤOR電力線の選択").ToString = "電力線" Then
                Mue4 = Convert.ToDecimal(drS03("金車抵抗係数(電力線)"))
                Ke4 = Convert.ToDecimal(CType(dtS02.Rows(4)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("重量"))

            End If

            '高低差
            H4 = Convert.ToDecimal(dtHHosei.Rows(i)("TdhHoseiH"))

            Sum4 = Convert.ToDecimal(dtSylerex.Rows(i)("S"))
            ' The tension arriving at point i+1 is row i's Tsh4 plus Ke4 times H4. It is then
            ' scaled by Mue4 to give the next Tsh4.
            dtTSXH.Rows(i + 1)("Tsx4") = Convert.ToDecimal(dtTSXH.Rows(i)("Tsh4")) + Ke4 * H4

            dtTSXH.Rows(i + 1)("Tsh4") = Mue4 * Convert.ToDecimal(dtTSXH.Rows(i + 1)("Tsx4"))

            TshConst4 = 4 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh4")) ^ 2 + _
                        4 * Ke4 * H4 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh4")) - _
                        2 * Ke4 ^ 2 * Sum4 ^ 2
            'TshConstとToh4のKeとTDHの位置は入れ替えてNG


            'TshConstでルート内の計算結果がマイナスになる場合は、放物線近似を行わない。
            If TshConst4 < 0 Then
                ' With Ke4 1, H4 0 and S 10 this gives √200 / 4 ≈ 3.5355 before rounding.
                dtToh.Rows(i)("Toh4") = ClsMy.MyRound(CType(Ke4 * (CType(H4 ^ 2 + 2 * Sum4 ^ 2, Double) ^ 0.5) / (4 + 2 * (H4 / Sum4) ^ 2), Decimal), 2, False, "")
            Else
                dtToh.Rows(i)("Toh4") = ClsMy.MyRound(CType((2 * Convert.ToDecimal(dtTSXH.Rows(i)("Tsh4")) + Ke4 * H4 + CType(TshConst4, Double) ^ 0.5) / (4 + 2 * (H4 / Sum4) ^ 2), Decimal), 2, False, "")
            End If

            ' Dip4 is written for every point even when To1 later sets Toh4 to zero.
            dtDip.Rows(i)("Dip4") = Ke4 * Sum4 ^ 2 / 8 / Convert.ToDecimal(dtToh.Rows(i)("Toh4"))

        Next i


    End Sub

#End Region

    ''' <summary>
    ''' 延線時の支持張力分布を算出
    ''' </summary>
    ''' <param name="dtSylerex">電線管の引張り一覧</param>
    ''' <param name="dtS02">手計算用データ(垂下比)</param>
    ''' <param name="drS03">手計算用データ(垂下比)の選択行</param>
    ''' <param name="dtHHosei">放物線へのゲノム後の補正値(小数点第3位まで)</param>
    Public Shared Function CalcEnsenjiShijiTyoRyokuDist(ByVal dtSylerex As DataTable, _
                                                        ByVal dtS02 As DataTable, _
                                                        ByVal drS03 As DataRow, _
                                                        ByVal dtHHosei As DataTable) As Decimal()

        ' These are local working tables. Each gets one Decimal column per point, named by its
        ' index, which is added as the outer loop reaches that point.
        Dim dtTsh As New DataTable
        Dim dtTsx As New DataTable
        Dim dtToh As DataTable
        Dim dtDip As DataTable
        dtToh = New DataTable
        dtDip = New DataTable

        ' The six results are laid out as follows: indexes 0, 1 and 4 hold values in the unit
        ' being converted from, and indexes 2, 3 and 5 hold their kN conversions.
        Dim result(5) As Decimal

        For i As Integer = 0 To dtSylerex.Rows.Count - 1

            dtTsh.Columns.Add(i.ToString, GetType(Decimal))
            dtTsx.Columns.Add(i.ToString, GetType(Decimal))
            dtToh.Columns.Add(i.ToString, GetType(Decimal))
            dtDip.Columns.Add(i.ToString, GetType(Decimal))

            ' j runs from i to n inclusive, so column i is filled only from row i down, which
            ' leaves a triangle. Row n is the point after the last span.
            For j As Integer = i To dtSylerex.Rows.Count

                ' Rows are created only in the first pass, where j covers 0 to n. dtTsh, dtTsx and
                ' dtDip get n + 1 rows, while dtToh gets n because it skips j = n. For example,
                ' three points give 4 rows and 3 rows.
                If i = 0 Then
                    If j <> dtSylerex.Rows.Count Then
                        dtToh.Rows.Add()
                    End If
                    dtTsh.Rows.Add()
                    dtTsx.Rows.Add()
                    dtDip.Rows.Add()
                End If

                ' The diagonal cell j = i goes to EnsenjiShijiTyoRyokuDistSub1, which receives
                ' only dtTsh and dtTsx. Every later row goes to Sub2, which also gets dtHHosei,
                ' dtToh and dtDip. Each call's row already exists, because the first pass adds
                ' rows before calling.
                If j = i Then
                    EnsenjiShijiTyoRyokuDistSub1(dtSylerex, dtS02, drS03, dtTsh, dtTsx, i, j)
                Else
                    EnsenjiShijiTyoRyokuDistSub2(dtSylerex, dtS02, drS03, dtHHosei, dtTsh, dtTsx, dtToh, dtDip, i, j)
                End If

            Next j

        Next i

        ' result(0) and result(4) pass whole tables to ScopeMaxValue. result(1) passes only the
        ' last row of dtTsx, index n.
        result(0) = ClsMy.ScopeMaxValue(dtTsx, True)
        result(1) = ClsMy.ScopeMaxValue(dtTsx.Rows(dtSylerex.Rows.Count), True)
        result(4) = ClsMy.ScopeMaxValue(dtTsh, True)
        ' The conversions must follow the three raw values they read from.
        result(2) = ClsMy.TaniTrans(result(0), ClsMy.TaniTrans_Type.kgf_To_kN)
        result(3) = ClsMy.TaniTrans(result(1), ClsMy.TaniTrans_Type.kgf_To_kN)
        result(5) = ClsMy.TaniTrans(result(4), ClsMy.TaniTrans_Type.kgf_To_kN)

        ' Clear empties the old shared table object before the field is pointed at a fresh copy,
        ' so any code still holding the previous reference sees it empty. Copy produces an
        ' independent table, so disposing the local afterwards leaves the field usable.
        _dtTsh_Cgs.Clear()
        _dtTsh_Cgs = dtTsh.Copy()
        dtTsh.Dispose()

        _dtTsx_Cgs.Clear()
        _dtTsx_Cgs = dtTsx.Copy()
        dtTsx.Dispose()

        _dtToh_Cgs.Clear()
        _dtToh_Cgs = dtToh.Copy()
        dtToh.Dispose()

        ' _dtDip gets the same clear-then-copy treatment as the three _Cgs fields.
        _dtDip.Clear()
        _dtDip = dtDip.Copy()
        dtDip.Dispose()

        Return result

    End Function

End Class
