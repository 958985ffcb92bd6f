' Extends the standard text box so that it can restrict input to real numbers or integers, either
' of which can be limited to non-negative values, according to the InputValueRegulation mode. Each
' key press is filtered first in OnKeyPress. The whole text is then rechecked in OnTextChanged,
' which shows an error dialog and clears the box when the text does not fit the mode. Both paths
' read the same mode field, so changing the mode changes both checks together. Separately, WndProc
' cancels pastes containing unexpected characters when IME is disabled, and OnKeyDown makes Ctrl+A
' select all text.
Imports System.Windows.Forms.ImeMode
Imports System.ComponentModel.Design
Imports System.ComponentModel.Component
Imports System.Windows.Forms
Imports Gslsn08.Win.Forms

Public Class TextBox_Cust
    Inherits System.Windows.Forms.TextBox

    ''' <summary>
    ''' Selects which checks OnKeyPress and OnTextChanged apply; None skips both, leaving the box
    ''' unrestricted apart from the paste filter in WndProc.
    ''' </summary>
    Enum Inputregulation_Type
        None
        RealNumber
        RealNumberPlus
        IntNumber
        IntNumberPlus
    End Enum

#Region "プロパティ"
    Private _InputValueRegulation As Inputregulation_Type = Inputregulation_Type.None
    <System.ComponentModel.Description("入力値の規制を行います。" + vbCrLf + _
                                      "None：無効" + vbCrLf + _
                                      "RealNumber：実数のみ" + vbCrLf + _
                                      "RealNumberPlus：正の実数のみ" + vbCrLf + _
                                      "IntNumber：整数のみ" + vbCrLf + _
                                      "IntNumberPlus：正の整数のみ")> _
    <System.ComponentModel.Category("動作2")> _
    Public Property InputValueRegulation() As Inputregulation_Type
        Get
            InputValueRegulation = _InputValueRegulation
        End Get
        Set(ByVal Value As Inputregulation_Type)
            _InputValueRegulation = Value
        End Set
    End Property
    ''' <summary>
    ''' Designer convention: the property is written to generated code only when it differs from
    ''' None, and ResetInputValueRegulation restores that default from the property grid.
    ''' </summary>
    Private Function ShouldSerializeInputValueRegulation() As Boolean
        ShouldSerializeInputValueRegulation = Not Me.InputValueRegulation.Equals(Inputregulation_Type.None)
    End Function
    Private Sub ResetInputValueRegulation()
        _InputValueRegulation = Inputregulation_Type.None
    End Sub
#End Region

#Region "入力値規制"
    ''' <summary>
    ''' Rechecks the full text as a real number by letting Double.Parse throw; any failure shows the
    ''' error dialog and empties the box.
    ''' </summary>
    Private Sub RealNum()
        Dim result As Boolean = True
        Try
            ' A lone "-" is accepted so the user can begin typing a negative number without the
            ' box being cleared after the first key.
            If Not (Me.Text = "-") Then
                Double.Parse(Me.Text)
            End If
        Catch
            result = False
        End Try

        If Not result Then
            MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", _
                          MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Setting Text here raises OnTextChanged again, but that nested call does nothing
            ' because of the empty-text guard, so there is no loop.
            Me.Text = ""
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Gives the same verdict as RealNum but tests with Double.TryParse instead of catching an
    ''' exception; the parsed value in temp is discarded.
    ''' </summary>
    Private Sub RealNum_test()
        Dim result As Boolean = True
        Dim temp As Double

        If Not (Me.Text = "-") AndAlso Not (Double.TryParse(Me.Text, temp)) Then
            result = False
        End If

        If Not result Then
            MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", _
                          MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Text = ""
            Exit Sub
        End If

    End Sub
    Private Sub RealNumPlus()
        Dim result As Boolean = True
        Try
            ' Any minus sign anywhere is rejected before parsing, so "-3" and "1-" both fall into
            ' the catch and clear the box.
            If Me.Text.IndexOf("-") >= 0 Then
                Throw New Exception("正の実数以外が入力されています。")
            End If
            Double.Parse(Me.Text)
        Catch
            result = False
        End Try

        If Not result Then
            MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", _
                          MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Text = ""
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Every character must be a digit or a minus; the minus is valid only at index 0, so "-12" is
    ''' kept while "1-2" and "--" are cleared.
    ''' </summary>
    Private Sub IntNum()
        Dim chars() As Char = Me.Text.ToCharArray()
        For Each ch As Char In chars
            If Not Char.IsDigit(ch) Then
                If Not (ch = "-"c) Then
                    MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", _
                                  MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Me.Text = ""
                    Exit For
                Else
                    ' LastIndexOf finds the rightmost minus, so a single test covers both a
                    ' misplaced minus and a second one.
                    If Me.Text.LastIndexOf("-") > 0 Then
                        MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", _
                                      MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Me.Text = ""
                        Exit For
                    End If
                End If
            End If
        Next

    End Sub
    Private Sub IntNumPlus()

        ' Only digits pass; since Char.IsDigit accepts any Unicode decimal digit, full-width
        ' digits are kept as well.
        Dim chars() As Char = Me.Text.ToCharArray()
        For Each ch As Char In chars
            If Not Char.IsDigit(ch) Then
                MessageBoxCust.Show("入力形式が間違っています。", "入力エラー", _
                              MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Text = ""
                Exit For
            End If
        Next

    End Sub
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        ' Empty text is never checked, which lets the box be cleared by the user or by the checks
        ' themselves.
        If Not (Me.Text = "") Then  '空文字以外なら
            If InputValueRegulation = Inputregulation_Type.RealNumber Then
                RealNum()
            ElseIf InputValueRegulation = Inputregulation_Type.RealNumberPlus Then
                RealNumPlus()
            ElseIf InputValueRegulation = Inputregulation_Type.IntNumber Then
                IntNum()
            ElseIf InputValueRegulation = Inputregulation_Type.IntNumberPlus Then
                IntNumPlus()
            End If
        End If

        ' The base call comes after validation, so TextChanged subscribers see the text after any
        ' clearing.
        MyBase.OnTextChanged(e)
    End Sub
    ''' <summary>
    ''' Key filter for RealNumber: marking the event handled stops the base text box from inserting
    ''' the character; for example "a" is blocked while "5", ".", "-" and Backspace pass.
    ''' </summary>
    Private Sub Dbl(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'Dbl = Double(実数)が入力されてからの。

        '0～9、バックスペース、ピリオド,マイナスのみ有効にし、 
        'それ以外の時は e.Handledブールにtrueをセットする 
        If e.KeyChar < "0"c OrElse "9"c < e.KeyChar Then
            If e.KeyChar <> Chr(Keys.Back) AndAlso _
               e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' As Dbl but without the minus, so only digits, the period and Backspace get through.
    ''' </summary>
    Private Sub DblPlus(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'DblPlus =Double(正の実数)が入力されてから

        '0～9、バックスペース、ピリオドのみ有効にし、 
        'それ以外の時は e.Handledブールにtrueをセットする 
        If e.KeyChar < "0"c OrElse "9"c < e.KeyChar Then
            If e.KeyChar <> Chr(Keys.Back) AndAlso e.KeyChar <> "."c Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Allows digits, Backspace and minus but not the period; whether the minus sits in a valid
    ''' spot is left to IntNum.
    ''' </summary>
    Private Sub Int(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '0～9、バックスペース、マイナスのみ有効にし、 
        'それ以外の時は e.Handledブールにtrueをセットする 
        If e.KeyChar < "0"c OrElse "9"c < e.KeyChar Then
            If e.KeyChar <> Chr(Keys.Back) AndAlso _
               e.KeyChar <> "-"c Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only digits and Backspace pass.
    ''' </summary>
    Private Sub IntPlus(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '0～9、バックスペースのみ有効にし、
        'それ以外の時は e.Handledブールにtrueをセットする 
        If e.KeyChar < "0"c OrElse "9"c < e.KeyChar Then
            If e.KeyChar <> Chr(Keys.Back) Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The filter runs before the base call so that KeyPress handlers already see Handled set for
    ''' blocked keys.
    ''' </summary>
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If InputValueRegulation = Inputregulation_Type.RealNumber Then
            Dbl(e)
        ElseIf InputValueRegulation = Inputregulation_Type.RealNumberPlus Then
            DblPlus(e)
        ElseIf InputValueRegulation = Inputregulation_Type.IntNumber Then
            Int(e)
        ElseIf InputValueRegulation = Inputregulation_Type.IntNumberPlus Then
            IntPlus(e)
        End If

        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>
    ''' Windows message sent to an edit control when text is pasted.
    ''' </summary>
    Const WM_PASTE As Integer = &H302
    ' コントロールに対するコピー＆ペーストの制御
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' The clipboard text is checked only when IME is disabled; otherwise the paste goes
        ' straight to the base handler.
        If (m.Msg = WM_PASTE) AndAlso (Me.ImeMode = Disable) Then
            Dim str As String '貼り付ける文字列を格納する変数

            '貼り付ける文字列の長さをチェックする
            If (Convert.ToString(Clipboard.GetDataObject().GetData(DataFormats.Text)).Length > Me.MaxLength) Then
                '設定している長さ(MaxLength)を超える場合、設定している長さ分の文字列で置き換える
                str = Convert.ToString(Clipboard.GetDataObject().GetData(DataFormats.Text)).Substring(0, Me.MaxLength)
            Else
                '貼り付ける文字列の長さが設定している長さ以内の場合、クリップボードの文字列をそのまま入れる
                str = Convert.ToString(Clipboard.GetDataObject().GetData(DataFormats.Text))
            End If

            ' The text checked is cut to MaxLength first, so only the part that could be inserted
            ' decides whether the paste is allowed.
            Dim c As Char '貼り付ける文字列から切り出す文字一文字
            Dim i As Integer '貼り付ける文字列のインデックスを表す値

            '貼り付ける文字列一文字ずつから文字のチェックをする
            For i = 0 To str.Length - 1
                c = str(i)
                '半角文字[0-9a-zA-Z-_=!"#$%&'()^\[]{};:+*,./<>?|]と空白文字にマッチしない場合ペーストを中止する
                If c < "0"c OrElse "9"c < c Then
                    If c < "a"c OrElse "z"c < c Then
                        If c < "A"c OrElse "Z"c < c Then
                            ' Characters listed here fall through the Select and the loop
                            ' continues; whitespace is also allowed.
                            Select Case c
                                Case "-"c, "_"c, _
                                     "="c, _
                                     "!"c, Chr(34), "#"c, "$"c, "%"c, "&"c, "'"c, "("c, ")"c, "^"c, "\"c, _
                                     "["c, "]"c, _
                                     "{"c, "}"c, _
                                     ":"c, ";"c, "+"c, "*"c, _
                                     ","c, "."c, "<"c, ">"c, "/"c, "?"c, "|"c
                                Case Else
                                    If Char.IsWhiteSpace(c) Then Continue For
                                    ' Returning before MyBase.WndProc drops the paste message, so
                                    ' the text box keeps its contents unchanged.
                                    Exit Sub
                            End Select
                        End If
                    End If
                End If
            Next
        End If

        MyBase.WndProc(m)
    End Sub

    'Ctrl+Aが効くようにする
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Modifiers must equal Control exactly, so Ctrl+Shift+A does not select all.
        If e.KeyCode = Keys.A AndAlso e.Modifiers = Keys.Control Then
            Me.SelectAll()
        End If
        MyBase.OnKeyDown(e)
    End Sub
#End Region


End Class
