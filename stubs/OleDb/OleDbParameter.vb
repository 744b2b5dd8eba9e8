' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono lacks: OleDbParameter, its
' collection and OleDbType, with the members that the program and its table adapters call. A value
' goes to SQLite as it is (Date, Decimal, Boolean, Integer, String); the OleDbType is not used.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Boolean] = 11
        Currency = 6
        [Date] = 7
        [Double] = 5
        [Integer] = 3
        LongVarWChar = 203
        Numeric = 131
        VarWChar = 202
        WChar = 130
    End Enum

    Public Class OleDbParameter
        Inherits DbParameter

        Public Overrides Property DbType As Global.System.Data.DbType = Global.System.Data.DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ''' <summary>
        ''' The type is dropped, so DbType stays Object, where OleDbParameter sets OleDbType and the
        ''' matching DbType from it.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.New(name, dataType)
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        ''' <summary>
        ''' Precision and scale are dropped too, where OleDbParameter keeps them.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.New(name, dataType, size, sourceColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(name, dataType, size, direction, False, precision, scale, sourceColumn, sourceVersion, value)
            Me.SourceColumnNullMapping = sourceColumnNullMapping
        End Sub

        ''' <summary>
        ''' Does nothing, where OleDbParameter resets DbType and OleDbType to their defaults.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly list As New List(Of OleDbParameter)

        ''' <summary>
        ''' No check here, where OleDbParameterCollection refuses null and a parameter already in
        ''' another collection.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            list.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal name As String, ByVal dataType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType))
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return list(index)
            End Get
            Set(ByVal value As OleDbParameter)
                list(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return list
            End Get
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            list.Add(value)
            Return list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            list.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return list.Contains(value)
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return list.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return list(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return list(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return list.IndexOf(value)
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return list.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            list.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            list.Remove(value)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            list.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            list(index) = value
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            list(IndexOf(parameterName)) = value
        End Sub
    End Class
End Namespace
