' Splits a total tension td among two, three or four lines in proportion to each line's unit
' weight, then writes the per-line values and their sum into a result row. Each NHTSylerexType
' method first calls DtWirePLData to turn the selections in dtS02 into a uniform table of weight,
' diameter, name and load columns, then reads rows 1 to n of that table. When loopCount is
' positive, each line's share is adjusted once per dtHoseiH row, working from row loopCount-1 down
' to row 0. The Td1 to Td4 columns not used by a given line count are set to zero.
Option Strict Off
Option Explicit On

Imports Gslsn08
Imports System.Data.OleDb

Partial Public Class ClsCalc

#Region " 纎藁曲肇駅求 電線2本張 "

    '*************************************************************************************************
    'Module  Name: NHTSylerexType2
    '
    'Function    : 纎藁曲肇駅求 電線2本張
    '
    'Interface	 :	
    '   IN	 :   ByVal dtS02 As DataTable
    '                  dtS02：縲懃 2-1_1縲題ヨ駅蜃ｦ逅・┌

    '  
    'CeateDay    : 2019.05.09
    '*************************************************************************************************
    Private Shared Sub NHTSylerexType2(ByRef drTyoryoku As DataRow,
                                     ByVal dtSylerex As DataTable,
                                     ByVal dtS02 As DataTable,
                                     ByVal drS03 As DataRow,
                                     ByVal twWeightSum As Decimal,
                                     ByVal loopCount As Integer,
                                     ByVal td As Decimal,
                                     ByRef tdh As Decimal,
                                     ByVal dtHoseiH As DataTable)

        Dim tempTHDahliaLimit As Integer = 0

        ' The table is rebuilt on every call, so any change in dtS02 is picked up directly; row i
        ' here is read alongside dtS02.Rows(i) below.
        Dim dtWirePL As DataTable = DtWirePLData(dtS02)

        ' Proportional share by unit weight: with td = 100, row 1 weight 2, row 2 weight 3 and
        ' twWeightSum = 5, Td1 starts at 40 and Td2 at 60. twWeightSum must be non-zero, as
        ' Decimal division by zero throws.
        Dim nWireTd1 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量")) / twWeightSum
        Dim nWireTd2 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量")) / twWeightSum

        'ダリア移道表の検索
        If loopCount <> 0 Then
            ' loopCount is the number of dtHoseiH rows to apply; the rows are indexed from 0, so
            ' the last one used is loopCount - 1.
            tempTHDahliaLimit = loopCount - 1

            ' Runs from the highest row index down to 0, and each step feeds on the previous
            ' result, so the order of dtHoseiH rows affects the outcome. A negative loopCount
            ' gives a start below 0, so the loop body does not run.
            For ndahliaLoopIdx As Integer = tempTHDahliaLimit To 0 Step -1
                ' The coefficient is chosen by this line's selection in dtS02: ロープ uses the wire
                ' coefficient and 電力線 uses the power-line coefficient. Any other value leaves this
                ' line's share unchanged for this step.
                If dtS02.Rows(1)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    ' Each step divides by the resistance coefficient, then subtracts the row's
                    ' TdhHoseiH times this line's unit weight. Example: 40 / 1.25 = 32, and with
                    ' TdhHoseiH = 10 and weight 2 this gives 32 - 20 = 12.
                    nWireTd1 = nWireTd1 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量"))
                ElseIf dtS02.Rows(1)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd1 = nWireTd1 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量"))
                End If
                ' The second line follows the same rule with its own selection and weight, so the
                ' two shares are adjusted on their own and never mix.
                If dtS02.Rows(2)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd2 = nWireTd2 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量"))
                ElseIf dtS02.Rows(2)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd2 = nWireTd2 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量"))
                End If


            Next
        End If

        ' Tdh is rounded from the unrounded sum, so it can differ in the last digit from the sum
        ' of the rounded Td1 and Td2 written below.
        drTyoryoku("Tdh") = ClsMy.MyRound(nWireTd1 + nWireTd2, 2, False, "") 'Tdh
        drTyoryoku("Td1") = ClsMy.MyRound(nWireTd1, 2, False, "") 'Td1
        drTyoryoku("Td2") = ClsMy.MyRound(nWireTd2, 2, False, "") 'Td2
        ' Only two lines are used here, so Td3 and Td4 are set to zero rather than left holding
        ' values from an earlier calculation.
        drTyoryoku("Td3") = 0D 'Td3
        drTyoryoku("Td4") = 0D 'Td4
    End Sub

#End Region

#Region " 纎藁曲肇駅求 電線3本張 "

    '*************************************************************************************************
    'Module  Name: NHTSylerexType3
    '
    'Function    : 纎藁曲肇駅求 電線3本張
    '
    'Interface	 :	
    '   IN	 :   ByVal dtS02 As DataTable
    '                  dtS02：縲懃 2-1_1縲題ヨ駅蜃ｦ逅・┌

    '  
    'CeateDay    : 2019.05.09
    '*************************************************************************************************
    Private Shared Sub NHTSylerexType3(ByRef drTyoryoku As DataRow,
                                     ByVal dtSylerex As DataTable,
                                     ByVal dtS02 As DataTable,
                                     ByVal drS03 As DataRow,
                                     ByVal twWeightSum As Decimal,
                                     ByVal loopCount As Integer,
                                     ByVal td As Decimal,
                                     ByRef tdh As Decimal,
                                     ByVal dtHoseiH As DataTable)

        Dim tempTHDahliaLimit As Integer = 0

        Dim dtWirePL As DataTable = DtWirePLData(dtS02)

        ' Same proportional split as the two-line case, extended to a third row; dtWirePL must
        ' have at least four rows because row 0 is not read.
        Dim nWireTd1 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量")) / twWeightSum
        Dim nWireTd2 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量")) / twWeightSum
        Dim nWireTd3 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(3)("WD単位重量")) / twWeightSum

        'ダリア移道表の検索
        If loopCount <> 0 Then
            tempTHDahliaLimit = loopCount - 1

            ' Every line gets one divide-and-subtract step per dtHoseiH row, in descending row
            ' order, before the next row is applied.
            For ndahliaLoopIdx As Integer = tempTHDahliaLimit To 0 Step -1
                If dtS02.Rows(1)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd1 = nWireTd1 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量"))
                ElseIf dtS02.Rows(1)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd1 = nWireTd1 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量"))
                End If
                If dtS02.Rows(2)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd2 = nWireTd2 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量"))
                ElseIf dtS02.Rows(2)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd2 = nWireTd2 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量"))
                End If
                ' The third line uses its own selection in dtS02 row 3 and weight in dtWirePL row
                ' 3, paired by index with the rows above.
                If dtS02.Rows(3)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd3 = nWireTd3 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(3)("WD単位重量"))
                ElseIf dtS02.Rows(3)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd3 = nWireTd3 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(3)("WD単位重量"))
                End If
            Next
        End If

        ' The total of all three shares is rounded on its own, with 2 passed to ClsMy.MyRound as
        ' for each per-line value.
        drTyoryoku("Tdh") = ClsMy.MyRound(nWireTd1 + nWireTd2 + nWireTd3, 2, False, "") 'Tdh
        drTyoryoku("Td1") = ClsMy.MyRound(nWireTd1, 2, False, "") 'Td1
        drTyoryoku("Td2") = ClsMy.MyRound(nWireTd2, 2, False, "") 'Td2
        drTyoryoku("Td3") = ClsMy.MyRound(nWireTd3, 2, False, "") 'Td3
        ' Td4 has no line in this case and is written as zero.
        drTyoryoku("Td4") = 0D 'Td4

    End Sub

#End Region

#Region " 纎藁曲肇駅求 電線4本張 "

    '*************************************************************************************************
    'Module  Name: NHTSylerexType4
    '
    'Function    : 纎藁曲肇駅求 電線4本張
    '
    'Interface	 :	
    '   IN	 :   ByVal dtS02 As DataTable
    '                  dtS02：縲懃 2-1_1縲題ヨ駅蜃ｦ逅・┌

    '  
    'CeateDay    : 2019.05.09
    '*************************************************************************************************
    Private Shared Sub NHTSylerexType4(ByRef drTyoryoku As DataRow,
                                     ByVal dtSylerex As DataTable,
                                     ByVal dtS02 As DataTable,
                                     ByVal drS03 As DataRow,
                                     ByVal twWeightSum As Decimal,
                                     ByVal loopCount As Integer,
                                     ByVal td As Decimal,
                                     ByRef tdh As Decimal,
                                     ByVal dtHoseiH As DataTable)

        Dim tempTHDahliaLimit As Integer = 0

        Dim dtWirePL As DataTable = DtWirePLData(dtS02)

        Dim nWireTd1 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量")) / twWeightSum
        Dim nWireTd2 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量")) / twWeightSum
        Dim nWireTd3 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(3)("WD単位重量")) / twWeightSum
        ' The fourth share needs dtWirePL row 4, so dtS02 must yield at least five rope or
        ' power-line rows for this method.
        Dim nWireTd4 As Decimal = td * Convert.ToDecimal(dtWirePL.Rows(4)("WD単位重量")) / twWeightSum

        'ダリア移道表の検索
        If loopCount <> 0 Then
            tempTHDahliaLimit = loopCount - 1

            ' Same descending pass over dtHoseiH as the two- and three-line cases, now updating
            ' four shares per row.
            For ndahliaLoopIdx As Integer = tempTHDahliaLimit To 0 Step -1
                If dtS02.Rows(1)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd1 = nWireTd1 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量"))
                ElseIf dtS02.Rows(1)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd1 = nWireTd1 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(1)("WD単位重量"))
                End If
                If dtS02.Rows(2)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd2 = nWireTd2 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量"))
                ElseIf dtS02.Rows(2)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd2 = nWireTd2 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(2)("WD単位重量"))
                End If
                If dtS02.Rows(3)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd3 = nWireTd3 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(3)("WD単位重量"))
                ElseIf dtS02.Rows(3)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd3 = nWireTd3 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(3)("WD単位重量"))
                End If
                ' The fourth line is handled like the others: an unrecognised selection skips its
                ' adjustment for this step.
                If dtS02.Rows(4)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    nWireTd4 = nWireTd4 / Convert.ToDecimal(drS03("金車抵抗係数(ワイヤ)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(4)("WD単位重量"))
                ElseIf dtS02.Rows(4)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    nWireTd4 = nWireTd4 / Convert.ToDecimal(drS03("金車抵抗係数(電力線)")) - Convert.ToDecimal(dtHoseiH.Rows(ndahliaLoopIdx)("TdhHoseiH")) * Convert.ToDecimal(dtWirePL.Rows(4)("WD単位重量"))
                End If
            Next
        End If

        ' All four shares are summed before rounding; with four lines no Td column is set to zero.
        drTyoryoku("Tdh") = ClsMy.MyRound(nWireTd1 + nWireTd2 + nWireTd3 + nWireTd4, 2, False, "") 'Tdh
        drTyoryoku("Td1") = ClsMy.MyRound(nWireTd1, 2, False, "") 'Td1
        drTyoryoku("Td2") = ClsMy.MyRound(nWireTd2, 2, False, "") 'Td2
        drTyoryoku("Td3") = ClsMy.MyRound(nWireTd3, 2, False, "") 'Td3
        drTyoryoku("Td4") = ClsMy.MyRound(nWireTd4, 2, False, "") 'Td4

    End Sub

#End Region

#Region " 電線種別のDataTableを取得する "

    '*************************************************************************************************
    'Module  Name: DtWirePLData(DataTable)
    '
    'Function    : 電線種別のDataTableを取得する
    '
    'Interface	 :	
    '   IN	 :   ByVal dtS02 As DataTable
    '                  dtS02：【界口2-1_1】張力処理結果

    '   OUT :   DataTable
    '                  種別のDataTable

    'CeateDay    : 2018.11.06
    '*************************************************************************************************
    Public Shared Function DtWirePLData(ByVal dtS02 As DataTable) As DataTable
        ' Every line kind is written into the same six columns, so callers can read the unit
        ' weight and load without checking which kind each row is.
        Using dtWirePL As New DataTable
            dtWirePL.Columns.Add("WD", GetType(String))
            dtWirePL.Columns.Add("WD単位重量", GetType(Decimal))
            dtWirePL.Columns.Add("径", GetType(Decimal))
            dtWirePL.Columns.Add("種別名", GetType(String))
            dtWirePL.Columns.Add("切断荷重_CGS", GetType(Decimal))
            dtWirePL.Columns.Add("切断荷重_SI", GetType(Decimal))

            ' Rows whose selection is neither ロープ nor 電力線 add nothing, so later rows shift up. The
            ' callers pair dtWirePL.Rows(i) with dtS02.Rows(i), which lines up only when every
            ' earlier dtS02 row has one of the two selections.
            For nRowIdx As Integer = 0 To dtS02.Rows.Count - 1
                ' The selection column decides which field names are read from the DataRow stored
                ' in ワイヤOR電力線の種別の選択DataRow. That cell must hold a DataRow, or the CType cast
                ' throws.
                If dtS02.Rows(nRowIdx)("ワイヤOR電力線の選択").ToString() = "ロープ" Then
                    ' Rope rows take 単位重量, 径 and 切断荷重_CGS/_SI as stored, filling the weight,
                    ' diameter and load columns in order.
                    dtWirePL.Rows.Add(New Object() {"ロープ",
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("単位重量"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("径"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("合成種別名"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("切断荷重_CGS"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("切断荷重_SI")
                                                   })
                ElseIf dtS02.Rows(nRowIdx)("ワイヤOR電力線の選択").ToString() = "電力線" Then
                    ' Power-line rows fill the same columns from other fields: 重量 as unit weight,
                    ' 直径 as diameter, and 張力_CGS/_SI in the 切断荷重 columns.
                    dtWirePL.Rows.Add(New Object() {"電力線",
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("重量"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("直径"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("合成種別名"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("張力_CGS"),
                                                    CType(dtS02.Rows(nRowIdx)("ワイヤOR電力線の種別の選択DataRow"), DataRow)("張力_SI")
                                                   })
                End If
            Next
            ' The table has one row per rope or power-line row of dtS02, in the same order; an
            ' empty dtS02 gives a table with columns and no rows.
            Return dtWirePL
        End Using
    End Function

#End Region

End Class
