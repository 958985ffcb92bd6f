' Stand-in for the Jet 4.0 OLE DB provider (System.Data.OleDb), handing on to SQLite through
' Mono.Data.Sqlite: the connection and its transaction.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Friend ReadOnly Inner As New SqliteConnection()

        ''' <summary>
        ''' Data Source is the SQLite file, opened only when it exists, as Jet opens only an existing
        ''' .mdb. Provider names Jet and is dropped.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(value As String)
                Dim builder As New SqliteConnectionStringBuilder(value)
                builder.Remove("Provider")
                builder.FailIfMissing = True
                Inner.ConnectionString = builder.ToString()
            End Set
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose()
            Inner.Dispose()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Inner.BeginTransaction())
        End Function
    End Class

    Friend Class OleDbTransaction
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(inner As SqliteTransaction)
            Me.Inner = inner
        End Sub

        Public Sub Commit()
            Inner.Commit()
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
        End Sub

        Public Sub Dispose()
            Inner.Dispose()
        End Sub
    End Class

End Namespace
