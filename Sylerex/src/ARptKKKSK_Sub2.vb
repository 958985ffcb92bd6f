' Declares an ActiveReports 3 report class holding a reference to the main form and five DataTable
' fields, one general Sylerex table and four address tables.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class ARptKKKSK_Sub2
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private _IstFrmMain As FrmSylerexMain
    Private _dtSylerex As DataTable

    ''' <summary>第一アドレス（圧力低普）テーブル</summary>
    Private _dtAd As DataTable
    ''' <summary>第二アドレス（真空普低普）テーブル</summary>
    Private _dtAe As DataTable
    ''' <summary>第三アドレス（圧力高報）テーブル</summary>
    Private _dtA As DataTable
    ''' <summary>第四アドレス（流量高普）テーブル</summary>
    Private _dtFi As DataTable
End Class
