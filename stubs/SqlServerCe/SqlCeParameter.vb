' Náhrada (stand-in) za SQL Server Compact: parametr; data se ukládají jako text "yyyy-MM-dd HH:mm:ss".
Public Class SqlCeParameter
    Inherits DbParameter

    Private Shared ReadOnly Cesky As New CultureInfo("cs-CZ")
    Private _dbType As DbType = DbType.String
    Private _typZadan As Boolean
    Private _value As Object

    Public Sub New()
    End Sub

    Public Sub New(parameterName As String, dbType As SqlDbType)
        Me.ParameterName = parameterName
        Me.SqlDbType = dbType
    End Sub

    Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
        Me.New(parameterName, dbType)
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
    ''' In this stub SqlDbType can only be set, while the real parameter also lets it be read back.
    ''' </summary>
    Public WriteOnly Property SqlDbType As SqlDbType
        Set(value As SqlDbType)
            Select Case value
                Case Data.SqlDbType.Int : DbType = DbType.Int32
                Case Data.SqlDbType.BigInt : DbType = DbType.Int64
                Case Data.SqlDbType.SmallInt : DbType = DbType.Int16
                Case Data.SqlDbType.TinyInt : DbType = DbType.Byte
                Case Data.SqlDbType.Bit : DbType = DbType.Boolean
                Case Data.SqlDbType.Money, Data.SqlDbType.SmallMoney : DbType = DbType.Currency
                Case Data.SqlDbType.Decimal : DbType = DbType.Decimal
                Case Data.SqlDbType.Float : DbType = DbType.Double
                Case Data.SqlDbType.Real : DbType = DbType.Single
                Case Data.SqlDbType.DateTime, Data.SqlDbType.SmallDateTime : DbType = DbType.DateTime
                Case Data.SqlDbType.UniqueIdentifier : DbType = DbType.Guid
                Case Data.SqlDbType.Image, Data.SqlDbType.VarBinary, Data.SqlDbType.Binary : DbType = DbType.Binary
                Case Else : DbType = DbType.String
            End Select
        End Set
    End Property

    Public Overrides Property DbType As DbType
        Get
            ' An untyped parameter takes its type from the value only for the value types listed
            ' below. Any other value, such as a Guid or a byte array, is typed String, whereas SQL
            ' Server Compact infers a matching type for those too.
            If _typZadan OrElse _value Is Nothing OrElse TypeOf _value Is DBNull Then Return _dbType
            Select Case Type.GetTypeCode(_value.GetType())
                Case TypeCode.DateTime : Return DbType.DateTime
                Case TypeCode.Int32 : Return DbType.Int32
                Case TypeCode.Int64 : Return DbType.Int64
                Case TypeCode.Int16 : Return DbType.Int16
                Case TypeCode.Decimal : Return DbType.Decimal
                Case TypeCode.Double : Return DbType.Double
                Case TypeCode.Single : Return DbType.Single
                Case TypeCode.Boolean : Return DbType.Boolean
                Case Else : Return _dbType
            End Select
        End Get
        Set(value As DbType)
            _dbType = value
            _typZadan = True
        End Set
    End Property

    Public Overrides Sub ResetDbType()
        _dbType = DbType.String
        _typZadan = False
    End Sub

    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String = ""
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = ""
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current

    Public Overrides Property Value As Object
        Get
            Return _value
        End Get
        Set(value As Object)
            _value = value
        End Set
    End Property

    Friend Shared Function TextDatumu(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ' Datum (i zadané českým textem "1.7.2025") jde do SQLite v jednom tříditelném tvaru, aby platilo BETWEEN.
    Friend Function ProSqlite() As SqliteParameter
        Dim hodnota As Object = If(_value, DBNull.Value)
        Dim typ As DbType = DbType
        If (typ = DbType.DateTime OrElse typ = DbType.Date OrElse typ = DbType.DateTime2) AndAlso Not TypeOf hodnota Is DBNull Then
            Dim d As DateTime = If(TypeOf hodnota Is String, DateTime.Parse(CStr(hodnota), Cesky), Convert.ToDateTime(hodnota, Cesky))
            hodnota = TextDatumu(d)
            typ = DbType.String
        End If
        Return New SqliteParameter(ParameterName, typ) With {.Value = hodnota}
    End Function
End Class
