' Holds the ActiveReports report's page header, detail and page footer sections as WithEvents
' fields, so handlers can bind to them; disposal goes straight to the base report.
Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "Windows フォーム デザイナで生成されたコード "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Nothing else is released here.
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    '分割エディタを使用して変更してはいけません。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
#End Region

End Class
