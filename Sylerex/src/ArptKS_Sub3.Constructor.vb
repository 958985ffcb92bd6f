' Builds the report by calling InitializeComponent, then takes the print unit and the main data
' table from the shared form instances. It fills up to five groups of data tables from ClsCalc,
' one group per KentouEnd flag that is set.
Option Explicit On 

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Private ReadOnly _AryTettouNo As New ArrayList
    Private _dr As DataRow                  'データロー

    Private ReadOnly _dtVSource As New DataTable

    Private ReadOnly _dtGSource As New DataTable

    Private ReadOnly _dtESource As New DataTable

    Private _dtAdSource As New DataTable

    Private ReadOnly _dtAeSource As New DataTable

    Private ReadOnly _dtASource As New DataTable

    Private ReadOnly _dtFiSource As New DataTable

    Private ReadOnly _dtTSource As New DataTable

    Private ReadOnly _dtDipSource As New DataTable

    Private ReadOnly _dtLSource As New DataTable

    Private _fetchCount As Integer = 0

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The print unit must be read first because the V, G and T calculations below take it as
        ' their argument.
        _printTani = FrmKS.IstFrmKS.PrintTani
        _dtSylerex = FrmSylerexMain.IstFrmSylerexMain.DtSylerex
        ' KentouEnd indexes 0 to 4 each gate one group, and a false flag leaves that group's
        ' fields holding their earlier value.
        If FrmKS.IstFrmKS.KentouEnd(0) Then
            _dtV = Cls.ClsCalc.DtTuskV(_printTani)
        End If
        If FrmKS.IstFrmKS.KentouEnd(1) Then
            _dtG = Cls.ClsCalc.DtKdrtG(_printTani)
        End If
        If FrmKS.IstFrmKS.KentouEnd(2) Then
            _dtE = Cls.ClsCalc.DtKykE
        End If
        If FrmKS.IstFrmKS.KentouEnd(3) Then
            _dtAd = Cls.ClsCalc.DtKkkskAr1
            _dtAe = Cls.ClsCalc.DtKkkskAr2
            _dtA = Cls.ClsCalc.DtKkkskAr
            _dtFi = Cls.ClsCalc.DtKkkskFi
        End If
        If FrmKS.IstFrmKS.KentouEnd(4) Then
            _dtT = Cls.ClsCalc.DtCykT(_printTani)
            _dtDip = Cls.ClsCalc.DtCykDip
            _dtL = Cls.ClsCalc.DtCykL
        End If
    End Sub

End Class
