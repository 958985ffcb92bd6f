' Stand-in for the ActiveReports 3 report renderer, which can't be had: the report and its Run, which
' lays the printed sections' controls (name, position, text) out on Document.Pages. Units are inches.
Imports System.ComponentModel
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports
    Public Class ActiveReport3
        Inherits Component
        Implements ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs

            Public Property EOF As Boolean
        End Class

        Public Event ReportStart As EventHandler
        Public Event FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs)
        Public Event ReportEnd As EventHandler

        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property Document As New Global.DataDynamics.ActiveReports.Document.Document("")
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean
        Public Property ScriptLanguage As String
        ' A DataTable: one Detail record per row. Nothing: FetchData feeds the records.
        Public Property DataSource As Object

        Private _row As DataRow
        Private _fetched As Integer
        ' Layout state, kept by the report that runs (sub-reports lay out through it).
        Private _master As ActiveReport3
        Private _page As Page
        Private _y As Single
        ' Where the page's body began, below its headers; a section that starts there never moves on.
        Private _pageTop As Single
        ' Group headers printed again at the top of each new page (RepeatStyle.OnPage).
        Private ReadOnly _repeats As New List(Of Tuple(Of ActiveReport3, Section, Single))
        Private ReadOnly _totals As New List(Of PageItem)

        ' The current row's value of that column (bound reports).
        Public ReadOnly Property Fields(ByVal name As String) As Field
            Get
                Return New Field With {.Value = _row(name)}
            End Get
        End Property

        ' The argument changes nothing here.
        Public Sub Run(Optional ByVal sync As Boolean = True)
            _master = Me
            Document.Pages.Clear()
            _repeats.Clear()
            _totals.Clear()
            _page = Nothing
            NewPage()
            RunBody(PageSettings.Margins.Left)
            ClosePage()
            ' Page counts that are not running show the total.
            For Each item As PageItem In _totals
                item.Text = CStr(Document.Pages.Count)
            Next
        End Sub

        Private Sub RunBody(ByVal x As Single)
            _fetched = 0
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim detail As Integer = Sections.FindIndex(Function(s) TypeOf s Is Detail)
            Dim more As Boolean = Fetch()
            For i As Integer = 0 To detail - 1
                Dim header = TryCast(Sections(i), GroupHeader)
                If header IsNot Nothing Then
                    Print(header, x)
                    If header.Visible AndAlso header.RepeatStyle = RepeatStyle.OnPage Then _master._repeats.Add(Tuple.Create(Me, CType(header, Section), x))
                End If
            Next
            Do While more AndAlso detail >= 0
                Print(Sections(detail), x)
                more = Fetch()
            Loop
            _master._repeats.RemoveAll(Function(r) r.Item1 Is Me)
            For i As Integer = detail + 1 To Sections.Count - 1
                If TypeOf Sections(i) Is GroupFooter Then Print(Sections(i), x)
            Next
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub

        ' True when a record came. Unbound, EOF arrives True and the handler sets it False for each
        ' record it fills; a report that handles no FetchData prints its Detail once.
        Private Function Fetch() As Boolean
            Dim table = TryCast(DataSource, DataTable)
            If table IsNot Nothing Then
                If _fetched >= table.Rows.Count Then Return False
                _row = table.Rows(_fetched)
            End If
            _fetched += 1
            Dim args As New FetchEventArgs With {.EOF = table Is Nothing AndAlso (FetchDataEvent IsNot Nothing OrElse _fetched > 1)}
            RaiseEvent FetchData(Me, args)
            Return Not args.EOF
        End Function

        ' Puts the section's visible controls on the page at the master's current height, x inches in.
        Private Sub Print(ByVal s As Section, ByVal x As Single)
            If Not s.Visible Then Return
            Dim m As ActiveReport3 = _master
            Dim height As Single = s.Height
            If s.CanShrink Then height = Math.Min(height, s.Controls.Where(Function(k) k.Visible).Select(Function(k) k.Top + k.Height).DefaultIfEmpty(0).Max())
            If m._y + height > m.Bottom() AndAlso m._y > m._pageTop Then m.NewPage()
            ' Where the section's top lies on the page; page breaks and sub-reports move it.
            Dim delta As Single = m._y
            For Each c As ARControl In s.Controls.OrderBy(Function(k) k.Top).ToList()
                If Not c.Visible Then Continue For
                If TypeOf c Is PageBreak Then
                    If CType(c, PageBreak).Enabled Then
                        m.NewPage()
                        delta = m._y - c.Top
                    End If
                ElseIf TypeOf c Is SubReport Then
                    Dim report As ActiveReport3 = CType(c, SubReport).Report
                    If report IsNot Nothing Then
                        m._y = c.Top + delta
                        report._master = m
                        report.RunBody(x + c.Left)
                        delta = m._y - c.Top - c.Height
                    End If
                Else
                    Dim box = TryCast(c, TextBox)
                    Dim item As New PageItem With {.Name = c.Name, .Left = x + c.Left, .Top = c.Top + delta, .Width = c.Width, .Height = c.Height}
                    If box IsNot Nothing Then
                        item.Text = box.Text
                        If box.SummaryType = SummaryType.PageCount Then
                            item.Text = CStr(m.Document.Pages.Count)
                            If box.SummaryRunning <> SummaryRunning.All Then m._totals.Add(item)
                        End If
                    End If
                    m._page.Items.Add(item)
                End If
            Next
            m._y = height + delta
        End Sub

        Private Function Bottom() As Single
            Return _page.Height - PageSettings.Margins.Bottom - Sections.OfType(Of PageFooter)().Where(Function(f) f.Visible).Sum(Function(f) f.Height)
        End Function

        Private Sub NewPage()
            If _page IsNot Nothing Then ClosePage()
            Dim w As Single = PageSettings.PaperWidth, h As Single = PageSettings.PaperHeight
            If PageSettings.Orientation = PageOrientation.Landscape Then
                _page = New Page With {.Width = Math.Max(w, h), .Height = Math.Min(w, h)}
            Else
                _page = New Page With {.Width = w, .Height = h}
            End If
            Document.Pages.Add(_page)
            _y = PageSettings.Margins.Top
            _pageTop = Single.MaxValue
            For Each header As PageHeader In Sections.OfType(Of PageHeader)()
                Print(header, PageSettings.Margins.Left)
            Next
            For Each r In _repeats.ToList()
                r.Item1.Print(r.Item2, r.Item3)
            Next
            _pageTop = _y
        End Sub

        Private Sub ClosePage()
            _pageTop = Single.MaxValue
            For Each footer As PageFooter In Sections.OfType(Of PageFooter)().Where(Function(f) f.Visible)
                _y = _page.Height - PageSettings.Margins.Bottom - footer.Height
                Print(footer, PageSettings.Margins.Left)
            Next
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Field
        Public Property Value As Object
    End Class

    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean = True
        Public Property Orientation As PageOrientation
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Public Property PaperWidth As Single = 8.267716F
        Public Property PaperHeight As Single = 11.69291F
        Public ReadOnly Property Margins As New Margins
    End Class

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class
End Namespace
