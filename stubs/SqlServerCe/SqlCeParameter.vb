' Stands in for System.Data.SqlServerCe.SqlCeParameter and SqlCeParameterCollection (SQL Server Compact):
' holds a parameter's name, type and value; SqlCeCommand binds them to SQLite.

Public Class SqlCeParameter
    Inherits DbParameter

    Private _dbType As DbType = DbType.String

    Public Sub New()
    End Sub

    ' The form the generated TableAdapters use.
    Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                   isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                   sourceVersion As DataRowVersion, value As Object)
        Me.ParameterName = parameterName
        Me.SqlDbType = dbType
        Me.Size = size
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.Precision = precision
        Me.Scale = scale
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub

    ''' <summary>
    ''' Only Int, DateTime and Decimal keep their type in this stub. Every other SqlDbType that is
    ''' set (Bit, BigInt, Float, Image and so on) is stored as DbType.String and reads back as
    ''' NVarChar. A DbType set directly to anything but Int32, DateTime or Decimal also reads back
    ''' as NVarChar. The real SqlCeParameter keeps the SqlDbType it was given.
    ''' </summary>
    Public Property SqlDbType As SqlDbType
        Get
            Select Case _dbType
                Case DbType.Int32 : Return SqlDbType.Int
                Case DbType.DateTime : Return SqlDbType.DateTime
                Case DbType.Decimal : Return SqlDbType.Decimal
                Case Else : Return SqlDbType.NVarChar
            End Select
        End Get
        Set(value As SqlDbType)
            Select Case value
                Case SqlDbType.Int : _dbType = DbType.Int32
                Case SqlDbType.DateTime : _dbType = DbType.DateTime
                Case SqlDbType.Decimal : _dbType = DbType.Decimal
                Case Else : _dbType = DbType.String
            End Select
        End Set
    End Property

    Public Overrides Property DbType As DbType
        Get
            Return _dbType
        End Get
        Set(value As DbType)
            _dbType = value
        End Set
    End Property

    Public Overrides Sub ResetDbType()
        _dbType = DbType.String
    End Sub

    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String = ""
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = ""
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object
End Class

Public Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly _list As New List(Of SqlCeParameter)

    ''' <summary>
    ''' The real collection also offers Add(name, SqlDbType) and AddWithValue, which this stub does
    ''' not have.
    ''' </summary>
    Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
        _list.Add(value)
        Return value
    End Function

    Default Public Overloads Property Item(index As Integer) As SqlCeParameter
        Get
            Return _list(index)
        End Get
        Set(value As SqlCeParameter)
            _list(index) = value
        End Set
    End Property

    Public Overrides Function Add(value As Object) As Integer
        _list.Add(CType(value, SqlCeParameter))
        Return _list.Count - 1
    End Function

    Public Overrides Sub AddRange(values As Array)
        For Each v As Object In values
            Add(v)
        Next
    End Sub

    Public Overrides Sub Clear()
        _list.Clear()
    End Sub

    Public Overrides Function Contains(value As Object) As Boolean
        Return _list.Contains(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function Contains(value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(array As Array, index As Integer)
        CType(_list, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return _list.Count
        End Get
    End Property

    Public Overrides Function GetEnumerator() As IEnumerator
        Return _list.GetEnumerator()
    End Function

    Public Overrides Function IndexOf(value As Object) As Integer
        Return _list.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(parameterName As String) As Integer
        Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(index As Integer, value As Object)
        _list.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(value As Object)
        _list.Remove(CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub RemoveAt(index As Integer)
        _list.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(parameterName As String)
        _list.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Function GetParameter(index As Integer) As DbParameter
        Return _list(index)
    End Function

    Protected Overrides Function GetParameter(parameterName As String) As DbParameter
        Return _list(IndexOf(parameterName))
    End Function

    Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
        _list(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
        _list(IndexOf(parameterName)) = CType(value, SqlCeParameter)
    End Sub

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return CType(_list, ICollection).SyncRoot
        End Get
    End Property
End Class
