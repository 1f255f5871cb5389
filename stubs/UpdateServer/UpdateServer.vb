' Stand-in for the update server updates.example: serves /5/verze.txt and /5/GardeLor.exe from a folder
' over HttpListener. The updater reaches it as an HTTP proxy: http_proxy=http://127.0.0.1:PORT (a wildcard
' prefix, as Mono's HttpListener matches the prefix host against the proxy request's host updates.example).
' Usage: mono UpdateServer.exe FOLDER PORT
Imports System.IO
Imports System.Net

Public Module Server
    Public Pozadavky As New List(Of String)

    Sub Main(args As String())
        If args.Length < 2 Then
            Console.WriteLine("UpdateServer.exe SLOZKA PORT")
            Return
        End If
        Spustit(args(0), CInt(args(1)))
        Console.WriteLine("http://127.0.0.1:" & args(1) & "/5/ <- " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Function Spustit(slozka As String, port As Integer) As HttpListener
        Dim server As New HttpListener
        server.Prefixes.Add("http://*:" & port & "/5/")
        server.Start()
        Dim vlakno As New Threading.Thread(
            Sub()
                While server.IsListening
                    Try
                        Obsluz(server.GetContext(), slozka)
                    Catch ex As Exception When Not server.IsListening
                    End Try
                End While
            End Sub) With {.IsBackground = True}
        vlakno.Start()
        Return server
    End Function

    Private Sub Obsluz(ctx As HttpListenerContext, slozka As String)
        Dim jmeno = ctx.Request.Url.AbsolutePath.Substring(3)
        Dim soubor = Path.Combine(slozka, jmeno)
        If (jmeno = "verze.txt" OrElse jmeno = "GardeLor.exe") AndAlso File.Exists(soubor) Then
            Dim data = File.ReadAllBytes(soubor)
            ctx.Response.ContentLength64 = data.Length
            ctx.Response.OutputStream.Write(data, 0, data.Length)
        Else
            ctx.Response.StatusCode = 404
        End If
        ctx.Response.Close()
        SyncLock Pozadavky
            Pozadavky.Add(ctx.Request.Url.AbsolutePath)
        End SyncLock
        Console.WriteLine(ctx.Request.HttpMethod & " " & ctx.Request.RawUrl & " " & ctx.Response.StatusCode)
    End Sub
End Module
