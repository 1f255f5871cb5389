' Náhrada (stand-in) za SQL Server Compact: typ transakce; program žádnou nezakládá.
Public NotInheritable Class SqlCeTransaction
    Private Sub New()
    End Sub
End Class
