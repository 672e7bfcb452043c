' Stands in for System.Data.SqlServerCe.SqlCeCommand (SQL Server Compact): runs the adapters' SQL CE text on
' SQLite, as SQL CE would: '+' next to a string literal joins strings, DATEPART(part, x) reads the part of a
' date, parameters are bound by name or, where the text names one differently from its declaration, by
' position, and dates are bound in the one text form the databases keep them in ("yyyy-MM-dd HH:mm:ss").
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Class SqlCeCommand
    Inherits DbCommand

    Friend Const TarihBicimi As String = "yyyy-MM-dd HH:mm:ss"

    Private _connection As SqlCeConnection
    Private _transaction As SqlCeTransaction
    Private ReadOnly _parameters As New SqlCeParameterCollection()

    Public Overrides Property CommandText As String = ""
    Public Overrides Property CommandTimeout As Integer
    Public Overrides Property CommandType As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource

    Public Shadows Property Connection As SqlCeConnection
        Get
            Return _connection
        End Get
        Set(value As SqlCeConnection)
            _connection = value
        End Set
    End Property

    Public Shadows Property Transaction As SqlCeTransaction
        Get
            Return _transaction
        End Get
        Set(value As SqlCeTransaction)
            _transaction = value
        End Set
    End Property

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(value As DbConnection)
            _connection = CType(value, SqlCeConnection)
        End Set
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(value As DbTransaction)
            _transaction = CType(value, SqlCeTransaction)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter()
    End Function

    Public Overrides Sub Cancel()
    End Sub

    Public Overrides Sub Prepare()
    End Sub

    Public Overrides Function ExecuteNonQuery() As Integer
        Using k As SqliteCommand = SqliteKomutu()
            Return k.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using k As SqliteCommand = SqliteKomutu()
            Return k.ExecuteScalar()
        End Using
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Dim k As SqliteCommand = SqliteKomutu()
        Dim okuyucu As DbDataReader = k.ExecuteReader(behavior)
        k.Dispose() ' the reader disposes the command when it is closed
        Return okuyucu
    End Function

    Private Shared ReadOnly Parca As New Regex("'(?:[^']|'')*'|DATEPART\s*\(\s*(\w+)\s*,\s*([^()']+?)\s*\)|@\w+|\+", RegexOptions.IgnoreCase)

    ' Builds the SQLite command: the text translated and the parameters bound under their position.
    Private Function SqliteKomutu() As SqliteCommand
        If _connection Is Nothing OrElse _connection.Inner Is Nothing Then Throw New InvalidOperationException("The connection is not open.")
        Dim adlar As New List(Of String)
        Dim metin As String = CommandText
        Dim sql As String = Parca.Replace(metin, Function(m As Match) Cevir(m, metin, adlar))
        Dim k As SqliteCommand = _connection.Inner.CreateCommand()
        k.CommandText = sql
        If _transaction IsNot Nothing Then k.Transaction = _transaction.Inner
        For i As Integer = 0 To adlar.Count - 1
            Dim yer As Integer = _parameters.IndexOf(adlar(i))
            If yer < 0 Then yer = i ' named differently in the text than declared: declared order = textual order
            Dim p As SqliteParameter = k.CreateParameter()
            p.ParameterName = "@ce" & i
            p.Value = Deger(_parameters(yer))
            k.Parameters.Add(p)
        Next
        Return k
    End Function

    Private Shared Function Cevir(m As Match, metin As String, adlar As List(Of String)) As String
        Dim s As String = m.Value
        If s.StartsWith("'") Then Return s
        If s.StartsWith("@") Then
            Dim i As Integer = adlar.FindIndex(Function(a) String.Equals(a, s, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then
                adlar.Add(s)
                i = adlar.Count - 1
            End If
            Return "@ce" & i
        End If
        If s = "+" Then
            Dim once As String = metin.Substring(0, m.Index).TrimEnd()
            Dim sonra As String = metin.Substring(m.Index + 1).TrimStart()
            If once.EndsWith("'") OrElse sonra.StartsWith("'") Then Return "||"
            Return s
        End If
        Dim bicim As String
        Select Case m.Groups(1).Value.ToLowerInvariant()
            Case "year", "yy", "yyyy" : bicim = "%Y"
            Case "month", "mm", "m" : bicim = "%m"
            Case "day", "dd", "d" : bicim = "%d"
            Case "hour", "hh" : bicim = "%H"
            Case "minute", "mi", "n" : bicim = "%M"
            Case "second", "ss", "s" : bicim = "%S"
            Case Else : Throw New NotSupportedException("DATEPART " & m.Groups(1).Value)
        End Select
        Return "CAST(strftime('" & bicim & "', " & m.Groups(2).Value & ") AS INTEGER)"
    End Function

    ' Dates as the one sortable text form; Nothing as NULL; Decimal as a number SQLite compares.
    Private Shared Function Deger(p As SqlCeParameter) As Object
        Dim v As Object = p.Value
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If p.DbType = DbType.DateTime AndAlso TypeOf v Is String Then v = CDate(v)
        If TypeOf v Is DateTime Then Return CDate(v).ToString(TarihBicimi, Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is Decimal Then Return CDbl(v)
        Return v
    End Function
End Class
