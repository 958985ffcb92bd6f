' Handles the program's file input and output. It checks that each Jet .mdb database exists and
' offers to restore it from a backup folder, reads Shift_JIS CSV files into typed DataTables, and
' writes DataTables back out as quoted Shift_JIS CSV. It also reads tables from a database and
' runs lists of SQL statements in one transaction. Most routines report failure with a message box
' and a False or partial result rather than an exception. MdbExistent and MakeDt also set the
' shared AppError flag, which nothing in this module clears, so a caller can check it once after a
' run of startup loads.
Imports System.IO
Imports System.Text

Module ModIO

    ''' <summary>
    ''' 起動時ファイル読込失敗
    ''' </summary>
    ''' <remarks>True = 起動シーケンス失敗
    ''' フラグ
    ''' </remarks>
    Private _AppError As Boolean = False
    Public ReadOnly Property AppError() As Boolean
        Get
            Return _AppError
        End Get
    End Property


    ''' <summary>
    ''' CSV or MDBファイルの存在を確認する
    ''' </summary>
    Function FileIsNotFound(ByVal filePath As String, ByVal fileName As String) As Boolean
        ' Shown only when the user agrees to restore but no backup copy exists.
        Dim msg As String = "バックアップファイルが存在しない為復元できませんでした。" & _
                            Environment.NewLine & _
                            "アプリケーションを終了します。"
        Dim msgTitle As String = "復元の失敗"
        ' Returns True when the file exists or restoration succeeded, and False when the user
        ' declined, no backup was found or the copy failed.
        Return MdbExistent(filePath, fileName, msg, msgTitle)
    End Function

    ''' <summary>
    ''' 各MDBが存在するか確認する。
    ''' NGの場合は、バックアップから復元を試みる
    ''' </summary>
    Function MdbExistent(ByVal DirPath As String, _
                                   ByVal FileName As String, ByVal ErrorMsg As String, _
                                   ByVal ErrorMsgTitle As String) As Boolean

        ' ファイル名の完成
        If Not FileName.EndsWith(".mdb") Then FileName += ".mdb"
        'フルパスの作成
        Dim strPath As String
        ' DirPath may be given with or without a trailing "/"; either way, exactly one separator
        ' joins it to the name. Example: "C:/PLCData" and "Wire" give "C:/PLCData/Wire.mdb".
        If DirPath.EndsWith("/") Then
            strPath = DirPath + FileName
        Else
            strPath = DirPath + "/" + FileName
        End If

        ' When the file exists, nothing is shown and True is returned straight away.
        If File.Exists(strPath) = False Then
            'ファイルがない事を伝える
            Dim result As DialogResult = _
                Gslsn08.Win.Forms.MessageBoxCust.Show(strPath & "が見つかりません。" & Environment.NewLine & _
                "バックアップから復元しますか？", FileName & " ReadError", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            ' Declining leaves the database missing, so the failure flag is raised and the caller
            ' gets False.
            If result = Windows.Forms.DialogResult.No Then
                _AppError = True    ' ファイルがない為、システムエラーフラグをON
                Return False
            ElseIf result = Windows.Forms.DialogResult.Yes Then
                ' コピーの完成 (バックアップ ~ 実行中の起動フォルダPlcData)
                Dim strBackupPath As String = "./backup/" + FileName
                ' Backups are looked for in a backup folder under the current working directory,
                ' and the copy goes back to the exact path that was found missing.
                Dim strCopyPath As String = strPath

                ' バックアップファイルが無いか確認
                If File.Exists(strBackupPath) = False Then
                    Gslsn08.Win.Forms.MessageBoxCust.Show(ErrorMsg, ErrorMsgTitle, _
                                            MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    _AppError = True    ' ファイルが無い為、システムエラーフラグをON
                    Return False
                Else
                    ' バックアップファイルがあった場合は、現在の起動フォルダにコピーする
                    Try
                        ' The data folder is created first because File.Copy does not create
                        ' directories, and CreateDirectory does nothing if the folder already
                        ' exists. File.Copy runs without overwrite, which works because the target
                        ' was just found missing.
                        System.IO.Directory.CreateDirectory(PLCDataDirPath)
                        File.Copy(strBackupPath, strCopyPath)

                    Catch ex As Exception
                        Gslsn08.Win.Forms.MessageBoxCust.Show("「" & FileName & "」の復元に失敗しました。" & _
                            Environment.NewLine & Environment.NewLine & ex.Message, _
                            ErrorMsgTitle, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                        _AppError = True    ' 復元できない為、システムエラーフラグをON
                        Return False
                    End Try

                    ' 復元の完成を伝える
                    Gslsn08.Win.Forms.MessageBoxCust.Show("「" & FileName & "」の復元が完了しました。", _
                                         "ファイルの復元", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        End If

        ' Also reached after a successful restore.
        Return True

    End Function

    ''' <summary>
    ''' CSVファイルからDataTableデータの作成
    ''' </summary>
    ''' <param name="Clmns">Dt化するCSVのClmn String(,) {{列名, タイプ},・・・}</param>
    ''' <param name="DirPath">DirPath</param>
    ''' <param name="FileName">FileName or full-path</param>
    Function MakeDt(ByVal Clmns(,) As String, ByVal DirPath As String, _
                    ByVal FileName As String) As DataTable

        ' ファイル名の完成
        If Not FileName.EndsWith(".csv") Then FileName += ".csv"
        'フルパスの作成
        Dim strPath As String
        ' The path is joined as in MdbExistent, with ".csv" added to the name when missing.
        If DirPath.EndsWith("/") Then
            strPath = DirPath + FileName
        Else
            strPath = DirPath + "/" + FileName
        End If

        '新しいデータテーブルを作成する
        Dim dt As New DataTable()
        'データテーブルに列を定義する
        If dt.Columns.Count = 0 Then
            ' Each row of Clmns gives a column name and a type name such as "System.Decimal",
            ' resolved through Type.GetType. The table's columns and their order therefore come
            ' from Clmns and must follow the field order of the CSV.
            For i As Integer = 0 To Clmns.GetLength(0) - 1
                Dim typ As System.Type = System.Type.GetType(Clmns(i, 1))
                dt.Columns.Add(Clmns(i, 0), typ)
            Next
        End If

        Try
            'CSVファイルを開く
            Dim tfp As New Microsoft.VisualBasic.FileIO.TextFieldParser( _
                    strPath, System.Text.Encoding.GetEncoding("SHIFT_JIS"))
            ' Quoted fields may contain commas, and the file is decoded as Shift_JIS.
            With tfp
                'フィールドが文字で区切られているとする
                .TextFieldType = FileIO.FieldType.Delimited
                '"で囲われたカンマはフィールドの区切り文字ではない
                .HasFieldsEnclosedInQuotes = True
                'フィールドを区切る文字(カンマ)を指定
                .SetDelimiters(",")
            End With

            Try
                Dim i As Integer
                ' Each record's fields are assigned by position through ItemArray, where the
                ' DataRow converts each string to its column's type. A field that does not
                ' convert, or a record with more fields than columns, throws and ends the load in
                ' the handler below.
                Dim row As DataRow
                '処理回数の初期化
                i = 0
                'データをすべてクリア
                dt.Clear()
                'フィールドの最後に達するまで繰り返す
                Do Until tfp.EndOfData
                    '先頭行(ヘッダ)は読み飛ばす
                    If i = 0 Then
                        ' The first record is treated as a header and discarded, so the column
                        ' names come only from Clmns.
                        tfp.ReadFields()
                        i = 1
                    End If

                    'データテーブルに行を作成
                    row = dt.NewRow
                    '1行ずつデータを読み込み、行に追加する
                    row.ItemArray = tfp.ReadFields()
                    '行を追加する
                    dt.Rows.Add(row)

                Loop
            Catch ex As Exception
                ' A row that cannot be read ends the load. The rows read so far are returned
                ' without AcceptChanges and AppError is set.
                Gslsn08.Win.Forms.MessageBoxCust.Show(FileName & "の読込に失敗しました。" & Environment.NewLine & _
                    Environment.NewLine & ex.Message, _
                    "CSV LoadError", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                _AppError = True    ' 読込失敗の為、システムエラーフラグをON
                Return dt
            Finally
                ' Runs on every exit from the read, including the early Return in the handler, so
                ' the file is released.
                tfp.Dispose()
            End Try

        Catch ex As Exception
            ' This outer handler covers the parser failing to open the file, for example when it
            ' is missing; the table returned then has the columns from Clmns and no rows.
            Gslsn08.Win.Forms.MessageBoxCust.Show(FileName & "の読込に失敗しました。" & Environment.NewLine & _
                FileName & "が存在するか確認してください。" & Environment.NewLine & _
                Environment.NewLine & ex.Message, _
                "CSV LoadError", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            _AppError = True    ' ファイルがない為、システムエラーフラグをON
            Return dt
        End Try

        'データテーブルに変更を反映する
        dt.AcceptChanges()
        ' AcceptChanges marks every loaded row Unchanged, so later RowState checks and GetChanges
        ' see only edits made after the load.
        Return dt
    End Function

    ''' <summary>
    ''' DataTableをCSVに保存
    ''' </summary>
    ''' <param name="Table">保存するDataTable</param>
    ''' <param name="csvPath">保存するFile Full-path.csv</param>
    Public Sub Export_dt(ByVal Table As DataTable, ByVal csvPath As String)
        'CSVファイルが既に存在していて、読み取り専用ならば、読み取り専用を解除する
        If File.Exists(csvPath) Then
            ' The ReadOnly bit is flipped only when it is set, so the Xor clears that bit and
            ' keeps every other attribute.
            Dim atr As FileAttributes = File.GetAttributes(csvPath)
            If (CType(atr, Integer) And FileAttributes.ReadOnly) > 0 Then
                File.SetAttributes(csvPath, atr Xor FileAttributes.ReadOnly)
            End If
        End If

        'Excel形式 [.csv] 書き込み SHIFT-JIS　※改行コード LF→CRLFとする
        Dim enc As Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' False means an existing file is overwritten, not appended to. The header line is written
        ' from the column captions, which fall back to the column names when no caption is set.
        Dim sw As New System.IO.StreamWriter(csvPath, False, enc)

        '列数
        Dim colCount As Integer = Table.Columns.Count
        '最後の列のインデックス
        Dim lastColIndex As Integer = colCount - 1
        '列を見る
        For i As Integer = 0 To colCount - 1
            'ヘッダ
            Dim field As String = Table.Columns(i).Caption()
            '"で囲む必要があるか調べる
            '"や,や改行や半角スペースやタブが含まれている時は、"で囲む
            If field.IndexOf(""""c) > -1 OrElse _
                field.IndexOf(","c) > -1 OrElse _
                field.IndexOf(ControlChars.Cr) > -1 OrElse _
                field.IndexOf(ControlChars.Lf) > -1 OrElse _
                field.StartsWith(" ") OrElse _
                field.StartsWith(ControlChars.Tab) OrElse _
                field.EndsWith(" ") OrElse _
                field.EndsWith(ControlChars.Tab) Then
                '"を""とする
                If field.IndexOf(""""c) > -1 Then
                    ' Quotes are doubled before the field is wrapped. Example: 3"x4 becomes
                    ' "3""x4", while a value with a comma or a leading space is only wrapped.
                    field = field.Replace("""", """""")
                End If
                '"で囲む
                field = """" & field & """"
            End If
            'フィールドを書き込む
            sw.Write(field)
            '最後の列でなかったらコンマを書く
            If lastColIndex > i Then
                ' The comma goes between fields only, so no line ends with a trailing comma.
                sw.Write(","c)
            End If
        Next
        '改行する
        sw.Write(ControlChars.CrLf)

        '全行ループ
        For Each r As DataRow In Table.Rows

            ' Deleted rows are skipped because reading their values throws; added and modified
            ' rows are written with their current values.
            If Not (r.RowState = DataRowState.Deleted) Then
                ' Values go through ToString, so DBNull is written as an empty field, and numbers
                ' and dates use the current culture's format.
                For i As Integer = 0 To colCount - 1
                    'フィールドを取得
                    Dim field As String = r(i).ToString()
                    'フィールドを囲む必要があるか調べる
                    '""や,や改行や半角スペースやタブが含まれている時は、"で囲む
                    If field.IndexOf(""""c) > -1 OrElse _
                        field.IndexOf(","c) > -1 OrElse _
                        field.IndexOf(ControlChars.Cr) > -1 OrElse _
                        field.IndexOf(ControlChars.Lf) > -1 OrElse _
                        field.StartsWith(" ") OrElse _
                        field.StartsWith(ControlChars.Tab) OrElse _
                        field.EndsWith(" ") OrElse _
                        field.EndsWith(ControlChars.Tab) Then
                        '"を""とする
                        If field.IndexOf(""""c) > -1 Then
                            field = field.Replace("""", """""")
                        End If
                        'フィールドを"で囲む
                        field = """" & field & """"
                    End If
                    'フィールドを書き込む
                    sw.Write(field)
                    '最後の列でなかったら、コンマを書く
                    If lastColIndex > i Then
                        sw.Write(","c)
                    End If
                Next
                '改行する
                sw.Write(ControlChars.CrLf)
            End If

        Next

        '閉じる
        sw.Close()

    End Sub

#Region "Access Operation"
    ''' <summary>
    ''' データセットに値を追加する（返却なし）
    ''' </summary>
    ''' <param name="cnName">データベースへの接続に使用するコネクションの名前を指定する</param>
    ''' <param name="dt">追加先のデータセット</param>
    ''' <param name="Sql">コマンドテキスト</param>
    Public Sub GetDtFromMdb(ByVal cnName As String, ByRef dt As DataTable, ByVal sql As String)
        'コネクションとコマンド
        Dim cn As New System.Data.OleDb.OleDbConnection
        cn.ConnectionString = cnName
        ' The command is created from the connection, and Fill opens and closes that connection
        ' itself, so no explicit Open is needed here.
        Dim cmd As System.Data.OleDb.OleDbCommand = cn.CreateCommand()

        'テーブルアダプタ
        Dim da As New System.Data.OleDb.OleDbDataAdapter(cmd)
        Try
            'データセットの作成（クエリ）
            cmd.CommandText = sql
            'テーブルへの格納
            dt.Clear()
            ' The table was cleared first so the query's rows replace the old ones. dt is never
            ' reassigned, so callers holding the same table object see the new rows.
            da.Fill(dt)
        Catch ex As Exception
            ' Failures are only reported to the user; no exception or status reaches the caller.
            Gslsn08.Win.Forms.MessageBoxCust.Show("アクセスに失敗しました。", "アクセスエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            '後処理
            cn.Close()
            cn.Dispose()
            da.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' DataUpdate
    ''' </summary>
    Function DataUpdate(ByVal cnString As String, _
                        ByVal sqlArray As ArrayList, Optional ByVal msg As Boolean = True) As Boolean

        'DB接続
        Dim cn As New System.Data.OleDb.OleDbConnection
        cn.ConnectionString = cnString

        'DB操作
        Dim cmd As New System.Data.OleDb.OleDbCommand

        Dim tsc As System.Data.OleDb.OleDbTransaction

        Try
            ' Opening and starting the transaction are handled apart from the statements, so a
            ' connection failure returns False before any statement runs.
            cn.Open()

            'トランザクションを開始する
            tsc = cn.BeginTransaction()
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
            cn.Dispose()
            cmd.Dispose()
            Return False
        End Try


        cmd.Connection = cn
        ' Every statement runs on this one transaction, so the whole list commits together or not
        ' at all.
        cmd.Transaction = tsc

        Try
            ' 各項目は SQL 文、または SQL 文とその ? の値（順に）を並べた Object()
            For Each item As Object In sqlArray
                ' A plain string becomes a one-item array, so both forms share the loop below.
                ' Example: {"UPDATE WireData SET 径 = ? WHERE Key = ?", 2.5D, 7} runs one statement
                ' with 2.5 and 7 bound to the two placeholders in order.
                Dim sql() As Object = If(TypeOf item Is Object(), CType(item, Object()), New Object() {item})
                ' A Nothing item or an empty SQL string is skipped, not executed, since CStr turns
                ' Nothing into "".
                If CStr(sql(0)) <> "" Then
                    cmd.CommandText = CStr(sql(0))
                    cmd.Parameters.Clear()
                    For i As Integer = 1 To sql.Length - 1
                        ' OLE DB binds "?" placeholders by position, so the names do not matter
                        ' but the value order must match the placeholders. The Clear above stops
                        ' one statement's values from carrying into the next.
                        cmd.Parameters.AddWithValue("?", sql(i))
                    Next
                    cmd.ExecuteNonQuery()
                End If
            Next
            cmd.Transaction.Commit()
        Catch ex As Exception
            ' Any failing statement rolls back all earlier ones in the list, and the error text is
            ' shown to the user.
            cmd.Transaction.Rollback()
            Gslsn08.Win.Forms.MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" & _
                Environment.NewLine & _
                Environment.NewLine & ex.Message, _
                "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cn.Close()
            cn.Dispose()
            cmd.Dispose()
            tsc.Dispose()
        End Try

        ' msg controls only the success box; failure boxes are always shown.
        If msg Then
            Gslsn08.Win.Forms.MessageBoxCust.Show("更新が完了しました。", _
                "更新成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Also returns True for an empty list, after committing a transaction with no statements.
        Return True

    End Function
#End Region

End Module
