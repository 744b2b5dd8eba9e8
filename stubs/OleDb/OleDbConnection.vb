' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono lacks: OleDbConnection,
' OleDbTransaction and OleDbDataAdapter, with the members that the program and its table adapters
' call. The work goes to SQLite through Mono.Data.Sqlite; the connection string's Data Source names
' the SQLite file as given.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Sqlite As New SqliteConnection()
        Private text As String = ""

        Public Overrides Property ConnectionString As String
            Get
                Return text
            End Get
            Set(ByVal value As String)
                text = value
                ' Only Data Source is taken; Provider and every other key are dropped, where
                ' OleDbConnection needs a Provider and hands the rest to it.
                Dim parts As New DbConnectionStringBuilder() With {.ConnectionString = value}
                ' Jet does not create a missing database, so neither does SQLite here.
                Sqlite.ConnectionString = "Data Source=" & CStr(parts("Data Source")) & ";FailIfMissing=True"
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Sqlite.DataSource
            End Get
        End Property

        ''' <summary>
        ''' Gives SQLite's version, where OleDbConnection gives the OLE DB provider's.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction(isolationLevel))
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>SQLite's transaction on the connection: commands run inside it whether or not they name it.</summary>
    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly owner As OleDbConnection
        Private ReadOnly inner As SqliteTransaction

        Friend Sub New(ByVal owner As OleDbConnection, ByVal inner As SqliteTransaction)
            Me.owner = owner
            Me.inner = inner
        End Sub

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return inner.IsolationLevel
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return owner
            End Get
        End Property

        Public Overrides Sub Commit()
            inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            inner.Rollback()
        End Sub
    End Class

    ''' <summary>Fill and Update are DbDataAdapter's own; the four commands are typed as OleDbCommand.</summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return MyBase.SelectCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return MyBase.InsertCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return MyBase.UpdateCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return MyBase.DeleteCommand
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class
End Namespace
