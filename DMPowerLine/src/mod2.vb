' Loads the power-line and wire reference tables from two Jet .mdb databases in a fixed data
' folder and hands out copies of them. Holds the database paths, connection strings and
' column-name constants used to query those tables. DtPowerLineData and DtWireData give empty
' tables until their import sub has run.
Option Explicit On

Module mod2

    Public Const TRIAL_PERIOD As Boolean = True

    ''' <summary>電力線データテーブル</summary>
    Private _dtPowerLineData As New DataTable
    ''' <summary>ワイヤーデータテーブル</summary>
    Private _dtWireData As New DataTable
    Private _dtSylerexSekouDataMaster As New DataTable
    Private _dtSylerexSekouDataMain As New DataTable
    Private _dtSylerexSekouDataSub As New DataTable

    ''' <summary>
    ''' 電力線データテーブル
    ''' </summary>
    Public ReadOnly Property DtPowerLineData() As DataTable
        Get
            ' Copy returns a separate table with the same schema and rows, so callers can sort or
            ' edit it without changing the loaded data held here.
            Return _dtPowerLineData.Copy
        End Get
    End Property

    ''' <summary>
    ''' ワイヤーデータテーブル
    ''' </summary>
    Public ReadOnly Property DtWireData() As DataTable
        Get
            Return _dtWireData.Copy
        End Get
    End Property

    Public ReadOnly Property DtSylerexSekouDataMain() As DataTable
        Get
            Return _dtSylerexSekouDataMain.Copy
        End Get
    End Property

    Public ReadOnly Property DtSylerexSekouDataSub() As DataTable
        Get
            Return _dtSylerexSekouDataSub.Copy
        End Get
    End Property

    ''' <summary>
    ''' Refills the private table from the power-line database through GetDtFromMdb, which clears
    ''' the table first; if the query fails, an error box is shown and no exception reaches the
    ''' caller. Rows are ordered by 種別, then サイズ.
    ''' </summary>
    Sub ImportsDtPoweLineData()
        'SQL文の設定
        Dim strSql As String = ""
        strSql = "SELECT "
        strSql &= "Key, 種別, サイズ, 弾性係数_SI, 弾性係数_CGS, 線膨張係数, "
        strSql &= "合計断面積, 直径, 重量, 張力_SI, 張力_CGS"
        strSql &= " FROM PowerLineData ORDER BY 種別, サイズ"
        GetDtFromMdb(_CnPowerLineName, _dtPowerLineData, strSql)
        ' The name is set after the fill and carries over to the copies the property hands out.
        _dtPowerLineData.TableName = "電力線データ"
    End Sub

    Sub ImportsDtWireData()
        'SQL文の設定
        Dim strSql As String = ""
        strSql = "SELECT "
        strSql &= "Key, [No], 種別, 線種, 径, 上層素線径, "
        strSql &= "計算断面積, 切断荷重_SI, 切断荷重_CGS, 単位重量"
        strSql &= " FROM WireData ORDER BY [No]"
        GetDtFromMdb(_CnWireName, _dtWireData, strSql)
        _dtWireData.TableName = "ワイヤデータ"
    End Sub

#Region "データベース接続設定"
    ''' <summary>
    ''' Ends with "/" so the path properties can append a file name directly.
    ''' </summary>
    Private Const PLCDATA_DIR As String = "C:/PLCData/"

    ''' <summary>
    ''' PLC ~ PLCDataMdbに接続する為の文字列
    ''' </summary>
    Public ReadOnly _CnWireName As String = _
        "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=" + WireMdbPath

    ''' <summary>
    ''' PLC ~ PLCDataMdbに接続する為の文字列
    ''' </summary>
    Public ReadOnly _CnPowerLineName As String = _
        "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=" + PLMdbPath

    ''' <summary>
    ''' PLCDataMdbが保存されているディレクトリパス
    ''' </summary>
    Public ReadOnly Property PLCDataDirPath() As String
        Get
            Return PLCDATA_DIR
        End Get
    End Property
#End Region

#Region "電力線データベース設定"
    Private Const PLINE_MDBNAME As String = "PowerLine.mdb"
    Public Const PL_CN_KEY As String = "Key"
    Public Const PL_CN_NO As String = "No"

    ''' <summary>
    ''' These names, with Key above, match the columns selected in ImportsDtPoweLineData, so code
    ''' can index rows of DtPowerLineData by constant.
    ''' </summary>
    Public Const PL_CN_SYUBETSU As String = "種別"
    Public Const PL_CN_SIZE As String = "サイズ"
    Public Const PL_CN_DANSEIKEISUU_CGS As String = "弾性係数_CGS"
    Public Const PL_CN_DANSEIKEISUU_SI As String = "弾性係数_SI"
    Public Const PL_CN_SENBOUTYOUKEISUU As String = "線膨張係数"
    Public Const PL_CN_GOUKEIDANMENSEKI As String = "合計断面積"
    Public Const PL_CN_CHOKKEI As String = "直径"
    Public Const PL_CN_JYUURYOU As String = "重量"
    Public Const PL_CN_CHORYOKU_SI As String = "張力_SI"
    Public Const PL_CN_CHORYOKU_CGS As String = "張力_CGS"

    ''' <summary>
    ''' PLMdbPath
    ''' </summary>
    Public ReadOnly Property PLMdbPath() As String
        Get
            ' Full path of the power-line database; _CnPowerLineName is built from it when the
            ' module initialises.
            Return PLCDATA_DIR & PLINE_MDBNAME
        End Get
    End Property

    ''' <summary>
    ''' PLMdbName
    ''' </summary>
    Public ReadOnly Property PLMdbName() As String
        Get
            Return PLINE_MDBNAME
        End Get
    End Property
#End Region

#Region "ワイヤーデータベース設定"
    Private Const WIRE_MDBNAME As String = "Wire.mdb"
    ''' <summary>
    ''' These names match the columns selected in ImportsDtWireData, so code can index rows of
    ''' DtWireData by constant.
    ''' </summary>
    Public Const WIRE_CN_KEY As String = "Key"
    Public Const WIRE_CN_NO As String = "No"

    Public Const WIRE_CN_SYUBETSU As String = "種別"
    Public Const WIRE_CN_SENSYU As String = "線種"
    Public Const WIRE_CN_KEI As String = "径"
    Public Const WIRE_CN_JYOUSOUSOSENKEI As String = "上層素線径"
    Public Const WIRE_CN_KEISANDANMENSEKI As String = "計算断面積"
    Public Const WIRE_CN_SETSUDANKAJYUU_SI As String = "切断荷重_SI"
    Public Const WIRE_CN_SETSUDANKAJYUU_CGS As String = "切断荷重_CGS"
    Public Const WIRE_CN_TANIJYUURYOU As String = "単位重量"


    ''' <summary>
    ''' ワイヤーデータベースパス
    ''' </summary>
    Public ReadOnly Property WireMdbPath() As String
        Get
            ' Uses the same fixed folder as the power-line database; the Jet connection string
            ' _CnWireName is built from this path.
            Return PLCDATA_DIR & WIRE_MDBNAME
        End Get
    End Property

    ''' <summary>
    ''' WireMdbName
    ''' </summary>
    Public ReadOnly Property WireMdbName() As String
        Get
            Return WIRE_MDBNAME
        End Get
    End Property
#End Region

End Module
