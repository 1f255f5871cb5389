' Náhrada (stand-in) za SQL Server Compact: čtečka; výsledek SQLite si načte celý při vzniku,
' takže čtečka, kterou program nezavře, nedrží zámek ani starý pohled na databázi.
Public Class SqlCeDataReader
    Inherits DbDataReader

    Private ReadOnly _nazvy() As String
    Private ReadOnly _typy() As Type
    Private ReadOnly _typyDb() As String
    Private ReadOnly _radky As New List(Of Object())
    Private ReadOnly _zmeneno As Integer
    Private _pozice As Integer = -1
    Private _zavreno As Boolean

    Friend Sub New(r As SqliteDataReader)
        Dim n As Integer = r.FieldCount
        ReDim _nazvy(n - 1), _typy(n - 1), _typyDb(n - 1)
        For i As Integer = 0 To n - 1
            _nazvy(i) = r.GetName(i)
            _typyDb(i) = r.GetDataTypeName(i)
            _typy(i) = r.GetFieldType(i)
        Next
        While r.Read()
            Dim hodnoty(n - 1) As Object
            r.GetValues(hodnoty)
            If _radky.Count = 0 Then
                For i As Integer = 0 To n - 1
                    ' Unlike SQL Server Compact, which reports a column's declared type, this stub
                    ' reports the type of the first row's value when that value is not null. With
                    ' no rows, or a null in the first row, the type stays whatever SQLite gave.
                    If Not TypeOf hodnoty(i) Is DBNull Then _typy(i) = hodnoty(i).GetType()
                Next
            End If
            _radky.Add(hodnoty)
        End While
        _zmeneno = r.RecordsAffected
    End Sub

    Public Overrides Function Read() As Boolean
        If _zavreno Then Throw New InvalidOperationException("Reader is closed.")
        If _pozice < _radky.Count Then _pozice += 1
        Return _pozice < _radky.Count
    End Function

    Public Overrides Function NextResult() As Boolean
        _pozice = _radky.Count
        Return False
    End Function

    Public Overrides Sub Close()
        _zavreno = True
    End Sub

    Public Overrides ReadOnly Property IsClosed As Boolean
        Get
            Return _zavreno
        End Get
    End Property

    Public Overrides ReadOnly Property HasRows As Boolean
        Get
            Return _radky.Count > 0
        End Get
    End Property

    Public Overrides ReadOnly Property RecordsAffected As Integer
        Get
            Return _zmeneno
        End Get
    End Property

    Public Overrides ReadOnly Property Depth As Integer
        Get
            Return 0
        End Get
    End Property

    Public Overrides ReadOnly Property FieldCount As Integer
        Get
            Return _nazvy.Length
        End Get
    End Property

    Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
        Get
            Return GetValue(ordinal)
        End Get
    End Property

    Default Public Overrides ReadOnly Property Item(name As String) As Object
        Get
            Return GetValue(GetOrdinal(name))
        End Get
    End Property

    Public Overrides Function GetOrdinal(name As String) As Integer
        Dim i As Integer = Array.FindIndex(_nazvy, Function(s) String.Equals(s, name, StringComparison.OrdinalIgnoreCase))
        If i < 0 Then Throw New IndexOutOfRangeException(name)
        Return i
    End Function

    Public Overrides Function GetName(ordinal As Integer) As String
        Return _nazvy(ordinal)
    End Function

    Public Overrides Function GetDataTypeName(ordinal As Integer) As String
        Return _typyDb(ordinal)
    End Function

    Public Overrides Function GetFieldType(ordinal As Integer) As Type
        Return _typy(ordinal)
    End Function

    Public Overrides Function GetValue(ordinal As Integer) As Object
        If _pozice < 0 OrElse _pozice >= _radky.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
        Return _radky(_pozice)(ordinal)
    End Function

    Public Overrides Function GetValues(values() As Object) As Integer
        Dim n As Integer = Math.Min(values.Length, _nazvy.Length)
        For i As Integer = 0 To n - 1
            values(i) = GetValue(i)
        Next
        Return n
    End Function

    Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
        Return TypeOf GetValue(ordinal) Is DBNull
    End Function

    Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
        Return Convert.ToBoolean(GetValue(ordinal))
    End Function

    Public Overrides Function GetByte(ordinal As Integer) As Byte
        Return Convert.ToByte(GetValue(ordinal))
    End Function

    Public Overrides Function GetChar(ordinal As Integer) As Char
        Return Convert.ToChar(GetValue(ordinal))
    End Function

    Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
        Return Convert.ToDateTime(GetValue(ordinal))
    End Function

    Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
        Return Convert.ToDecimal(GetValue(ordinal))
    End Function

    Public Overrides Function GetDouble(ordinal As Integer) As Double
        Return Convert.ToDouble(GetValue(ordinal))
    End Function

    Public Overrides Function GetFloat(ordinal As Integer) As Single
        Return Convert.ToSingle(GetValue(ordinal))
    End Function

    Public Overrides Function GetGuid(ordinal As Integer) As Guid
        Return CType(GetValue(ordinal), Guid)
    End Function

    Public Overrides Function GetInt16(ordinal As Integer) As Short
        Return Convert.ToInt16(GetValue(ordinal))
    End Function

    Public Overrides Function GetInt32(ordinal As Integer) As Integer
        Return Convert.ToInt32(GetValue(ordinal))
    End Function

    Public Overrides Function GetInt64(ordinal As Integer) As Long
        Return Convert.ToInt64(GetValue(ordinal))
    End Function

    Public Overrides Function GetString(ordinal As Integer) As String
        Return Convert.ToString(GetValue(ordinal))
    End Function

    Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
        ' This stub throws for GetBytes, and also for GetChars below. SQL Server Compact's reader
        ' instead copies a binary or text column into the buffer.
        Throw New NotSupportedException("SqlCeDataReader.GetBytes")
    End Function

    Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
        Throw New NotSupportedException("SqlCeDataReader.GetChars")
    End Function

    Public Overrides Function GetSchemaTable() As DataTable
        Dim t As New DataTable("SchemaTable")
        t.Columns.Add("ColumnName", GetType(String))
        t.Columns.Add("ColumnOrdinal", GetType(Integer))
        t.Columns.Add("DataType", GetType(Type))
        t.Columns.Add("AllowDBNull", GetType(Boolean))
        For i As Integer = 0 To _nazvy.Length - 1
            ' The schema table here has only four columns and marks every column as nullable. SQL
            ' Server Compact's schema table has many more columns and gives each column's real
            ' nullability.
            t.Rows.Add(_nazvy(i), i, _typy(i), True)
        Next
        Return t
    End Function

    Public Overrides Function GetEnumerator() As IEnumerator
        Return New DbEnumerator(Me)
    End Function
End Class
