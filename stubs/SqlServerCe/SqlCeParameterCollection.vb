' Náhrada (stand-in) za SQL Server Compact: kolekce parametrů příkazu.
Public NotInheritable Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly _seznam As New List(Of SqlCeParameter)

    ''' <summary>
    ''' Adds without any check in this stub, so a null or a parameter already held by this or
    ''' another collection is simply appended, unlike SQL Server Compact, whose collection throws
    ''' for these.
    ''' </summary>
    Public Overloads Function Add(value As SqlCeParameter) As SqlCeParameter
        _seznam.Add(value)
        Return value
    End Function

    Public Overloads Function Add(parameterName As String, type As SqlDbType) As SqlCeParameter
        Return Add(New SqlCeParameter(parameterName, type))
    End Function

    Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
        Return Add(New SqlCeParameter() With {.ParameterName = parameterName, .Value = value})
    End Function

    Public Overloads Overrides Function Add(value As Object) As Integer
        _seznam.Add(CType(value, SqlCeParameter))
        Return _seznam.Count - 1
    End Function

    Public Overrides Sub AddRange(values As Array)
        For Each p As Object In values
            Add(p)
        Next
    End Sub

    Default Public Shadows Property Item(index As Integer) As SqlCeParameter
        Get
            Return _seznam(index)
        End Get
        Set(value As SqlCeParameter)
            _seznam(index) = value
        End Set
    End Property

    Default Public Shadows Property Item(parameterName As String) As SqlCeParameter
        Get
            Return _seznam(Poradi(parameterName))
        End Get
        Set(value As SqlCeParameter)
            _seznam(Poradi(parameterName)) = value
        End Set
    End Property

    Private Function Poradi(parameterName As String) As Integer
        Dim i As Integer = IndexOf(parameterName)
        If i < 0 Then Throw New IndexOutOfRangeException(parameterName)
        Return i
    End Function

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return _seznam.Count
        End Get
    End Property

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return _seznam
        End Get
    End Property

    Public Overrides Sub Clear()
        _seznam.Clear()
    End Sub

    Public Overrides Function Contains(value As Object) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Function Contains(value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(array As Array, index As Integer)
        CType(_seznam, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return _seznam.GetEnumerator()
    End Function

    Protected Overrides Function GetParameter(index As Integer) As DbParameter
        Return _seznam(index)
    End Function

    Protected Overrides Function GetParameter(parameterName As String) As DbParameter
        Return Item(parameterName)
    End Function

    Public Overrides Function IndexOf(value As Object) As Integer
        Return _seznam.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(parameterName As String) As Integer
        Return _seznam.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(index As Integer, value As Object)
        _seznam.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(value As Object)
        _seznam.Remove(CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub RemoveAt(index As Integer)
        _seznam.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(parameterName As String)
        _seznam.RemoveAt(Poradi(parameterName))
    End Sub

    Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
        _seznam(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
        Item(parameterName) = CType(value, SqlCeParameter)
    End Sub
End Class
