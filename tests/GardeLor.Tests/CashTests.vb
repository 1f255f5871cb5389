' Cash book and EET: a manual deposit with its printed voucher, sales sent through eet_class to the
' EET stand-in (stubs/EetServer), resending of unsent sales, and EET switched off.
Imports System.Configuration
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports GardeLor

''' <summary>
''' Each test builds a fresh database through NovaDatabaze or PripravEet and checks its results by
''' reading rows back as text through Dotaz.
''' </summary>
Public Class CashTests
    ''' <summary>
    ''' These flags are wide enough to reach the private static configSystem field and the
    ''' non-public Configuration property that PripravEet uses.
    ''' </summary>
    Private Const Skryte = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    <Fact>
    Public Sub RucniVkladSeUloziAVytiskne()
        NovaDatabaze()
        Dim nova As New PokladnaNova
        nova.Show()
        Prvek(nova, "tCastka").Text = "500"
        Prvek(nova, "cbPoznamka").Text = "Vklad do pokladny"
        Dim pokl = Vychozi("Pokladna")
        Dim stran = 0
        ' Every PrintPage raised on Pokladna's document increments stran, so the test can assert
        ' how many voucher pages were printed.
        AddHandler CType(Prvek(pokl, "PrintDocument1"), PrintDocument).PrintPage, Sub() stran += 1
        Klik(nova, "btUlozit_Click")

        ' Voucher number 60000001 and balance 10500 must show up both in the new row and in
        ' Nastaveni, so the save has to write the row and advance the settings together.
        Assert.Equal({"Ostatní", "60000001", "500", "Vklad do pokladny", "Vklad", "10500"},
                     Dotaz("SELECT TypPlatbyPokladna, CisloDokladuPokladna, CastkaPokladna, PoznamkaPokladna, StavPokladna, NaPokladnePokladna FROM Pokladna"))
        Assert.Equal({"60000001", "10500"}, Dotaz("SELECT OPrijmovyNastaveni, ONaPokladne FROM Nastaveni"))
        ' Pokladna was reopened on the new entry and printed its voucher from that row.
        Assert.Equal(1, stran)
        Assert.Equal("60000001", pokl.PDCislo)
        Assert.Equal(500.0, pokl.CastakSPokladny)

        ' A cash row without an amount prints its voucher with 0.
        Sql("UPDATE Pokladna SET CastkaPokladna = NULL")
        ' With this setting on, showing a Pokladna prints its voucher straight away, which is why
        ' stran goes from 1 to 2 at Show.
        Nastav("VytisknoutDokladPokladna", "ano")
        Dim bezCastky As New Pokladna
        AddHandler CType(Prvek(bezCastky, "PrintDocument1"), PrintDocument).PrintPage, Sub() stran += 1
        bezCastky.Show()
        Assert.Equal(2, stran)
        Assert.Equal(0.0, bezCastky.CastakSPokladny)
        bezCastky.Close()
    End Sub

    <Fact>
    Public Sub ProdejOdeslanNaEetSFikBkpPkp()
        Dim port = PripravEet("1")
        Dim server = EetServer.Server.Spustit(port)
        Try
            eet_class.MainEET("VaP")
        Finally
            server.Stop()
        End Try
        Dim r = Dotaz("SELECT fik, bkp, pkp, StavEET FROM Pokladna WHERE [ID-Pokladny]=1")
        Assert.Equal(EetServer.Server.Pozadavky.Last(), r(0))
        Assert.Equal(eet_class.fik, r(0))
        ' BKP is five hyphen-separated groups of 8 hex digits. PKP is the Base64 form of the
        ' 2048-bit RSA signature: 256 bytes make 86 blocks of 4 characters, which gives 344.
        Assert.Matches("^[0-9A-F]{8}(-[0-9A-F]{8}){4}$", r(1))
        Assert.Equal(344, r(2).Length)
        Assert.Equal("1", r(3))
    End Sub

    <Fact>
    Public Sub BezOdpovediZustaneNeodeslanaAPokladnaEETJiOdesle()
        Dim port = PripravEet("1")
        ' No server listens yet, so the send fails: fik stays empty and StavEET stays 0, but the
        ' PKP has already been computed from the certificate.
        eet_class.MainEET("VaP")
        Dim r = Dotaz("SELECT fik, StavEET, pkp FROM Pokladna WHERE [ID-Pokladny]=1")
        Assert.Equal({"", "0"}, r.Take(2).ToArray())
        Assert.Equal(344, r(2).Length)

        Dim server = EetServer.Server.Spustit(port)
        Try
            Dim okno As New PokladnaEET
            okno.Show()
            Klik(okno, "odeslatNaEet_Click")
        Finally
            server.Stop()
        End Try
        r = Dotaz("SELECT fik, StavEET, pkp FROM Pokladna WHERE [ID-Pokladny]=1")
        Assert.Equal(EetServer.Server.Pozadavky.Last(), r(0))
        Assert.Equal("1", r(1))
        Assert.Equal(1, eet_class.id_pokladny)
    End Sub

    <Fact>
    Public Sub BezCertifikatuZustaneNeodeslanaAPakSeOdesle()
        Dim port = PripravEet("1")
        Dim crt = Dotaz("SELECT cestaCrt FROM Nastaveni")(0)
        Prikaz("UPDATE Nastaveni SET cestaCrt='chybi.p12'")
        eet_class.MainEET("VaP")
        ' Without a readable certificate no PKP can be made, so exactly one message is shown and
        ' the row keeps an empty PKP.
        Assert.StartsWith("Certifikát pro EET nelze načíst", Zpravy.Single())
        Assert.Equal({"", "0"}, Dotaz("SELECT pkp, StavEET FROM Pokladna WHERE [ID-Pokladny]=1"))
        ' A second sale shows its own message; the resend of both waiting sales shows none.
        Prikaz("INSERT INTO Pokladna ([ID-Pokladny], CisloDokladuPokladna, DatumZaplaceniPokladna, CastkaPokladna) VALUES (2, '8', @d, 100)", Now)
        eet_class.id_pokladny = 2
        eet_class.MainEET("VaP")
        eet_class.KontrolaNeodeslanych()
        ' There are two messages, one for each MainEET call, so the resend of both rows must fail
        ' without a message and leave both at 0.
        Assert.Equal(2, Zpravy.Count)
        Assert.Equal({"0,0"}, Dotaz("SELECT group_concat(StavEET) FROM Pokladna"))

        Prikaz("UPDATE Nastaveni SET cestaCrt=@c", crt)
        Dim server = EetServer.Server.Spustit(port)
        Try
            eet_class.KontrolaNeodeslanych()
        Finally
            server.Stop()
        End Try
        Assert.Equal({"1"}, Dotaz("SELECT StavEET FROM Pokladna WHERE [ID-Pokladny]=1"))
        Assert.Equal({EetServer.Server.Pozadavky.Last(), "1"}, Dotaz("SELECT fik, StavEET FROM Pokladna WHERE [ID-Pokladny]=2"))
    End Sub

    <Fact>
    Public Sub EetVypnutoNicNeodesila()
        Dim port = PripravEet("0")
        Prikaz("INSERT INTO Pokladna ([ID-Pokladny], CisloDokladuPokladna, DatumZaplaceniPokladna, CastkaPokladna, StavEET) VALUES (2, '8', @d, 100, 0)", Now)
        ' Counting before and after keeps the check independent of requests recorded earlier. With
        ' EET off, neither the send nor the resend may add one.
        Dim pred = EetServer.Server.Pozadavky.Count
        Dim server = EetServer.Server.Spustit(port)
        Try
            eet_class.MainEET("VaP")
            eet_class.KontrolaNeodeslanych()
        Finally
            server.Stop()
        End Try
        Assert.Equal(pred, EetServer.Server.Pozadavky.Count)
        Assert.Equal({"", ""}, Dotaz("SELECT fik, pkp FROM Pokladna WHERE [ID-Pokladny]=1"))
    End Sub

    <Fact>
    Public Sub PokladnaEETFiltrZahrnujeCelyKoncovyDen()
        NovaDatabaze()
        ' The sale is at 10:00 two days back, while ZDatumDo is midnight of that same day. An
        ' upper bound of 00:00 would drop the sale, so finding one row shows the filter covers the
        ' whole end day.
        Prikaz("INSERT INTO Pokladna ([ID-Pokladny], CisloDokladuPokladna, DatumZaplaceniPokladna, CastkaPokladna) VALUES (1, '7', @d, 100)", Today.AddDays(-2).AddHours(10))
        Dim okno As New PokladnaEET
        okno.Show()
        Prvek(okno, "ZDatumDo").Value = Today.AddDays(-2)
        Klik(okno, "ZasFiltrovat_Click")
        Assert.Equal(1, PokladnaEET.myDataSet.Tables("MyTable").Rows.Count)
        okno.Close()
    End Sub

    ''' <summary>Fresh database with a test certificate, EET set to eet, the EET address on a free loopback port, and a VaP refund row 1 as VaP leaves it for MainEET.</summary>
    Private Function PripravEet(eet As String) As Integer
        Dim slozka = NovaDatabaze()
        Dim p12 = Path.Combine(slozka, "test.p12")
        ' The 2048-bit key written here is what gives the 344-character PKP asserted above. The
        ' export password eet matches the hesloCrt stored below.
        Spust("openssl", "req -x509 -newkey rsa:2048 -nodes -keyout k.pem -out c.pem -days 2 -subj /CN=CZ0000000000", slozka)
        Spust("openssl", "pkcs12 -export -in c.pem -inkey k.pem -out test.p12 -passout pass:eet -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1", slozka)
        Prikaz("UPDATE Nastaveni SET eet=@e, cestaCrt=@c, hesloCrt='eet'", eet, p12)
        Prikaz("INSERT INTO Pokladna ([ID-Pokladny], TypPlatbyPokladna, CisloDokladuPokladna, DatumZaplaceniPokladna, CastkaPokladna, StavPokladna) VALUES (1, 'VaP', '7', @d, -500, 'Výběr')", Now)
        ' These fields mirror refund row 1 (total and PDPH1 both -500, document 7, id 1), so
        ' MainEET works on that row.
        eet_class.celkova_castka = -500
        eet_class.PDPH1 = -500
        eet_class.CisloPoklD = 7
        eet_class.id_pokladny = 1
        eet_class.prvni_zaslani = 1

        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' Mono builds AppSettings anew from the loaded configuration on every read; the setting goes there.
        Dim pocet = ConfigurationManager.AppSettings.Count
        ' Reflection reaches the loaded configuration behind ConfigurationManager, so the EetUrl
        ' set here appears in later AppSettings reads without writing a config file.
        Dim system = GetType(ConfigurationManager).GetField("configSystem", Skryte).GetValue(Nothing)
        Dim nastaveni = CType(system.GetType().GetProperty("Configuration", Skryte).GetValue(system), Configuration).AppSettings.Settings
        ' Removing the key first keeps a single EetUrl entry when an earlier test has already
        ' added one.
        nastaveni.Remove("EetUrl")
        nastaveni.Add("EetUrl", "http://127.0.0.1:" & port & "/eet/services/EETServiceSOAP/v3")
        Return port
    End Function

    Private Function Pripojeni() As SqlCeConnection
        Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf")
        con.Open()
        Return con
    End Function

    Private Sub Prikaz(sql As String, ParamArray hodnoty() As Object)
        Using con = Pripojeni()
            Dim cmd As New SqlCeCommand(sql, con)
            ' Values bind to parameter names in the order the names appear in the SQL. For "SET
            ' eet=@e, cestaCrt=@c", the first value goes to @e and the second to @c.
            Dim jmena = Text.RegularExpressions.Regex.Matches(sql, "@\w+")
            For i = 0 To hodnoty.Length - 1
                cmd.Parameters.AddWithValue(jmena(i).Value, hodnoty(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first row of the query as text ("" for NULL).</summary>
    Private Function Dotaz(sql As String) As String()
        Using con = Pripojeni(), r = New SqlCeCommand(sql, con).ExecuteReader()
            ' A query with no rows fails the test here instead of returning an empty array.
            Assert.True(r.Read())
            ' Values are formatted with the invariant culture, so compared numbers such as 10500
            ' do not depend on the machine's locale.
            Return Enumerable.Range(0, r.FieldCount).Select(Function(i) If(r.IsDBNull(i), "", Convert.ToString(r(i), Globalization.CultureInfo.InvariantCulture))).ToArray()
        End Using
    End Function
End Class
