' Náhrada (stand-in) za SQL Server Compact: spojení na soubor Data.sdf přes Mono.Data.Sqlite.
Public Class SqlCeConnection
    Inherits DbConnection

    Private _connectionString As String = ""
    Private _sqlite As SqliteConnection

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(FunkceGetDate))
        SqliteFunction.RegisterFunction(GetType(FunkceLike))
        SqliteFunction.RegisterFunction(GetType(FunkceLikeEscape))
    End Sub

    Public Sub New()
    End Sub

    Public Sub New(connectionString As String)
        _connectionString = connectionString
    End Sub

    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            _connectionString = If(value, "")
        End Set
    End Property

    Friend ReadOnly Property Sqlite As SqliteConnection
        Get
            Return _sqlite
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            If _sqlite Is Nothing Then Return ConnectionState.Closed
            Return _sqlite.State
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Dim b As New DbConnectionStringBuilder()
            b.ConnectionString = _connectionString
            Dim zdroj As Object = Nothing
            If Not b.TryGetValue("Data Source", zdroj) Then Return ""
            Return CestaSouboru(CStr(zdroj))
        End Get
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return ""
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            ' Gives the SQLite library version, not a SQL Server Compact version as
            ' SqlCeConnection.ServerVersion does.
            Return SqliteConnection.SQLiteVersion
        End Get
    End Property

    ' Password= a Persist Security Info se nepředávají (SQLite zde šifrování nemá).
    Public Overrides Sub Open()
        If _sqlite Is Nothing Then _sqlite = New SqliteConnection()
        If _sqlite.State = ConnectionState.Closed Then _sqlite.ConnectionString = "Data Source=" & DataSource & ";FailIfMissing=True"
        _sqlite.Open()
        Using c As New SqliteCommand("PRAGMA busy_timeout=10000", _sqlite)
            c.ExecuteNonQuery()
        End Using
    End Sub

    Public Overrides Sub Close()
        If _sqlite IsNot Nothing Then _sqlite.Close()
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso _sqlite IsNot Nothing Then
            _sqlite.Dispose()
            _sqlite = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Throw New NotSupportedException("SqlCeConnection.ChangeDatabase")
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        ' Always throws, whereas SqlCeConnection.BeginTransaction starts a transaction.
        Throw New NotSupportedException("SqlCeConnection.BeginTransaction")
    End Function

    Public Shadows Function CreateCommand() As SqlCeCommand
        Return New SqlCeCommand() With {.Connection = Me}
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return CreateCommand()
    End Function

    ' |DataDirectory| = data domény "DataDirectory", jinak složka programu; "\" za ní platí jako oddělovač.
    Friend Shared Function CestaSouboru(zdroj As String) As String
        Const znacka As String = "|DataDirectory|"
        If Not zdroj.StartsWith(znacka, StringComparison.OrdinalIgnoreCase) Then Return zdroj
        Dim adresar As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
        If String.IsNullOrEmpty(adresar) Then adresar = AppDomain.CurrentDomain.BaseDirectory
        Dim zbytek As String = zdroj.Substring(znacka.Length).Replace("\"c, Path.DirectorySeparatorChar)
        Return Path.Combine(adresar, zbytek.TrimStart(Path.DirectorySeparatorChar))
    End Function
End Class
