' Náhrada (stand-in) za SQL Server Compact: program builder jen zakládá nad adaptérem.
Public NotInheritable Class SqlCeCommandBuilder
    Public Sub New(adapter As SqlCeDataAdapter)
        DataAdapter = adapter
    End Sub

    Public Property DataAdapter As SqlCeDataAdapter
End Class
