' Builds per-tower angle and load tables for a wire passing a run of towers, from the spans and
' turn angles θ in dtSylerex and the tensions kept in the shared tables _dtTohE and _dtToh_Cgs.
' CalcKatenaryKSessyokuKaku is the entry point. It sizes four position-by-tower matrices and fills
' one cell per tower l and pulling position k, picking a helper by how l compares with k. It then
' folds each tower's cells down to extremes with CalcKatenarySub1 and CalcKatenarySub2, keeps the
' tables in shared fields and returns a copy of the result. CalcTsukesenTsuukajiEKYK separately
' fills vertical load, horizontal load and swing angle cells from the same span and tension data.
Partial Public Class ClsCalc

#Region "                                           変数定義"
#End Region

#Region "                                       設定腕金　懸垂がいし強度計算"

#Region "設定腕金：通過時(軸断面法DataTable作成)"


  ''' <summary>
  ''' Fills cell (i, j) of the vertical load, horizontal load and swing angle tables for tower row
  ''' i, using span S of row i and row i+1; dtSylerex, dtHhosei and _dtTohE must each have a row
  ''' i+1.
  ''' </summary>
  Private Shared Sub CalcTsukesenTsuukajiEKYK(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal drS03 As DataRow _
                                  , ByVal dtHhosei As DataTable, ByVal hwWeight As Decimal, ByVal twWeightSum As Decimal, ByVal i As Integer, ByVal j As Integer _
                                  , ByRef dtVt As DataTable, ByRef dtHt As DataTable, ByRef dtIt As DataTable, ByRef dtV As DataTable, ByRef dtY As DataTable, ByRef dtI As DataTable)
    Dim gw As Decimal
    Dim dokusenIwClass As Integer
    Dim tdhHoseiH1 As Decimal = CDec(dtHhosei.Rows(i)!TdhHoseiH)
    Dim tdhHoseiH2 As Decimal = CDec(dtHhosei.Rows(i + 1)!TdhHoseiH)
    Dim kinsyaWeight As Decimal
    Dim sitaKaku As Decimal
    Dim s1 As Decimal = CDec(dtSylerex.Rows(i)!S)
    Dim s2 As Decimal = CDec(dtSylerex.Rows(i + 1)!S)
    kinsyaWeight = CDec(drS03("使用金車重量"))
    gw = CDec(drS03("Cウェイト+延線ヨーク等重量"))
    ' Unit weight from the second wire row; only the final branch below uses it.
    Dim tw As Decimal = CDec(DtWirePLData(dtS02).Rows(1)!WD単位重量)

    dokusenIwClass = CInt(drS03("同時延線条数"))
    ' Degrees plus minutes/60, turned into radians; CInt rounds each part to a whole number first.
    ' For 30° 30' this gives 30.5° ≈ 0.5323 rad.
    sitaKaku = (CDec(CInt(dtSylerex.Rows(i)("θ(°)"))) + CDec(CInt(dtSylerex.Rows(i)("θ(’)"))) / 60) * Math.PI / 180

    ' Two wire rows with two lines drawn together: both the weight and the tension terms are
    ' multiplied by dokusenIwClass.
    If dtS02.Rows.Count = 2 AndAlso dokusenIwClass = 2 Then
      Dim s1v As Decimal
      Dim s1h As Decimal

      ' Weight carried over half of each adjoining span, e.g. twWeightSum 10, s1 300, s2 200 gives
      ' 10*(150+100)=2500, doubled to 5000.
      s1h = dokusenIwClass * twWeightSum * (s1 / 2 + s2 / 2)

      ' Vertical share of the tensions: back-span tension times its height correction over its
      ' span, minus the same term for the ahead span.
      s1v = dokusenIwClass * ((CDec(_dtTohE.Rows(i)!Toh1) * tdhHoseiH1 / s1) + (CDec(_dtTohE.Rows(i + 1)!Toh1) * -1 * tdhHoseiH2 / s2))

      dtVt.Rows(i)(j) = s1h + s1v + kinsyaWeight

      ' Horizontal pull from the line's turn: each tension times sin(θ/2). With θ = 60° and both
      ' tensions 1000 this is 1000*0.5*2 = 1000, then doubled.
      dtHt.Rows(i)(j) = dokusenIwClass * (CDec(_dtTohE.Rows(i)!Toh1) * Math.Sin(sitaKaku / 2) + _
                                          CDec(_dtTohE.Rows(i + 1)!Toh1) * Math.Sin(sitaKaku / 2))
      ' Swing angle in degrees from atan(horizontal / vertical).
      dtIt.Rows(i)(j) = Math.Atan(CDec(dtHt.Rows(i)(j)) / CDec(dtVt.Rows(i)(j))) * 180 / Math.PI

      ' dtV, dtY and dtI receive the same values as dtVt, dtHt and dtIt.
      dtV.Rows(i)(j) = dtVt.Rows(i)(j)
      dtY.Rows(i)(j) = dtHt.Rows(i)(j)
      dtI.Rows(i)(j) = dtIt.Rows(i)(j)

    ElseIf (dtS02.Rows.Count = 3 OrElse dtS02.Rows.Count = 4) AndAlso CInt(drS03("金車種別")) = 1 Then

      ' Three or four wire rows with 金車種別 = 1: weight uses twWeightSum with no line-count
      ' multiplier, and the tensions of each wire row are summed instead.
      Dim wj As Decimal = twWeightSum * (s1 / 2 + s2 / 2)
      Dim s1v As Decimal
      Dim vjv As Decimal
      Dim s1y As Decimal

      s1v = 0
      s1y = 0

      ' Toh3 is added only for four rows; Toh2 and Toh1 are always added.
      If dtS02.Rows.Count <> 3 Then
        s1v = s1v + (CDec(_dtTohE.Rows(i)!Toh3) * tdhHoseiH1 / s1) + (CDec(_dtTohE.Rows(i + 1)!Toh3) * -1 * tdhHoseiH2 / s2)
        s1y = s1y + CDec(_dtTohE.Rows(i)!Toh3) * Math.Sin(sitaKaku / 2) + _
                    CDec(_dtTohE.Rows(i + 1)!Toh3) * Math.Sin(sitaKaku / 2)
      End If

      s1v = s1v + (CDec(_dtTohE.Rows(i)!Toh2) * tdhHoseiH1 / s1) + (CDec(_dtTohE.Rows(i + 1)!Toh2) * -1 * tdhHoseiH2 / s2)
      s1y = s1y + CDec(_dtTohE.Rows(i)!Toh2) * Math.Sin(sitaKaku / 2) + _
                  CDec(_dtTohE.Rows(i + 1)!Toh2) * Math.Sin(sitaKaku / 2)
      s1v = s1v + (CDec(_dtTohE.Rows(i)!Toh1) * tdhHoseiH1 / s1) + (CDec(_dtTohE.Rows(i + 1)!Toh1) * -1 * tdhHoseiH2 / s2)
      s1y = s1y + CDec(_dtTohE.Rows(i)!Toh1) * Math.Sin(sitaKaku / 2) + _
                  CDec(_dtTohE.Rows(i + 1)!Toh1) * Math.Sin(sitaKaku / 2)

      vjv = s1v
      dtVt.Rows(i)(j) = wj + vjv + kinsyaWeight
      dtHt.Rows(i)(j) = s1y
      dtIt.Rows(i)(j) = Math.Atan(CDec(dtHt.Rows(i)(j)) / CDec(dtVt.Rows(i)(j))) * 180 / Math.PI

      dtV.Rows(i)(j) = dtVt.Rows(i)(j)
      dtY.Rows(i)(j) = dtHt.Rows(i)(j)
      dtI.Rows(i)(j) = dtIt.Rows(i)(j)

    Else
      'それ以外
      Dim s1v As Decimal
      ' Any other case uses the single weight tw and only the Toh1 tension.
      Dim s1w As Decimal = tw * (s1 / 2 + s2 / 2)
      s1v = CDec(_dtTohE.Rows(i)!Toh1) * tdhHoseiH1 / s1 + _
            CDec(_dtTohE.Rows(i + 1)!Toh1) * -1 * tdhHoseiH2 / s2

      dtHt.Rows(i)(j) = CDec(_dtTohE.Rows(i)!Toh1) * Math.Sin(sitaKaku / 2) + _
                        CDec(_dtTohE.Rows(i + 1)!Toh1) * Math.Sin(sitaKaku / 2)
      dtVt.Rows(i)(j) = s1w + s1v + kinsyaWeight

      dtIt.Rows(i)(j) = Math.Atan(CDec(dtHt.Rows(i)(j)) / CDec(dtVt.Rows(i)(j))) * 180 / Math.PI

      dtV.Rows(i)(j) = dtVt.Rows(i)(j)
      dtY.Rows(i)(j) = dtHt.Rows(i)(j)
      dtI.Rows(i)(j) = dtIt.Rows(i)(j)
    End If

  End Sub

  ''' <summary>
  ''' For each pulling position k (0 to row count, inclusive) and each tower l, stores contact
  ''' angles per position, then keeps the extremes per tower. The result has a "(D)" row first and
  ''' an "(E)" row last, so its rows sit one below dtSylerex's.
  ''' </summary>
  Public Shared Function CalcKatenaryKSessyokuKaku(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable _
                                     , ByVal drS03 As DataRow, ByVal dtHhosei As DataTable) As DataTable

    Dim dr As DataRow
    Dim dtKkkskAr As DataTable
    Dim dtKkkskAr1 As DataTable
    Dim dtKkkskAr2 As DataTable
    Dim dtKkkskFi As DataTable
    Dim dtKatenaryKSessyokuKaku As New DataTable
    Dim dtskSub As New DataTable

    dtKkkskAr1 = New DataTable
    dtKkkskAr2 = New DataTable
    dtKkkskAr = New DataTable
    dtKkkskFi = New DataTable

    ' aw (wire row 0) is passed to the pull-wire helper as its unit weight; hw (wire row 1) goes
    ' to the other helper.
    Dim tbWireP As DataTable = DtWirePLData(dtS02)
    Dim aw As Decimal = CDec(tbWireP.Rows(0)!WD単位重量)
    Dim hw As Decimal = CDec(tbWireP.Rows(1)!WD単位重量)

    'dtKatenaryKSessyokuKakuの定義
    dtKatenaryKSessyokuKaku.Columns.Add("No", GetType(String))
    ' After the second pass, ARH, ARH1, ARH2 and FIH hold extremes over positions with l >= k, and
    ' ART, ART1, ART2 and FIT hold extremes over positions with l < k-1.
    dtKatenaryKSessyokuKaku.Columns.Add("ARH1", GetType(Decimal))
    dtKatenaryKSessyokuKaku.Columns.Add("ARH2", GetType(Decimal))
    dtKatenaryKSessyokuKaku.Columns.Add("ARH", GetType(Decimal))
    dtKatenaryKSessyokuKaku.Columns.Add("FIH", GetType(Decimal))
    dtKatenaryKSessyokuKaku.Columns.Add("ART1", GetType(Decimal))
    dtKatenaryKSessyokuKaku.Columns.Add("ART2", GetType(Decimal))
    dtKatenaryKSessyokuKaku.Columns.Add("ART", GetType(Decimal))
    dtKatenaryKSessyokuKaku.Columns.Add("FIT", GetType(Decimal))

    'dtskSubの定義
    dtskSub.Columns.Add("ARS1", GetType(Decimal))
    dtskSub.Columns.Add("ARS2", GetType(Decimal))
    dtskSub.Columns.Add("ARS", GetType(Decimal))
    dtskSub.Columns.Add("FIS", GetType(Decimal))

    'dtKkkskARFIの定義
    Dim startRow As Integer = 0
    ' k runs from 0 to N inclusive, so each matrix gets N+1 columns named "0" to "N". Its N-1 rows
    ' (l = 0 to N-2) are added only while k = 0, and later k reuse them.
    For k As Integer = startRow To dtSylerex.Rows.Count
      dtKkkskAr1.Columns.Add(k.ToString)
      dtKkkskAr2.Columns.Add(k.ToString)
      dtKkkskAr.Columns.Add(k.ToString)
      dtKkkskFi.Columns.Add(k.ToString)

      For l As Integer = 0 To dtSylerex.Rows.Count - 2

        If k = 0 Then
          dtKatenaryKSessyokuKaku.Rows.Add("", 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D)
          dtskSub.Rows.Add(0D, 0D, 0D, 0D)

          dtKkkskAr1.Rows.Add()
          dtKkkskAr2.Rows.Add()
          dtKkkskAr.Rows.Add()
          dtKkkskFi.Rows.Add()

        End If
        If l <> dtSylerex.Rows.Count Then
          dtKatenaryKSessyokuKaku.Rows(l)("No") = dtSylerex.Rows(l)!鉄塔番号
        End If

        ' The cell (l, k) is handled by a helper chosen by l's position: the connection point when
        ' l = k-1, an already strung tower when l < k-1, and the pull wire when l >= k.
        If l = k - 1 Then
          'I=i+1
          CalcSetsuzokutenTsuukajiKKKSK(dtSylerex, dtS02, drS03, dtHhosei, aw, hw, l, k, dtskSub, dtKkkskAr1, dtKkkskAr2, dtKkkskAr, dtKkkskFi)
        ElseIf l < k - 1 Then
          '相(I=i+1-n～i-1)のとき
          CalcTsukesenTsuukajiKKKSK(dtSylerex, dtS02, drS03, dtHhosei, hw, l, k, dtKatenaryKSessyokuKaku, dtKkkskAr1, dtKkkskAr2, dtKkkskAr, dtKkkskFi)
        Else
          '引き込みワイヤーのとき
          CalcHikiWireTsuukajiKKKSK(dtSylerex, drS03, dtHhosei, l, k, aw, dtKatenaryKSessyokuKaku, dtKkkskAr1, dtKkkskAr2, dtKkkskAr, dtKkkskFi)
        End If
      Next
    Next

    ' Second pass with the same split; cells with l = i-1 are skipped, so connection-point results
    ' never reach the summary row.
    For i As Integer = 0 To dtSylerex.Rows.Count

      For l As Integer = 0 To dtSylerex.Rows.Count - 2

        If l <> i - 1 Then
          If l < i - 1 Then
            ' Sub1 updates the ART and FIT columns for towers behind the connection point; Sub2
            ' updates ARH and FIH for the rest.
            CalcKatenarySub1(dtKatenaryKSessyokuKaku, dtKkkskAr, dtKkkskAr1, dtKkkskAr2, dtKkkskFi, l, i)
          Else
            CalcKatenarySub2(dtKatenaryKSessyokuKaku, dtKkkskAr, dtKkkskAr1, dtKkkskAr2, dtKkkskFi, l, i)
          End If
        End If

      Next
    Next

    ' Inserting "(D)" first moves every tower row down by one. With "(E)" last, the result has N+1
    ' rows.
    dr = dtKatenaryKSessyokuKaku.NewRow
    dr("No") = "(D)"
    dtKatenaryKSessyokuKaku.Rows.InsertAt(dr, 0)
    dtKatenaryKSessyokuKaku.Rows.Add("(E)")

    _dtKatenaryKSessyokuKaku = dtKatenaryKSessyokuKaku
    dtKatenaryKSessyokuKaku.Dispose()
    dtskSub.Dispose()

    _dtKkkskAr1 = dtKkkskAr1 : dtKkkskAr1.Dispose()
    _dtKkkskAr2 = dtKkkskAr2 : dtKkkskAr2.Dispose()
    _dtKkkskAr = dtKkkskAr : dtKkkskAr.Dispose()
    _dtKkkskFi = dtKkkskFi : dtKkkskFi.Dispose()

    ' Returns a copy, so changes made by the caller do not reach _dtKatenaryKSessyokuKaku.
    Return _dtKatenaryKSessyokuKaku.Copy

  End Function

  Private Shared Sub CalcKatenarySub1(ByRef dtKatenary As DataTable, ByRef dtAr As DataTable, ByRef dtAr1 As DataTable, ByRef dtAr2 As DataTable _
                                      , ByRef dtFi As DataTable, ByVal i As Integer, ByVal j As Integer)

    Dim tmpArt As Decimal
    Dim tmpArt1 As Decimal

    tmpArt1 = 0
    ' DBNull reads as 0 on both sides of each comparison in this method.
    If dtKatenary.Rows(i)("ART") IsNot DBNull.Value Then
      tmpArt1 = CDec(dtKatenary.Rows(i)("ART"))
    End If
    tmpArt = 0
    If dtAr.Rows(i)(j) IsNot DBNull.Value Then
      tmpArt = CDec(dtAr.Rows(i)(j))
    End If

    ' When the stored ART is larger than column j's value, ART1 and ART2 are taken from column j.
    If tmpArt1 > tmpArt Then
      dtKatenary.Rows(i)!ART1 = dtAr1.Rows(i)(j)
      dtKatenary.Rows(i)!ART2 = dtAr2.Rows(i)(j)
    End If

    Dim tmpFi As Decimal
    Dim tmpFit As Decimal

    tmpFit = 0
    If dtKatenary.Rows(i)!FIT IsNot DBNull.Value Then
      tmpFit = CDec(dtKatenary.Rows(i)!FIT)
    End If
    tmpFi = 0
    If dtFi.Rows(i)(j) IsNot DBNull.Value Then
      tmpFi = CDec(dtFi.Rows(i)(j))
    End If

    ' FIT keeps the largest value seen across positions.
    If tmpFit < tmpFi Then
      dtKatenary.Rows(i)!FIT = dtFi.Rows(i)(j)
    End If

  End Sub

  Private Shared Sub CalcKatenarySub2(ByRef dtKatenary As DataTable, ByRef dtAr As DataTable, ByRef dtAr1 As DataTable, ByRef dtAr2 As DataTable _
                                      , ByRef dtFi As DataTable, ByVal i As Integer, ByVal j As Integer)

    Dim tmpAr As Decimal
    Dim tmpArh As Decimal

    tmpArh = 0
    If dtKatenary.Rows(i)("ARH") IsNot DBNull.Value Then
      tmpArh = CDec(dtKatenary.Rows(i)("ARH"))
    End If
    tmpAr = 0
    If dtAr.Rows(i)(j) IsNot DBNull.Value Then
      tmpAr = CDec(dtAr.Rows(i)(j))
    End If
    ' ARH keeps the smallest value together with its two parts. For example, a stored 12.5 against
    ' 10.2 in column j becomes 10.2.
    If tmpArh > tmpAr Then
      dtKatenary.Rows(i)("ARH") = dtAr.Rows(i)(j)
      dtKatenary.Rows(i)("ARH1") = dtAr1.Rows(i)(j)
      dtKatenary.Rows(i)("ARH2") = dtAr2.Rows(i)(j)
    End If

    Dim tmpFi As Decimal
    Dim tmpFih As Decimal

    tmpFih = 0
    If dtKatenary.Rows(i)("FIH") IsNot DBNull.Value Then
      tmpFih = CDec(dtKatenary.Rows(i)("FIH"))
    End If
    tmpFi = 0
    If dtFi.Rows(i)(j) IsNot DBNull.Value Then
      tmpFi = CDec(dtFi.Rows(i)(j))
    End If
    ' FIH keeps the largest value seen across positions.
    If tmpFih < tmpFi Then
      dtKatenary.Rows(i)("FIH") = dtFi.Rows(i)(j)
    End If

  End Sub

#End Region

#Region "引き込みワイヤー通過時(軸断面法DataTable作成)"
  Private Shared Sub CalcHikiWireTsuukajiKKKSK(ByVal dtSylerex As DataTable, ByVal drS03 As DataRow _
                                              , ByVal dtHhosei As DataTable, ByVal i As Integer, ByVal j As Integer, ByVal hwWeight As Decimal _
                                              , ByRef dtKatenary As DataTable, ByRef dtAr1 As DataTable, ByRef dtAr2 As DataTable, ByRef dtAr As DataTable, ByRef dtFi As DataTable)

    Dim arh As Decimal

    Dim tdhHoseiH1 As Decimal = CDec(dtHhosei.Rows(i)!TdhHoseiH)
    Dim tdhHoseiH2 As Decimal = CDec(dtHhosei.Rows(i + 1)!TdhHoseiH)

    Dim sitaKaku As Decimal
    Dim s1 As Decimal = CDec(dtSylerex.Rows(i)!S)
    Dim s2 As Decimal = CDec(dtSylerex.Rows(i + 1)!S)

    Dim gSBuka As Decimal
    gSBuka = 0
    ' A missing back-span tension reads as 0; the ahead-span tension below is read the same way.
    If _dtToh_Cgs.Rows(i)(j) IsNot DBNull.Value Then
      gSBuka = CDec(_dtToh_Cgs.Rows(i)(j))
    End If

    Dim s1p As Decimal
    s1p = 0
    If _dtToh_Cgs.Rows(i + 1)(j) IsNot DBNull.Value Then
      s1p = CDec(_dtToh_Cgs.Rows(i + 1)(j))
    End If

    sitaKaku = (CDec(CInt(dtSylerex.Rows(i)("θ(°)"))) + CDec(CInt(dtSylerex.Rows(i)("θ(’)"))) / 60) * Math.PI / 180

    ' ARH1 adds the sag slope w*s/(2T) to the height-correction slope h/s for the back span; ARH2
    ' subtracts the correction for the ahead span. For example, w = 2, s1 = 300, T = 3000 and h1 =
    ' 30 give 0.1 + 0.1 = 0.2, so ARH1 ≈ 11.31°. Both values pass through ClsMy.MyRound with 2 as
    ' its digits argument.
    dtKatenary.Rows(i)!ARH1 = ClsMy.MyRound(CDec((Math.Atan(hwWeight * s1 / 2 / gSBuka + tdhHoseiH1 / s1)) * 180 / Math.PI), 2, False, "")
    dtKatenary.Rows(i)!ARH2 = ClsMy.MyRound(CDec((Math.Atan(hwWeight * s2 / 2 / s1p - tdhHoseiH2 / s2)) * 180 / Math.PI), 2, False, "")
    ' The total is built from the rounded ARH1 and ARH2 read back from the row, not from the
    ' unrounded values.
    dtKatenary.Rows(i)!ARH = ClsMy.MyRound(CDec(dtKatenary.Rows(i)!ARH1) + CDec(dtKatenary.Rows(i)!ARH2), 2, False, "")
    arh = CDec(dtKatenary.Rows(i)!ARH) * Math.PI / 180

    Dim arh1 As Decimal = CDec(dtKatenary.Rows(i)!ARH1)
    Dim arh2 As Decimal = CDec(dtKatenary.Rows(i)!ARH2)

    ' atan(sqrt(1/c²-1)) equals acos(c) for c in (0,1]. With θ = 0 the term c is cos(ARH), so FIH
    ' equals ARH; a wider turn lowers c while the cosines are positive, which raises FIH.
    dtKatenary.Rows(i)!FIH = ClsMy.MyRound(CDec(Math.Atan((1 / (Math.Cos(arh) - Math.Sin(sitaKaku / 2) ^ 2 * (Math.Cos(arh) + Math.Cos((arh1 - arh2) * Math.PI / 180))) ^ 2 - 1) ^ 0.5) * 180 / Math.PI), 2, False, "")

    ' The same values are stored at (i, j) in the matrices so the second pass can compare them
    ' across positions.
    dtAr1.Rows(i)(j) = dtKatenary.Rows(i)!ARH1
    dtAr2.Rows(i)(j) = dtKatenary.Rows(i)!ARH2
    dtAr.Rows(i)(j) = dtKatenary.Rows(i)!ARH
    dtFi.Rows(i)(j) = dtKatenary.Rows(i)!FIH

  End Sub
#End Region

#End Region

End Class
