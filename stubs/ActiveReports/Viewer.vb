' Stand-in for the ActiveReports 3 report renderer, which can't be had: the viewer shows each page of its
' Document as a white sheet with the texts at their places; clicking a tool raises ToolClick.
Imports System.Drawing
Imports System.Windows.Forms
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toolbar

Namespace DataDynamics.ActiveReports.Viewer
    Public Class Viewer
        Inherits UserControl

        Private Const Dpi As Single = 96
        Private ReadOnly _sheets As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.Gray}
        Private _document As Global.DataDynamics.ActiveReports.Document.Document

        Public Event ToolClick(ByVal sender As Object, ByVal e As ToolClickEventArgs)

        Public Sub New()
            Controls.Add(_sheets)
            Controls.Add(Toolbar)
            AddHandler Toolbar.ToolClick, Sub(tool) RaiseEvent ToolClick(Me, New ToolClickEventArgs(tool))
        End Sub

        Public ReadOnly Property Toolbar As New ViewerToolbar With {.Dock = DockStyle.Top}
        Public ReadOnly Property ReportViewer As New ReportViewer
        Public ReadOnly Property TableOfContents As New TableOfContents
        Public Property TabTitleLength As Integer

        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return _document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                _document = value
                _sheets.Controls.Clear()
                Dim y As Integer = 8
                For Each p As Page In value.Pages
                    Dim sheet As New Sheet(p) With {.Location = New Point(8, y)}
                    _sheets.Controls.Add(sheet)
                    y = sheet.Bottom + 8
                Next
            End Set
        End Property

        Private Class Sheet
            Inherits Panel

            Private ReadOnly _page As Page

            Public Sub New(ByVal page As Page)
                _page = page
                BackColor = Color.White
                Size = New Size(CInt(page.Width * Dpi), CInt(page.Height * Dpi))
            End Sub

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                MyBase.OnPaint(e)
                For Each item As PageItem In _page.Items
                    If Not String.IsNullOrEmpty(item.Text) Then e.Graphics.DrawString(item.Text, Font, Brushes.Black, item.Left * Dpi, item.Top * Dpi)
                Next
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' In this stub these properties only hold what is set: changing CurrentPage, the multiple-page
    ''' grid or ViewType moves and lays out nothing, unlike the real viewer, which turns to that
    ''' page and arranges its pages as set.
    ''' </summary>
    Public Class ReportViewer
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    Public Enum ViewType
        MultiplePage
    End Enum

    Public Class TableOfContents
        Public Property Text As String
        Public Property Width As Integer
    End Class
End Namespace
