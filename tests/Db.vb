Imports Mono.Data.Sqlite

''' <summary>
''' The program's database in a test. Create puts a fresh one, as the build makes it from the schema
''' (002_RakuRaku/src/RakuRaku.sql; the setup media's RakuRaku.mdb), where the program opens it: in the
''' working folder as C:\RakuRaku農業生活\RakuRaku.mdb. Exec and Scalar run SQL on it, with values for
''' its ? marks in order, to set up rows and to check them.
''' </summary>
Public Class Db
    Public Const FileName As String = "C:\RakuRaku農業生活\RakuRaku.mdb"

    ''' <summary>RakuRakuSetUpData, the setup media that the build puts beside the wizard.</summary>
    Public Shared ReadOnly Media As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RakuRakuSetUpData")

    Public Shared Sub Create()
        IO.File.Copy(IO.Path.Combine(Media, "DriveCopy", "RakuRaku.mdb"), FileName, True)
    End Sub

    Public Shared Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return Run(sql, values, Function(c) c.ExecuteNonQuery())
    End Function

    Public Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Return Run(sql, values, Function(c) c.ExecuteScalar())
    End Function

    Private Shared Function Run(Of T)(ByVal sql As String, ByVal values() As Object, ByVal work As Func(Of SqliteCommand, T)) As T
        Using connection As New SqliteConnection("Data Source=" & FileName & ";FailIfMissing=True"), command = connection.CreateCommand()
            connection.Open()
            command.CommandText = sql
            For Each value In values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return work(command)
        End Using
    End Function
End Class

''' <summary>A test of the program's screens: its own working folder, its dialogs answered, a fresh database.</summary>
Public MustInherit Class DatabaseTest
    Implements IDisposable

    Protected ReadOnly d As New Dialogs()

    Protected Sub New()
        Db.Create()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        d.Dispose()
    End Sub
End Class
