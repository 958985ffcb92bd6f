' Declares part of an ActiveReports 3 report class: designer-created text boxes and a line, plus
' private fields holding eight DataTables, references to two forms, a fixed flag and a counter.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ARptET_Sub_HRope_S2_1

    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents txtT1Dip37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT1Dip40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox434 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
#End Region


    Private _dtSylerex As DataTable

    Private _dtTsxh As DataTable

    Private _dtTsx As DataTable

    Private _dtTsh As DataTable

    Private _dtTohE As DataTable

    Private _dtToh As DataTable

    Private _dtDipE As DataTable

    Private _dtDip As DataTable

    Private _IstFrmMain As FrmSylerexMain

    Private _IstFrmESPT As FrmESPT

    ''' <summary>
    ''' Because it is ReadOnly, this flag can be assigned only in its declaration or a constructor,
    ''' and it stays fixed for the report's lifetime.
    ''' </summary>
    Private ReadOnly _printTani As Boolean

    Private _fetchCount As Integer
End Class
