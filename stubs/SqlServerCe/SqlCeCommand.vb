' Náhrada (stand-in) za SQL Server Compact: příkaz; každé provedení staví nový SqliteCommand,
' takže týž příkaz lze spustit znovu i při neuzavřené čtečce.
Public Class SqlCeCommand
    Inherits DbCommand

    Private _connection As SqlCeConnection
    Private ReadOnly _parameters As New SqlCeParameterCollection()
    Private _commandText As String = ""
    Private _commandType As CommandType = CommandType.Text
    Private _commandTimeout As Integer = 30
    Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both
    Private _designTimeVisible As Boolean = True

    Public Sub New()
    End Sub

    Public Sub New(commandText As String, connection As SqlCeConnection)
        _commandText = commandText
        _connection = connection
    End Sub

    Public Overrides Property CommandText As String
        Get
            Return _commandText
        End Get
        Set(value As String)
            _commandText = If(value, "")
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return _commandType
        End Get
        Set(value As CommandType)
            _commandType = value
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return _commandTimeout
        End Get
        Set(value As Integer)
            _commandTimeout = value
        End Set
    End Property

    Public Overrides Property UpdatedRowSource As UpdateRowSource
        Get
            Return _updatedRowSource
        End Get
        Set(value As UpdateRowSource)
            _updatedRowSource = value
        End Set
    End Property

    Public Overrides Property DesignTimeVisible As Boolean
        Get
            Return _designTimeVisible
        End Get
        Set(value As Boolean)
            _designTimeVisible = value
        End Set
    End Property

    Public Shadows Property Connection As SqlCeConnection
        Get
            Return _connection
        End Get
        Set(value As SqlCeConnection)
            _connection = value
        End Set
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(value As DbConnection)
            _connection = CType(value, SqlCeConnection)
        End Set
    End Property

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    ' Program transakce nezakládá; vlastnost nese jen jeho Nothing.
    Public Shadows Property Transaction As SqlCeTransaction

    ''' <summary>
    ''' The getter always gives Nothing and a set value is dropped, whereas SqlCeCommand keeps the
    ''' transaction it is given.
    ''' </summary>
    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return Nothing
        End Get
        Set(value As DbTransaction)
        End Set
    End Property

    Public Overrides Sub Cancel()
    End Sub

    ''' <summary>
    ''' Empty here, whereas SqlCeCommand.Prepare prepares the command on the data source.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub

    Public Shadows Function CreateParameter() As SqlCeParameter
        Return New SqlCeParameter()
    End Function

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return CreateParameter()
    End Function

    Private Function NovySqlite() As SqliteCommand
        ' _commandType is never used, so the text always goes to SQLite as a statement.
        ' SqlCeCommand, by contrast, opens the named table when CommandType is TableDirect.
        Dim c As New SqliteCommand(_commandText, If(_connection Is Nothing, Nothing, _connection.Sqlite))
        c.CommandTimeout = _commandTimeout
        For Each p As SqlCeParameter In _parameters
            c.Parameters.Add(p.ProSqlite())
        Next
        Return c
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Using c As SqliteCommand = NovySqlite()
            Return c.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using c As SqliteCommand = NovySqlite()
            Return c.ExecuteScalar()
        End Using
    End Function

    Public Shadows Function ExecuteReader() As SqlCeDataReader
        Return ExecuteReader(CommandBehavior.Default)
    End Function

    ' Čtečka si výsledek načte celý hned, takže neuzavřená nedrží v SQLite žádný zámek.
    Public Shadows Function ExecuteReader(behavior As CommandBehavior) As SqlCeDataReader
        ' behavior is ignored, so CommandBehavior.CloseConnection, for example, does not close the
        ' connection when the reader closes, as it would with SqlCeCommand.
        Using c As SqliteCommand = NovySqlite()
            Using r As SqliteDataReader = c.ExecuteReader()
                Return New SqlCeDataReader(r)
            End Using
        End Using
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return ExecuteReader(behavior)
    End Function
End Class
