Partial Public Class ARptKS_Sub1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    '''<summary> 
    '''Clean up any resources being used.
    '''</summary> 
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
End Class
