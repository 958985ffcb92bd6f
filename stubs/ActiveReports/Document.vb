' Stand-in for the ActiveReports 3 report renderer, which can't be had: the run's pages and the texts on them.
Namespace DataDynamics.ActiveReports.Document
    Public Class Document
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Property Name As String
        Public ReadOnly Property Pages As New List(Of Page)
    End Class

    ' Width and Height in inches.
    Public Class Page
        Public Property Width As Single
        Public Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)
    End Class

    ' A printed control: its name, its place on the page in inches, and its text.
    Public Class PageItem
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Text As String
    End Class

    Public Enum PageOrientation
        Portrait
        Landscape
    End Enum
End Namespace
