''' <summary>
''' A combo box that can be put into a read-only mode where the user can still see it but cannot
''' change its selection or text. Setting ReadOnly to True tints the background, swaps in an empty
''' context menu and changes control styles; False reverses all three. While read-only, OnKeyDown
''' swallows navigation and delete keys, and flags Back, Ctrl+V and Ctrl+X. The next OnKeyPress
''' discards the flagged character and clears the flag. When ReadOnly is False, both key handlers
''' pass everything straight to the base class.
''' </summary>
Public Class ComboBox_Cust

    ''' <summary>
    ''' Colour restored when ReadOnly goes back to False; captured in the constructor and again on
    ''' each False-to-True change.
    ''' </summary>
    Private m_DefaultBackColor As System.Drawing.Color
    ''' <summary>
    ''' Set by OnKeyDown for keys whose character must be dropped, then read and cleared by the
    ''' following OnKeyPress.
    ''' </summary>
    Private m_keyHandled As Boolean

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_DefaultBackColor = Me.BackColor
    End Sub

    Private _ReadOnly As Boolean = False
    <System.ComponentModel.Description("ユーザがコンボボックスを操作できるかどうかを指定します。"), System.ComponentModel.DefaultValue(False), System.ComponentModel.Category("動作2")> _
    Public Property [ReadOnly]() As Boolean
        Get
            Return _ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Dim wasReadOnly As Boolean = _ReadOnly
            _ReadOnly = value
            If value = True Then
                ' Without this check, setting True twice would capture the yellow tint as the
                ' colour to restore.
                If Not wasReadOnly Then m_DefaultBackColor = Me.BackColor
                Me.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
                ' An empty menu replaces the default edit menu, so right-click cut and paste are
                ' not offered.
                Me.ContextMenu = New System.Windows.Forms.ContextMenu
                ' The control cannot take focus as a selectable control, and UserMouse makes it
                ' process mouse input itself rather than leaving it to the system.
                Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
                Me.SetStyle(System.Windows.Forms.ControlStyles.UserMouse, True)
            Else
                Me.BackColor = m_DefaultBackColor
                Me.ContextMenu = Nothing
                Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, True)
                Me.SetStyle(System.Windows.Forms.ControlStyles.UserMouse, False)
            End If
        End Set
    End Property

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        If Not Me.ReadOnly Then
            MyBase.OnKeyDown(e)
            Exit Sub
        End If
        If e.KeyCode = Windows.Forms.Keys.F4 Then
            e.Handled = True
        ElseIf e.KeyCode = Windows.Forms.Keys.Delete Then
            e.Handled = True
        ElseIf e.KeyCode = Windows.Forms.Keys.Back Then
            ' Back does not set e.Handled here; the flag makes OnKeyPress drop the backspace
            ' character instead.
            m_keyHandled = True
        ElseIf e.KeyCode = Windows.Forms.Keys.Up Then
            e.Handled = True
        ElseIf e.KeyCode = Windows.Forms.Keys.Down Then
            e.Handled = True
        ElseIf e.KeyCode = Windows.Forms.Keys.PageUp Then
            e.Handled = True
        ElseIf e.KeyCode = Windows.Forms.Keys.PageDown Then
            e.Handled = True
        ElseIf e.Control Then
            Select Case e.KeyCode
                ' Only Ctrl+V and Ctrl+X are blocked; other Ctrl combinations, such as Ctrl+C,
                ' still reach the base handler.
                Case Windows.Forms.Keys.V, Windows.Forms.Keys.X
                    m_keyHandled = True
                Case Else
                    m_keyHandled = False
                    MyBase.OnKeyDown(e)
            End Select
        Else
            m_keyHandled = False
            MyBase.OnKeyDown(e)
        End If
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Me.ReadOnly Then
            MyBase.OnKeyPress(e)
        ElseIf m_keyHandled Then
            e.Handled = True
            m_keyHandled = False
        Else
            ' Printable characters are discarded so typing cannot change the text. For example,
            ' 'a' is handled, while Enter (a control character) is passed on.
            If Not System.Char.IsControl(e.KeyChar) Then e.Handled = True
            m_keyHandled = False
            MyBase.OnKeyPress(e)
        End If
    End Sub

End Class
