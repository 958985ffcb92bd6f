' Builds the D-rope tension table by computing per-tower loads at every stringing stage and then
' keeping, for each tower, the stage with the largest G load together with its V and H.
' CalcDRopeTension lays out twelve grids with one row per tower i and one column per stage j. Each
' cell goes to the connection-point, attached-wire or pulling-rope calculator, depending on where
' i sits relative to j. A final pass reduces either the attached-wire or the pulling-rope grids
' into the G2, V2 and H2 columns. The results are kept in the shared fields _dtDRopeTension,
' _dtKdrtV, _dtKdrtY and _dtKdrtG. CalcTsukeSenTsuukaji, CalcHikiWireTsuukaji and
' ShijiKouteisaSuiKajyuu are per-cell helpers that write into caller-supplied tables or return a
' corrected SL.
Imports Gslsn08.ClsExcel
Imports Gslsn08.ClsException
Imports Gslsn08.ClsSqlServer
Imports System.Math

Partial Public Class ClsCalc

  ''' <summary>
  ''' Fills four cells at row i, column j: dtVtw for the tension members' own weight, dtVtt for the
  ''' vertical pull from both neighbouring spans, dtVt for their sum plus G03 and A02, and dtV as a
  ''' copy of dtVt. It picks one of three branches from the row count of dtS02, the simultaneous
  ''' line count and the 金車種別 value.
  ''' </summary>
  Private Shared Sub CalcTsukeSenTsuukaji(ByVal dtSylerex As DataTable, _
                                  ByVal dtS02 As DataTable, _
                                  ByVal drs03 As DataRow, _
                                  ByVal dtHhosei As DataTable, _
                                  ByVal hwWeight As Decimal, _
                                  ByVal twWeightSum As Decimal, _
                                  ByVal i As Integer, ByVal j As Integer, _
                                  ByRef dtVtw As DataTable, _
                                  ByRef dtVtt As DataTable, _
                                  ByRef dtVt As DataTable, _
                                  ByRef dtV As DataTable)

    Dim Ln1, Ln2 As Decimal ''電線支持物間長さ(m)
    Dim SL, SR As Decimal ''至近補正項
    Dim G03, A02, c01, WT As Decimal
    Dim c02 As Integer
    Dim d3 As Decimal

    ' Each tower carries half of the span on each side. A weight of 10 with Ln1 = 300 and Ln2 =
    ' 200 gives 10 × (150 + 100) = 2500. Rows i and i + 1 of dtSylerex, dtHhosei and _dtTohE must
    ' exist, and a span of 0 throws on the division.
    Ln1 = CDec(dtSylerex.Rows(i).Item("S"))
    Ln2 = CDec(dtSylerex.Rows(i + 1).Item("S"))

    ' SL and SR come from the same rows i and i + 1 as the spans; the right-hand term is negated.
    ' For example, with Toh1 = 1000 on both sides, SL = 3, Ln1 = 300, SR = 2 and Ln2 = 200, the
    ' tension part is 10 - 10 = 0.
    SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH"))
    SR = CDec(dtHhosei.Rows(i + 1).Item("TdhHoseiH"))

    ' G03 and A02 are added unchanged to the total in every branch.
    G03 = CDec(drs03.Item("使用金車重量")) 'ヨーク重量

    A02 = CDec(drs03.Item("アーム負担作業員重量")) 'アーム作業員重量
    c01 = CDec(drs03.Item("Cウェイト+延線ヨーク等重量"))
    c02 = CInt(drs03.Item("同時延線条数"))

    Dim dt As DataTable = DtWirePLData(dtS02)
    ' Row 1 of the wire data must exist. WT is used only by the fall-through branch, which uses a
    ' single member weight instead of twWeightSum.
    WT = CDec(dt.Rows(1).Item("WD単位重量"))


    ' With two dtS02 rows and two lines strung at once, both the self-weight and the tension terms
    ' are multiplied by c02, so c02 = 2 doubles each.
    If dtS02.Rows.Count = 2 AndAlso c02 = 2 Then

      '● １枚使用
      '  ／２枚使用の場合
      ' |
      '＼
      ' １枚定滑車を使用する場合

      ' テンションメンバーの自重によるもの(N)

      dtVtw.Rows(i).Item(j) = _
         c02 * twWeightSum * ((Ln1 / 2) + (Ln2 / 2))

      ' （E-1）表のKdrt1をそれぞれKdrt1-1,Kdrt1-2と読み替えて計算
      'テンションメンバーによる張力の水平分力(N)
      dtVtt.Rows(i).Item(j) = c02 * ( _
                  (CDec(_dtTohE.Rows(i).Item("Toh1")) * SL / Ln1) + _
                  (CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * (-1) * SR / Ln2))

      ' 鉄塔にかかる合計の水平方向の荷重(N)
      dtVt.Rows(i).Item(j) = _
         CDec(dtVtw.Rows(i).Item(j)) + CDec(dtVtt.Rows(i).Item(j)) + G03 + A02

      ' 鉄塔にかかる合計の方向の荷重(N)
      dtV.Rows(i).Item(j) = dtVt.Rows(i).Item(j)

    Else

      ' Only 3 or 4 dtS02 rows with 金車種別 = 1 reach the multi-member sum; any other count or type
      ' drops to the fall-through branch.
      If dtS02.Rows.Count = 3 OrElse dtS02.Rows.Count = 4 Then
        If CInt(drs03.Item("金車種別")) = 1 Then

          '● ２枚使用
          '  ／３枚使用の場合
          ' |
          '＼
          ' ２枚定滑車を使用する場合

          ' テンションメンバーの自重によるもの(N)

          dtVtw.Rows(i).Item(j) = _
             twWeightSum * ((Ln1 / 2) + (Ln2 / 2))

          ' （E-1）表のKdrt1をそれぞれKdrt1-1,Kdrt1-2,Kdrt1-3と読み替えて計算
          'テンションメンバーによる張力の水平分力(N)
          d3 = 0D

          ' Only 3 or 4 rows get here, so Toh3 is added only for 4 rows. With 3 rows, d3 is the
          ' sum of the Toh2 and Toh1 terms.
          If Not dtS02.Rows.Count = 3 Then
            d3 = d3 + _
           (CDec(_dtTohE.Rows(i).Item("Toh3")) * SL / Ln1) + _
           (CDec(_dtTohE.Rows(i + 1).Item("Toh3")) * (-1) * SR / Ln2)

          End If

          d3 = d3 + _
       (CDec(_dtTohE.Rows(i).Item("Toh2")) * SL / Ln1) + _
       (CDec(_dtTohE.Rows(i + 1).Item("Toh2")) * (-1) * SR / Ln2)

          d3 = d3 + _
           (CDec(_dtTohE.Rows(i).Item("Toh1")) * SL / Ln1) + _
           (CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * (-1) * SR / Ln2)

          dtVtt.Rows(i).Item(j) = d3

          ' 鉄塔にかかる合計の水平方向の荷重(N)
          dtVt.Rows(i).Item(j) = _
             CDec(dtVtw.Rows(i).Item(j)) + CDec(dtVtt.Rows(i).Item(j)) + G03 + A02

          ' 鉄塔にかかる合計の方向の荷重(N)
          dtV.Rows(i).Item(j) = dtVt.Rows(i).Item(j)

          ' Returning here keeps the fall-through branch below from overwriting the four cells
          ' with the WT-based values.
          Exit Sub

        End If
      End If

      ' テンションメンバーの自重によるもの(N)

      dtVtw.Rows(i).Item(j) = _
         WT * ((Ln1 / 2) + (Ln2 / 2))

      ' （E-1）表のKdrt1をそれぞれKdrt1-1,Kdrt1-2と読み替えて計算
      'テンションメンバーによる張力の水平分力(N)
      dtVtt.Rows(i).Item(j) = _
                  (CDec(_dtTohE.Rows(i).Item("Toh1")) * SL / Ln1) + _
                  (CDec(_dtTohE.Rows(i + 1).Item("Toh1")) * (-1) * SR / Ln2)

      ' 鉄塔にかかる合計の水平方向の荷重(N)
      dtVt.Rows(i).Item(j) = _
         CDec(dtVtw.Rows(i).Item(j)) + CDec(dtVtt.Rows(i).Item(j)) + G03 + A02

      ' 鉄塔にかかる合計の方向の荷重(N)
      dtV.Rows(i).Item(j) = dtVt.Rows(i).Item(j)

    End If

  End Sub

  '' <summary>
  '' 引きＷＩＲＥの通過荷重を計算する
  '' </summary>
  '' <param name="dtSylerex"></param>
  '' <param name="dtS02"></param>
  '' <param name="dtHhosei"></param>
  '' <param name="i"></param>
  '' <param name="j"></param>
  '' <param name="hwWeight"></param>
  '' <param name="twWeightSum"></param>
  '' <param name="dtVhw">Vhw(水平分力)</param>
  '' <param name="dtVht">Vht(水平分力)</param>
  '' <param name="dtVh">Vht(水平分力)</param>
  '' <param name="dtV">Vh(鉄塔にかかる合計)</param>
  Private Shared Sub CalcHikiWireTsuukaji(ByVal dtSylerex As DataTable, _
                                  ByVal dtS02 As DataTable, _
                                  ByVal drS03 As DataRow, _
                                  ByVal dtHhosei As DataTable, _
                                  ByVal i As Integer, ByVal j As Integer, _
                                  ByVal hwWeight As Decimal, _
                                  ByVal twWeightSum As Decimal, _
                                  ByRef dtVhw As DataTable, _
                                  ByRef dtVht As DataTable, _
                                  ByRef dtVh As DataTable, _
                                  ByRef dtV As DataTable)

    Dim Ln1, Ln2 As Decimal ''電線支持物間長さ(m)
    Dim SL, SR As Decimal ''至近補正項
    Dim G03, A02 As Decimal
    Dim c02 As Integer

    ' Reads the same neighbouring-row values as CalcTsukeSenTsuukaji, so rows i and i + 1 of
    ' dtHhosei and dtSylerex must exist, and a zero span throws on the division.
    SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH"))
    SR = CDec(dtHhosei.Rows(i + 1).Item("TdhHoseiH"))

    Ln1 = CDec(dtSylerex.Rows(i).Item("S"))
    Ln2 = CDec(dtSylerex.Rows(i + 1).Item("S"))

    G03 = CDec(drS03.Item("使用金車重量")) 'ヨーク重量

    A02 = CDec(drS03.Item("アーム負担作業員重量")) 'アーム作業員重量
    ' c02 scales both the self-weight and the tension terms. For example, c02 = 2, hwWeight = 5,
    ' Ln1 = 300 and Ln2 = 200 give 2 × 5 × 250 = 2500.
    c02 = CInt(drS03.Item("同時延線条数"))

    ' The tensions come from the shared _dtToh_Cgs at rows i and i + 1, column j. A DBNull cell
    ' counts as 0, so that side adds no tension term instead of failing in CDec.
    Dim Toh1Cgs1 As Decimal = 0
    If _dtToh_Cgs.Rows(i).Item(j) IsNot DBNull.Value Then
      Toh1Cgs1 = CDec(_dtToh_Cgs.Rows(i).Item(j))
    End If

    Dim Toh1Cgs2 As Decimal = 0
    If _dtToh_Cgs.Rows(i + 1).Item(j) IsNot DBNull.Value Then
      Toh1Cgs2 = CDec(_dtToh_Cgs.Rows(i + 1).Item(j))
    End If

    'テンションメンバーの自重によるもの(N)
    dtVhw.Rows(i).Item(j) = c02 * hwWeight * (Ln1 / 2 + Ln2 / 2)

    '（E-1）表のKdrt1をそれぞれKdrt1-1,Kdrt1-2と読み替えて計算
    'テンションメンバーによる張力の水平分力(N)
    dtVht.Rows(i).Item(j) = c02 * _
                    (Toh1Cgs1 * SL / Ln1 + _
                     Toh1Cgs2 * (-1) * SR / Ln2)


    ' 鉄塔にかかる合計の水平方向の荷重(N)
    dtVh.Rows(i).Item(j) = _
       CDec(dtVhw.Rows(i).Item(j)) + CDec(dtVht.Rows(i).Item(j)) + G03 + A02

    ' 鉄塔にかかる合計の方向の荷重(N)
    dtV.Rows(i).Item(j) = dtVh.Rows(i).Item(j)

  End Sub

  ''' <summary>
  ''' Returns TdhHoseiH at tower i, shifted by the arm spacings L1 to L3 between the stringing arm
  ''' named in row 0 of dtS02 and the arm tArm. Steps toward a higher arm number add the lengths,
  ''' and steps toward a lower one subtract them.
  ''' </summary>
  Private Shared Function ShijiKouteisaSuiKajyuu(ByVal dtSylerex As DataTable, ByVal dtS02 As DataTable, ByVal dtHhosei As DataTable, ByVal tArm As String, ByVal i As Integer) As Decimal

    Dim SL As Decimal
    Dim ent1 As String = dtS02.Rows(0).Item("延線時使用アームの選択").ToString
    Dim entNo As Integer
    Dim entNo1 As Integer

    ' Arms are numbered GW = 1, C1 = 2, C2 = 3 and C3 = 4. Any other tArm leaves entNo at 0.
    If tArm = "GW" Then
      entNo = 1
    ElseIf tArm = "C1" Then
      entNo = 2
    ElseIf tArm = "C2" Then
      entNo = 3
    ElseIf tArm = "C3" Then
      entNo = 4
    End If

    ' Tower 0, or the stringing arm itself, takes the plain correction term.
    If i = 0 OrElse tArm = ent1 Then
      SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH"))
    Else
      ' entNo1 is the signed step count from ent1 to tArm. For example, with ent1 = "C1" and tArm
      ' = "C3", entNo1 = 4 - 2 = 2, so SL = TdhHoseiH + L2 + L3. When no Case matches, SL keeps
      ' its default of 0, except under C3, whose Case Else returns the plain value.
      Select Case ent1
        Case "GW"
          entNo1 = entNo - 1
          Select Case entNo1
            Case 1
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) + CDec(dtSylerex.Rows(i).Item("L1"))
            Case 2
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) + _
                   CDec(dtSylerex.Rows(i).Item("L1")) + CDec(dtSylerex.Rows(i).Item("L2"))
            Case 3
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) + _
                   CDec(dtSylerex.Rows(i).Item("L1")) + CDec(dtSylerex.Rows(i).Item("L2")) + _
                   CDec(dtSylerex.Rows(i).Item("L3"))
          End Select
        Case "C1"
          entNo1 = entNo - 2
          Select Case entNo1
            Case 1
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) + CDec(dtSylerex.Rows(i).Item("L2"))
            Case 2
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) + _
                   CDec(dtSylerex.Rows(i).Item("L2")) + CDec(dtSylerex.Rows(i).Item("L3"))
            Case -1
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) - CDec(dtSylerex.Rows(i).Item("L1"))
          End Select
        Case "C2"
          entNo1 = entNo - 3
          Select Case entNo1
            Case 1
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) + CDec(dtSylerex.Rows(i).Item("L3"))
            Case -1
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) - CDec(dtSylerex.Rows(i).Item("L2"))
            Case -2
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) - _
                   CDec(dtSylerex.Rows(i).Item("L1")) - CDec(dtSylerex.Rows(i).Item("L2"))
          End Select
        Case "C3"
          entNo1 = entNo - 4
          Select Case entNo1
            Case -1
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) - CDec(dtSylerex.Rows(i).Item("L3"))
            Case -2
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) - _
                   CDec(dtSylerex.Rows(i).Item("L3")) - CDec(dtSylerex.Rows(i).Item("L2"))
            Case -3
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH")) - _
                   CDec(dtSylerex.Rows(i).Item("L3")) - CDec(dtSylerex.Rows(i).Item("L2")) - _
                   CDec(dtSylerex.Rows(i).Item("L1"))
            Case Else
              SL = CDec(dtHhosei.Rows(i).Item("TdhHoseiH"))
          End Select
      End Select
    End If
    Return SL

  End Function

  ''' <summary>
  ''' Ｄロープ張力計算(2003追加項目)
  ''' </summary>
  ''' <param name="dtSylerex">健全径間一覧(S04)</param>
  ''' <param name="dtS02">延線区間(S02)</param>
  ''' <param name="drS03">総括物件(S03)</param>
  ''' <param name="dtHhosei">撤去時の至近補正項(？)</param>
  ''' <returns>Ｄロープ張力(DataTable形式)を返す</returns>
  ''' <remarks></remarks>
  Public Shared Function CalcDRopeTension(ByVal dtSylerex As DataTable, _
                                                           ByVal dtS02 As DataTable, _
                                                           ByVal drS03 As DataRow, _
                                                           ByVal dtHhosei As DataTable) As DataTable

    ' dtTmp becomes the result table: a No label plus V1/H1/G1 and V2/H2/G2, with one row per
    ' tower row i.
    Dim dtTmp As DataTable = New DataTable

    Dim dtHV As DataTable
    '引き線ロープ
    Dim dtVh, dtHh, dtGh As DataTable
    'Ｋｄｒｔ
    Dim dtKdrtV, dtKdrtY, dtKdrtG As DataTable
    '接続時
    Dim dtVs, dtHs, dtGs As DataTable
    '撤去時
    Dim dtVt, dtHt, dtGt As DataTable

    ' Every grid gets one column per stage and one row per tower row i. The three Kdrt grids are
    ' shared by all three calculators, while each load set belongs to one calculator.
    dtHV = New DataTable
    dtVh = New DataTable
    dtHh = New DataTable
    dtGh = New DataTable
    dtKdrtV = New DataTable
    dtKdrtY = New DataTable
    dtKdrtG = New DataTable
    dtVs = New DataTable
    dtHs = New DataTable
    dtVt = New DataTable
    dtHt = New DataTable
    dtGs = New DataTable
    dtGt = New DataTable


    ' Row 0 of the wire data is the pulling rope (hwWeight), and rows 1 onward are the tension
    ' members.
    Dim dtWirePL As DataTable = DtWirePLData(dtS02)

    '' 定数定義
    Dim hwWeight As Decimal
    Dim cTenKindTsuuka As Integer
    Dim twWeightSum As Decimal

    hwWeight = CDec(dtWirePL.Rows(0).Item("WD単位重量"))

    ' ************************************************
    ' 計算用の定数定義
    ' ************************************************

    ' テンションメンバー(水平)重量計算
    ' For k = 1 To n
    '   α＝ α + ｗ_k

    twWeightSum = 0

    ' Sums rows 1 to dtS02.Rows.Count - 1, so the wire data needs at least as many rows as dtS02.
    ' For example, weights 5, 3 and 2 with three dtS02 rows give hwWeight = 5 and twWeightSum = 5.
    ' A single dtS02 row gives twWeightSum = 0.
    For i = 1 To dtS02.Rows.Count - 1
      twWeightSum = twWeightSum + CDec(dtWirePL.Rows(i).Item("WD単位重量")) ' (kg/m)
    Next i


    ' This sheave type is read again only when choosing which grid feeds the final maximum.
    cTenKindTsuuka = CInt(drS03.Item("金車種別"))


    '------hikiWireの表示テーブルを定義

    ''2014/09/28
    ''    V1	H1	G1	V2	H2	G2	HV
    ''1	0	0	0	0	0	0	0

    ''2014/09/28
    ''HV
    ''0
    ''0
    ''0


    dtTmp.Columns.Add("No", GetType(String)) '説明用の項目
    ' Every column starts at 0 when the rows are added below. In this file only the reduction
    ' writes to them, and only to V2, H2 and G2. dtTmp is also passed to the connection-point
    ' calculator.
    dtTmp.Columns.Add("V1", GetType(Decimal))
    dtTmp.Columns.Add("H1", GetType(Decimal))
    dtTmp.Columns.Add("G1", GetType(Decimal))

    dtTmp.Columns.Add("V2", GetType(Decimal))
    dtTmp.Columns.Add("H2", GetType(Decimal))
    dtTmp.Columns.Add("G2", GetType(Decimal))

    ' dtHV goes only to the connection-point calculator and is disposed at the end without being
    ' returned or stored.
    dtHV.Columns.Add("HV1", GetType(Decimal))
    dtHV.Columns.Add("HV2", GetType(Decimal))
    dtHV.Columns.Add("HV3", GetType(Decimal))
    dtHV.Columns.Add("HV4", GetType(Decimal))

    ' Each stage j gets a column from 0 to dtSylerex.Rows.Count, one more than the tower count. For
    ' tower row i at stage j: i = j - 1 uses the connection-point calculation, i < j - 1 the
    ' attached-wire calculation, and i >= j the pulling-rope calculation. With 4 towers at j = 2,
    ' row 0 is attached, row 1 is the connection and row 2 is still on the pulling rope. Column 0
    ' is all pulling rope, and column dtSylerex.Rows.Count is all attached.
    For j = 0 To dtSylerex.Rows.Count
      ' Columns are named by the stage number as strings. The reductions later address them by
      ' integer position e, which matches because they are added in order from 0.
      dtVh.Columns.Add(j.ToString)
      dtHh.Columns.Add(j.ToString)
      dtGh.Columns.Add(j.ToString)
      dtKdrtV.Columns.Add(j.ToString)
      dtKdrtY.Columns.Add(j.ToString)
      dtKdrtG.Columns.Add(j.ToString)
      dtVs.Columns.Add(j.ToString)
      dtHs.Columns.Add(j.ToString)
      dtVt.Columns.Add(j.ToString)
      dtHt.Columns.Add(j.ToString)
      dtGs.Columns.Add(j.ToString)
      dtGt.Columns.Add(j.ToString)

      ' 鉄塔回数末項まで繰り返し(j:鉄塔区別)
      For i = 0 To dtSylerex.Rows.Count - 2

        '2014/09/28追加　start**************

        'チェックレコード(空レコード追加)
        If j = 0 Then
          ' Rows are added only while j = 0, so every table ends with dtSylerex.Rows.Count - 1 rows,
          ' one per tower row i. Later stages write into rows that already exist. dtTmp starts at
          ' zero, which is the floor the maximum passes compare against.
          dtTmp.Rows.Add("", 0D, 0D, 0D, 0D, 0D, 0D) ' 各テーブルにレコードを追加
          dtHV.Rows.Add()

          dtVh.Rows.Add()
          dtHh.Rows.Add()
          dtGh.Rows.Add()
          dtKdrtV.Rows.Add()
          dtKdrtY.Rows.Add()
          dtKdrtG.Rows.Add()
          dtVs.Rows.Add()
          dtHs.Rows.Add()
          dtVt.Rows.Add()
          dtHt.Rows.Add()
          dtGs.Rows.Add()
          dtGt.Rows.Add()

        End If


        '鉄塔番号
        If i <> dtSylerex.Rows.Count Then
          ' Labels each result row with its tower number, so row i of dtTmp lines up with row i of
          ' every grid.
          dtTmp.Rows(i).Item("No") = dtSylerex.Rows(i).Item("鉄塔番号")

        End If


        '2014/09/28*************end

        If i = j - 1 Then

          ' ************************************************
          ' 接続時の定数定義
          ' ************************************************

          CalcSetsuzokutenTsuukajiEKDT(dtSylerex, dtS02, drS03, dtHhosei, hwWeight, twWeightSum, i, j, dtTmp, dtHV, dtVs, dtHs, dtGs, dtKdrtV, dtKdrtY, dtKdrtG)

        ElseIf i < j - 1 Then

          ' ************************************************
          ' 撤去時の定数定義
          ' ************************************************

          ' 撤去時すでにある電線からの水平方向荷重および作用点の上下方向成分Ｇtｋを計算するには
          'まず，もとの電線と地上との交点が最ﾄﾞ索の支持物に向かうときの傾斜に等しい傾斜で負き戻した点の座標(y＝Ｊtk，x＝zkx)を求める

          CalcTsukesenTsuukajiEKDT(dtSylerex, dtS02, drS03, dtHhosei, hwWeight, twWeightSum, i, j, dtVt, dtHt, dtGt, dtKdrtV, dtKdrtY, dtKdrtG)

        Else

          '2014/09/28
          ' ************************************************
          ' 引き線ロープの鉄塔に加わる荷重の計算
          ' ************************************************

          CalcHikiWireTsuukajiEKDT(dtSylerex, drS03, dtHhosei, i, j, hwWeight, twWeightSum, dtVh, dtHh, dtGh, dtKdrtV, dtKdrtY, dtKdrtG)

        End If
      Next i
    Next j

    '*************************************************************************
    '最終計算
    '*************************************************************************

    'Ｇｋの計算
    If CDec(dtWirePL.Rows(1).Item("WD単位重量")) > hwWeight Then
      ' If the first tension member weighs more than the pulling rope, the attached-wire grids
      ' decide the maximum. For example, hwWeight = 5 and a row-1 weight of 8 take this path. Only
      ' one grid set ever feeds G2, V2 and H2.
      CalcTsukeEKDTSub(dtSylerex, dtGt, dtVt, dtHt, dtTmp)

    ElseIf (dtS02.Rows.Count = 3 AndAlso cTenKindTsuuka = 1) OrElse (dtS02.Rows.Count = 4 AndAlso cTenKindTsuuka = 1) Then

      ' 3 or 4 dtS02 rows with 金車種別 = 1 also use the attached-wire grids, matching the
      ' multi-member branch in CalcTsukeSenTsuukaji.
      CalcTsukeEKDTSub(dtSylerex, dtGt, dtVt, dtHt, dtTmp)


    Else
      ' Every remaining case reduces the pulling-rope grids.
      CalcHikiEKDTSub(dtSylerex, dtGh, dtVh, dtHh, dtTmp)


    End If


    '2014/09/28
    'ロープ張力の表 テーブルの　No　列の（撤去部分）を入れ替え
    Dim deltaRow As DataRow
    ' The label rows must be added after the reduction, because inserting at index 0 shifts every
    ' tower row down by one. Their numeric cells stay DBNull.
    deltaRow = dtTmp.NewRow
    deltaRow("No") = "(D)"
    dtTmp.Rows.InsertAt(deltaRow, 0)

    '2014/09/28
    'ロープ張力の表 テーブルの　No　列の（附加する部分）を入れ替え
    dtTmp.Rows.Add(New Object() {"(E)"})

    ' 表で表示するために下記のテーブルは全てmsg90,msg100(Ｋｄｒｔｖ)・msg100(Ｋｄｒt y)・msg110(Ｋｄｒt g)と同様の形式(引数)をもつため
    _dtDRopeTension = dtTmp

    ' _dtDRopeTension holds the same table object as dtTmp, so this disposes the table now held by
    ' the shared field, and the Kdrt fields below likewise keep references to disposed tables.
    dtTmp.Dispose()
    _dtKdrtV = dtKdrtV
    dtKdrtV.Dispose()
    _dtKdrtY = dtKdrtY
    dtKdrtY.Dispose()
    _dtKdrtG = dtKdrtG
    dtKdrtG.Dispose()

    dtHV.Dispose()
    dtVh.Dispose()
    dtHh.Dispose()
    dtGh.Dispose()
    dtVs.Dispose()
    dtHs.Dispose()
    dtVt.Dispose()
    dtHt.Dispose()
    dtGs.Dispose()
    dtGt.Dispose()

    ' Returns a Copy, so edits by the caller do not reach the shared field.
    Return _dtDRopeTension.Copy

  End Function

  'Ｇｋの計算
  Private Shared Sub CalcTsukeEKDTSub(ByVal dtSylerex As DataTable, _
                                      ByVal dtGt As DataTable, _
                                      ByVal dtVt As DataTable, _
                                      ByVal dtHt As DataTable, _
                                      ByRef dtDRopeTension As DataTable)

    'Ｈt
    Dim decHt As Decimal = 0

    'Ｇt
    Dim decGt As Decimal = 0

    'Ｖt
    Dim decVt As Decimal = 0

    '追加鉄塔　吊線抗張力(N) 最大
    Dim decHanaiMin As Decimal = 0

    ' For each tower row j, scans every stage e and keeps the V, H and G of the stage with the
    ' strictly largest G. Ties keep the earlier stage. For example, G values of DBNull, 120 and 95
    ' leave G2 = 120 with the V and H of stage 1.
    For e As Integer = 0 To dtSylerex.Rows.Count
      For j As Integer = 0 To dtSylerex.Rows.Count - 2


        ' Stages where the attached-wire calculator did not run for this row are DBNull and count
        ' as 0. Because G2 starts at 0, a row whose G never exceeds 0 keeps all zeros.
        If dtGt.Rows(j).Item(e) Is DBNull.Value Then
          decGt = 0
        Else
          decGt = CDec(dtGt.Rows(j).Item(e))
        End If

        If dtVt.Rows(j).Item(e) Is DBNull.Value Then
          decVt = 0
        Else
          decVt = CDec(dtVt.Rows(j).Item(e))
        End If

        If dtHt.Rows(j).Item(e) Is DBNull.Value Then
          decHt = 0
        Else
          decHt = CDec(dtHt.Rows(j).Item(e))
        End If

        '2014/09/28
        '実線-追加鉄塔　吊線抗張力(N)---------start---------
        If dtDRopeTension.Rows(j).Item("G2") Is DBNull.Value Then
          decHanaiMin = 0
        Else
          decHanaiMin = CDec(dtDRopeTension.Rows(j).Item("G2"))
        End If


        ' The new G is compared against the stored value, which is the rounded one after the first
        ' replacement.
        If decGt > decHanaiMin Then
          dtDRopeTension.Rows(j).Item("G2") = ClsMy.MyRound(decGt, 2, False, "")
          dtDRopeTension.Rows(j).Item("V2") = ClsMy.MyRound(decVt, 2, False, "")
          dtDRopeTension.Rows(j).Item("H2") = ClsMy.MyRound(decHt, 2, False, "")
        End If
        '---------------------------------------------------

      Next
    Next

  End Sub

  'Ｇｋの計算
  Private Shared Sub CalcHikiEKDTSub(ByVal dtSylerex As DataTable, _
                                     ByVal dtGh As DataTable, _
                                     ByVal dtVh As DataTable, _
                                     ByVal dtHh As DataTable, _
                                     ByRef dtDRopeTension As DataTable)

    'Ｈh
    Dim decHh As Decimal = 0

    'Ｇh
    Dim decGh As Decimal = 0

    'Ｖh
    Dim decVh As Decimal = 0

    '追加鉄塔　吊線抗張力(N) 最大
    Dim decHanaiMin As Decimal = 0

    ' Same maximum-G reduction as CalcTsukeEKDTSub, but over the pulling-rope grids, which are
    ' filled only where the tower row i is at or beyond the stage j.
    For e As Integer = 0 To dtSylerex.Rows.Count
      For j As Integer = 0 To dtSylerex.Rows.Count - 2

        If dtGh.Rows(j).Item(e) Is DBNull.Value Then
          decGh = 0
        Else
          decGh = CDec(dtGh.Rows(j).Item(e))
        End If

        If dtVh.Rows(j).Item(e) Is DBNull.Value Then
          decVh = 0
        Else
          decVh = CDec(dtVh.Rows(j).Item(e))
        End If

        If dtHh.Rows(j).Item(e) Is DBNull.Value Then
          decHh = 0
        Else
          decHh = CDec(dtHh.Rows(j).Item(e))
        End If

        '----------------
        '2014/09/28
        '実線-追加鉄塔　吊線抗張力(N)---------start---------
        If dtDRopeTension.Rows(j).Item("G2") Is DBNull.Value Then
          decHanaiMin = 0
        Else
          decHanaiMin = CDec(dtDRopeTension.Rows(j).Item("G2"))
        End If

        ' A strict comparison, so a later stage with an equal G does not replace V2 and H2.
        If decGh > decHanaiMin Then '吊線（WIREロープ

          dtDRopeTension.Rows(j).Item("G2") = ClsMy.MyRound(decGh, 2, False, "")
          dtDRopeTension.Rows(j).Item("V2") = ClsMy.MyRound(decVh, 2, False, "")
          dtDRopeTension.Rows(j).Item("H2") = ClsMy.MyRound(decHh, 2, False, "")
        End If
        '---------------------------------------------------

      Next
    Next

  End Sub


End Class
