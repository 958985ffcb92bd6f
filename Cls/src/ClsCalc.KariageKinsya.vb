' Computes, for each tower between two adjacent spans of the temporary-lift table, either combined
' loads, a swing angle or catenary line angles. All three methods read the same inputs. From
' dtKariage they take span S, angle θ, Tko and the tower label. From dtHoseiH they take TdhHoseiH.
' From drS01 they take conductor data and the simultaneous line count, and from drS02 the lift
' direction and start span. Each method loops i over Rows.Count − 1 adjacent pairs, then zeroes
' the rows before or after the start span depending on direction, then frames the result with a
' "(D)" first row and an "(E)" last row. The load method also leaves its wind load and TF table in
' shared fields for later reads.
Imports System.Data.OleDb
Imports Gslsn08

Partial Public Class ClsCalc

    ''' <summary>
    ''' 仮上げ計算(極間　合計　線方向)_T
    ''' </summary>
    ''' <remarks>線方向外力 Tf(Cgs)は全体集中荷重として考慮する為、離隔計算では使用せず。</remarks>
    Public Shared Function CalcKariageGoKinsyaDaitsukeRopeT( _
                ByVal dtKariage As DataTable, _
                ByVal drS01 As DataRow, _
                ByVal drS02 As DataRow, _
                ByVal dtHoseiH As DataTable, _
                ByVal wind As Integer) As DataTable

        ' CalcTF fills this table with a TF column that is read at indexes i and i+1 below, so it
        ' needs at least dtKariage.Rows.Count rows.
        Dim dtTf_Cgs As New DataTable
        CalcTF(dtTf_Cgs, dtKariage, drS01, drS02, dtHoseiH, wind)

        '戻り値用データテーブル
        Using dtReturn As New DataTable
            With dtReturn
                .Columns.Add("鉄塔番号", GetType(String))
                .Columns.Add("V", GetType(Decimal))
                .Columns.Add("H", GetType(Decimal))
                .Columns.Add("G", GetType(Decimal))
            End With

            Dim drRtn As DataRow
            Dim drDenryoku As DataRow = DirectCast(drS01("電力線"), DataRow)

            Dim dblPai As Decimal
            Dim dlm As Decimal              '電力線計算直径
            Dim dlw As Decimal              '電力線計算重量
            Dim intArea As Integer          '回線数 + 1 
            Dim W As Decimal                '使用金車重量
            Dim D As Decimal                '作業員重量
            Dim Zmax As Decimal
            Dim Zmin As Decimal
            Dim TdhHoseiHmax As Decimal
            Dim TdhHoseiHmin As Decimal
            Dim j As Integer                '仮上げ方向(0:一般鉄塔側 1:引渡し鉄塔側)
            Dim m As Integer                '仮上げ開始径間番号

            dlm = drDenryoku("直径")
            dlw = drDenryoku("重量")
            ' intArea multiplies every load term; with 同時仮上げ条数 = 1 all loads are doubled (1 + 1 =
            ' 2).
            intArea = CInt(drS01("同時仮上げ条数")) + 1
            W = drS01("使用金車重量")
            D = drS01("作業員重量")
            j = drS02("仮上げ方向")
            ' drS02 stores the start span 1-based; m is 0-based so it can be compared with the
            ' loop index i, e.g. start span 3 gives m = 2.
            m = CInt(drS02("仮上げ開始径間番号")) - 1
            '風圧荷重
            _ww = ClsMy.MyRound(100D * dlm * (wind ^ 2) / 1600000D, 2, False, "") 'kgf/m3

            ' One slot per adjacent pair: with N rows in dtKariage the arrays and the loop cover
            ' indexes 0..N-2, because result i also reads row i+1 of dtKariage, dtHoseiH and the
            ' TF table.
            Dim dblV(dtKariage.Rows.Count - 2) As Decimal
            Dim Hin(dtKariage.Rows.Count - 2) As Decimal

            For i As Integer = 0 To dtKariage.Rows.Count - 2
                ' Degrees plus minutes/60 are converted to radians, e.g. 30° 30’ gives 30.5° ≈
                ' 0.5323 rad; only half of this angle enters the sin and cos terms.
                dblPai = ((CInt(dtKariage.Rows(i)("θ(°)")) + CInt(dtKariage.Rows(i)("θ(’)")) / 60D) * Math.PI) / 180 'ラジアン換算
                ' Zmax and Zmin are just the spans on either side of the tower (rows i and i+1);
                ' they are not compared or sorted.
                Zmax = dtKariage.Rows(i)("S")           '最大スパン
                Zmin = dtKariage.Rows(i + 1)("S")       '最小スパン
                TdhHoseiHmax = dtHoseiH.Rows(i)("TdhHoseiH")
                TdhHoseiHmin = dtHoseiH.Rows(i + 1)("TdhHoseiH")

                ' Rows are appended in loop order, so dtReturn row i matches dtKariage row i until
                ' the (D) row is inserted at index 0 after the zeroing.
                dtReturn.Rows.Add()
                dtReturn.Rows(i).Item("鉄塔番号") = dtKariage.Rows(i).Item("鉄塔番号")

                ' Vertical conductor weight over half of each adjacent span, e.g. intArea 2, dlw
                ' 1.5 and spans 300 and 200 give 2 × 1.5 × 250 = 750.
                dblV(i) = ClsMy.MyRound((intArea * dlw) * ((Zmax / 2) + (Zmin / 2)), 2, False, "")

                ' Hin is intArea × TF of span i × TdhHoseiH/S of span i, minus the same product
                ' for span i+1, and is added to V together with W. H below adds the wind load _ww
                ' over the half spans, weighted by cos²(θ/2), to both spans' TF weighted by
                ' sin(θ/2), so at θ = 0 H is wind only. G is the resultant √(V² + H²) of the
                ' already rounded V and H, e.g. V 300 and H 400 give 500.
                Hin(i) = ClsMy.MyRound(((intArea * CDec(dtTf_Cgs.Rows(i)("TF")) * TdhHoseiHmax) / Zmax) + (((intArea * CDec(dtTf_Cgs.Rows(i + 1)("TF")) * -1) * TdhHoseiHmin) / Zmin), 2, False, "")

                '水平荷重を設定
                dtReturn.Rows(i)("H") = ClsMy.MyRound((intArea * _ww * ((Zmax / 2) + (Zmin / 2))) * Math.Cos(dblPai / 2) ^ 2 + ((intArea * CDec(dtTf_Cgs.Rows(i).Item("TF"))) * Math.Sin(dblPai / 2)) + ((intArea * CDec(dtTf_Cgs.Rows(i + 1).Item("TF"))) * Math.Sin(dblPai / 2)), 2, False, "")
                '垂直荷重を設定
                dtReturn.Rows(i)("V") = ClsMy.MyRound(dblV(i) + Hin(i) + W, 2, False, "")
                '合成荷重を算出して設定
                dtReturn.Rows(i)("G") = ClsMy.MyRound(CDec((CDec(dtReturn.Rows(i).Item("V")) ^ 2) + (CDec(dtReturn.Rows(i).Item("H")) ^ 2)) ^ 0.5, 2, False, "")
            Next

            '仮架線方向:引渡し鉄塔，仮上げ開始径間番号:終端径間
            If j = 1 AndAlso m = dtKariage.Rows.Count - 1 Then
                GoTo Skip
            End If

            '仮架線方向:一般鉄塔，仮上げ開始径間番号:0
            If j = 0 AndAlso m = 0 Then
                GoTo Skip
            End If

            '仮上げ開始径間番号:0でない
            If j = 0 AndAlso m <> 0 Then
                ' Lifting from the ordinary-tower side with m > 0 clears rows 0..m-1, e.g. start
                ' span 3 (m = 2) clears the first two towers.
                For i As Integer = 0 To m - 1
                    '手前(一般鉄塔)を0にする
                    dtReturn.Rows(i)("V") = 0
                    dtReturn.Rows(i)("H") = 0
                    dtReturn.Rows(i)("G") = 0
                Next
            Else
                ' Reached for any j other than 0 once past the skips above, clearing rows m..N-2;
                ' e.g. j = 1, start span 2 and N = 5 clear rows 1, 2 and 3.
                For i As Integer = m To dtKariage.Rows.Count - 2
                    '後ろ(引渡し鉄塔)を0にする
                    dtReturn.Rows(i)("V") = 0
                    dtReturn.Rows(i)("H") = 0
                    dtReturn.Rows(i)("G") = 0
                Next
            End If

Skip:

            ' Markers are added only after zeroing so the loop indexes still line up; the (D) and
            ' (E) rows carry just the tower label, giving N + 1 rows for N input rows.
            drRtn = dtReturn.NewRow
            drRtn("鉄塔番号") = "(D)"
            dtReturn.Rows.InsertAt(drRtn, 0)
            dtReturn.Rows.Add("(E)")

            ' The TF table is copied into the shared _dtTf_Cgs before the local one is disposed,
            ' so the TF values used here stay readable after return; each call replaces the
            ' previous contents.
            _dtTf_Cgs.Clear()
            _dtTf_Cgs = dtTf_Cgs.Copy()
            dtTf_Cgs.Dispose()

            Return dtReturn
        End Using
    End Function

    ''' <summary>
    ''' 仮上げ線角度計算(極間　横振れ角)
    ''' </summary>
    Public Shared Function CalcKariagejiKinsyaYokohureKaku( _
                ByVal dtKariage As DataTable, _
                ByVal drS01 As DataRow, _
                ByVal drS02 As DataRow, _
                ByVal dtHoseiH As DataTable) As DataTable

        '戻り値用データテーブル
        Using dtReturn As New DataTable
            With dtReturn
                .Columns.Add("鉄塔番号", GetType(String))
                .Columns.Add("V", GetType(Decimal))
                .Columns.Add("H", GetType(Decimal))
                .Columns.Add("η", GetType(Decimal))             '横振れ角(Deg)
            End With

            Dim dblPai As Decimal
            Dim Zmax As Decimal
            Dim Zmin As Decimal
            Dim TdhHosei As Decimal
            Dim TdhHosei2 As Decimal
            Dim Tx1 As Decimal
            Dim Tx2 As Decimal
            Dim dblNenten1 As Decimal           '撚合わせによる損失(1)
            Dim dblNenten2 As Decimal           '撚合わせによる損失(2)
            Dim drRtn As DataRow
            Dim drDenryoku As DataRow           '電力線
            Dim dlw As Decimal                  '電力線重量
            Dim intArea As Integer              '回線数 + 1
            Dim W As Decimal                    '使用金車重量
            Dim j As Integer                    '仮上げ方向　0:一般鉄塔側 , 1:引渡し鉄塔側
            Dim m As Integer                    '仮上げ径間

            Tx1 = 0
            dblNenten1 = 0
            dblNenten2 = 0

            Dim dblV(dtKariage.Rows.Count - 2) As Decimal
            Dim Hin(dtKariage.Rows.Count - 2) As Decimal

            intArea = CInt(drS01("同時仮上げ条数")) + 1
            drDenryoku = DirectCast(drS01("電力線"), DataRow)
            dlw = drDenryoku("重量")
            dblNenten1 = 0
            dblNenten2 = 0
            TdhHosei = 0

            W = drS01("使用金車重量")
            Tx2 = 0
            Tx1 = 0

            j = drS02("仮上げ方向")        '引渡し鉄塔
            m = CInt(drS02("仮上げ開始径間番号")) - 1

            For i As Integer = 0 To dtKariage.Rows.Count - 2
                dblPai = ((CInt(dtKariage.Rows(i)("θ(°)")) + CInt(dtKariage.Rows(i)("θ(’)")) / 60D) * Math.PI) / 180 'ラジアン換算
                Zmax = dtKariage.Rows(i)("S")           '最大スパン
                Zmin = dtKariage.Rows(i + 1)("S")       '最小スパン
                ' Tko of each span takes the place of the TF table used by
                ' CalcKariageGoKinsyaDaitsukeRopeT, and no wind term enters this method.
                Tx1 = dtKariage.Rows(i)("Tko")          '高低差があるときの仮上げ中央部分の一般鉄塔側の水平荷重
                Tx2 = dtKariage.Rows(i + 1)("Tko")      '高低差があるときの仮上げ中央部分の引渡し鉄塔側の水平荷重
                TdhHosei = dtHoseiH.Rows(i)("TdhHoseiH")
                TdhHosei2 = dtHoseiH.Rows(i + 1)("TdhHoseiH")

                dtReturn.Rows.Add()
                dtReturn.Rows(i).Item("鉄塔番号") = dtKariage.Rows(i).Item("鉄塔番号")
                dblV(i) = ClsMy.MyRound((intArea * dlw) * ((Zmax / 2) + (Zmin / 2)), 2, False, "")
                ' This is the same height-difference correction as in the load method, but built
                ' from Tko.
                Hin(i) = ClsMy.MyRound(((intArea * Tx1 * TdhHosei) / Zmax) + ((intArea * Tx2 * -1 * TdhHosei2) / Zmin), 2, False, "")

                ' H holds only the tension components, intArea × (Tx1 + Tx2) × sin(θ/2), so at θ =
                ' 0 both H and η are zero.
                dtReturn.Rows(i)("H") = ClsMy.MyRound(intArea * Tx1 * Math.Sin(dblPai / 2) + intArea * Tx2 * Math.Sin(dblPai / 2), 2, False, "") '線方向外力

                dtReturn.Rows(i)("V") = ClsMy.MyRound(dblV(i) + Hin(i) + W, 2, False, "")
                ' η is |atan(H/V)| in degrees taken from the already rounded H and V, e.g. H = V
                ' gives 45°; V must be non-zero because the Decimal division H/V has no infinity.
                dtReturn.Rows(i)("η") = ClsMy.MyAbs(ClsMy.MyRound(CDec(Math.Atan(CDec(dtReturn.Rows(i)("H")) / CDec(dtReturn.Rows(i)("V")))) * 180 / Math.PI, 2, False, ""))
            Next

            '仮架線方向:引渡し鉄塔，仮上げ開始径間番号:終端径間
            If j = 1 AndAlso m = dtKariage.Rows.Count - 1 Then
                GoTo Skip
            End If

            '仮架線方向:一般鉄塔，仮上げ開始径間番号:0
            If j = 0 AndAlso m = 0 Then
                GoTo Skip
            End If

            '仮上げ開始径間番号:0でない
            If j = 0 AndAlso m <> 0 Then
                ' Zeroing follows the same rule as in the load method, here applied to H, V and η.
                For i As Integer = 0 To m - 1
                    '手前(一般鉄塔)を0にする
                    dtReturn.Rows(i)("H") = 0
                    dtReturn.Rows(i)("V") = 0
                    dtReturn.Rows(i)("η") = 0
                Next
            Else
                For i As Integer = m To dtKariage.Rows.Count - 2
                    '後ろ(引渡し鉄塔)を0にする
                    dtReturn.Rows(i)("H") = 0
                    dtReturn.Rows(i)("V") = 0
                    dtReturn.Rows(i)("η") = 0
                Next
            End If

Skip:

            drRtn = dtReturn.NewRow
            drRtn("鉄塔番号") = "(D)"
            dtReturn.Rows.InsertAt(drRtn, 0)
            dtReturn.Rows.Add("(E)")

            Return dtReturn
        End Using
    End Function

    ''' <summary>
    ''' カテナリー計算式(極間　横振れ角)
    ''' </summary>
    Public Shared Function CalcKatenaryKinsyaYHureKaku( _
                ByVal dtKariage As DataTable, _
                ByVal drS01 As DataRow, _
                ByVal drS02 As DataRow, _
                ByVal dtHoseiH As DataTable) As DataTable

        Dim αfd As Decimal              '仮上げ線角度①(Deg)
        Dim αfd_Rad As Decimal
        Dim αfe As Decimal              '仮上げ線角度②(Deg)
        Dim αfe_Rad As Decimal
        Dim α As Decimal                '仮上げ線角度①＋②(Deg)
        Dim α_Rad As Decimal
        Dim φ As Decimal                '剛性架線間角度(Deg)
        Dim dblPai As Decimal
        Dim Zmax As Decimal
        Dim Zmin As Decimal
        Dim TdhHoseiHmax As Decimal
        Dim TdhHoseiHmin As Decimal
        Dim TπTx1 As Decimal
        Dim TπTx2 As Decimal
        Dim dblNenten1 As Decimal
        Dim dblNenten2 As Decimal
        Dim drRtn As DataRow
        Dim drDenryoku As DataRow           '電力線
        Dim dlw As Decimal    '電力線重量
        Dim intArea As Integer   '回線数 + 1
        Dim W As Decimal                    '使用金車重量
        Dim j As Integer                    '仮上げ方向 0:一般鉄塔側 , 1:引渡し鉄塔側
        Dim m As Integer                    '仮上げ開始径間番号

        Using dtReturn As New DataTable

            With dtReturn
                .Columns.Add("鉄塔番号", GetType(String))
                .Columns.Add("αd", GetType(Decimal))
                .Columns.Add("αe", GetType(Decimal))
                .Columns.Add("α", GetType(Decimal))
                .Columns.Add("φ", GetType(Decimal))
            End With

            αfd = 0
            α_Rad = 0
            αfe = 0
            intArea = CInt(drS01("同時仮上げ条数")) + 1
            drDenryoku = DirectCast(drS01("電力線"), DataRow)
            dlw = drDenryoku("重量")    'kgf/mm2
            dblNenten1 = 0
            dblNenten2 = 0
            TdhHoseiHmax = 0

            W = drS01("使用金車重量")   ' (kgf)
            TπTx2 = 0
            TπTx1 = 0

            j = drS02("仮上げ方向")        '引渡し鉄塔
            m = CInt(drS02("仮上げ開始径間番号")) - 1

            For i As Integer = 0 To dtKariage.Rows.Count - 2
                dblPai = ((CInt(dtKariage.Rows(i)("θ(°)")) + CInt(dtKariage.Rows(i)("θ(’)")) / 60D) * Math.PI) / 180 'ラジアン換算
                Zmax = dtKariage.Rows(i)("S")           '最大スパン
                Zmin = dtKariage.Rows(i + 1)("S")       '最小スパン
                ' Tko of the spans on either side is the horizontal tension used to get each
                ' line's slope at the tower.
                TπTx1 = dtKariage.Rows(i)("Tko")            'πTx1
                TπTx2 = dtKariage.Rows(i + 1)("Tko")
                TdhHoseiHmax = dtHoseiH.Rows(i)("TdhHoseiH")
                TdhHoseiHmin = dtHoseiH.Rows(i + 1)("TdhHoseiH")

                dtReturn.Rows.Add()
                dtReturn.Rows(i).Item("鉄塔番号") = dtKariage.Rows(i).Item("鉄塔番号")
                ' Angles are filled only for non-zero tensions: if Tko of row i is 0 all four
                ' columns stay DBNull, and if only Tko of row i+1 is 0 just αd is set, unless the
                ' zeroing below overwrites them.
                If TπTx1 <> 0 Then
                    ' αd = atan(dlw·S/2/T + TdhHoseiH/S) without intArea, e.g. dlw 1.5, Zmax 300,
                    ' Tx1 1000 and TdhHoseiH 30 give atan(0.225 + 0.1) ≈ 18.01°.
                    dtReturn.Rows(i).Item("αd") = ClsMy.MyRound(Math.Atan((((dlw * Zmax) / 2) / TπTx1) + (TdhHoseiHmax / Zmax)) * 180 / Math.PI, 2, False, "") '(Deg)
                    If TπTx2 <> 0 Then
                        ' αe mirrors αd on span i+1 but subtracts the TdhHoseiH/S term instead of
                        ' adding it.
                        dtReturn.Rows(i).Item("αe") = ClsMy.MyRound(Math.Atan((((dlw * Zmin) / 2) / TπTx2) - (TdhHoseiHmin / Zmin)) * 180 / Math.PI, 2, False, "") '(Deg)
                        ' α is the sum of the already rounded αd and αe, and the radian values
                        ' below are derived from these rounded degrees.
                        dtReturn.Rows(i).Item("α") = CDec(dtReturn.Rows(i).Item("αd")) + CDec(dtReturn.Rows(i).Item("αe"))  '(Deg)
                        α_Rad = CDec(dtReturn.Rows(i).Item("α")) * Math.PI / 180   'Deg→Radian
                        αfd_Rad = CDec(dtReturn.Rows(i).Item("αd")) * Math.PI / 180
                        αfe_Rad = CDec(dtReturn.Rows(i).Item("αe")) * Math.PI / 180
                        '剛性架線間の角度(Deg)
                        dtReturn.Rows(i).Item("φ") = Math.Cos(α_Rad) - (Math.Sin(dblPai / 2) ^ 2) * ((Math.Cos(α_Rad)) + (Math.Cos(αfd_Rad - αfe_Rad)))
                        ' The φ cell serves as scratch. The previous line stores c = cos α −
                        ' sin²(θ/2)(cos α + cos(αd − αe)) as Decimal, and atan(√(1/c² − 1)) equals
                        ' acos(|c|), so φ lies between 0° and 90°. At θ = 0, c = cos α and φ = α
                        ' for α ≤ 90°. The root needs c non-zero with |c| ≤ 1.
                        dtReturn.Rows(i).Item("φ") = Math.Atan((((1 / (CDec(dtReturn.Rows(i).Item("φ")) ^ 2)) - 1) ^ 0.5))
                        ' Only φ is rounded after its trigonometry, since it is converted to
                        ' degrees as the final step.
                        dtReturn.Rows(i).Item("φ") = ClsMy.MyRound(CDec(dtReturn.Rows(i).Item("φ")) * 180 / Math.PI, 2, False, "")  'Radian→Deg
                    End If
                End If
            Next

            '仮架線方向:引渡し鉄塔，仮上げ開始径間番号:終端径間
            If j = 1 AndAlso m = dtKariage.Rows.Count - 1 Then
                GoTo Skip
            End If

            '仮架線方向:一般鉄塔，仮上げ開始径間番号:0
            If j = 0 AndAlso m = 0 Then
                GoTo Skip
            End If

            '仮上げ開始径間番号:0でない
            If j = 0 AndAlso m <> 0 Then
                ' Zeroing writes 0 even into rows whose angles were left empty by the Tko checks
                ' above.
                For i As Integer = 0 To m - 1
                    '手前(一般鉄塔)を0にする
                    dtReturn.Rows(i).Item("αd") = 0
                    dtReturn.Rows(i).Item("αe") = 0
                    dtReturn.Rows(i).Item("α") = 0
                    dtReturn.Rows(i).Item("φ") = 0
                Next
            Else
                For i As Integer = m To dtKariage.Rows.Count - 2
                    dtReturn.Rows(i).Item("αd") = 0
                    dtReturn.Rows(i).Item("αe") = 0
                    dtReturn.Rows(i).Item("α") = 0
                    dtReturn.Rows(i).Item("φ") = 0
                Next
            End If

Skip:
            ' The (D) and (E) rows frame the table as in the other two methods, leaving the angle
            ' columns empty.
            drRtn = dtReturn.NewRow
            drRtn("鉄塔番号") = "(D)"
            dtReturn.Rows.InsertAt(drRtn, 0)
            dtReturn.Rows.Add("(E)")

            Return dtReturn
        End Using
    End Function

End Class
