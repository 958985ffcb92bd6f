' Stand-in for the ActiveReports 3 report renderer, which can't be had: the report controls.
' Sizes and positions are in inches; only Name, position, Visible and TextBox.Text reach the page.
Imports System.ComponentModel
Imports System.Drawing

Namespace DataDynamics.ActiveReports
    Public Class ARControl
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public ReadOnly Property Border As New Border

        Public Property Location As PointF
            Get
                Return New PointF(Left, Top)
            End Get
            Set(ByVal value As PointF)
                Left = value.X
                Top = value.Y
            End Set
        End Property

        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(ByVal value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property
    End Class

    Public Class Border
        Public Property TopColor As Color
        Public Property BottomColor As Color
        Public Property LeftColor As Color
        Public Property RightColor As Color
        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
    End Class

    Public Enum BorderLineStyle
        None
        Solid
    End Enum

    Public Class TextBox
        Inherits ARControl
        Implements ISupportInitialize

        Public Property Text As String
        Public Property Style As String
        Public Property CanGrow As Boolean = True
        ' PageCount prints the page count: the current page's number when running over All, else the total.
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum SummaryType
        None
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        All
    End Enum

    Public Class Line
        Inherits ARControl

        Public Property LineWeight As Single
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

    ' Its Report runs inside the section that holds it, at its position.
    Public Class SubReport
        Inherits ARControl

        Public Property Report As ActiveReport3
        Public Property ReportName As String
        Public Property CloseBorder As Boolean
    End Class

    ' When enabled, what lies below it in its section goes on a new page.
    Public Class PageBreak
        Inherits ARControl

        Public Property Enabled As Boolean = True
    End Class
End Namespace
