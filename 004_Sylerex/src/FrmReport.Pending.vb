' TEMPORARY: holds FrmReport's place until the report issues bring in the report files and
' 004's FrmReport. Deleted then.
Partial Public Class FrmReport
    Inherits Form
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Gslsn08.Win.Forms.MessageBoxCust.Show("印刷は未対応です。", "印刷", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Close()
    End Sub
End Class
