' Computes a corrected height per span, then two tension tables built from it.
' SupportPointCorrectKariage shifts each span's H by the arm lengths chosen by 仮上げアーム.
' CalcKariageT derives a tension at the observed span from its sag and the factor MKO, walks back
' to the start span, and propagates Ts1/Ts2 per support point into the shared _dtTs.
' CalcKariageSuiheiT reads _dtTs and solves a quadratic per span for the horizontal tension Tko,
' stored in _dtSuiheiTChido. In both stages 仮上げ方向 picks the forward (DtoE) or mirrored (EtoD)
' walk, so CalcKariageT must run before CalcKariageSuiheiT with the same dtHoseiH.
Partial Public Class ClsCalc

#Region "載量計算テーブル作成"
    ''' <summary>
    ''' Returns one TdhHoseiH value per row of dtKariage, each being that span's H shifted by the
    ''' arm lengths selected by 仮上げアーム: "0" uses L1+L2+L3, "1" L2+L3, "2" L3, "3" none. With 支持点高低差
    ''' "0" only the first and last entries are shifted, with "1" every entry is, and any other flag
    ''' value returns an empty table.
    ''' </summary>
    Public Shared Function SupportPointCorrectKariage(ByVal dtKariage As DataTable, ByVal dr01 As DataRow, ByVal dr02 As DataRow) As DataTable


        Using dtHoseiH = New DataTable
            '補正サグテーブル作成用テーブル
            dtHoseiH.Columns.Add("TdhHoseiH", GetType(Decimal))

            Dim ret As DataTable

            Dim L1 As Decimal = 0 ' L1：支持点とクランプポイントとの距離
            Dim L2 As Decimal = 0
            Dim L3 As Decimal = 0
            Dim Kh1 As Decimal = 0
            Dim Kh2 As Decimal = 0
            Dim Kh3 As Decimal = 0
            Dim i As Integer = 0 '基本は始点側から終点側へ
            ' Last row index, used only in the "0" branch to overwrite the end entry.
            Dim iMax As Integer = dtKariage.Rows.Count - 1

            If dr01("支持点高低差").ToString = "0" Then

                '始点側上方
                Dim K1H As Decimal = 0
                Dim K2H As Decimal = 0
                '終点側上方
                Dim K1L As Decimal = 0
                Dim K2L As Decimal = 0
                ' Every span starts from its raw H so the inner spans keep it; only indices 0 and
                ' iMax are overwritten below.
                For n As Integer = 0 To dtKariage.Rows.Count - 1
                    dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")))
                Next

                Select Case dr02("仮上げアーム").ToString
                    Case "0"
                        K1L = CDec(dtKariage.Rows(0)("L1")) + CDec(dtKariage.Rows(0)("L2")) + CDec(dtKariage.Rows(0)("L3"))
                        ' The end correction reads the second-to-last row (Count-2), so this
                        ' branch needs at least two rows in dtKariage; with one row the index is
                        ' -1 and the lookup throws.
                        K2L = CDec(dtKariage.Rows(dtKariage.Rows.Count - 2)("L1")) + _
                            CDec(dtKariage.Rows(dtKariage.Rows.Count - 2)("L2")) + _
                            CDec(dtKariage.Rows(dtKariage.Rows.Count - 2)("L3"))
                        ' The first span is raised by its own arm length and the last lowered by
                        ' the previous row's, e.g. H0=10 with L1=1, L2=2, L3=3 under arm "0" gives
                        ' K1H=16.
                        K1H = CDec(dtKariage.Rows(0)("H")) + K1L
                        K2H = CDec(dtKariage.Rows(dtKariage.Rows.Count - 1)("H")) - K2L
                    Case "1"
                        K1L = CDec(dtKariage.Rows(0)("L2")) + CDec(dtKariage.Rows(0)("L3"))
                        K2L = CDec(dtKariage.Rows(dtKariage.Rows.Count - 2)("L2")) + _
                            CDec(dtKariage.Rows(dtKariage.Rows.Count - 2)("L3"))
                        K1H = CDec(dtKariage.Rows(0)("H")) + K1L
                        K2H = CDec(dtKariage.Rows(dtKariage.Rows.Count - 1)("H")) - K2L
                    Case "2"
                        K1L = CDec(dtKariage.Rows(0)("L3"))
                        K2L = CDec(dtKariage.Rows(dtKariage.Rows.Count - 2)("L3"))
                        K1H = CDec(dtKariage.Rows(0)("H")) + K1L
                        K2H = CDec(dtKariage.Rows(dtKariage.Rows.Count - 1)("H")) - K2L
                    Case "3"
                        K1H = CDec(dtKariage.Rows(0)("H"))
                        K2H = CDec(dtKariage.Rows(dtKariage.Rows.Count - 1)("H"))
                End Select

                ' i is still 0 here, so these two writes replace the first and last raw H copied
                ' above.
                dtHoseiH.Rows(i)("TdhHoseiH") = K1H
                dtHoseiH.Rows(iMax)("TdhHoseiH") = K2H

            ElseIf dr01("支持点高低差").ToString = "1" Then
                '例1(通常)
                '仮上げする径間の長さCがみるみる長くなり、
                '支持点高さの高低差は無視できることが前提
                For n As Integer = 0 To dtKariage.Rows.Count - 1

                    '始点側長さ
                    Select Case dr02("仮上げアーム").ToString
                        ' Span n gets H(n) plus its own arm length minus that of span n-1; the
                        ' first row has no predecessor and the last row does not add its own.
                        ' Example under arm "0" with every L1+L2+L3=6 and H=10, 12, 8: the results
                        ' are 16, 12 and 2.
                        Case "0"
                            If n = 0 Then
                                L1 = CDec(dtKariage.Rows(n)("L1")) + CDec(dtKariage.Rows(n)("L2")) + CDec(dtKariage.Rows(n)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) + L1)
                            ElseIf n = (dtKariage.Rows.Count - 1) Then
                                Kh1 = CDec(dtKariage.Rows(n - 1)("L1")) + CDec(dtKariage.Rows(n - 1)("L2")) + CDec(dtKariage.Rows(n - 1)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) - Kh1)
                            Else
                                L1 = CDec(dtKariage.Rows(n)("L1")) + CDec(dtKariage.Rows(n)("L2")) + CDec(dtKariage.Rows(n)("L3"))
                                Kh1 = CDec(dtKariage.Rows(n - 1)("L1")) + CDec(dtKariage.Rows(n - 1)("L2")) + CDec(dtKariage.Rows(n - 1)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) + L1 - Kh1)
                            End If

                        Case "1"
                            If n = 0 Then
                                L2 = CDec(dtKariage.Rows(n)("L2")) + CDec(dtKariage.Rows(n)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) + L2)
                            ElseIf n = (dtKariage.Rows.Count - 1) Then
                                Kh2 = CDec(dtKariage.Rows(n - 1)("L2")) + CDec(dtKariage.Rows(n - 1)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) - Kh2)
                            Else
                                L2 = CDec(dtKariage.Rows(n)("L2")) + CDec(dtKariage.Rows(n)("L3"))
                                Kh2 = CDec(dtKariage.Rows(n - 1)("L2")) + CDec(dtKariage.Rows(n - 1)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) + L2 - Kh2)
                            End If
                        Case "2"
                            If n = 0 Then
                                L3 = CDec(dtKariage.Rows(n)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) + L3)
                            ElseIf n = (dtKariage.Rows.Count - 1) Then
                                Kh3 = CDec(dtKariage.Rows(n - 1)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) - Kh3)
                            Else
                                L3 = CDec(dtKariage.Rows(n)("L3"))
                                Kh3 = CDec(dtKariage.Rows(n - 1)("L3"))
                                dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")) + L3 - Kh3)
                            End If
                        ' Arm "3" leaves each H unchanged.
                        Case "3"
                            'すべて0
                            dtHoseiH.Rows.Add(CDec(dtKariage.Rows(n)("H")))
                    End Select
                Next

            End If

            ' The TdhHoseiH column of this table is what CalcKariageT and CalcKariageSuiheiT read
            ' from their dtHoseiH argument.
            ret = dtHoseiH
            Return ret
        End Using
    End Function
#End Region

#Region "CalcKariageT"
    ''' <summary>
    ''' Fills the shared _dtTs with Ts1/Ts2 per support point, where Ts2 is Ts1 multiplied by MKO
    ''' except at the row where the walk starts and at the far end.
    ''' </summary>
    Public Shared Sub CalcKariageT(ByVal dtKariage As DataTable, ByVal drS01 As DataRow, ByVal drS02 As DataRow, ByVal dtHoseiH As DataTable)

        Using dtTs = New DataTable '鉛直径間の補正サグテーブル作成用テーブル
            dtTs.Columns.Add("Ts1", GetType(Decimal))
            dtTs.Columns.Add("Ts2", GetType(Decimal))

            Dim i As Integer = 0
            ' Count+1 zero rows, one more than there are spans, so rows k and k+1 bound span k;
            ' rows the chosen direction never reaches stay 0.
            While i <= dtKariage.Rows.Count

                dtTs.Rows.Add(0, 0) '結果天秤部（0～最大径間）
                i += 1
            End While

            ''''''''''''''''''''''''''''''''''''
            'CalcKariageT(dataGridView7)の Ts1 Ts2 を作成
            ''''''''''''''''''''''''''''''''''''
            If drS02("仮上げ方向").ToString = "0" Then
                ' 仮上げ方向 "0" propagates toward higher rows, "1" toward lower rows; any other value
                ' leaves every Ts at 0.
                CalcKariageTSub_DtoE(dtTs, dtKariage, drS01, drS02, dtHoseiH)
            ElseIf drS02("仮上げ方向").ToString = "1" Then
                CalcKariageTSub_EtoD(dtTs, dtKariage, drS01, drS02, dtHoseiH)
            End If
            ' The previous shared table is cleared before being replaced; the CalcKariageSuiheiT
            ' subs read Ts2 from _dtTs, so this call must come first.
            _dtTs.Clear()
            _dtTs = dtTs
        End Using
    End Sub
    ''' <summary>
    ''' Works back from the observed span KL8 to the start span iak to get the tension there, then
    ''' propagates Ts1/Ts2 from row iak to row Count; span numbers are 1-based, hence the -1 below.
    ''' </summary>
    Private Shared Sub CalcKariageTSub_DtoE(ByRef dtTs As DataTable, ByVal dtKariage As DataTable, ByVal drS01 As DataRow, ByVal drS02 As DataRow, ByVal dtHoseiH As DataTable)
        ''''''''''''''''''''''''''''''''''''''''''''
        '■仮上げ径間重量荷重による仮上げ開始径間の重量荷重による高さのズレ分の同時上昇付き
        '仮上げ方向：A→B
        '仮上げ開始径間より後の径間の負荷の処理およびstringタイプの計算
        '           　<------------
        '　　　③I-----A----G----B-----E----J
        '■図 ━━A-2Tsveの②       同時上昇分

        ' ■変数対比（コード記載の変数:説明=>ドキュメントSpVのの数式での用語）
        'YOSHIZOU :高さのズレ＝>同時上昇分
        'iak::仮上げ開始径間より後の径間の負荷の処理およびstringタイプの計算　○ループ

        Dim A As Decimal
        Dim B As Decimal
        Dim wdr07 As DataRow
        Dim iak As Integer '着目径間より後から
        Dim KL8 As Integer '着目径間 から
        Dim w2 As Decimal '電線重量
        Dim YoshizouUP As Decimal '同時上昇
        Dim Ts1 As Decimal '結果天秤部
        Dim S As Decimal
        Dim MKO As Decimal
        Dim CGS As Decimal
        Dim KariT As Decimal

        iak = CInt(drS02("仮上げ開始径間番号")) - 1
        KL8 = CInt(drS02("仮上げ時(後)観測径間番号")) - 1

        ' 電力線 holds a DataRow whose 重量 is the wire weight w2 used in every term below.
        wdr07 = drS01("電力線")
        w2 = CDec(wdr07("重量"))

        S = CDec(dtKariage.Rows(KL8)("S"))
        YoshizouUP = CDec(dtHoseiH.Rows(KL8)("TdhHoseiH"))
        MKO = CDec(drS02("仮上げ時(後)金車抵抗係数"))

        CGS = CDec(drS02("仮上げ径間緊線張力_CGS")) * CDec(drS02("仮上げ張力/緊線張力"))
        ' A is the parabolic sag w2·S²/(8·CGS) of the observed span, and B adjusts it by that
        ' span's corrected height h as A·(1+h/(4A))²; w2, S and CGS must be nonzero or a division
        ' by zero occurs. Example: w2=1, S=100, CGS=1000, h=0 gives A=B=1.25.
        A = w2 * S ^ 2 / 8 / CGS
        B = A * (1 + YoshizouUP / 4 / A) ^ 2

        ' CGS plus w2·B, scaled by MKO; continuing the example with MKO=1.1, KariT = 1.1 × 1001.25
        ' = 1101.375.
        KariT = MKO * (CGS + B * w2)
        Ts1 = KariT

        Dim i As Integer = KL8
        '着目径間より後のループ
        While i >= iak
            ' Each step back divides out MKO and subtracts w2 times span i's height, from KL8 down
            ' to iak; with KL8=iak and h=0 the example gives 1001.25. If KL8 is below iak the loop
            ' is skipped and Ts1 stays KariT.
            Ts1 = Ts1 / MKO - (w2 * CDec(dtHoseiH.Rows(i)("TdhHoseiH")))
            i -= 1

        End While
        '逆向き追加↓
        ''★'仮上げ先端径間（仮上げスタートした径間）の左右のTS1、TS2を設定
        '●このTS1、TS2はループには無関係　すなわち、'仮上げ開始径間より後の径間の負荷'の処理には無関係
        '仮上げ先端径間（仮上げスタートした径間）の左側TS1、TS2（左側TS1、TS2は右側とは共通の設定対象）　"iak"
        '仮上げ先端径間（仮上げスタートした径間）の右側TS1、TS2（右側TS1、TS2は左側とは共通の設定対象）　"iak - 1"
        '"KL8"とは観測している径間であって、'仮上げ開始径間より後の径間の負荷'とは異なる概念
        '逆向き(Eto D)の計算の仕方と左右対称
        '左側優先の設計　【すなわち、左側を走るループに右側が組み込まれたものである】

        Dim k As Integer = iak
        While k <= dtKariage.Rows.Count

            ' Row iak gets the same value in both columns, so the next row builds on it without
            ' MKO applied.
            If k = iak Then
                dtTs.Rows(iak)("Ts1") = ClsMy.MyRound(Ts1, 2, False, "")
                dtTs.Rows(iak)("Ts2") = ClsMy.MyRound(Ts1, 2, False, "")

            Else

                ' Each later row adds w2 times the previous span's height to the stored, already
                ' rounded Ts2 of row k-1, so rounding carries forward; Ts2 then applies MKO.
                dtTs.Rows(k)("Ts1") = ClsMy.MyRound(CDec(dtTs.Rows(k - 1)("Ts2")) + (w2 * CDec(dtHoseiH.Rows(k - 1)("TdhHoseiH"))), 2, False, "")
                dtTs.Rows(k)("Ts2") = ClsMy.MyRound(MKO * CDec(dtTs.Rows(k)("Ts1")), 2, False, "")

                ' Row Count is the last support point with no span beyond it, so its Ts2 stays
                ' equal to Ts1.
                If k = dtKariage.Rows.Count Then
                    dtTs.Rows(k)("Ts2") = dtTs.Rows(k)("Ts1")
                End If
            End If

            k += 1
        End While
        '逆向き追加↑

    End Sub

    ''' <summary>
    ''' Mirror of CalcKariageTSub_DtoE: the height term enters B with a minus sign, the walk runs
    ''' over spans KL8 through iak, and propagation runs from row iak+1 down to row 0.
    ''' </summary>
    Private Shared Sub CalcKariageTSub_EtoD(ByRef dtTs As DataTable, ByVal dtKariage As DataTable, ByVal drS01 As DataRow, ByVal drS02 As DataRow, ByVal dtHoseiH As DataTable)

        ''''''''''''''''''''''''''''''''''''''''''''
        '■仮上げ径間重量荷重による仮上げ開始径間の重量荷重による高さのズレ分の同時上昇付き
        '仮上げ方向：A→B
        '仮上げ開始径間より後の径間の負荷の処理およびstringタイプの計算
        '           　<------------
        '　　　③I-----A----G----B-----E----J
        '■図 ━━A-2Tsveの②       同時上昇分

        ' ■変数対比（コード記載の変数:説明=>ドキュメントSpVのの数式での用語）
        'YOSHIZOU :高さのズレ＝>同時上昇分
        'iak::仮上げ開始径間より後の径間の負荷の処理およびstringタイプの計算　○ループ

        Dim A As Decimal
        Dim B As Decimal
        Dim wdr07 As DataRow
        Dim iak As Integer '着目径間より後から
        Dim KL8 As Integer '着目径間 から
        Dim w2 As Decimal '電線重量
        Dim YoshizouUP As Decimal '同時上昇
        Dim Ts1 As Decimal '結果天秤部
        Dim S As Decimal
        Dim MKO As Decimal
        Dim CGS As Decimal
        Dim KariT As Decimal

        iak = CInt(drS02("仮上げ開始径間番号")) - 1
        KL8 = CInt(drS02("仮上げ時(後)観測径間番号")) - 1

        wdr07 = drS01("電力線")
        w2 = CDec(wdr07("重量"))

        S = CDec(dtKariage.Rows(KL8)("S"))
        YoshizouUP = CDec(dtHoseiH.Rows(KL8)("TdhHoseiH"))
        MKO = CDec(drS02("仮上げ時(後)金車抵抗係数"))

        CGS = CDec(drS02("仮上げ径間緊線張力_CGS")) * CDec(drS02("仮上げ張力/緊線張力"))
        A = w2 * S ^ 2 / 8 / CGS
        ' Same sag A as in DtoE, but h is subtracted; e.g. A=1.25 with h=1 gives B = 1.25 × (1 −
        ' 0.2)² = 0.8.
        B = A * (1 - YoshizouUP / 4 / A) ^ 2

        KariT = MKO * (CGS + B * w2)
        Ts1 = KariT

        Dim i As Integer = KL8 + 1
        '着目径間より後のループ
        While i <= iak + 1

            ' Walking the other way the height term is added; span i-1 lies between supports i-1
            ' and i, so spans KL8 through iak are covered.
            Ts1 = Ts1 / MKO + (w2 * CDec(dtHoseiH.Rows(i - 1)("TdhHoseiH")))
            i += 1

        End While
        '逆向き追加↓
        ''★'仮上げ先端径間（仮上げスタートした径間）の左右のTS1、TS2を設定
        '●このTS1、TS2はループには無関係　すなわち、'仮上げ開始径間より後の径間の負荷'の処理には無関係
        '仮上げ先端径間（仮上げスタートした径間）の左側TS1、TS2（左側TS1、TS2は右側とは共通の設定対象）　"iak + 1"
        '仮上げ先端径間（仮上げスタートした径間）の右側TS1、TS2（右側TS1、TS2は左側とは共通の設定対象）　"iak"
        '"KL8"とは観測している径間であって、'仮上げ開始径間より後の径間の負荷'とは異なる概念
        '逆向き(Eto D)の計算の仕方と左右対称
        '左側優先の設計　【すなわち、左側を走るループに右側が組み込まれたものである】

        Dim k As Integer = iak + 1
        While k >= 0

            ' Support iak+1 is where this direction starts and takes Ts1 in both columns.
            If k = iak + 1 Then
                dtTs.Rows(iak + 1)("Ts1") = ClsMy.MyRound(Ts1, 2, False, "")
                dtTs.Rows(iak + 1)("Ts2") = ClsMy.MyRound(Ts1, 2, False, "")

            Else

                ' Each lower row subtracts w2 times span k's height from the stored Ts2 of row
                ' k+1, then Ts2 applies MKO.
                dtTs.Rows(k)("Ts1") = ClsMy.MyRound(CDec(dtTs.Rows(k + 1)("Ts2")) - (w2 * CDec(dtHoseiH.Rows(k)("TdhHoseiH"))), 2, False, "")
                dtTs.Rows(k)("Ts2") = ClsMy.MyRound(MKO * CDec(dtTs.Rows(k)("Ts1")), 2, False, "")

                ' Row 0 is the last support reached, so its Ts2 stays equal to Ts1.
                If k = 0 Then
                    dtTs.Rows(k)("Ts2") = dtTs.Rows(k)("Ts1")
                End If
            End If

            k -= 1
        End While
        '逆向き追加↑

    End Sub

#End Region

#Region "CalcKariageSuiheiT"
    ''' <summary>
    ''' Fills one Tko per span, stores the table as the shared _dtSuiheiTChido after clearing the
    ''' old one, and returns it; with any 仮上げ方向 other than "0" or "1" every Tko stays 0.
    ''' </summary>
    Public Shared Function CalcKariageSuiheiT(ByVal dtKariage As DataTable, ByVal drS01 As DataRow, ByVal drS02 As DataRow, ByVal dtHoseiH As DataTable) As DataTable
        Using dtSTC As DataTable = New DataTable '天秤部(Tko)のテーブル作成用テーブル
            dtSTC.Columns.Add("Tko", GetType(Decimal))
            dtSTC.Columns.Add("d", GetType(Decimal))

            Dim i As Integer = 0
            ' Count rows, one per span, unlike the Count+1 support rows of _dtTs.
            While i <= dtKariage.Rows.Count - 1
                dtSTC.Rows.Add(0, 0) 'tko天秤部
                i += 1
            End While

            'CalcKariageT(dataGridView8)の (Tko d) を作成
            If drS02("仮上げ方向").ToString = "0" Then
                CalcKariageSuiheiTSub_DtoE(dtSTC, dtKariage, drS01, drS02, dtHoseiH)
            ElseIf drS02("仮上げ方向").ToString = "1" Then
                CalcKariageSuiheiTSub_EtoD(dtSTC, dtKariage, drS01, drS02, dtHoseiH)
            End If
            _dtSuiheiTChido.Clear()
            _dtSuiheiTChido = dtSTC
            Dim ret As DataTable
            ret = dtSTC

            Return ret
        End Using
    End Function
    ''' <summary>
    ''' ★水平天秤部の計算（DtoE）
    ''' ・仮上げによる新張力TSと初期設定した概略のサグと高さ同時上昇分(サグから仮上げ後の観測径間の縦低差)います連立方程式を用いて
    ''' ・仮定した高さの縦低差=讚S18-S11（仮上げにより上昇する'縦低差）から、高さが縦低差になる水平天秤部（Tko：水平張力）
    ''' ・仮上げした径間の水平天秤部（Tko：水平張力は）同一
    ''' </summary>
    ''' <param name="dtSTC"></param>
    ''' <param name="dtKariage"></param>
    ''' <param name="drS02"></param>
    ''' <param name="drS01"></param>
    ''' <param name="dtHoseiH"></param>
    ''' <remarks></remarks>
    Private Shared Sub CalcKariageSuiheiTSub_DtoE(ByRef dtSTC As DataTable, ByVal dtKariage As DataTable, ByVal drS01 As DataRow, ByVal drS02 As DataRow, ByVal dtHoseiH As DataTable)

        Dim iak As Integer '着目径間より後から
        Dim KL8 As Integer '着目径間 から

        iak = CInt(drS02("仮上げ開始径間番号")) - 1
        KL8 = CInt(drS02("仮上げ時(後)観測径間番号")) - 1
        Dim wdr01 As DataRow = drS01("電力線")
        Dim w2 As Decimal = CDec(wdr01("重量")) '電線重量2013/5/14
        Dim ww As Decimal
        Dim S As Decimal
        Dim Ts1 As Decimal
        Dim Yoshizou1 As Decimal
        ww = 0

        ' Span i starts at support i, so its tension is the Ts2 stored there by
        ' CalcKariageTSub_DtoE; spans before iak keep Tko 0.
        For i As Integer = iak To dtKariage.Rows.Count - 1

            S = CDec(dtKariage.Rows(i)("S"))
            Ts1 = CDec(_dtTs.Rows(i)("Ts2"))
            Yoshizou1 = CDec(dtHoseiH.Rows(i)("TdhHoseiH"))

            ' Tko is the larger root of (2+(h/S)²)·x² − (2·Ts1+w2·h)·x + w2²·S²/4 = 0, whose
            ' discriminant is ww; S must be nonzero. Example: Ts1=1001.25, w2=1, S=100, h=0 gives
            ' ww=3990006.25, √ww=1997.5 and Tko=(2002.5+1997.5)/4=1000.
            ww = 4 * Ts1 ^ 2 + 4 * w2 * Yoshizou1 * Ts1 - 2 * w2 ^ 2 * S ^ 2
            ' With a negative discriminant the numerator becomes w2·√(h²+2S²) over the same
            ' denominator, so no square root of a negative number is taken.
            If ww < 0 Then
                dtSTC.Rows(i)("Tko") = ClsMy.MyRound(w2 * ((Yoshizou1 ^ 2 + 2 * S ^ 2) ^ 0.5) / (4 + 2 * (Yoshizou1 / S) ^ 2), 2, False, "")
            Else
                dtSTC.Rows(i)("Tko") = ClsMy.MyRound(((2 * Ts1 + w2 * Yoshizou1) + ww ^ 0.5) / (4 + 2 * (Yoshizou1 / S) ^ 2), 2, False, "")
            End If

        Next
        '逆向き追加後
        CalcKariageSuiheiTSub2(dtSTC, dtKariage, drS01, drS02, dtHoseiH)
    End Sub


    ''' <summary>
    ''' Mirror of the DtoE sub over spans iak down to 0; spans after iak keep Tko 0.
    ''' </summary>
    Private Shared Sub CalcKariageSuiheiTSub_EtoD(ByRef dtSTC As DataTable, ByVal dtKariage As DataTable, ByVal drS01 As DataRow, ByVal drS02 As DataRow, ByVal dtHoseiH As DataTable)

        Dim iak As Integer '着目径間より後から
        Dim KL8 As Integer '着目径間 から

        iak = CInt(drS02("仮上げ開始径間番号")) - 1
        KL8 = CInt(drS02("仮上げ時(後)観測径間番号")) - 1

        '電線重量を抽出 (2013/5/14)
        Dim wdr01 As DataRow = drS01("電力線")

        Dim w2 As Decimal = CDec(wdr01("重量")) '電線重量2013/5/14

        Dim ww As Decimal
        Dim S As Decimal
        Dim Ts1 As Decimal
        Dim Yoshizou1 As Decimal

        ww = 0

        For i As Integer = iak To 0 Step -1

            S = CDec(dtKariage.Rows(i)("S"))
            ' Walking downward, span i is entered from support i+1, so its tension comes from row
            ' i+1 of _dtTs.
            Ts1 = CDec(_dtTs.Rows(i + 1)("Ts2"))

            ' Negating h lets the same quadratic as in DtoE serve the reversed direction.
            Yoshizou1 = -1 * CDec(dtHoseiH.Rows(i)("TdhHoseiH"))

            ww = 4 * Ts1 ^ 2 + 4 * w2 * Yoshizou1 * Ts1 - 2 * w2 ^ 2 * S ^ 2

            If ww < 0 Then
                dtSTC.Rows(i)("Tko") = ClsMy.MyRound(w2 * ((Yoshizou1 ^ 2 + 2 * S ^ 2) ^ 0.5) / (4 + 2 * (Yoshizou1 / S) ^ 2), 2, False, "")
            Else
                dtSTC.Rows(i)("Tko") = ClsMy.MyRound(((2 * Ts1 + w2 * Yoshizou1) + ww ^ 0.5) / (4 + 2 * (Yoshizou1 / S) ^ 2), 2, False, "")
            End If
        Next
        '逆向き追加後
        CalcKariageSuiheiTSub2(dtSTC, dtKariage, drS01, drS02, dtHoseiH)
    End Sub

#End Region

End Class
