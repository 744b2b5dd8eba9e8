' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono lacks: OleDbCommand and
' OleDbDataReader, with the members that the program and its table adapters call. Each execution runs
' the command text on SQLite through Mono.Data.Sqlite; Jet's "DELETE * FROM" becomes "DELETE FROM" and
' nothing else is rewritten. Parameters bind to the ? marks by position, as in Jet.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly list As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' Never handed to the SQLite command, so unlike OleDbCommand the timeout has no effect.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Public Shadows Property Connection As OleDbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return list
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return list
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Does nothing, where OleDbCommand asks the provider to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing, where OleDbCommand has the provider prepare the command.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Private Function ToSqlite() As SqliteCommand
            Dim command = Connection.Sqlite.CreateCommand()
            command.CommandText = CommandText.Replace("DELETE * FROM", "DELETE FROM")
            For Each p As OleDbParameter In list
                command.Parameters.Add(New SqliteParameter() With {.Value = p.Value})
            Next
            Return command
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub

        Public ReadOnly Property FieldCount As Integer
            Get
                Return reader.FieldCount
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return reader(ordinal)
            End Get
        End Property
    End Class
End Namespace
