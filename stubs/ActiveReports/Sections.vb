' Stand-in for the ActiveReports 3 report renderer, which can't be had: the report sections and their controls.
Imports System.Collections.ObjectModel

Namespace DataDynamics.ActiveReports
    Public Class Section
        Public ReadOnly Property Controls As New ControlCollection
        Public Property Name As String
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section

        Public Property ColumnSpacing As Single
    End Class

    ' A group header with no grouping field prints once before the Detail records.
    Public Class GroupHeader
        Inherits Section

        Public Property RepeatStyle As RepeatStyle
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Enum RepeatStyle
        None
        OnPage
    End Enum

    Public Class ControlCollection
        Inherits Collection(Of ARControl)

        Public Sub AddRange(ByVal controls As ARControl())
            For Each c As ARControl In controls
                Add(c)
            Next
        End Sub

        ' The control of that name, or Nothing.
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ARControl
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class
End Namespace
