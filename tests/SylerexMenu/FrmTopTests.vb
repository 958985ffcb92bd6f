Imports gshsck
Imports SylerexMenu

''' <summary>The start and the menu: behind the key check, which a test passes itself.</summary>
Public Class FrmTopTests
    Implements IDisposable

    ''' <summary>
    ''' The only line in the restored database; the listing tests expect it selected once the menu
    ''' opens.
    ''' </summary>
    Private Const SAMPLE_NAME As String = "見本送電線 No.12～No.17"
    Private ReadOnly _top As FrmTop

    ''' <summary>
    ''' Each test restores the databases and sets a fresh FrmHsck into the shared IstFrmHaspCheck
    ''' before FrmTop is built; Dispose clears it again, so no test inherits another's instance.
    ''' </summary>
    Public Sub New()
        Databases.Restore()
        FrmHsck.IstFrmHaspCheck = New FrmHsck()
        _top = New FrmTop()
        _top.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _top.Dispose()
        FrmHsck.IstFrmHaspCheck = Nothing
    End Sub

    ''' <summary>A works database gone missing is restored from ./backup/ and its lines listed at once.</summary>
    <Fact>
    Public Sub TheLinesAreListedAlsoFromARestoredDatabase()
        ' Used on both the first menu and the rebuilt one: exactly one line listed, the sample
        ' selected, and both the stringing button and the lifting menu item enabled.
        Dim listed = Sub(top As FrmTop)
                         Assert.Equal(1, top.lbxLineName.Items.Count)
                         Assert.Equal(SAMPLE_NAME, top.lbxLineName.Text)
                         Assert.True(top.btnSylerex.Enabled AndAlso top.tspKariage.Enabled)
                     End Sub
        listed(_top)
        ' With the works database gone, the next FrmTop has to restore it from backup before it
        ' can list any lines.
        IO.File.Delete(Databases.PLCDATA_DIR & "SylerexSekou.mdb")
        ' Answers go out in turn: OK to the first message box, Yes to the second and any later
        ' one; Messages(1) is the second message, the restore question.
        Using modal As New Modal(DialogResult.OK, DialogResult.Yes), restored As New FrmTop()
            restored.Show()
            Assert.Contains("バックアップから復元しますか？", modal.Messages(1))
            listed(restored)
        End Using
    End Sub

    <Fact>
    Public Sub StringingAndLiftingOpenForTheSelectedLineWithTheMastersWhileTheMenuHides()
        Dim opened As New List(Of String)
        Dim kinds As New List(Of Integer)
        ' A single answer repeats, so every message box shown while these screens run is answered
        ' Yes.
        Using modal As New Modal(DialogResult.Yes)
            ' Runs once FrmSylerexMain is shown modally; the menu must already be hidden by then.
            modal.When(Of Sylerex.FrmSylerexMain)(Sub(f)
                                                     Assert.False(_top.Visible)
                                                     opened.Add(Find(Of TextBox)(f, "txtLineName").Text)
                                                     ' The attached-wire kind is set to index 1 before
                                                     ' the lists are counted, so the 8 expected for
                                                     ' cmbTsuke1Select is counted for that kind.
                                                     Find(Of ComboBox)(f, "cmbTsuke1WD").SelectedIndex = 1
                                                     kinds.Add(Find(Of ComboBox)(f, "cmbHikiSelect").Items.Count)
                                                     kinds.Add(Find(Of ComboBox)(f, "cmbTsuke1Select").Items.Count)
                                                     Find(Of Button)(f, "btnClose").PerformClick()
                                                 End Sub)
            modal.When(Of Kariage.FrmKariageMain)(Sub(f)
                                                     Assert.False(_top.Visible)
                                                     opened.Add(Find(Of TextBox)(f, "txtLineName").Text)
                                                     kinds.Add(Find(Of ComboBox)(f, "cmbPowerLine").Items.Count)
                                                     Find(Of Button)(f, "btnClose").PerformClick()
                                                 End Sub)
            _top.btnSylerex.PerformClick()
            ' The click returns only after the modal screen closes, and by then the menu must be
            ' visible again.
            Assert.True(_top.Visible)
            _top.tspKariage.PerformClick()
            Assert.True(_top.Visible)
        End Using
        Assert.Equal({SAMPLE_NAME, SAMPLE_NAME}, opened)
        ' The 7 and first 8 come from the stringing screen's two lists; the last 8 is the lifting
        ' screen's power line count.
        Assert.Equal({7, 8, 8}, kinds)
    End Sub

    <Fact>
    Public Sub TheMaintenanceMenusOpenAndAnEmptiedListTurnsTheCalculationsOff()
        Dim opened As New List(Of String)
        Using modal As New Modal(DialogResult.Yes)
            modal.When(Of DMSylerexSekou.FrmSylerexTop)(Sub(f)
                                                           ' Removing the single line empties the list, which
                                                           ' is what turns both calculations off once this
                                                           ' screen closes.
                                                           f.btnRemove.PerformClick()
                                                           f.btnClose.PerformClick()
                                                       End Sub)
            modal.When(Of DMPowerLine.FrmPowerLineDataMainte)(Sub(f)
                                                                 opened.Add(f.Name)
                                                                 f.Close()
                                                             End Sub)
            modal.When(Of DMWire.FrmWireMainte)(Sub(f)
                                                   opened.Add(f.Name)
                                                   f.Close()
                                               End Sub)
            _top.tspSylerexMainte.PerformClick()
            Assert.Equal(0, _top.lbxLineName.Items.Count)
            ' OrElse makes this pass only when the button and the menu item are both disabled.
            Assert.False(_top.btnSylerex.Enabled OrElse _top.tspSylerex.Enabled)
            Assert.False(_top.btnKariage.Enabled OrElse _top.tspKariage.Enabled)
            _top.tspPowerLineMainte.PerformClick()
            _top.tspWireMainte.PerformClick()
        End Using
        Assert.Equal({"FrmPowerLineDataMainte", "FrmWireMainte"}, opened)
    End Sub

    <Fact>
    Public Sub VersionInformationShowsTheProgramsVersion()
        Dim shown As String = Nothing
        Using modal As New Modal()
            modal.When(Of Cls.AbxVerInf)(Sub(f)
                                            ' Single fails unless the form holds exactly one
                                            ' label.
                                            shown = f.Controls.OfType(Of Label)().Single().Text
                                            f.Close()
                                        End Sub)
            _top.tsmVerInfo.PerformClick()
        End Using
        ' The expected text comes from FrmTop's assembly, so it follows whatever version is built.
        Assert.Equal("Version " & GetType(FrmTop).Assembly.GetName().Version.ToString(), shown)
    End Sub

    <Fact>
    Public Sub ClosingAsksAndNoKeepsTheProgramOpen()
        ' The first exit is answered No and the menu stays open; the second is answered Yes and it
        ' closes.
        Using modal As New Modal(DialogResult.No, DialogResult.Yes)
            _top.btnExit.PerformClick()
            Assert.True(_top.Visible)
            _top.tspExit.PerformClick()
            Assert.False(_top.Visible)
            ' Only the part before the first colon is compared, so both prompts must share that
            ' leading text.
            Assert.Equal({"プログラムの終了", "プログラムの終了"}, modal.Messages.Select(Function(m) m.Split(":"c)(0)))
        End Using
    End Sub
End Class
