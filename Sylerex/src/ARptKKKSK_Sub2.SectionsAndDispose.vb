' Part of an ActiveReports 3 report class that declares its page header, detail and page footer
' section fields and passes disposal straight to the base report.
Partial Public Class ARptKKKSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets this class's Handles clauses receive each section's events.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

End Class
