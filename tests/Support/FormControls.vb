''' <summary>Reaches a form's controls by name, and answers file dialogs and saves reports, as the tests of every part do.</summary>
Public Module FormControls

    ''' <summary>The one control of that name inside parent, at any depth.</summary>
    Public Function Find(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>The menu or tool-strip item of that name.</summary>
    Public Function MenuItem(ByVal form As Control, ByVal name As String) As ToolStripItem
        Return Items(form.Controls.Cast(Of Control)()).First(Function(i) i.Name = name)
    End Function

    ''' <summary>Answers a file dialog with path.</summary>
    Public Sub AnswerFile(ByVal dialog As Form, ByVal path As String)
        Dim fileName = dialog.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First()
        fileName.Text = path
        dialog.AcceptButton.PerformClick()
    End Sub

    ''' <summary>Closes the report window, having saved it as PDF through its tool (Id 1000); the file dialog is answered apart.</summary>
    Public Sub SavePdf(ByVal report As Form)
        Find(Of DataDynamics.ActiveReports.Viewer.Viewer)(report, "Viewer").Toolbar.Items.OfType(Of DataDynamics.ActiveReports.Toolbar.Tool)().Single(Function(t) t.Id = 1000).PerformClick()
        report.Close()
    End Sub

    Private Iterator Function Items(ByVal controls As IEnumerable(Of Control)) As IEnumerable(Of ToolStripItem)
        For Each c In controls
            If TypeOf c Is ToolStrip Then
                For Each i In Items(DirectCast(c, ToolStrip).Items)
                    Yield i
                Next
            End If
            For Each i In Items(c.Controls.Cast(Of Control)())
                Yield i
            Next
        Next
    End Function

    Private Iterator Function Items(ByVal list As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        For Each i As ToolStripItem In list
            Yield i
            If TypeOf i Is ToolStripDropDownItem Then
                For Each d In Items(DirectCast(i, ToolStripDropDownItem).DropDownItems)
                    Yield d
                Next
            End If
        Next
    End Function
End Module
