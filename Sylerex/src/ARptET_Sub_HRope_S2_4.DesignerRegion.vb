Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports System.Data.OleDb

Partial Public Class ARptET_Sub_HRope_S2_4
    Inherits DataDynamics.ActiveReports.ActiveReport3
#Region "Windowsフォーム デザイナで生成されたコード "

    'この呼び出しは Windows フォーム デザイナで必要です。
#End Region
End Class
