' TEMPORARY: holds FrmReport's place while FrmReport.vb/.Designer.vb stay out of the build,
' until the ActiveReports stand-in (stubs/ActiveReports) lands. Deleted then.
Partial Public Class FrmReport
    Inherits Form
    Public Sub New(ByVal dt As DataTable, ByVal lineName As String, ByVal tettouCount As Integer)
        Throw New NotSupportedException("印刷は未対応です。")
    End Sub
End Class
