Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' Answers the modal windows that the code under test opens, from a WinForms Timer on the test's
''' own thread (a modal loop keeps dispatching its ticks). Message boxes are answered in turn with
''' the given results (the last one repeats); their caption and text are kept in Messages. A modal
''' form registered with [When] is handed to its handler, which must close it. The handler runs
''' from the form's own message loop (Mono doesn't tick the timer while a tick's handler runs, so a
''' message box or dialog the handler opens is answered there); a failure in it hides the form and
''' fails the test when the Modal is disposed.
''' </summary>
Public NotInheritable Class Modal
    Implements IDisposable

    Private ReadOnly _timer As New Timer With {.Interval = 30}
    Private ReadOnly _answers As Queue(Of DialogResult)
    Private _last As DialogResult = DialogResult.OK
    Private ReadOnly _handlers As New List(Of Func(Of Form, Boolean))
    Private ReadOnly _seen As New HashSet(Of Form)
    Private _failure As ExceptionDispatchInfo
    ''' <summary>"caption: text" of each message box, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ParamArray answers As DialogResult())
        _answers = New Queue(Of DialogResult)(answers)
        AddHandler _timer.Tick, AddressOf Tick
        _timer.Start()
    End Sub

    ''' <summary>Hands each modal form of type T to handle (once per form).</summary>
    Public Function [When](Of T As Form)(ByVal handle As Action(Of T)) As Modal
        _handlers.Add(Function(f)
                          If TypeOf f IsNot T Then Return False
                          f.BeginInvoke(Sub()
                                            Try
                                                handle(DirectCast(f, T))
                                            Catch ex As Exception
                                                _failure = ExceptionDispatchInfo.Capture(ex)
                                                f.Hide()
                                            End Try
                                        End Sub)
                          Return True
                      End Function)
        Return Me
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse _seen.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                _seen.Add(f)
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Messages.Add(f.Text & ": " & CStr(text))
                If _answers.Count > 0 Then _last = _answers.Dequeue()
                f.DialogResult = _last
            Else
                For Each handler In _handlers
                    If handler(f) Then
                        _seen.Add(f)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
        _failure?.Throw()
    End Sub
End Class
