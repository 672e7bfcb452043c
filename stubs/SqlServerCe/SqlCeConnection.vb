' Stands in for System.Data.SqlServerCe.SqlCeConnection (SQL Server Compact): opens the .sdf file,
' which here is a SQLite database, through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Public Class SqlCeConnection
    Inherits DbConnection

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(HarfDuyarsizSiralama))
        SqliteFunction.RegisterFunction(GetType(HarfDuyarsizLike))
    End Sub

    Private _connectionString As String = ""
    Friend Inner As SqliteConnection

    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            _connectionString = If(value, "")
        End Set
    End Property

    ' "Data Source=|DataDirectory|\VeriTabanlari\Database1.sdf" -> the file under the program's folder.
    Public Overrides ReadOnly Property DataSource As String
        Get
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = _connectionString
            Dim yol As String = CStr(b("Data Source"))
            If yol.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim klasor As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(klasor) Then klasor = AppDomain.CurrentDomain.BaseDirectory
                yol = IO.Path.Combine(klasor, yol.Substring(15).TrimStart("\"c, "/"c))
            End If
            Return yol.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Get
    End Property

    Public Overrides Sub Open()
        If Inner IsNot Nothing AndAlso Inner.State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
        ' SQL CE does not create a missing database on Open: FailIfMissing.
        Inner = New SqliteConnection("Data Source=" & DataSource & ";Version=3;FailIfMissing=True")
        Inner.Open()
    End Sub

    Public Overrides Sub Close()
        If Inner IsNot Nothing Then
            Inner.Dispose()
            Inner = Nothing
        End If
    End Sub

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            If Inner Is Nothing Then Return ConnectionState.Closed
            Return Inner.State
        End Get
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' A fixed text here; the real SqlCeConnection reports the version of the SQL Server Compact
    ''' engine it has loaded.
    ''' </summary>
    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return "3.5"
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Throw New NotSupportedException()
    End Sub

    ''' <summary>
    ''' The isolationLevel argument is ignored here and SQLite's own default transaction is begun,
    ''' whereas the real SqlCeConnection honours the level asked for (ReadCommitted, RepeatableRead
    ''' or Serializable).
    ''' </summary>
    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return New SqlCeTransaction(Me, Inner.BeginTransaction())
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand() With {.Connection = Me}
    End Function
End Class
