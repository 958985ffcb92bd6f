Option Explicit On

Imports Cls.ClsCalc

Partial Public Class ARptET_Sub_HRope_S2_3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The list and the twelve source tables are created empty before InitializeComponent runs, so
    ''' none of these fields is Nothing while the designer code sets up the page.
    ''' </summary>
    Public Sub New()
        _AryTettouNo = New ArrayList()
        _dtTsd1Source = New DataTable()
        _dtTsd2Source = New DataTable()
        _dtTsd3Source = New DataTable()
        _dtTse1Source = New DataTable()
        _dtTse2Source = New DataTable()
        _dtTse3Source = New DataTable()
        _dtTo1Source = New DataTable()
        _dtTo2Source = New DataTable()
        _dtTo3Source = New DataTable()
        _dtDip1Source = New DataTable()
        _dtDip2Source = New DataTable()
        _dtDip3Source = New DataTable()

        InitializeComponent()

        ' This report needs FrmSylerexMain.IstFrmSylerexMain and FrmESPT.IstFrmESPTension to be set
        ' when it is constructed. Their values are read only once, here, so later changes on those
        ' forms do not reach an existing instance.
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmESPT = FrmESPT.IstFrmESPTension
        _printTani = _IstFrmESPT.PrintTani        '単位出力
        ' This keeps the line data table of the main form as it stands at construction time.
        _dtSylerex = _IstFrmMain.DtSylerex

        ' The two branches differ only in the flag passed. True asks for the tables with units and
        ' False without. All five getters get the same flag so the page never mixes the two
        ' formats.
        If _printTani Then
            _dtTsxh = DtTsxh(True)
            _dtTsx = DtTsx(True)
            _dtTsh = DtTsh(True)
            _dtTohE = DtTohE(True)
            _dtToh = DtToh(True)
        Else
            _dtTsxh = DtTsxh(False)
            _dtTsx = DtTsx(False)
            _dtTsh = DtTsh(False)
            _dtTohE = DtTohE(False)
            _dtToh = DtToh(False)
        End If

        ' The dip tables are taken as they are, without the units flag, so the user's units choice
        ' does not switch them.
        _dtDipE = dtDipE
        _dtDip = DtDip
    End Sub

End Class
