' Builds a report whose constructor reads the main form's DtSylerex table and the tension form's
' PrintTani flag, then loads tables from Cls.ClsCalc. The flag is passed to most of those calls,
' so those tables follow the unit-printing choice.
Partial Public Class ARptET_Sub_HRope_S3_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "Visual Basic コンバーターで生成されたコード"

#End Region

    ''' <summary>
    ''' Starts empty; nothing in the constructor fills it.
    ''' </summary>
    Dim _AryTettouNo As New ArrayList

    Dim _dtTsd1Source As New DataTable
    Dim _dtTsd2Source As New DataTable
    Dim _dtTsd3Source As New DataTable
    Dim _dtTse1Source As New DataTable
    Dim _dtTse2Source As New DataTable
    Dim _dtTse3Source As New DataTable
    Dim _dtTo1Source As New DataTable
    Dim _dtTo2Source As New DataTable
    Dim _dtTo3Source As New DataTable

    Dim _dtDip1Source As New DataTable
    Dim _dtDip2Source As New DataTable
    Dim _dtDip3Source As New DataTable

    Public Sub New()
        InitializeComponent()

        ' FrmSylerexMain and FrmESPT must already have set their shared instances, or reading
        ' PrintTani and DtSylerex below throws a NullReferenceException.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        _printTani = _IstFrmESPT.PrintTani         '単位を印刷するかどうか
        _dtSylerex = _IstFrmMain.DtSylerex

        ' Both branches make the same five calls and differ only in the Boolean, which always
        ' equals _printTani.
        If _printTani = True Then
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

        ' These two tables are fetched without the flag, so they do not depend on PrintTani.
        _dtDipE = Cls.ClsCalc.dtDipE
        _dtDip = Cls.ClsCalc.DtDip
    End Sub
End Class
