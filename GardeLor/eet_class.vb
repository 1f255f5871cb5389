Imports System.Data.SqlServerCe
Imports System.Globalization
Imports System.Net
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Text
Imports System.Xml

''' <summary>
''' EET client: sends a sale of the Pokladna row id_pokladny to the EET service (address in
''' app.config, appSettings EetUrl) and keeps fik, bkp and pkp for the prints.
''' </summary>
Public Module eet_class

    ''' <summary>
    ''' Set to 1 to enable EET. NahrejNastaveniEET reloads it from Nastaveni at the start of both
    ''' public entry points, and both return at once for any other value.
    ''' </summary>
    Public eet As Integer
    ''' <summary>
    ''' OdeslatTrzbu fills these for the latest sale it signs and overwrites them on the next one.
    ''' fik is "" when that send got no confirmation.
    ''' </summary>
    Public fik, bkp, pkp As String
    Public EetCisloProdejny, CisloPoklZ, rezim As String
    Public platciDph As Integer
    Public zrusenyVaP As Integer
    ''' <summary>
    ''' Amounts of the sale about to be sent. OdeslatTrzbu formats them with Castka. Apart from
    ''' celkova_castka, it writes only the non-zero ones into the message.
    ''' </summary>
    Public celkova_castka, ZDPH0, ZDPH1Public, DPH1, ZDPH2, DPH2, ZDPH3, DPH3, CDPH, PDPH1, PDPH2, PDPH3 As Double
    Public urceno_cerpani, cerpani_zauctovani As Double
    Public prvni_zaslani As Integer
    Public CisloPoklD As Integer
    Public id_pokladny As Integer
    ''' <summary>
    ''' OdeslatTrzbu sets these in DatumEET format. The answer time stays "" unless a Potvrzeni came
    ''' back.
    ''' </summary>
    Public datum_odelsani_off, datum_odpovedi_off As String

    ''' <summary>
    ''' NahrejNastaveniEET fills these: the seller's DIC, and the path and password of the
    ''' certificate file that holds the private signing key.
    ''' </summary>
    Private dic, cestaCrt, hesloCrt As String

    Public Sub MainEET(ByVal agenda As String)
        NahrejNastaveniEET()
        If eet <> 1 Then Exit Sub
        ' Defaults to now when the row is missing or has no payment time. The caller must already
        ' have set the sale amounts and CisloPoklD, because OdeslatTrzbu reads them from the
        ' module fields.
        Dim datumTrzby As Date = Now
        Using con As New SqlCeConnection(spojeni.SpojeniCon(spojeni.conStr1))
            con.Open()
            Dim cmd As New SqlCeCommand("SELECT DatumZaplaceniPokladna FROM Pokladna WHERE [ID-Pokladny]=@id", con)
            cmd.Parameters.AddWithValue("@id", id_pokladny)
            Dim d = cmd.ExecuteScalar()
            If d IsNot Nothing AndAlso d IsNot DBNull.Value Then datumTrzby = d
        End Using
        OdeslatTrzbu(id_pokladny, datumTrzby)
    End Sub

    ''' <summary>
    ''' Sends again every sale stored without an answer (StavEET = 0). id_pokladny and
    ''' the sale fields are left as they were. Like an unanswered send, a certificate that
    ''' can't be loaded leaves the sales waiting without a message.
    ''' </summary>
    Public Sub KontrolaNeodeslanych()
        NahrejNastaveniEET()
        If eet <> 1 Then Exit Sub
        ' Saved here and put back at the end, so a resend run leaves the caller's current sale in
        ' place.
        Dim puvodniId As Integer = id_pokladny
        Dim radky As New DataTable
        Using con As New SqlCeConnection(spojeni.SpojeniCon(spojeni.conStr1))
            con.Open()
            Dim cmd As New SqlCeCommand("SELECT [ID-Pokladny], CisloDokladuPokladna, DatumZaplaceniPokladna, CastkaPokladna FROM Pokladna WHERE StavEET = @stav", con)
            cmd.Parameters.AddWithValue("@stav", 0)
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(radky)
        End Using
        ' Each resend overwrites these fields, so they are saved here and restored after the loop.
        Dim castka As Double = celkova_castka, zbozi As Double = PDPH1, cislo As Integer = CisloPoklD, prvni As Integer = prvni_zaslani
        For Each r As DataRow In radky.Rows
            ' The stored row gives only the total, so the whole amount is also sent as
            ' pouzit_zboz1.
            celkova_castka = r("CastkaPokladna")
            PDPH1 = celkova_castka
            CisloPoklD = Val(r("CisloDokladuPokladna").ToString)
            ' 0 puts prvni_zaslani="false" in the header, which marks the message as a repeat
            ' send.
            prvni_zaslani = 0
            ' No message box is shown for each row. A row that fails again keeps StavEET 0 and
            ' comes back on the next call.
            OdeslatTrzbu(r("ID-Pokladny"), r("DatumZaplaceniPokladna"), False)
        Next
        celkova_castka = castka : PDPH1 = zbozi : CisloPoklD = cislo : prvni_zaslani = prvni
        id_pokladny = puvodniId
    End Sub

    Private Sub NahrejNastaveniEET()
        Using con As New SqlCeConnection(spojeni.SpojeniCon(spojeni.conStr1))
            con.Open()
            Dim cmd As New SqlCeCommand("SELECT * FROM Nastaveni", con)
            Using r = cmd.ExecuteReader()
                ' Each row overwrites the fields, so with several rows the last one wins. With no
                ' rows, the fields keep their earlier values. Val turns a non-numeric eet or
                ' platciDph into 0.
                While r.Read
                    eet = Val(r("eet").ToString)
                    platciDph = Val(r("platciDph").ToString)
                    EetCisloProdejny = r("oznaceniPr").ToString
                    CisloPoklZ = r("cisloPoklZ").ToString
                    rezim = r("rezimUcto").ToString
                    cestaCrt = r("cestaCrt").ToString
                    hesloCrt = r("hesloCrt").ToString
                End While
            End Using
            ' The same last-row-wins rule applies. If InfoFy is empty, dic keeps its earlier
            ' value, which is Nothing before any row has been read.
            cmd = New SqlCeCommand("SELECT DIC FROM InfoFy", con)
            Using r = cmd.ExecuteReader()
                While r.Read
                    dic = r("DIC").ToString
                End While
            End Using
        End Using
    End Sub

    Private Function Castka(ByVal c As Double) As String
        ' Invariant culture gives a decimal point and two decimals whatever the Windows locale.
        ' For example, 1234.5 becomes "1234.50", with no thousands separator.
        Return c.ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    Private Function DatumEET(ByVal d As Date) As String
        ' Seconds precision with the local offset. A local time of 14:05:09 in a zone at UTC+1
        ' gives "...T14:05:09+01:00".
        Return d.ToString("yyyy-MM-dd'T'HH:mm:sszzz", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' PKP, BKP and the signed SOAP message for one sale; the answer's FIK (or none) is stored in
    ''' the Pokladna row together with the EET dates and the sent flag.
    ''' </summary>
    Private Sub OdeslatTrzbu(ByVal idRadku As Integer, ByVal datumTrzby As Date, Optional ByVal hlasit As Boolean = True)
        Dim cert As X509Certificate2
        Try
            ' The certificate file is read again on every send.
            cert = New X509Certificate2(cestaCrt, hesloCrt, X509KeyStorageFlags.Exportable)
        Catch ex As Exception
            ' On failure the row is marked unsent (StavEET 0) so that KontrolaNeodeslanych retries
            ' it later. fik, bkp and pkp are not touched on this path, so they keep the previous
            ' sale's values.
            If hlasit Then MessageBox.Show("Certifikát pro EET nelze načíst (" & cestaCrt & "), tržba nebyla odeslána.")
            Using con As New SqlCeConnection(spojeni.SpojeniCon(spojeni.conStr1))
                con.Open()
                Dim cmd As New SqlCeCommand("UPDATE Pokladna SET StavEET=@stav WHERE [ID-Pokladny]=@id", con)
                cmd.Parameters.AddWithValue("@stav", 0)
                cmd.Parameters.AddWithValue("@id", idRadku)
                cmd.ExecuteNonQuery()
            End Using
            Exit Sub
        End Try
        Dim klic As RSA = cert.GetRSAPrivateKey()
        ' Spaces are removed so that "CZ 12" and "CZ12" sign the same text and match dic_popl
        ' below.
        Dim dicPopl As String = dic.Replace(" ", "")
        Dim datTrzby As String = DatumEET(datumTrzby)
        ' The PKP text joins DIC, shop, register, receipt number, sale time and total with "|" in
        ' this order. The receiving side rebuilds it from the Data attributes, so any change here
        ' must keep both in step.
        Dim text As String = dicPopl & "|" & EetCisloProdejny & "|" & CisloPoklZ & "|" & CisloPoklD & "|" & datTrzby & "|" & Castka(celkova_castka)
        ' Signs the UTF-8 bytes with RSA, SHA-256 and PKCS#1 v1.5 padding. pkp is the Base64 form
        ' of the signature.
        Dim podpis As Byte() = klic.SignData(Encoding.UTF8.GetBytes(text), HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
        pkp = Convert.ToBase64String(podpis)
        ' The SHA-1 is taken over the raw signature bytes, not the Base64 text. Once the dashes
        ' are removed, BitConverter gives 40 upper-case hex digits.
        Dim hash As String = BitConverter.ToString(SHA1.Create().ComputeHash(podpis)).Replace("-", "")
        ' The 40 digits are cut into five groups of eight, so bkp is 44 characters long with four
        ' dashes.
        bkp = hash.Substring(0, 8) & "-" & hash.Substring(8, 8) & "-" & hash.Substring(16, 8) & "-" & hash.Substring(24, 8) & "-" & hash.Substring(32, 8)
        ' Cleared first so that any path without a confirmation ends with "" and the row is stored
        ' as unsent.
        fik = ""

        Dim odeslano As Date = Now
        datum_odelsani_off = DatumEET(odeslano)
        datum_odpovedi_off = ""
        Dim ns As String = "http://fs.mfcr.cz/eet/schema/v3"
        Dim doc As New XmlDocument
        ' Whitespace is kept so that the digested Body text is exactly the text that is sent.
        doc.PreserveWhitespace = True
        ' The Body carries wsu:Id="Body", which the signature reference "#Body" points to.
        ' Hlavicka and Data start empty and get their attributes below.
        doc.LoadXml("<soapenv:Envelope xmlns:soapenv=""http://schemas.xmlsoap.org/soap/envelope/""><soapenv:Header><wsse:Security xmlns:wsse=""http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"" soapenv:mustUnderstand=""1""/></soapenv:Header>" &
                    "<soapenv:Body xmlns:wsu=""http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd"" wsu:Id=""Body""><Trzba xmlns=""" & ns & """><Hlavicka/><Data/><KontrolniKody><pkp digest=""SHA256"" cipher=""RSA2048"" encoding=""base64""/><bkp digest=""SHA1"" encoding=""base16""/></KontrolniKody></Trzba></soapenv:Body></soapenv:Envelope>")
        Dim m As New XmlNamespaceManager(doc.NameTable)
        m.AddNamespace("e", ns)
        Dim hlavicka As XmlElement = doc.SelectSingleNode("//e:Hlavicka", m)
        ' Every send gets a fresh uuid, so a resent sale goes out under a new message id.
        hlavicka.SetAttribute("uuid_zpravy", Guid.NewGuid.ToString)
        hlavicka.SetAttribute("dat_odesl", datum_odelsani_off)
        ' Only 1 gives "true"; any other value is sent as a repeat.
        hlavicka.SetAttribute("prvni_zaslani", If(prvni_zaslani = 1, "true", "false"))
        hlavicka.SetAttribute("overeni", "false")
        Dim data As XmlElement = doc.SelectSingleNode("//e:Data", m)
        data.SetAttribute("dic_popl", dicPopl)
        data.SetAttribute("id_provoz", EetCisloProdejny)
        data.SetAttribute("id_pokl", CisloPoklZ)
        data.SetAttribute("porad_cis", CisloPoklD)
        data.SetAttribute("dat_trzby", datTrzby)
        data.SetAttribute("celk_trzba", Castka(celkova_castka))
        ' The two arrays are matched by index, so a new amount must be added at the same position
        ' in both. Zero values are skipped and negatives are sent. For example, DPH1 = 21 adds
        ' dan1="21.00", while ZDPH0 = 0 adds no zakl_nepodl_dph.
        Dim castky() As String = {"zakl_nepodl_dph", "zakl_dan1", "dan1", "zakl_dan2", "dan2", "zakl_dan3", "dan3", "cest_sluz", "pouzit_zboz1", "pouzit_zboz2", "pouzit_zboz3", "urceno_cerp_zuct", "cerp_zuct"}
        Dim hodnoty() As Double = {ZDPH0, ZDPH1Public, DPH1, ZDPH2, DPH2, ZDPH3, DPH3, CDPH, PDPH1, PDPH2, PDPH3, urceno_cerpani, cerpani_zauctovani}
        For i = 0 To castky.Length - 1
            If hodnoty(i) <> 0 Then data.SetAttribute(castky(i), Castka(hodnoty(i)))
        Next
        ' "běžný" or an empty setting gives 0; any other text gives 1.
        data.SetAttribute("rezim", If(rezim = "běžný" Or rezim = "", "0", "1"))
        ' The codes go in before signing because they sit inside the signed Body. Changing
        ' anything in Body after ComputeSignature would make the digest wrong.
        doc.SelectSingleNode("//e:pkp", m).InnerText = pkp
        doc.SelectSingleNode("//e:bkp", m).InnerText = bkp

        ' The subclass lets the reference "#Body" find the Body through its namespaced wsu:Id
        ' attribute.
        Dim sx As New PodpisSoap(doc)
        sx.SigningKey = klic
        ' Exclusive canonicalization is used both for SignedInfo and for the Body transform.
        sx.SignedInfo.CanonicalizationMethod = SignedXml.XmlDsigExcC14NTransformUrl
        sx.SignedInfo.SignatureMethod = "http://www.w3.org/2001/04/xmldsig-more#rsa-sha256"
        Dim ref As New Reference("#Body")
        ref.DigestMethod = "http://www.w3.org/2001/04/xmlenc#sha256"
        ref.AddTransform(New XmlDsigExcC14NTransform())
        sx.AddReference(ref)
        sx.KeyInfo = New KeyInfo()
        ' The certificate goes into KeyInfo so the receiver can check the signature with its
        ' public key.
        sx.KeyInfo.AddClause(New KeyInfoX509Data(cert))
        sx.ComputeSignature()
        ' The Signature goes into the wsse:Security header, outside the Body, so adding it does
        ' not change the digest just computed.
        doc.SelectSingleNode("//*[local-name()='Security']").AppendChild(doc.ImportNode(sx.GetXml(), True))

        Try
            ' Only a WebException below counts as "no answer", such as a timeout, a refused
            ' connection or an HTTP error. Any other exception leaves this method before the row
            ' is updated.
            Dim req As HttpWebRequest = WebRequest.Create(System.Configuration.ConfigurationManager.AppSettings("EetUrl"))
            req.Method = "POST"
            req.ContentType = "text/xml; charset=utf-8"
            req.Headers.Add("SOAPAction", "http://fs.mfcr.cz/eet/OdeslaniTrzby")
            ' After 10 seconds the request fails with a WebException and the sale stays unsent.
            req.Timeout = 10000
            Dim telo As Byte() = Encoding.UTF8.GetBytes(doc.OuterXml)
            Using s = req.GetRequestStream()
                s.Write(telo, 0, telo.Length)
            End Using
            Dim odpoved As New XmlDocument
            Using resp = req.GetResponse(), s = resp.GetResponseStream()
                odpoved.Load(s)
            End Using
            ' Looked up by local name, so any namespace prefix works. An answer with a Chyba
            ' element has no Potvrzeni and leaves fik as "".
            Dim potvrzeni As XmlElement = odpoved.SelectSingleNode("//*[local-name()='Potvrzeni']")
            If potvrzeni IsNot Nothing Then
                fik = potvrzeni.GetAttribute("fik")
                datum_odpovedi_off = DatumEET(Now)
            End If
        Catch ex As WebException
            fik = ""
        End Try

        Using con As New SqlCeConnection(spojeni.SpojeniCon(spojeni.conStr1))
            con.Open()
            ' StavEET becomes 1 only when fik is non-empty. Otherwise 0 keeps the row in the
            ' resend list that KontrolaNeodeslanych reads.
            Dim cmd As New SqlCeCommand("UPDATE Pokladna SET fik=@fik, bkp=@bkp, pkp=@pkp, DatumOdeslaniEET=@odeslano, DatumOdpovediEET=@odpoved, StavEET=@stav WHERE [ID-Pokladny]=@id", con)
            cmd.Parameters.AddWithValue("@fik", fik)
            cmd.Parameters.AddWithValue("@bkp", bkp)
            cmd.Parameters.AddWithValue("@pkp", pkp)
            cmd.Parameters.AddWithValue("@odeslano", odeslano)
            ' CObj gives both branches the type Object, so If can return either DBNull or a Date.
            ' The stored answer time is taken now, not from datum_odpovedi_off.
            cmd.Parameters.AddWithValue("@odpoved", If(fik = "", CObj(DBNull.Value), Now))
            cmd.Parameters.AddWithValue("@stav", If(fik = "", 0, 1))
            cmd.Parameters.AddWithValue("@id", idRadku)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>SignedXml that finds the SOAP Body by its wsu:Id.</summary>
    Private Class PodpisSoap
        Inherits SignedXml
        Public Sub New(ByVal doc As XmlDocument)
            MyBase.New(doc)
        End Sub
        Public Overrides Function GetIdElement(ByVal doc As XmlDocument, ByVal id As String) As XmlElement
            ' Matches any attribute whose local name is Id, whatever its prefix. The id comes from
            ' the reference, here "Body".
            Return doc.SelectSingleNode("//*[@*[local-name()='Id']='" & id & "']")
        End Function
    End Class

End Module
