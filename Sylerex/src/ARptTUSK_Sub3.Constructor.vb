' Builds the report's starting state: an empty data table and zero fetch count, then designer
' components, then values read from two forms' shared instances.
Partial Public Class ARptTUSK_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.New()

        ''印刷データ
        _dtSource = New DataTable()

        ''カウント
        _fetchCount = 0

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'インスタンスを取得
        _IstFrmMain = FrmSylerexMain.IstFrmSylerexMain
        _IstFrmK_ETUSK = FrmK_ETUSK.IstFrmK_USK
        _printTani = _IstFrmK_ETUSK.PrintTani
        _dtSylerex = _IstFrmMain.DtSylerex
        ' This uses the _printTani read just above, so these assignments must stay in this order.
        _dtV = Cls.ClsCalc.DtTuskV(_printTani)

    End Sub

End Class
