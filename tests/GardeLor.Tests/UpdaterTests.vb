' The updater (UpdateGardeLor Form1: Aktualizovat, Timer1) against the update server stand-in.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates

Public Class UpdaterTests
    Private ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Slozka As String = Path.Combine(Path.GetTempPath(), "gardelor-upd-" & Guid.NewGuid().ToString("N"))
    ' Started without arguments UpdateServer.exe exits at once: it stands in for an installed GardeLor.exe.
    Private ReadOnly Kratky As String = Path.Combine(Bin, "UpdateServer.exe")

    Private Sub Aktualizuj(verze As String, mistni As String, naServeru As String, Optional chyb As Integer = 0)
        Dim server = Path.Combine(Slozka, "server")
        Directory.CreateDirectory(server)
        File.WriteAllText(Path.Combine(server, "verze.txt"), verze)
        If naServeru IsNot Nothing Then File.Copy(naServeru, Path.Combine(server, "GardeLor.exe"))
        File.Copy(mistni, Path.Combine(Slozka, "GardeLor.exe"))
        ' The stand-in's certificate for updates.example, made as the README shows.
        Spust("openssl", "req -x509 -newkey rsa:2048 -nodes -keyout k.pem -out c.pem -days 2 -subj /CN=updates.example -addext subjectAltName=DNS:updates.example", server)
        Spust("openssl", "pkcs12 -export -in c.pem -inkey k.pem -out server.pfx -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1", server)
        Dim cert As New X509Certificate2(Path.Combine(server, "c.pem"))
        Dim volny As New Sockets.TcpListener(IPAddress.Loopback, 0)
        volny.Start()
        Dim port = CType(volny.LocalEndpoint, IPEndPoint).Port
        volny.Stop()
        UpdateServer.Server.Pozadavky.Clear()
        Dim sluzba = UpdateServer.Server.Spustit(server, port, Path.Combine(server, "server.pfx"))
        Dim proxy = WebRequest.DefaultWebProxy, adresar = Environment.CurrentDirectory
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
        ' As if the system trusted the stand-in's certificate: that one only, with no fault but its unknown issuer.
        ServicePointManager.ServerCertificateValidationCallback =
            Function(o, c, retez, chyby) chyby = SslPolicyErrors.RemoteCertificateChainErrors AndAlso c.GetCertHashString() = cert.GetCertHashString() AndAlso
                retez.ChainStatus.All(Function(s) s.Status = X509ChainStatusFlags.UntrustedRoot)
        Environment.CurrentDirectory = Slozka
        Zpravy.Clear()
        ZavirejDialogy()
        Try
            Dim f As New UpdateGardeLor.Form1
            f.Show()
            Klik(f, "Button1_Click")
            Dim konec = Date.Now.AddSeconds(30)
            While Not f.IsDisposed AndAlso Zpravy.Count = 0 AndAlso Date.Now < konec
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
            If Not f.IsDisposed Then f.Close()
        Finally
            Environment.CurrentDirectory = adresar
            WebRequest.DefaultWebProxy = proxy
            ServicePointManager.ServerCertificateValidationCallback = Nothing
            sluzba.Stop()
        End Try
        Assert.Equal(chyb, Zpravy.Count)
    End Sub

    <Fact>
    Public Sub NovaVerzeNahradiGardeLorAPustiHo()
        ' The program folder holds GardeLor's assemblies; the downloaded GardeLor.exe is the real one.
        Directory.CreateDirectory(Slozka)
        For Each dll In Directory.GetFiles(Bin, "*.dll")
            File.Copy(dll, Path.Combine(Slozka, Path.GetFileName(dll)))
        Next
        Aktualizuj("1.0.0.1", Kratky, Path.Combine(Bin, "GardeLor.exe"))
        Assert.Equal(File.ReadAllBytes(Path.Combine(Bin, "GardeLor.exe")), File.ReadAllBytes(Path.Combine(Slozka, "GardeLor.exe")))
        Assert.False(File.Exists(Path.Combine(Slozka, "GardeLor.exe.rem")))
        ' The restarted GardeLor has the program folder as its base folder: it loads System.Data.SqlServerCe from there.
        Dim sqlCe = Path.Combine(Slozka, "System.Data.SqlServerCe.dll"), pid = 0
        Dim konec = Date.Now.AddSeconds(30)
        While pid = 0 AndAlso Date.Now < konec
            For Each d In Directory.GetDirectories("/proc")
                Try
                    If File.ReadAllText(Path.Combine(d, "maps")).Contains(sqlCe) Then pid = CInt(Path.GetFileName(d))
                Catch
                End Try
            Next
            Threading.Thread.Sleep(100)
        End While
        Assert.NotEqual(0, pid)
        Process.GetProcessById(pid).Kill()
    End Sub

    <Fact>
    Public Sub StejnaVerzeSeNestahuje()
        Aktualizuj(FileVersionInfo.GetVersionInfo(Kratky).FileVersion, Kratky, Path.Combine(Bin, "GardeLor.exe"))
        Assert.Equal({"https://updates.example/5/verze.txt"}, UpdateServer.Server.Pozadavky)
        Assert.Equal(File.ReadAllBytes(Kratky), File.ReadAllBytes(Path.Combine(Slozka, "GardeLor.exe")))
    End Sub

    <Fact>
    Public Sub NepovedeneStazeniNechaPuvodniGardeLor()
        ' A new version number but no GardeLor.exe on the server: one error, and the old GardeLor.exe stays.
        Aktualizuj("1.0.0.1", Kratky, Nothing, 1)
        Assert.Equal(File.ReadAllBytes(Kratky), File.ReadAllBytes(Path.Combine(Slozka, "GardeLor.exe")))
    End Sub
End Class
