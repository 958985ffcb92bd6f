' Corrects tower support-point heights based on the arm chosen in dtS02's first row, and builds
' the work tables for the stringing-position calculation, which it then stores.
' SupportPointCorrect returns one corrected height per dtSylerex row. Depending on drS03's
' height-difference condition, it adjusts either only the end towers or every tower.
' CalcEnsenjiTyoRyokuDist builds the Tsh/Tsx, Toh and Dip tables and seeds their first row from
' dtHT. It runs the EHTSylerexTo steps from highest to 1 according to dtS02's row count, keeps
' copies in shared fields, and returns a copy of the Toh table.
Partial Public Class ClsCalc

    ''' <summary>
    ''' 送電線ルートの設定より補正した支持点高を求める
    ''' </summary>
    ''' <param name="dtSylerex"></param>
    ''' <param name="dtS02"></param>
    ''' <param name="drS03"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function SupportPointCorrect( _
                                           ByVal dtSylerex As DataTable _
                                         , ByVal dtS02 As DataTable _
                                         , ByVal drS03 As DataRow _
                                         ) As DataTable

        ' The result has one column, TdhHoseiH, with one row per row of dtSylerex, in the same
        ' order.
        Using dtTdhHoseiH As New DataTable

            ' 列作成
            dtTdhHoseiH.Columns.Add("TdhHoseiH", GetType(Decimal))

            ' decL0_2 and decL2_2 hold the arm-length offsets for the first and last tower.
            ' decL0_1 and decL2_1 hold the corrected heights written into the first and last
            ' result rows.
            Dim decL0_2 As Decimal '第1アームの現場合わせ長さ
            Dim decL2_2 As Decimal '第3アームの現場合わせ長さ
            Dim decL0_1 As Decimal '第1アームの現場合わせ長さ
            Dim decL2_1 As Decimal '第3アームの現場合わせ長さ

            ' Per-row offsets used when every tower is corrected. decL0_GW sums the chosen arms of
            ' the current row and decL1_GW those of the row before. Despite the suffix, both are
            ' used for C1 and C2 too.
            Dim decL0_GW As Decimal  '第1アームの現場合わせ長さ(GW)
            Dim decL1_GW As Decimal  '第2アームの現場合わせ長さ(GW)

            Dim intRow As Integer
            Dim intRow02 As Integer

            Try


                ' 支持点高高低差条件
                ' 0:考慮する
                ' 1:考慮しない
                If drS03("支持点高低差条件").ToString = "0" Then  '考慮する

                    decL0_2 = 0
                    decL2_2 = 0
                    decL0_1 = 0
                    decL2_1 = 0
                    ' Every row first gets its raw H. Only the first and last rows are overwritten
                    ' below, so middle towers stay uncorrected under this condition.
                    For intRow = 0 To dtSylerex.Rows.Count - 1
                        dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow)("H")))
                    Next

                    '処理修正
                    'NHTの延線使用アーム分補正する
                    If dtS02.Rows(0)("延線時使用アームの選択").ToString = "GW" Then
                        ' The arm choice decides how many arm lengths are summed: GW takes
                        ' L1+L2+L3, C1 L2+L3, C2 only L3, and C3 none. The first tower's offset is
                        ' added to its height.
                        decL0_2 = Convert.ToDecimal(dtSylerex.Rows(0)("L1")) + Convert.ToDecimal(dtSylerex.Rows(0)("L2")) + Convert.ToDecimal(dtSylerex.Rows(0)("L3"))
                        ' The last tower is corrected with the arm lengths of the row before it,
                        ' so dtSylerex needs at least two rows. For example, under GW with that
                        ' row's L1=1.5, L2=2 and L3=2.5, a last H of 30 becomes 24.
                        decL2_2 = Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 2)("L1")) + Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 2)("L2")) + _
                            Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 2)("L3"))
                        decL0_1 = Convert.ToDecimal(dtSylerex.Rows(0)("H")) + decL0_2
                        ' The last tower's offset is subtracted, the opposite sign from the first
                        ' tower.
                        decL2_1 = Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 1)("H")) - decL2_2
                    ElseIf dtS02.Rows(0)("延線時使用アームの選択").ToString = "C1" Then
                        ' Same scheme as GW without L1. For example, a first row with L2=2, L3=2.5
                        ' and H=30 gives 34.5.
                        decL0_2 = Convert.ToDecimal(dtSylerex.Rows(0)("L2")) + Convert.ToDecimal(dtSylerex.Rows(0)("L3"))
                        decL2_2 = Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 2)("L2")) + _
                            Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 2)("L3"))
                        decL0_1 = Convert.ToDecimal(dtSylerex.Rows(0)("H")) + decL0_2
                        decL2_1 = Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 1)("H")) - decL2_2
                    ElseIf dtS02.Rows(0)("延線時使用アームの選択").ToString = "C2" Then
                        decL0_2 = Convert.ToDecimal(dtSylerex.Rows(0)("L3"))
                        decL2_2 = Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 2)("L3"))
                        decL0_1 = Convert.ToDecimal(dtSylerex.Rows(0)("H")) + decL0_2
                        decL2_1 = Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 1)("H")) - decL2_2
                    ElseIf dtS02.Rows(0)("延線時使用アームの選択").ToString = "C3" Then
                        ' C3 adds no arm length, so both end heights equal their raw H.
                        decL0_1 = Convert.ToDecimal(dtSylerex.Rows(0)("H"))
                        decL2_1 = Convert.ToDecimal(dtSylerex.Rows(dtSylerex.Rows.Count - 1)("H"))
                    End If
                    ' These overwrite the raw H placed by the loop. With a single dtSylerex row,
                    ' both assignments target row 0 and the second one is kept.
                    dtTdhHoseiH.Rows(0)("TdhHoseiH") = decL0_1
                    dtTdhHoseiH.Rows(dtSylerex.Rows.Count - 1)("TdhHoseiH") = decL2_1

                ElseIf drS03("支持点高低差条件").ToString = "1" Then

                    ' Here every tower is corrected: the first adds its own arms, the last
                    ' subtracts the previous tower's arms, and each middle tower does both. For
                    ' example, under GW with three rows whose L1+L2+L3 are 4.5, 3 and anything,
                    ' and whose H are 30, 40 and 25, the results are 34.5, 38.5 and 22.
                    For intRow02 = 0 To dtSylerex.Rows.Count - 1
                        '延線時使用アームの選択より
                        If dtS02.Rows(0)("延線時使用アームの選択").ToString = "GW" Then
                            ' The first-row test comes before the last-row test. A one-row table
                            ' therefore takes this branch and never reads a previous row.
                            If intRow02 = 0 Then
                                decL0_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02)("L1")) + Convert.ToDecimal(dtSylerex.Rows(intRow02)("L2")) + _
                                    Convert.ToDecimal(dtSylerex.Rows(intRow02)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) + decL0_GW)
                            ElseIf intRow02 = dtSylerex.Rows.Count - 1 Then
                                ' Only the previous tower's arms are used here; the last tower's
                                ' own L values are never read.
                                decL1_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L1")) + Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L2")) _
                                                   + Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) - decL1_GW)
                            Else
                                decL0_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02)("L1")) + Convert.ToDecimal(dtSylerex.Rows(intRow02)("L2")) + _
                                    Convert.ToDecimal(dtSylerex.Rows(intRow02)("L3"))
                                decL1_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L1")) + Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L2")) + _
                                           Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) + decL0_GW - decL1_GW)
                            End If
                        ElseIf dtS02.Rows(0)("延線時使用アームの選択").ToString = "C1" Then
                            If intRow02 = 0 Then
                                decL0_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02)("L2")) + Convert.ToDecimal(dtSylerex.Rows(intRow02)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) + decL0_GW)
                            ElseIf intRow02 = dtSylerex.Rows.Count - 1 Then
                                decL1_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L2")) + Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) - decL1_GW)
                            Else
                                decL0_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02)("L2")) + Convert.ToDecimal(dtSylerex.Rows(intRow02)("L3"))
                                decL1_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L2")) + Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) + decL0_GW - decL1_GW)
                            End If
                        ElseIf dtS02.Rows(0)("延線時使用アームの選択").ToString = "C2" Then
                            If intRow02 = 0 Then
                                decL0_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) + decL0_GW)
                            ElseIf intRow02 = dtSylerex.Rows.Count - 1 Then
                                decL1_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) - decL1_GW)
                            Else
                                decL0_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02)("L3"))
                                decL1_GW = Convert.ToDecimal(dtSylerex.Rows(intRow02 - 1)("L3"))
                                dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")) + decL0_GW - decL1_GW)
                            End If
                        ElseIf dtS02.Rows(0)("延線時使用アームの選択").ToString = "C3" Then
                            ' C3 leaves every height at its raw H.
                            dtTdhHoseiH.Rows.Add(Convert.ToDecimal(dtSylerex.Rows(intRow02)("H")))
                        End If

                    Next

                End If

            Catch ex As Exception
                ' Throw without an operand rethrows the same exception and keeps its original
                ' stack trace.
                Throw
            End Try

            Return dtTdhHoseiH

        End Using

    End Function

    ''' <summary>
    ''' 延線時条件による鉄塔位置の高温N点時における位置情報を計算する
    ''' </summary>
    ''' <param name="dtSylerex">読込の延線図表計算結果</param>
    ''' <param name="dtS02">設定ルート図表計算結果</param>
    ''' <param name="drS03">碍子条件</param>
    ''' <param name="dtNHT">横断図の設定より補正した支持点高を求める計算結果</param>
    ''' <param name="dtHT">計算で鉄塔データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function CalcEnsenjiTyoRyokuDist( _
                                           ByVal dtSylerex As DataTable _
                                         , ByVal dtS02 As DataTable _
                                         , ByVal drS03 As DataRow _
                                         , ByVal dtNHT As DataTable _
                                         , ByVal dtHT As DataTable _
                                         , ByVal dtHHosei As DataTable _
                                         ) As DataTable


        ' Work tables filled here and by the EHTSylerexTo calls. dtTshTsxE holds paired Tsh/Tsx
        ' columns 0 to 4, dtTohE gets one row per dtSylerex row, and dtDipE has only Dip1 to Dip4.
        Dim dtTshTsxE As New DataTable
        Dim dtTohE As New DataTable
        Dim dtDipE As New DataTable

        Dim intTower As Integer
        ' dtHT's row count sets how many Tsh/Tsx columns are seeded below, so it may be at most 4.
        intTower = dtHT.Rows.Count
        dtTohE.Columns.Add("No～No", GetType(String))

        For i = 0 To 4

            dtTshTsxE.Columns.Add("Tsh" & i.ToString, GetType(Decimal))
            dtTshTsxE.Columns.Add("Tsx" & i.ToString, GetType(Decimal))

            '列の名前（文字列型）
            If Not i = 0 Then dtTohE.Columns.Add("Toh" & i.ToString, GetType(Decimal))
            '列の名前（文字列型）
            If Not i = 0 Then dtDipE.Columns.Add("Dip" & i.ToString, GetType(Decimal))

        Next

        ' These are added after the loop, so Toh0 comes after Toh1 to Toh4 in column order. It is
        ' followed by the ＊ text column and the Toh value copied from dtNHT.
        dtTohE.Columns.Add("Toh0", GetType(Decimal))
        dtTohE.Columns.Add("＊", GetType(String))
        dtTohE.Columns.Add("Toh", GetType(Decimal))

        Dim decWk As Decimal = 0

        ' decWk sums dtHT's second column (index 1) over all towers and seeds Tsh0 and Tsx0. For
        ' example, values 10, 12 and 8 give 30.
        For intTowerRow = 0 To intTower - 1
            decWk = decWk + Convert.ToDecimal(dtHT.Rows(intTowerRow)(1))
        Next


        ' This runs dtSylerex.Rows.Count+1 times, so dtTshTsxE and dtDipE get one more row than
        ' dtTohE. dtNHT needs at least as many rows as dtSylerex.
        For intRowI As Integer = 0 To dtSylerex.Rows.Count
            dtTshTsxE.Rows.Add()

            dtDipE.Rows.Add()

            ' Only the first dtSylerex.Rows.Count passes add a dtTohE row. Each one copies Toh
            ' from dtNHT and No～No from dtSylerex at the same index.
            If dtSylerex.Rows.Count > intRowI Then
                dtTohE.Rows.Add()
                dtTohE.Rows(intRowI)("Toh") = dtNHT.Rows(intRowI)("Toh")
                dtTohE.Rows(intRowI)("No～No") = dtSylerex.Rows(intRowI)("No～No")
            End If


        Next

        ' Only row 0 of dtTshTsxE is seeded: column 0 gets decWk, and column i gets the second
        ' value of dtHT row i-1. With three towers, Tsh1 to Tsh3 are set and Tsh4 stays DBNull.
        ' More than four towers would ask for a Tsh5 column that does not exist.
        For intRowI As Integer = 0 To intTower

            If intRowI = 0 Then
                dtTshTsxE.Rows(0)("Tsh0") = decWk
                dtTshTsxE.Rows(0)("Tsx0") = decWk
            Else
                dtTshTsxE.Rows(0)("Tsh" & intRowI.ToString) = dtHT.Rows(intRowI - 1)(1)
                dtTshTsxE.Rows(0)("Tsx" & intRowI.ToString) = dtHT.Rows(intRowI - 1)(1)
            End If

        Next

        '緊度暴風状態での処理
        If dtS02.Rows.Count = 2 Then

            ' With N rows in dtS02 (2 to 5), the steps run from EHTSylerexTo(N-1) down to
            ' EHTSylerexTo1 in that order. Any other row count runs none, and the tables keep only
            ' the seeded values. All steps receive the same three table references, so anything an
            ' earlier step writes is visible to the later ones.
            EHTSylerexTo1(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

        ElseIf dtS02.Rows.Count = 3 Then

            EHTSylerexTo2(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

            EHTSylerexTo1(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

        ElseIf dtS02.Rows.Count = 4 Then

            EHTSylerexTo3(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

            EHTSylerexTo2(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

            EHTSylerexTo1(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

        ElseIf dtS02.Rows.Count = 5 Then

            EHTSylerexTo4(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

            EHTSylerexTo3(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

            EHTSylerexTo2(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

            EHTSylerexTo1(dtSylerex, dtS02, drS03, dtHT, dtHHosei,
                        dtTshTsxE, dtTohE, dtDipE)

        End If

        ' Each shared field is cleared before it is replaced with a copy, so any other holder of
        ' the previous table instance finds it empty.
        _dtTohE.Clear()
        _dtTohE = dtTohE.Copy

        _dtDipE.Clear()
        _dtDipE = dtDipE.Copy

        _dtTsxh_Cgs.Clear()
        _dtTsxh_Cgs = dtTshTsxE.Copy

        ' The locals can be disposed because the fields now hold separate copies.
        dtTohE.Dispose()
        dtDipE.Dispose()
        dtTshTsxE.Dispose()

        ' A copy is returned so that changes made by the caller do not reach _dtTohE.
        Return _dtTohE.Copy

    End Function

End Class
