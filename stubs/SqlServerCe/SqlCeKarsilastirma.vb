' Stands in for SQL Server Compact's case-insensitive comparison: SQLite's own NOCASE and LIKE fold ASCII
' letters only, SQL CE folds every letter (Ç/ç, Ş/ş, Ü/ü ...) and, in '=', ignores trailing blanks.
' Registered with Mono.Data.Sqlite for the connections SqlCeConnection opens; the text columns are
' declared COLLATE NOCASE.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

<SqliteFunction(Name:="NOCASE", FuncType:=FunctionType.Collation)>
Friend Class HarfDuyarsizSiralama
    Inherits SqliteFunction

    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Return String.Compare(param1.TrimEnd(" "c), param2.TrimEnd(" "c), CultureInfo.InvariantCulture, CompareOptions.IgnoreCase)
    End Function
End Class

' x LIKE pattern: % any run, _ one character, case-insensitive for every letter.
<SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class HarfDuyarsizLike
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull OrElse args(1) Is Nothing OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
        Dim kalip As String = "^" & Regex.Escape(Convert.ToString(args(0), CultureInfo.InvariantCulture)).Replace("%", ".*").Replace("_", ".") & "$"
        Dim uyar As Boolean = Regex.IsMatch(Convert.ToString(args(1), CultureInfo.InvariantCulture), kalip,
                                            RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant Or RegexOptions.Singleline)
        Return If(uyar, 1L, 0L)
    End Function
End Class
