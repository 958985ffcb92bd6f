Imports Cls
Imports Sylerex

''' <summary>
''' Drives the 延線 screens as a user does: opens FrmSylerexMain on the line of the shipped database,
''' finds controls and menu items by name, types into grid cells, and walks the chain of modal
''' screens (計算 → FrmNHT → FrmEHT → FrmESPT → FrmKS → a check), each screen handled once shown.
''' Message boxes are answered by Modal, which also runs each step from its screen's own loop; a modal
''' form no step expects is disposed (closing it could ask to quit) and reported.
''' </summary>
Public Class Screens
    Implements IDisposable

    Public ReadOnly Modal As Modal
    Public ReadOnly Main As FrmSylerexMain
    ''' <summary>Each modal form shown, by type name, in order.</summary>
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly _steps As New List(Of (Fits As Func(Of Form, Boolean), Run As Action(Of Form)))
    ''' <summary>Screens left open or not expected, raised by Dispose.</summary>
    Private ReadOnly _errors As New List(Of Exception)

    ''' <param name="answers">the answers to the message boxes, in turn (the last one repeats)</param>
    Public Sub New(ParamArray answers As DialogResult())
        Me.New(False, answers)
    End Sub

    ''' <param name="modally">Main is left to be shown modally, as the menu shows it (steps then run in its loop)</param>
    Public Sub New(ByVal modally As Boolean, ParamArray answers As DialogResult())
        Me.New(modally, Nothing, answers)
    End Sub

    ''' <param name="addLine">adds a line to the restored database (Main opens the last line)</param>
    Public Sub New(ByVal addLine As Action, ParamArray answers As DialogResult())
        Me.New(False, addLine, answers)
    End Sub

    Private Sub New(ByVal modally As Boolean, ByVal addLine As Action, ByVal answers As DialogResult())
        Databases.Restore()
        addLine?.Invoke()
        Modal = New Modal(If(answers.Length = 0, {DialogResult.Yes}, answers))
        Modal.When(Of Form)(AddressOf Dispatch)
        Main = OpenMain(Not modally)
        If Not modally Then Find(Of RadioButton)(Main, "rdoCgs").PerformClick()
    End Sub

    ''' <summary>FrmSylerexMain on the last line of the works master.</summary>
    Public Shared Function OpenMain(Optional ByVal show As Boolean = True) As FrmSylerexMain
        Dim master As New DataTable
        ClsDB.GetDtFromMdb("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ClsDB.SylerexSekouMdbPath, master,
                           "SELECT LineName, ControlCode FROM Master")
        Dim line As DataRow = master.Rows(master.Rows.Count - 1)
        Dim main As New FrmSylerexMain(line("ControlCode").ToString, line("LineName").ToString)
        If show Then main.Show()
        Return main
    End Function

    ''' <summary>Types text into a cell and ends its edit, as the user does; the row's edit is left to the grid.</summary>
    Public Shared Sub Type(ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer, ByVal text As String)
        grid.Focus()
        grid.CurrentCell = grid(column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        grid.EndEdit()
    End Sub

    ''' <summary>Clicks a button as the user does, focus going to it first.</summary>
    Public Shared Sub Click(ByVal form As Form, ByVal name As String)
        Dim button = Find(Of Button)(form, name)
        button.Focus()
        button.PerformClick()
    End Sub

    ''' <summary>Types text into a text box and leaves it for the next one.</summary>
    Public Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    ''' <summary>Selects the item whose text contains the given text.</summary>
    Public Shared Sub Choose(ByVal combo As ComboBox, ByVal text As String)
        combo.SelectedIndex = Enumerable.Range(0, combo.Items.Count).First(Function(i) combo.GetItemText(combo.Items(i)).Contains(text))
    End Sub

    ''' <summary>The formatted cell of a grid, as shown.</summary>
    Public Shared Function Cell(ByVal form As Form, ByVal grid As String, ByVal column As String, ByVal row As Integer) As String
        Return Find(Of DataGridView)(form, grid)(column, row).FormattedValue.ToString()
    End Function

    ''' <summary>
    ''' The example line's conditions: c 20.0 and δ 5.0 on span 13～14 (the only one with an
    ''' obstacle), 1条-1条引き with a 6×24 A種 20 mm rope (1.35 kg/m) pulling an ACSR 160 (0.735 kg/m)
    ''' both on arm C3, the support heights considered, counterweight 100, sheave 50, worker 80 kg,
    ''' sheave coefficients 1.015 (power line) and 1.005 (rope), safety factors 4.00 and 4.00.
    ''' </summary>
    Public Sub FillConditions()
        Find(Of TextBox)(Main, "txtKentouKouteiName").Text = "試験工程"
        Dim grid = Find(Of DataGridView)(Main, "dgvSekkei01")
        Type(grid, "δ", 2, "5")
        Type(grid, "c", 2, "20")
        Find(Of ComboBox)(Main, "cmbSylerexHouhou").SelectedIndex = 0
        Find(Of ComboBox)(Main, "cmbHikiWD").SelectedIndex = 0
        Choose(Find(Of ComboBox)(Main, "cmbHikiSelect"), "6×24 A種 20[mm]")
        Find(Of ComboBox)(Main, "cmbHikiArm").SelectedIndex = 3
        Find(Of ComboBox)(Main, "cmbTsuke1WD").SelectedIndex = 1
        Choose(Find(Of ComboBox)(Main, "cmbTsuke1Select"), "ACSR 160")
        Find(Of ComboBox)(Main, "cmbTsuke1Arm").SelectedIndex = 3
        Find(Of ComboBox)(Main, "cmbShijitenKouteisa").SelectedIndex = 0
        For Each pair In {("txtCounterWeightPlus", "100"), ("txtKinsyaWeight", "50"), ("txtSagyouinWeight", "80"),
                          ("txtKinsyaTeikouPL", "1.015"), ("txtKinsyaTeikouWR", "1.005"),
                          ("txtSylerexWireAnzenRitsu", "4.00"), ("txtKinsyaCodeAnzenritsu", "4.00")}
            Find(Of TextBox)(Main, pair.Item1).Text = pair.Item2
        Next
    End Sub

    ''' <summary>
    ''' When a screen of type T opens: runs step on it once it is shown, then goes back with its
    ''' 前へ if the step left it open (neither hidden nor closing).
    ''' </summary>
    Public Function [At](Of T As Form)(ByVal [step] As Action(Of T)) As Screens
        _steps.Add((Function(f) TypeOf f Is T,
                    Sub(f)
                        [step](DirectCast(f, T))
                        If f.Visible AndAlso f.DialogResult = DialogResult.None Then Find(Of Button)(f, "btnPre").PerformClick()
                    End Sub))
        Return Me
    End Function

    ''' <summary>
    ''' Expects screen T to close by itself once its pending messages are handled: a screen may be
    ''' handed over while its Load still shows a message, so it is given 20 ticks of 30 ms.
    ''' </summary>
    Public Function Closes(Of T As Form)() As Screens
        _steps.Add((Function(f) TypeOf f Is T,
                    Sub(f)
                        Dim tries = 0
                        Dim wait As New Timer With {.Interval = 30}
                        AddHandler wait.Tick, Sub()
                                                  tries += 1
                                                  If f.Visible AndAlso tries < 20 Then Return
                                                  wait.Dispose()
                                                  If Not f.Visible Then Return
                                                  _errors.Add(New InvalidOperationException(f.GetType().Name & " stayed open"))
                                                  f.Dispose()
                                              End Sub
                        wait.Start()
                    End Sub))
        Return Me
    End Function

    ''' <summary>Goes on from screen T with its 次へ (entering a D-site payout tension of 2200 kgf on FrmNHT).</summary>
    Public Function Through(Of T As Form)() As Screens
        Return [At](Of T)(Sub(f)
                              If TypeOf f Is FrmNHT Then PayOut(f, "2200")
                              Click(f, "btnNext")
                          End Sub)
    End Function

    ''' <summary>Goes through FrmNHT, FrmEHT and FrmESPT to FrmKS, where it runs step.</summary>
    Public Function ToKS(ByVal [step] As Action(Of FrmKS)) As Screens
        Return Through(Of FrmNHT)().Through(Of FrmEHT)().Through(Of FrmESPT)().At(Of FrmKS)(
            Sub(f)
                [step](f)
                If f.Visible Then
                    Find(Of Button)(f, "btnReSetting").PerformClick()
                End If
            End Sub)
    End Function

    ''' <summary>Runs check number n (1 to 5, check 5 at wind speed 15 m/s) from FrmKS.</summary>
    Public Shared Sub Check(ByVal ks As Form, ByVal n As Integer)
        Find(Of RadioButton)(ks, "rdo" & n).Checked = True
        If n = 5 Then Find(Of TextBox)(ks, "txtWindVelocity").Text = "15"
        Find(Of Button)(ks, "btnKentou").PerformClick()
    End Sub

    ''' <summary>Enters the D-site payout tension of each attached rope.</summary>
    Public Shared Sub PayOut(ByVal nht As Form, ByVal tension As String)
        Dim grid = Find(Of DataGridView)(nht, "dgvDHikidashiT")
        For i = 0 To grid.RowCount - 1
            Type(grid, "D場引出口張力", i, tension)
        Next
    End Sub

    ''' <summary>Answers the next file dialog with that path.</summary>
    Public Function File(ByVal path As String) As Screens
        _steps.Add((Function(f) f.GetType().Name = "DialogForm",
                    Sub(f) AnswerFile(f, path)))
        Return Me
    End Function

    Private Sub Dispatch(ByVal f As Form)
        Shown.Add(f.GetType().Name)
        Dim [step] = _steps.FirstOrDefault(Function(s) s.Fits(f))
        If [step].Run Is Nothing Then
            _errors.Add(New InvalidOperationException("unexpected " & f.GetType().Name))
            f.Dispose()
        Else
            _steps.Remove([step])
            [step].Run(f)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Modal.Dispose()
        If Not Main.IsDisposed Then Main.PrefMove()
        Main.Dispose()
        If _errors.Count > 0 Then Throw New AggregateException(_errors)
    End Sub
End Class
