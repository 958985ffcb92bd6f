Imports System.Windows.Forms

''' <summary>
''' Reads the three Access databases under PLCDataDirPath into shared DataTables through OleDb and
''' hands tables to callers. GetDtWire and GetDtPowerLine refill and return the cached _dtWire and
''' _dtPowerLine themselves. The Dt properties return copies, and GetSylerexDt returns a copy with
''' two extra columns.
''' </summary>
Public Class ClsDB

    ''' <summary>
    ''' No instance can be created; the connection strings and cached tables are Shared and are
    ''' reached through the class name.
    ''' </summary>
    Private Sub New()
    End Sub

#Region "private定数"

    ''' <summary>延線施工mdb　Connection文字列</summary>
    Private Shared ReadOnly _CnSylerexName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SylerexSekouMdbPath
    ''' <summary>ワイヤマスターmdb　Connection文字列</summary>
    Private Shared ReadOnly _CnWireName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & WireMdbPath
    ''' <summary>電力線マスターmdb　Connection文字列</summary>
    Private Shared ReadOnly _CnPowerLineName As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PowerLineMdbPath

#End Region

#Region "private変数"

    ''' <summary>延線施工mdb　DataTable</summary>
    Private Shared _dtSylerex As DataTable = New DataTable()
    ''' <summary>ワイヤマスターmdb　DataTable</summary>
    Private Shared _dtWire As DataTable = New DataTable()
    ''' <summary>電力線マスターmdb　DataTable</summary>
    Private Shared _dtPowerLine As DataTable = New DataTable()

#End Region

#Region "DirPath"

    Public Shared ReadOnly Property PLCDataDirPath() As String
        Get
            Return ClsCH.PLCDATA_DIR
        End Get
    End Property
#End Region

#Region "Mdb、DataTable直接依存部分"

#Region "SylerexSekou"

    Public Shared ReadOnly Property SylerexSekouMdbName() As String
        Get
            Return ClsCH.SYLEREX_MDBNAME
        End Get
    End Property

    Public Shared ReadOnly Property SylerexSekouMdbPath() As String
        Get
            ' Plain concatenation: PLCDATA_DIR already ends in "/", so the result is
            ' "C:/PLCData/SylerexSekou.mdb". The shared connection-string initializers read this
            ' value when the type is initialized.
            Return PLCDataDirPath & SylerexSekouMdbName
        End Get
    End Property

    Public Shared ReadOnly Property DtSylerex() As DataTable
        Get
            ' Copy gives the caller a separate table with the same columns and rows, so edits by
            ' the caller never reach the cache that GetSylerexDt refills. DtWire and DtPowerLine
            ' follow the same rule.
            Return _dtSylerex.Copy()
        End Get
    End Property
#End Region

#Region "WireData"

    Public Shared ReadOnly Property WireMdbName() As String
        Get
            Return ClsCH.WIRE_MDBNAME
        End Get
    End Property

    Public Shared ReadOnly Property WireMdbPath() As String
        Get
            Return PLCDataDirPath & WireMdbName
        End Get
    End Property

    Public Shared ReadOnly Property DtWire() As DataTable
        Get
            Return _dtWire.Copy()
        End Get
    End Property
#End Region

#Region "PowerLineData"

    Public Shared ReadOnly Property PowerLineMdbName() As String
        Get
            Return ClsCH.POWERLINE_MDBNAME
        End Get
    End Property

    Public Shared ReadOnly Property PowerLineMdbPath() As String
        Get
            Return PLCDataDirPath & PowerLineMdbName
        End Get
    End Property

    Public Shared ReadOnly Property DtPowerLine() As DataTable
        Get
            Return _dtPowerLine.Copy()
        End Get
    End Property
#End Region

#End Region

    ''' <summary>
    ''' mdbファイルの存在を確認し、存在しない場合はバックアップから復元する
    ''' </summary>
    ''' <param name="DirPath"></param>
    ''' <param name="FileName"></param>
    ''' <param name="ErrorMsg"></param>
    ''' <param name="ErrorMsgTitle"></param>
    ''' <returns>処理の成否</returns>
    ''' <remarks></remarks>
    Public Shared Function MdbExistent(ByVal DirPath As String, ByVal FileName As String,
                         ByVal ErrorMsg As String, ByVal ErrorMsgTitle As String) As Boolean

        'パス、ファイル名チェック
        Dim filePath As String
        ' A "/" is inserted only when DirPath lacks a trailing "/": "C:/PLCData/" and "C:/PLCData"
        ' both give "C:/PLCData/Wire.mdb". A trailing backslash is not detected, so a "/" is added
        ' after it.
        If DirPath.EndsWith("/") Then
            filePath = DirPath & FileName
        Else
            filePath = DirPath & "/" & FileName
        End If

        If Not System.IO.File.Exists(filePath) Then
            ' Only a missing file reaches this prompt. An existing file skips straight to
            ' returning True.
            Dim dr As DialogResult = Gslsn08.Win.Forms.MessageBoxCust.Show(filePath & "が見つかりません。" & Environment.NewLine & "バックアップから復元しますか？", FileName & " ReadError", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If dr = DialogResult.No Then
                Return False
            Else
                If dr = DialogResult.Yes Then
                    ' The backup is looked up relative to the process's current directory, not
                    ' relative to DirPath.
                    Dim bukFPath As String = "./backup/" & FileName
                    Dim newFPath As String = filePath
                    If Not System.IO.File.Exists(bukFPath) Then
                        '存在せず
                        Gslsn08.Win.Forms.MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        ' With no backup available, ErrorMsg and ErrorMsgTitle are passed to
                        ' MessageBoxCust.Show, and the caller gets False.
                        Return False
                    Else
                        '存在する場合、PLCData配下にコピーする。
                        System.IO.Directory.CreateDirectory(PLCDataDirPath)
                        ' PLCDataDirPath is created first, with no effect if it already exists.
                        ' File.Copy does not overwrite, but filePath was just found missing; any
                        ' IO error here is not caught and reaches the caller.
                        System.IO.File.Copy(bukFPath, newFPath)
                    End If
                End If
            End If
        End If

        ' Returns True both when the file was already present and after a successful restore.
        Return True
    End Function

    ''' <summary>
    ''' mdbからDatatableへデータをfillする
    ''' </summary>
    ''' <param name="cnName">ConnectionString</param>
    ''' <param name="dt">対象DataTable</param>
    ''' <param name="sql">sql</param>
    ''' <returns>取得データを挿入したDataTable</returns>
    Public Shared Function GetDtFromMdb(ByVal cnName As String, ByRef dt As DataTable, ByVal sql As String) As DataTable
        'Connection設定
        Dim cn As New System.Data.OleDb.OleDbConnection()
        cn.ConnectionString = cnName
        Dim cmd As System.Data.OleDb.OleDbCommand = cn.CreateCommand()
        'Adapter設定
        Dim da As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter(cmd)
        Try
            cmd.CommandText = sql
            ' Clear drops the rows but keeps the columns, so a column added earlier, such as the
            ' composed type column, survives a refill. Fill opens and closes the connection
            ' itself.
            dt.Clear()
            da.Fill(dt)
        Catch ex As Exception
            ' Any failure shows one generic message and returns Nothing. By then dt may already be
            ' cleared, and a caller that ignores the return value goes on with that table.
            Call Gslsn08.Win.Forms.MessageBoxCust.Show("アクセスに失敗しました。", "アクセスエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        Finally
            ' Runs on both paths, including after the Return in the Catch.
            cn.Close()
            cn.Dispose()
            da.Dispose()
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' WireMdb接続、データ取得
    ''' </summary>
    ''' <returns>ワイヤー種別名追加済みDataTable</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDtWire() As DataTable
        Dim sql As String = ""
        '(ワイヤマスターmdb)
        sql = "SELECT "
        ' The selected names match the WIRE_DT_CN_* texts. ORDER BY fixes the row order, which
        ' also fixes the [n] numbers given below.
        sql += "Key, 種別, 線種, "
        sql += "径, 上層素線径, 計算断面積, "
        sql += "切断荷重_SI, 切断荷重_CGS, 単位重量"
        sql += " FROM WireData"
        'SqlOrderby
        sql += " ORDER BY 種別, 径, 線種"

        'データベース検索
        GetDtFromMdb(_CnWireName, _dtWire, sql)
        ' The result of GetDtFromMdb above is not checked, so after a failed read the steps below
        ' run on whatever _dtWire holds.
        Dim columnSyubetsuFull As String = ClsCH.WIRE_DT_CN_SYUBETSU_FULL

        'DataTable初期設定
        If _dtWire.Columns(columnSyubetsuFull) Is Nothing Then
            ' Added only once: the column survives Clear, and adding the same name a second time
            ' would throw.
            _dtWire.Columns.Add(columnSyubetsuFull, GetType(String))
        End If

        ' Row i gets the number i+1. For example, 種別 "OPGW", 線種 "10" and 径 12.5 give "[1]：OPGW A種
        ' 12.5[mm]": "0" is removed first, and then "1" becomes "A種". Because the replacements run
        ' in order and the inserted texts contain no digits, later steps leave them alone.
        ' 切断荷重_CGS is multiplied by 1000 (1.5 becomes 1500); Fill reloads the raw values first, so
        ' repeated calls do not compound.
        For i As Integer = 0 To _dtWire.Rows.Count - 1
            With _dtWire.Rows.Item(i)
                '合成種別名[No.：種別名　線種　径[mm]]
                .Item(columnSyubetsuFull) =
                                 "[" & (i + 1).ToString & "]：" &
                                  _dtWire.Rows(i)("種別").ToString & " " &
                                  _dtWire.Rows(i)("線種").ToString.Replace("0", "").Replace("1", "A種").Replace("2", "B種").Replace("3", "C種").Replace("4", "G種").Replace("5", "特種") & " " &
                                  _dtWire.Rows(i)("径").ToString & "[mm]"
                '切断荷重_CGSを1000倍する
                _dtWire.Rows(i)("切断荷重_CGS") = Convert.ToDecimal(_dtWire.Rows(i)("切断荷重_CGS")) * 1000
            End With
        Next

        ' TableName is set on the cache, and the table returned is _dtWire itself, not a copy, so
        ' caller edits change the shared table.
        _dtWire.TableName = "ロープ"
        Return _dtWire
    End Function

    ''' <summary>
    ''' PowerLineDataMdb接続、データ取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDtPowerLine() As DataTable
        Dim sql As String = ""
        '(PowerLineDataマスターmdb)
        sql = "SELECT "
        sql += "Key, 種別, サイズ, 弾性係数_SI, 弾性係数_CGS, "
        sql += "線膨張係数, 合計断面積, 直径, 重量, "
        sql += "張力_SI, 張力_CGS"
        sql += " FROM PowerLineData"
        'SqlOrderby
        sql += " ORDER BY 種別, サイズ"

        'データベース検索
        GetDtFromMdb(_CnPowerLineName, _dtPowerLine, sql)
        Dim columnSyubetsuFull As String = ClsCH.PL_DT_CN_SYUBETSU_FULL

        'DataTable初期設定
        If _dtPowerLine.Columns(columnSyubetsuFull) Is Nothing Then
            _dtPowerLine.Columns.Add(columnSyubetsuFull, GetType(String))
        End If

        ' Uses the same numbering but no digit mapping: 種別 "ACSR" and サイズ "360" in the first row
        ' give "[1]：ACSR 360[mm²]", where ChrW(&HB2) is the superscript two.
        For i As Integer = 0 To _dtPowerLine.Rows.Count - 1
            With _dtPowerLine.Rows.Item(i)
                '合成種別名[No.：種別　サイズ[mm2]]
                .Item(columnSyubetsuFull) =
                                 "[" & (i + 1).ToString & "]：" &
                                  _dtPowerLine.Rows(i)("種別").ToString & " " &
                                  _dtPowerLine.Rows(i)("サイズ").ToString & "[mm" & ChrW(&HB2) & "]"
            End With
        Next

        _dtPowerLine.TableName = "電力線"
        ' Returns the shared _dtPowerLine itself, as GetDtWire does.
        Return _dtPowerLine
    End Function

    ''' <summary>
    ''' SylerexSekouMdb接続、データ取得
    ''' </summary>
    ''' <param name="ctrlCode">CtrlCode</param>
    ''' <param name="sylerex">延線時true</param>
    ''' <returns>DataTable</returns>
    Public Shared Function GetSylerexDt(ByVal ctrlCode As String, Optional ByVal sylerex As Boolean = True) As DataTable

        'データベース検索
        Dim retDt As DataTable

        'ＳＱＬ（取得列順の変更は厳禁）
        Dim sql As String = ""
        '(SylerexSekou延線施工)
        sql = "SELECT"
        ' The aliases reproduce the S01_E1_DGV_CN_* and S01_E2_DGV_CN_* texts from No through b,
        ' so the returned column names line up with those grid constants.
        sql += " SylerexSekou.No AS [No],"
        sql += " SylerexSekou.TettouNo AS [鉄塔番号],"
        sql += " SylerexSekou.L1 AS [L1],"
        sql += " SylerexSekou.L2 AS [L2],"
        sql += " SylerexSekou.L3 AS [L3],"
        sql += " SylerexSekou.Shita1 AS [θ(°)],"
        sql += " SylerexSekou.Shita2 AS [θ(’)],"
        sql += " SylerexSekou.NoToNo AS [No～No],"
        sql += " SylerexSekou.H AS [H],"
        sql += " SylerexSekou.S AS [S],"
        sql += " SylerexSekou.a AS [a],"
        sql += " SylerexSekou.b AS [b]"
        'SqlWhere
        sql += " FROM SylerexSekou WHERE ControlCode = '" & Replace(ctrlCode, "'", "''") & "'"
        'SqlOrderby
        sql += " ORDER BY [No]"

        ' On failure GetDtFromMdb returns Nothing, and Clone supplies an empty table with the
        ' cache's columns. Copy then detaches the result, so the columns added below never land on
        ' _dtSylerex, where the next call would hit a duplicate name.
        retDt = If(GetDtFromMdb(_CnSylerexName, _dtSylerex, sql), _dtSylerex.Clone()).Copy
        '延線時
        If sylerex Then
            ' c and δ complete the S01_E2 column set.
            retDt.Columns.Add("c", GetType(Decimal))
            retDt.Columns.Add("δ", GetType(Decimal))
        Else
            '仮上げ時はTkoとdを追加
            retDt.Columns.Add("Tko", GetType(Decimal))
            ' The Tko and d columns added in this branch match R_KE2_DGV_CN_TKO and
            ' R_KE2_DGV_CN_D.
            retDt.Columns.Add("d", GetType(Decimal))
        End If
        'データを返す
        Return retDt

    End Function

End Class
