Imports System.IO
Imports System.Net
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label2.Visible = False
        Label3.Visible = False
    End Sub
    Private Function GetFileVersionInfo(ByVal filename As String) As Version
        Return Version.Parse(FileVersionInfo.GetVersionInfo(filename).FileVersion)
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label2.Visible = True
        Button1.Visible = False
        ' The work runs from the timer, so the click handler returns first and the changed labels
        ' can be drawn before the blocking download.
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopped first so the check runs only once per click.
        Timer1.Stop()
        Try
            Dim adresaVerze As String = "https://updates.example/5/verze.txt"
            Dim verzeNaServeru As String
            Using wclient As WebClient = New WebClient, stream2 As StreamReader = New StreamReader(wclient.OpenRead(adresaVerze))
                verzeNaServeru = stream2.ReadToEnd
            End Using
            Dim mistniVerze As String = GetFileVersionInfo("GardeLor.exe").ToString
            ' Plain string comparison: any difference, including a trailing newline in the
            ' server's text, triggers a download.
            If mistniVerze <> verzeNaServeru Then
                Dim SouborMain As String = "GardeLor.exe"
                ' A leftover .rem from an earlier run is removed first, because renaming onto an
                ' existing file fails.
                If System.IO.File.Exists(SouborMain & ".rem") Then
                    System.IO.File.Delete(SouborMain & ".rem")
                End If
                If System.IO.File.Exists(SouborMain) Then
                    ' The current program is moved aside so the new one can be written under its
                    ' name, and so the old one can be restored if the download fails.
                    My.Computer.FileSystem.RenameFile(SouborMain, SouborMain & ".rem")
                End If
                Try
                    Using WebClient2 As New System.Net.WebClient
                        If Not System.IO.File.Exists(SouborMain) Then
                            WebClient2.DownloadFile("https://updates.example/5/GardeLor.exe", SouborMain)
                        End If
                    End Using
                Catch
                    ' On failure the partial download is removed, the old file is renamed back,
                    ' and the exception goes on to the outer Catch.
                    If System.IO.File.Exists(SouborMain & ".rem") Then
                        If System.IO.File.Exists(SouborMain) Then
                            System.IO.File.Delete(SouborMain)
                        End If
                        My.Computer.FileSystem.RenameFile(SouborMain & ".rem", SouborMain)
                    End If
                    Throw
                End Try
                If System.IO.File.Exists(SouborMain & ".rem") Then
                    System.IO.File.Delete(SouborMain & ".rem")
                End If
                Label2.Visible = False
                Label3.Visible = True
            Else
                Label2.Visible = False
                Label3.Visible = True
            End If
            Me.Close()
            ' Started from the current directory, which is the same folder the relative file names
            ' above refer to.
            System.Diagnostics.Process.Start(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "GardeLor.exe"))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Timer1.Stop()
    End Sub
End Class
