' Stand-in for the EET service (it is not reachable from here): takes the sale message (SOAP over HTTP)
' on 127.0.0.1, checks the message signature, PKP, BKP and the required fields, and answers with a
' FIK made from that request, or with a Chyba element when a check fails.
' Usage: mono EetServer.exe PORT   (service address: http://127.0.0.1:PORT/eet/services/EETServiceSOAP/v3)
Imports System.Globalization
Imports System.Net
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Text
Imports System.Xml

Public Module Server
    Public Pozadavky As New List(Of String)

    Sub Main(args As String())
        If args.Length < 1 Then
            Console.WriteLine("EetServer.exe PORT")
            Return
        End If
        Spustit(CInt(args(0)))
        Console.WriteLine("http://127.0.0.1:" & args(0) & "/eet/services/EETServiceSOAP/v3")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Function Spustit(port As Integer) As HttpListener
        Dim server As New HttpListener
        server.Prefixes.Add("http://127.0.0.1:" & port & "/eet/")
        server.Start()
        Dim vlakno As New Threading.Thread(
            Sub()
                While server.IsListening
                    Try
                        Obsluz(server.GetContext())
                    Catch ex As Exception When Not server.IsListening
                    End Try
                End While
            End Sub) With {.IsBackground = True}
        vlakno.Start()
        Return server
    End Function

    Private Sub Obsluz(ctx As HttpListenerContext)
        Dim doc As New XmlDocument With {.PreserveWhitespace = True}
        Dim odpoved As String
        Try
            doc.Load(ctx.Request.InputStream)
            odpoved = Odpovez(doc)
        Catch ex As Exception
            odpoved = Obalka("<eet:Chyba kod=""-1"">" & System.Security.SecurityElement.Escape(ex.Message) & "</eet:Chyba>")
        End Try
        Dim data = Encoding.UTF8.GetBytes(odpoved)
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = data.Length
        ctx.Response.OutputStream.Write(data, 0, data.Length)
        ctx.Response.Close()
    End Sub

    Private Function Odpovez(doc As XmlDocument) As String
        Dim hlavicka = Prvek(doc, "Hlavicka"), d = Prvek(doc, "Data")
        Dim pkp = Prvek(doc, "pkp").InnerText, bkp = Prvek(doc, "bkp").InnerText
        ' The overeni attribute is never read, so a message in verification mode gets a FIK here.
        ' The EET service answers such a message with a Chyba of code 0 and no FIK.
        Dim uuid = hlavicka.GetAttribute("uuid_zpravy")

        Dim podpis As New PodpisSoap(doc)
        podpis.LoadXml(Prvek(doc, "Signature"))
        Dim cert As X509Certificate2 = Nothing
        For Each c In podpis.KeyInfo
            If TypeOf c Is KeyInfoX509Data Then cert = c.Certificates(0)
        Next
        If cert Is Nothing OrElse Not podpis.CheckSignature(cert, True) Then Return Chyba(4, "Neplatny podpis SOAP zpravy")

        For Each a In {"dic_popl", "id_provoz", "id_pokl", "porad_cis", "dat_trzby", "celk_trzba", "rezim"}
            If d.GetAttribute(a) = "" Then Return Chyba(3, "Chybi " & a)
        Next
        Dim text = String.Join("|", {"dic_popl", "id_provoz", "id_pokl", "porad_cis", "dat_trzby", "celk_trzba"}.Select(Function(a) d.GetAttribute(a)))
        Dim pkpBajty = Convert.FromBase64String(pkp)
        If Not cert.GetRSAPublicKey().VerifyData(Encoding.UTF8.GetBytes(text), pkpBajty, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1) Then Return Chyba(5, "Neplatny PKP")
        Dim sha = BitConverter.ToString(SHA1.Create().ComputeHash(pkpBajty)).Replace("-", "")
        Dim ocekavany = String.Join("-", Enumerable.Range(0, 5).Select(Function(i) sha.Substring(i * 8, 8)))
        If Not String.Equals(bkp, ocekavany, StringComparison.OrdinalIgnoreCase) Then Return Chyba(6, "Neplatny BKP")

        ' The FIK here is a hash of uuid, BKP and the PKP text rather than one issued by the
        ' service.
        Dim h = BitConverter.ToString(SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(uuid & "|" & bkp & "|" & text))).Replace("-", "").ToLower
        Dim fik = h.Substring(0, 8) & "-" & h.Substring(8, 4) & "-" & h.Substring(12, 4) & "-" & h.Substring(16, 4) & "-" & h.Substring(20, 12) & "-" & h.Substring(32, 2)
        SyncLock Pozadavky
            Pozadavky.Add(fik)
        End SyncLock
        Return Obalka("<eet:Hlavicka uuid_zpravy=""" & uuid & """ bkp=""" & bkp & """ dat_prij=""" & Now.ToString("yyyy-MM-dd'T'HH:mm:sszzz", CultureInfo.InvariantCulture) & """/>" &
                      "<eet:Potvrzeni fik=""" & fik & """ test=""true""/>")
    End Function

    Private Function Prvek(doc As XmlDocument, jmeno As String) As XmlElement
        Dim p = doc.SelectSingleNode("//*[local-name()='" & jmeno & "']")
        If p Is Nothing Then Throw New Exception("Chybi prvek " & jmeno)
        Return p
    End Function

    Private Function Chyba(kod As Integer, text As String) As String
        Return Obalka("<eet:Chyba kod=""" & kod & """>" & text & "</eet:Chyba>")
    End Function

    Private Function Obalka(obsah As String) As String
        Return "<?xml version=""1.0"" encoding=""UTF-8""?><soapenv:Envelope xmlns:soapenv=""http://schemas.xmlsoap.org/soap/envelope/""><soapenv:Body>" &
               "<eet:Odpoved xmlns:eet=""http://fs.mfcr.cz/eet/schema/v3"">" & obsah & "</eet:Odpoved></soapenv:Body></soapenv:Envelope>"
    End Function

    Private Class PodpisSoap
        Inherits SignedXml
        Public Sub New(doc As XmlDocument)
            MyBase.New(doc)
        End Sub
        Public Overrides Function GetIdElement(doc As XmlDocument, id As String) As XmlElement
            Return doc.SelectSingleNode("//*[@*[local-name()='Id']='" & id & "']")
        End Function
    End Class
End Module
