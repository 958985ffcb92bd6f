' Declares the page header, detail and page footer sections of an ActiveReports report, and hands
' disposal to the base report.
Imports System
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptCYK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " Windows フォーム デザイナの生成したコード "

    'Windows フォーム デザイナーで必要です。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' No cleanup of its own; the base report does it.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets section event handlers use Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
#End Region


End Class
