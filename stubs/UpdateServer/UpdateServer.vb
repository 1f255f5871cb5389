' Stand-in for the update server updates.example: serves /5/verze.txt and /5/GardeLor.exe from a folder.
' The updater reaches it as an HTTP proxy: http_proxy=http://127.0.0.1:PORT. For an https address Mono's
' WebClient asks the proxy for a tunnel (CONNECT updates.example:443) and talks TLS through it; the stand-in
' answers as the server with the given certificate (PKCS#12 without password, made for updates.example).
' A plain http request through the proxy (the updater's former addresses) is served as well.
' Pozadavky holds the requested addresses (https://updates.example/5/verze.txt).
' Usage: mono UpdateServer.exe FOLDER PORT CERTIFICATE.pfx
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates

Public Module Server
    Public Pozadavky As New List(Of String)

    Sub Main(args As String())
        If args.Length < 3 Then
            Console.WriteLine("UpdateServer.exe SLOZKA PORT CERTIFIKAT.pfx")
            Return
        End If
        Spustit(args(0), CInt(args(1)), args(2))
        Console.WriteLine("https://updates.example/5/ (proxy 127.0.0.1:" & args(1) & ") <- " & args(0))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Function Spustit(slozka As String, port As Integer, certifikat As String) As TcpListener
        Dim cert As New X509Certificate2(certifikat)
        Dim server As New TcpListener(IPAddress.Loopback, port)
        server.Start()
        Dim vlakno As New Threading.Thread(
            Sub()
                While True
                    Dim klient As TcpClient
                    Try
                        klient = server.AcceptTcpClient()
                    Catch ex As Exception
                        Return
                    End Try
                    Try
                        Obsluz(klient.GetStream(), slozka, cert)
                    Catch ex As Exception
                        Console.WriteLine(ex.Message)
                    Finally
                        klient.Close()
                    End Try
                End While
            End Sub) With {.IsBackground = True}
        vlakno.Start()
        Return server
    End Function

    Private Sub Obsluz(spojeni As Stream, slozka As String, cert As X509Certificate2)
        Dim radek = PrvniRadek(spojeni).Split(" "c)
        Dim adresa = radek(1)
        If radek(0) = "CONNECT" Then
            Dim ok = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
            spojeni.Write(ok, 0, ok.Length)
            Dim tls As New SslStream(spojeni)
            tls.AuthenticateAsServer(cert)
            spojeni = tls
            radek = PrvniRadek(spojeni).Split(" "c)
            adresa = "https://" & adresa.Split(":"c)(0) & radek(1)
        End If
        Dim cesta = New Uri(adresa).AbsolutePath
        Dim soubor = Path.Combine(slozka, Path.GetFileName(cesta))
        Dim nalezen = (cesta = "/5/verze.txt" OrElse cesta = "/5/GardeLor.exe") AndAlso File.Exists(soubor)
        Dim data = If(nalezen, File.ReadAllBytes(soubor), New Byte() {})
        Dim hlava = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & If(nalezen, "200 OK", "404 Not Found") & vbCrLf &
                                                 "Content-Length: " & data.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        spojeni.Write(hlava, 0, hlava.Length)
        spojeni.Write(data, 0, data.Length)
        spojeni.Close()
        SyncLock Pozadavky
            Pozadavky.Add(adresa)
        End SyncLock
        Console.WriteLine(radek(0) & " " & adresa & " " & If(nalezen, 200, 404))
    End Sub

    ''' <summary>Reads a request's head up to its blank line; its first line.</summary>
    Private Function PrvniRadek(spojeni As Stream) As String
        Dim hlava As New Text.StringBuilder
        While Not hlava.ToString().EndsWith(vbCrLf & vbCrLf)
            Dim b = spojeni.ReadByte()
            If b < 0 Then Exit While
            hlava.Append(ChrW(b))
        End While
        Return hlava.ToString().Split({vbCrLf}, StringSplitOptions.None)(0)
    End Function
End Module
