''' <summary>
''' Shared helpers for numeric input and values: a range check on a text box that warns the user and
''' puts focus back on the box, searches of a value list for the nearest value inside or above a
''' bound, rounding to a number of decimal places, full-width digit conversion for the numeric test,
''' and getting the DataRow behind a bound grid row. The functions keep no state and do not call
''' each other, except that NumberOf relies on NumHalfConvert.
''' </summary>
Module Mod1
    Function CheckValueScope(ByRef txtbox As TextBox_Cust, ByVal scpStart As String, _
                    ByVal scpEnd As String, Optional ByVal del As Boolean = False) As Boolean

        ' An empty box counts as valid, so a field can be left blank; only non-empty text is
        ' checked against the range.
        If txtbox.Text = "" Then
            Return True
        End If

        Dim sclEnd As Decimal
        Dim sclStart As Decimal

        ' The bounds arrive as strings; if either fails to parse, the check fails with no message
        ' and the box keeps its text.
        If Decimal.TryParse(scpStart, sclStart) = False OrElse Decimal.TryParse(scpEnd, sclEnd) = False Then
            Return False
        End If

        ' Both bounds are inclusive, and the text itself must parse as a Decimal because Parse is
        ' used here. Example: bounds "0" and "10" with text "10.5" fail, and the message shows the
        ' range as 0.00～10.00; text "10" passes.
        If sclStart > Decimal.Parse(txtbox.Text) OrElse Decimal.Parse(txtbox.Text) > sclEnd Then
            Gslsn08.Win.Forms.MessageBoxCust.Show("入力値が範囲外です。" & _
                                        "範囲:" & String.Format("{0:0.00}", sclStart) & "～" & String.Format("{0:0.00}", sclEnd) & "", _
                                        "入力値の規定オーバー", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' With del set, the rejected value is wiped; otherwise it stays for the user to edit,
            ' and either way focus returns to the box.
            If del Then
                txtbox.Clear()
            End If
            txtbox.Select()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' With bln True, returns the largest value in the half-open range scopeStart ≤ v &lt;
    ''' scopeEnd; with bln False, returns the smallest value ≥ scopeEnd, and scopeStart is not used.
    ''' Example with {1, 5, 9, 12}: scopeEnd 10 gives 9 for True and 12 for False; scopeEnd 9 gives
    ''' 5 for True and 9 for False. When no element qualifies, the result is 0.
    ''' </summary>
    Function ScopeMaxValue(ByVal value() As Decimal, ByVal scopeEnd As Decimal, _
                            Optional ByVal scopeStart As Decimal = 0, _
                            Optional ByVal bln As Boolean = True) As Decimal
        Dim AryLength As Integer = value.GetLength(0)

        If bln Then
            Dim CompareWhenInversion As Decimal
            For i As Integer = 0 To AryLength - 1 Step 1
                If scopeStart <= value(i) AndAlso _
                            scopeEnd > value(i) Then
                    ' A running value of 0 means nothing has been found yet, so the first
                    ' qualifying value is always taken, even when it is below 0.
                    If CompareWhenInversion = 0 Then
                        CompareWhenInversion = value(i)
                    ElseIf CompareWhenInversion < value(i) Then
                        CompareWhenInversion = value(i)
                    End If
                End If
            Next
            Return CompareWhenInversion

        ElseIf Not bln Then
            Dim CompareWhenNoInversion As Decimal
            For i As Integer = 0 To AryLength - 1 Step 1
                If scopeEnd <= value(i) Then
                    ' The same 0-as-unset rule applies here, keeping the running minimum of values
                    ' at or above scopeEnd.
                    If CompareWhenNoInversion = 0 Then
                        CompareWhenNoInversion = value(i)
                    ElseIf CompareWhenNoInversion > value(i) Then
                        CompareWhenNoInversion = value(i)
                    End If
                End If
            Next
            Return CompareWhenNoInversion

        End If

    End Function

    ''' <summary>
    ''' Runs the same search as the array overload on an ArrayList whose elements are read through
    ''' ToString and Decimal.Parse, so every element must have a string form that parses as a
    ''' Decimal in the current culture.
    ''' </summary>
    Function ScopeMaxValue(ByVal value As System.Collections.ArrayList, ByVal scopeEnd As Decimal, _
                            Optional ByVal scopeStart As Decimal = 0, _
                            Optional ByVal bln As Boolean = True) As Decimal
        Dim AryLength As Integer = value.Count

        If bln Then
            Dim CompareWhenInversion As Decimal
            For i As Integer = 0 To AryLength - 1 Step 1
                If scopeStart <= Decimal.Parse(value(i).ToString) AndAlso _
                            scopeEnd > Decimal.Parse(value(i).ToString) Then
                    If CompareWhenInversion = 0 Then
                        CompareWhenInversion = Decimal.Parse(value(i).ToString)
                    ElseIf CompareWhenInversion < Decimal.Parse(value(i).ToString) Then
                        CompareWhenInversion = Decimal.Parse(value(i).ToString)
                    End If
                End If
            Next
            Return CompareWhenInversion

        ElseIf Not bln Then
            Dim CompareWhenNoInversion As Decimal
            For i As Integer = 0 To AryLength - 1 Step 1
                If scopeEnd <= Decimal.Parse(value(i).ToString) Then
                    If CompareWhenNoInversion = 0 Then
                        CompareWhenNoInversion = Decimal.Parse(value(i).ToString)
                    ElseIf CompareWhenNoInversion > Decimal.Parse(value(i).ToString) Then
                        CompareWhenNoInversion = Decimal.Parse(value(i).ToString)
                    End If
                End If
            Next
            Return CompareWhenNoInversion

        End If

    End Function

    ''' <summary>
    ''' Returns a String directly; both strings are evaluated by the caller before the call, so
    ''' neither argument is skipped.
    ''' </summary>
    Function MyIIF(ByVal jyouken As Boolean, ByVal TrueStr As String, ByVal FalseStr As String) As String

        If jyouken = True Then
            Return TrueStr
        Else
            Return FalseStr
        End If

    End Function

    ' 切り上げ関数
    Public Function MyRoundUp(ByVal Value As Decimal, ByVal DecPoint As Integer) As Decimal
        Dim RetVal As Decimal = 0
        ' The scale factor is 10^DecPoint; the value is shifted by it, made whole and shifted
        ' back.
        Dim Multiple As Decimal = System.Convert.ToDecimal(Math.Pow(10, DecPoint))

        ' Positive values go up and the rest go down, so rounding is away from zero. Example with
        ' DecPoint 2: 1.231 gives Ceiling(123.1)/100 = 1.24, and -1.231 gives Floor(-123.1)/100 =
        ' -1.24.
        If Value > 0 Then
            ' 正数の場合は切り上げ
            RetVal = Math.Ceiling(Value * Multiple) / Multiple
        Else
            ' 負数の場合は切り捨て
            RetVal = Math.Floor(Value * Multiple) / Multiple
        End If

        Return RetVal
    End Function

    ' 切り捨て関数
    Public Function MyRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer) As Decimal
        Dim RetVal As Decimal = 0
        Dim Multiple As Decimal = System.Convert.ToDecimal(Math.Pow(10, DecPoint))

        ' Positive values go down and the rest go up, so the digits past DecPoint are dropped
        ' toward zero. Example with DecPoint 2: 1.239 gives 1.23, and -1.239 gives
        ' Ceiling(-123.9)/100 = -1.23.
        If value > 0 Then
            ' 正数の場合は切り捨て
            RetVal = Math.Floor(value * Multiple) / Multiple
        Else
            ' 負数の場合は切り上げ
            RetVal = Math.Ceiling(value * Multiple) / Multiple
        End If

        Return RetVal
    End Function

    ' 四捨五入関数
    Public Function MyRound(ByVal value As Decimal, ByVal DecPoint As Integer) As Decimal
        Dim RetVal As Decimal = 0
        Dim Multiple As Decimal = System.Convert.ToDecimal(Math.Pow(10, DecPoint))

        ' Adding 0.5 before Floor, or subtracting it before Ceiling for the rest, rounds halves
        ' away from zero. Example with DecPoint 2: 2.345 gives Floor(235.0)/100 = 2.35, and -2.345
        ' gives Ceiling(-235.0)/100 = -2.35.
        If value > 0 Then
            ' 正数の場合は四捨五入
            RetVal = Math.Floor(value * Multiple + 0.5D) / Multiple
        Else
            ' 負数の場合は四捨五入
            RetVal = Math.Ceiling(value * Multiple - 0.5D) / Multiple
        End If

        Return RetVal
    End Function

    ''' <summary>
    ''' The grid row must be bound to a DataRowView, as when the grid's source is a DataTable or
    ''' DataView. The returned DataRow is the table's own row, so edits to it change the bound data.
    ''' </summary>
    Public Function ConversionFromDgrToDr(ByVal dgvRow As System.Windows.Forms.DataGridViewRow) As System.Data.DataRow
        Dim dr As System.Data.DataRow
        Dim drv As System.Data.DataRowView

        drv = CType(dgvRow.DataBoundItem, System.Data.DataRowView)
        dr = drv.Row

        Return dr
    End Function

    ''' <summary>
    ''' Only the ten full-width digits are mapped to ASCII digits; full-width signs, points and all
    ''' other characters pass through unchanged.
    ''' </summary>
    Public Function NumHalfConvert(ByVal str As String) As String
        Dim tmp As String = str.Replace("０", "0").Replace("１", "1").Replace("２", "2").Replace("３", "3") _
                            .Replace("４", "4").Replace("４", "4").Replace("５", "5").Replace("６", "6") _
                            .Replace("７", "7").Replace("８", "8").Replace("９", "9")
        Return tmp
    End Function

    ''' <summary>
    ''' With bln True, full-width digits are converted first, so "１２" counts as a number; the parsed
    ''' value is thrown away and only success is returned.
    ''' </summary>
    Public Function NumberOf(ByVal value As String, Optional ByVal bln As Boolean = False) As Boolean
        Dim num As Decimal
        If bln Then
            Return Decimal.TryParse(NumHalfConvert(value), num)
        ElseIf Not bln Then
            Return Decimal.TryParse(value, num)
        End If

    End Function


End Module
