' Declares the page header, detail and page footer sections of an ActiveReports report, and hands
' disposal straight to the base report.
Partial Public Class ARptET_Sub_HRope_S1_2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    ''' <summary>
    ''' Adds no cleanup of its own and forwards the disposing flag unchanged to ActiveReport3.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
