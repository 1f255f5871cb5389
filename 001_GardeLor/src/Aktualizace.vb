Imports System.Data.SqlServerCe

Public Class Aktualizace

    Private Sub Aktualizace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before display; Show and Refresh paint the label immediately.
        Me.Show()
        Me.Refresh()
    End Sub
End Class
