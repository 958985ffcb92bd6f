' Declares this ActiveReports report's page header, detail and page footer section fields, and
' passes disposal straight to the base report.
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3
	
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
	''' <summary>
	''' WithEvents allows Handles clauses on these sections' events.
	''' </summary>
	Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
	Private WithEvents Detail As DataDynamics.ActiveReports.Detail
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
