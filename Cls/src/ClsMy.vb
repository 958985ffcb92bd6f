''' <summary>
''' 共通関数（丸め、単位変換、範囲チェック、最大値検索など）。
''' 既に DMSylerexSekou.ModSylerex と DMPowerLine.Mod1 にある処理はそちらを呼ぶ。
''' </summary>
Public Class ClsMy

    ''' <summary>
    ''' The constructor is private and every member is Shared, so the class is used only through its
    ''' name and cannot be instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>単位変換の種類（呼出し側の別名は同じ変換を指す）</summary>
    Public Enum TaniTrans_Type
        ''' <summary>kgf → kN</summary>
        kgf_To_kN
        ''' <summary>kN → kgf</summary>
        kN_To_kgf
        ''' <summary>kgf → N</summary>
        kgf_To_N
        ''' <summary>kgf/m → N/m</summary>
        kgf_m_To_N_m
        ''' <summary>
        ''' Each alias has the same underlying value as its target, so TaniTrans picks the
        ''' conversion by value and which name a caller uses makes no difference. A member added
        ''' after the last alias with no explicit value would take 2, the value of kgf_To_N, and so
        ''' would silently share that conversion.
        ''' </summary>
        CgsToSi = kgf_To_kN
        KgfToKn = kgf_To_kN
        Cgs_Si = kgf_To_kN
        KtoK = kgf_To_kN
        T_Kgf_kN = kgf_To_kN
        kgfkN = kgf_To_kN
        cgs_To_Si_Ten = kgf_To_kN
        CgsKgfToSiKN = kgf_To_kN
        SiKNToCgsKgf = kN_To_kgf
        Si_To_Cgs_Ten = kN_To_kgf
    End Enum

    ''' <summary>重力加速度 [m/s2]（1kgf = 9.80665N）</summary>
    Private Const GRAVITY As Decimal = 9.80665D

    ''' <summary>アプリケーション終了中（各画面の終了確認を出さない）</summary>
    Public Shared Property AppExit As Boolean
    ''' <summary>各画面のアイコン</summary>
    Public Shared Property MyIcon As Icon
    ''' <summary>プログラムのバージョン</summary>
    Public Shared Property Version As Version

    Public Shared Function MyIIF(ByVal jyouken As Boolean, ByVal TrueStr As String, ByVal FalseStr As String) As String
        Return DMPowerLine.Mod1.MyIIF(jyouken, TrueStr, FalseStr)
    End Function

    ''' <summary>
    ''' Unlike the If operator, both values are evaluated before the call, so each argument must be
    ''' valid even when it is not chosen.
    ''' </summary>
    Public Shared Function MyIIF(Of T)(ByVal jyouken As Boolean, ByVal TrueValue As T, ByVal FalseValue As T) As T
        Return If(jyouken, TrueValue, FalseValue)
    End Function

    ''' <summary>
    ''' ClsCalc calls this with bln False and an empty message, the same as the defaults.
    ''' </summary>
    Public Shared Function MyRound(ByVal value As Decimal, ByVal DecPoint As Integer,
                                   Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal
        Return DMSylerexSekou.ModSylerex.MyRound(value, DecPoint, bln, msg)
    End Function

    Public Shared Function MyRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer,
                                       Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal
        Return DMSylerexSekou.ModSylerex.MyRoundDown(value, DecPoint, bln, msg)
    End Function

    ''' <summary>
    ''' Returns -1, 0 or 1.
    ''' </summary>
    Public Shared Function MySgn(ByVal value As Decimal) As Integer
        Return Math.Sign(value)
    End Function

    Public Shared Function MyAbs(ByVal value As Decimal) As Decimal
        Return Math.Abs(value)
    End Function

    ''' <summary>
    ''' For example, 100 kgf gives 100*9.80665/1000 = 0.980665 kN, and 1 kN gives 1000/9.80665 ≈
    ''' 101.97 kgf.
    ''' </summary>
    Public Shared Function TaniTrans(ByVal value As Decimal, ByVal type As TaniTrans_Type) As Decimal
        Select Case type
            Case TaniTrans_Type.kgf_To_kN
                Return value * GRAVITY / 1000D
            Case TaniTrans_Type.kN_To_kgf
                Return value * 1000D / GRAVITY
            ' Case Else covers kgf_To_N, kgf_m_To_N_m and any integer cast into the enum without a
            ' defined member, so each of these is multiplied by 9.80665.
            Case Else
                ' kgf → N, kgf/m → N/m
                Return value * GRAVITY
        End Select
    End Function

    ''' <summary>数値のセルの最大値（bln=False で最小値）。数値がなければ 0</summary>
    Public Shared Function ScopeMaxValue(ByVal dc As DataColumn, ByVal bln As Boolean) As Decimal
        ' On an empty table scopeEnd is -1, so the loop does not run and the result is 0.
        Return ScopeMaxValue(dc, 0, dc.Table.Rows.Count - 1, bln)
    End Function

    ''' <summary>行 scopeStart～scopeEnd の数値のセルの最大値（bln=False で最小値）</summary>
    Public Shared Function ScopeMaxValue(ByVal dc As DataColumn, ByVal scopeStart As Integer, ByVal scopeEnd As Integer, ByVal bln As Boolean) As Decimal
        Dim index As Integer = ScopeMaxValueIndex(dc, scopeStart, scopeEnd, bln)
        ' 0 is returned when no cell in the range is numeric, so a result of 0 cannot be told
        ' apart from a real value of 0.
        Return If(index < 0, 0D, CDec(dc.Table.Rows(index)(dc)))
    End Function

    ''' <summary>
    ''' Cells from every row and column are flattened into one sequence, and only numeric cells are
    ''' compared.
    ''' </summary>
    Public Shared Function ScopeMaxValue(ByVal dt As DataTable, ByVal bln As Boolean) As Decimal
        Return ExtremeValue(dt.Rows.Cast(Of DataRow)().SelectMany(Function(dr) dr.ItemArray), bln)
    End Function

    Public Shared Function ScopeMaxValue(ByVal dr As DataRow, ByVal bln As Boolean) As Decimal
        Return ExtremeValue(dr.ItemArray, bln)
    End Function

    Public Shared Function ScopeMaxValueIndex(ByVal dc As DataColumn, ByVal bln As Boolean) As Integer
        Return ScopeMaxValueIndex(dc, 0, dc.Table.Rows.Count - 1, bln)
    End Function

    ''' <summary>行 scopeStart～scopeEnd で最大値（bln=False で最小値）の最初の行。数値がなければ -1</summary>
    Public Shared Function ScopeMaxValueIndex(ByVal dc As DataColumn, ByVal scopeStart As Integer, ByVal scopeEnd As Integer, ByVal bln As Boolean) As Integer
        ' ret starts at -1 so that the first numeric value is always taken as the starting best.
        ' Later values replace it only on a strict comparison, so ties keep the earliest row. For
        ' example, 3, 5, 5 with bln True gives index 1.
        Dim ret As Integer = -1
        Dim best As Decimal
        For i As Integer = scopeStart To scopeEnd
            Dim value As Object = dc.Table.Rows(i)(dc)
            If IsNumeric(value) AndAlso (ret < 0 OrElse If(bln, CDec(value) > best, CDec(value) < best)) Then
                ret = i
                best = CDec(value)
            End If
        Next
        Return ret
    End Function

    Private Shared Function ExtremeValue(ByVal values As IEnumerable(Of Object), ByVal bln As Boolean) As Decimal
        Dim numbers = values.Where(Function(v) IsNumeric(v)).Select(Function(v) CDec(v)).ToList()
        ' An all-negative set still returns its true maximum. Only a set with no numeric values
        ' falls back to 0.
        If numbers.Count = 0 Then Return 0
        Return If(bln, numbers.Max(), numbers.Min())
    End Function

    ''' <summary>
    ''' str is passed ByRef, so any change the called routine makes is seen by the caller.
    ''' </summary>
    Public Shared Function CheckValueScope(ByRef str As String, ByVal scpStart As String, ByVal scpEnd As String,
                                           Optional ByVal int As Boolean = False) As Boolean
        Return DMSylerexSekou.ModSylerex.CheckValueScope(str, scpStart, scpEnd, int)
    End Function

    ''' <summary>範囲外なら知らせて False（del=True で入力を消す、int=True で整数のみ）</summary>
    Public Shared Function CheckValueScope(ByVal textBox As DMPowerLine.TextBox_Cust, ByVal scpStart As String, ByVal scpEnd As String,
                                           ByVal del As Boolean, ByVal int As Boolean) As Boolean
        ' When int is False, del goes straight to the other routine. When int is True, the integer
        ' check is done on the text, and clearing the box and putting the focus back are handled
        ' here.
        If Not int Then Return DMSylerexSekou.ModSylerex.CheckValueScope(textBox, scpStart, scpEnd, del)
        If DMSylerexSekou.ModSylerex.CheckValueScope(textBox.Text, scpStart, scpEnd, True) Then Return True
        If del Then textBox.Clear()
        textBox.Select()
        Return False
    End Function

    ''' <summary>正の数値に "+" を付ける</summary>
    Public Shared Function StringSignPlus(ByVal str As String) As String
        Dim value As Decimal
        ' Only a string that parses to a value above zero gets the prefix. "0", negative numbers
        ' and non-numbers come back unchanged, for example "5" gives "+5".
        Return If(Decimal.TryParse(str, value) AndAlso value > 0, "+" & str, str)
    End Function

    Public Shared Function ConversionFromDgrToDr(ByVal dgvRow As DataGridViewRow) As DataRow
        Return DMPowerLine.Mod1.ConversionFromDgrToDr(dgvRow)
    End Function

    Public Shared Function NumberOf(ByVal value As String, Optional ByVal bln As Boolean = False) As Boolean
        Return DMPowerLine.Mod1.NumberOf(value, bln)
    End Function

    Public Shared Function NumHalfConvert(ByVal str As String) As String
        Return DMSylerexSekou.ModSylerex.NumHalfConvert(str)
    End Function

    Public Shared Function DateTimeJpn() As String
        Return DMSylerexSekou.ModSylerex.DateTimeJpn()
    End Function

    Public Shared Sub ChangeFormSize(ByRef frm As Form, ByVal primary As Boolean, ByVal maxHeight As Integer, ByVal maxWidth As Integer,
                                     Optional ByVal MarginTopBottom As Integer = 0, Optional ByVal MarginLeftRight As Integer = 0)
        ' frm is ByRef here and is passed on ByRef, so the called routine could replace the
        ' caller's form reference.
        DMSylerexSekou.ModSylerex.ChangeFormSize(frm, primary, maxHeight, maxWidth, MarginTopBottom, MarginLeftRight)
    End Sub

End Class
