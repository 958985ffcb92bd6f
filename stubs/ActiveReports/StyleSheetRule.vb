' Stand-in for the ActiveReports 3 report renderer, which can't be had: a style sheet rule (layout only).
Namespace DDCssLib
    Public Class StyleSheetRule
        Public Sub New(ByVal style As String, ByVal name As String, Optional ByVal parentName As String = Nothing)
            Me.Style = style
            Me.Name = name
            Me.ParentName = parentName
        End Sub

        Public Property Style As String
        Public Property Name As String
        Public Property ParentName As String
    End Class
End Namespace
