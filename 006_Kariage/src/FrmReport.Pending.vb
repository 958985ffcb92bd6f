' TEMPORARY: holds FrmReport's place while FrmReport.vb/.Designer.vb and the reports stay out of
' the build, until the ActiveReports stand-in (stubs/ActiveReports) lands. Deleted then.
Public Class FrmReport
    Inherits Form
    Public Sub New()
        Throw New NotSupportedException("印刷は未対応です。")
    End Sub
End Class
