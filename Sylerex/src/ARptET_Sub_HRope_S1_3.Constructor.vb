' Sets up the report at construction: it takes the running main-form and tension-form instances,
' reads the print-unit flag from the tension form, and uses that flag to pick which variant of
' each ClsCalc table is loaded into the report's fields.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ARptET_Sub_HRope_S1_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバー"
    Private myIndex As Integer
    Private _myPrePage As Integer
    Private _myPage As Integer

    Private _AryTettouNo As New ArrayList

    ''' <summary>
    ''' These twelve tables start as empty DataTable objects rather than Nothing.
    ''' </summary>
    Private _dtTsd1Source As New DataTable
    Private _dtTsd2Source As New DataTable
    Private _dtTsd3Source As New DataTable

    Private _dtTse1Source As New DataTable
    Private _dtTse2Source As New DataTable
    Private _dtTse3Source As New DataTable

    Private _dtTo1Source As New DataTable
    Private _dtTo2Source As New DataTable
    Private _dtTo3Source As New DataTable

    Private _dtDip1Source As New DataTable
    Private _dtDip2Source As New DataTable
    Private _dtDip3Source As New DataTable

#End Region

#Region "開始・終了イベント"

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        ' The tension form must be fetched before _printTani is read, because the flag comes from
        ' it.
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        _printTani = _IstFrmESPT.PrintTani

        _dtSylerex = _IstFrmMain.DtSylerex
        ' True and False each load all five tables with that same argument.
        If _printTani Then
            _dtTsxh = Cls.ClsCalc.DtTsxh(True)
            _dtTsx = Cls.ClsCalc.DtTsx(True)
            _dtTsh = Cls.ClsCalc.DtTsh(True)
            _dtTohE = Cls.ClsCalc.DtTohE(True)
            _dtToh = Cls.ClsCalc.DtToh(True)
        Else
            _dtTsxh = Cls.ClsCalc.DtTsxh(False)
            _dtTsx = Cls.ClsCalc.DtTsx(False)
            _dtTsh = Cls.ClsCalc.DtTsh(False)
            _dtTohE = Cls.ClsCalc.DtTohE(False)
            _dtToh = Cls.ClsCalc.DtToh(False)
        End If
        ' The two Dip tables are loaded the same way whatever the flag is.
        _dtDipE = Cls.ClsCalc.DtDipE
        _dtDip = Cls.ClsCalc.DtDip
    End Sub
#End Region
End Class
