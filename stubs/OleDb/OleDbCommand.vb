' Stand-in for the Jet 4.0 OLE DB provider (System.Data.OleDb), handing on to SQLite through
' Mono.Data.Sqlite: the command, its parameters and the data adapter.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Enum OleDbType
        WChar = 130
    End Enum

    Friend Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    ''' <summary>Parameters in the order added, which is the order Jet binds them in.</summary>
    Friend Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of OleDbParameter)

        Public Overloads Function Add(name As String, type As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter() With {.ParameterName = name}
            Add(p)
            Return p
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim p As OleDbParameter = Add(name, OleDbType.WChar)
            p.Value = value
            Return p
        End Function

        Default Public Overloads ReadOnly Property Item(name As String) As OleDbParameter
            Get
                Return Find(Function(p) p.ParameterName = name)
            End Get
        End Property
    End Class

    Friend Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Sub Dispose()
        End Sub

        ''' <summary>
        ''' The same statement for SQLite. Jet binds ? and @Name by position, so each placeholder
        ''' outside quotes and brackets becomes @p0, @p1, … in order and takes the parameter at
        ''' that index, whatever its name.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim cmd As New SqliteCommand(Connection.Inner)
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Inner
            Dim sql As New Text.StringBuilder()
            Dim closing As Char = Nothing
            Dim i As Integer = 0
            Do While i < CommandText.Length
                Dim c As Char = CommandText(i)
                If closing <> Nothing Then
                    If c = closing Then closing = Nothing
                    sql.Append(c)
                ElseIf c = "'"c OrElse c = """"c OrElse c = "["c Then
                    closing = If(c = "["c, "]"c, c)
                    sql.Append(c)
                ElseIf c = "?"c OrElse c = "@"c Then
                    If c = "@"c Then
                        Do While i + 1 < CommandText.Length AndAlso (Char.IsLetterOrDigit(CommandText(i + 1)) OrElse CommandText(i + 1) = "_"c)
                            i += 1
                        Loop
                    End If
                    Dim name As String = "@p" & cmd.Parameters.Count
                    sql.Append(name)
                    cmd.Parameters.AddWithValue(name, If(Parameters(cmd.Parameters.Count).Value, DBNull.Value))
                Else
                    sql.Append(c)
                End If
                i += 1
            Loop
            cmd.CommandText = sql.ToString()
            Return cmd
        End Function
    End Class

    Friend Class OleDbDataAdapter
        Private ReadOnly _selectCommand As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            _selectCommand = selectCommand
        End Sub

        ''' <summary>Opens the connection when it is closed and closes it again, as Jet's does.</summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Using cmd As SqliteCommand = _selectCommand.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Public Sub Dispose()
        End Sub
    End Class

End Namespace
