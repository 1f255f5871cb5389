Imports System.Data.SqlServerCe

''' <summary>
''' Shows itself, then on the first timer tick launches UpdateGardeLor.exe from the startup folder
''' and closes both itself and HlavniOkno.
''' </summary>
Public Class Aktualizace

    Private Sub Aktualizace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before display; Show and Refresh paint the label immediately.
        Me.Show()
        Me.Refresh()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer first keeps the updater from being launched more than once.
        Timer1.Stop()
        Process.Start(System.IO.Path.Combine(Application.StartupPath, "UpdateGardeLor.exe"))
        Me.Close()
        HlavniOkno.Close()
    End Sub
End Class
