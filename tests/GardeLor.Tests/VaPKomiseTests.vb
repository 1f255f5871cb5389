Imports GardeLor

''' <summary>
''' Each test opens the VaP or Komise form on a fresh database with EET off, clicks one action, then
''' checks the rows in VaP, Komise and Pokladna, the ONaPokladne cash balance and often the main
''' window's list. Cash figures follow from a starting balance of 10000, e.g. 10000 - 700 + 1100 =
''' 10400.
''' </summary>
Public Class VaPKomiseTests

    Private Shared Function Hodnota(jmeno As String) As Object
        ' GetField without flags finds only public fields; Nothing is passed because Module1
        ' fields are shared.
        Return GetType(VaP).Assembly.GetType("GardeLor.Module1").GetField(jmeno).GetValue(Nothing)
    End Function

    ''' <summary>Types into boxes of the form; leaving a box writes it to its row.</summary>
    Private Shared Sub Pis(f As Object, ParamArray hodnoty() As String)
        ' Values come in name and value pairs, so the step is 2; an odd count would index past the
        ' end.
        For i = 0 To hodnoty.Length - 1 Step 2
            Dim box As TextBox = Prvek(f, hodnoty(i))
            box.Text = hodnoty(i + 1)
            For Each b As Binding In box.DataBindings
                ' WriteValue pushes the text into the bound row at once, since setting Text alone
                ' does not validate the box.
                b.WriteValue()
            Next
        Next
    End Sub

    Private Shared Sub Zakaznik(f As Object)
        Pis(f, "A3", "800101/1234")
        ' The LostFocus handler runs with only the birth number in place, before the other
        ' customer fields are typed.
        Volej(f, "A3_LostFocus", f, EventArgs.Empty)
        Pis(f, "A4", "Novák", "A5", "Jan", "A6", "123456", "A7", "MÚ Brno", "A71", "1.1.2030", "A72", "Brno", "A8", "Dlouhá 1", "A9", "Brno", "A10", "60200")
    End Sub

    Private Shared Sub Polozka(f As Object, predmet As String, skupina As String, vykup As String, prodej As String)
        Pis(f, "txPredmet", predmet, "txSkupina", skupina, "txVykup", vykup, "txVratit", prodej)
        ' VypocetZastavy is run once all four boxes are written, so the form's computed values are
        ' in place before saving.
        Volej(f, "VypocetZastavy")
    End Sub

    ''' <summary>A fresh database without EET; dialogs are cancelled, so nothing goes to a printer.</summary>
    Private Shared Sub BezEET()
        NovaDatabaze()
        ' EET is switched off so no sale is reported through EET.
        Sql("UPDATE Nastaveni SET eet = '0'")
        ZavirejDialogy(DialogResult.Cancel)
    End Sub

    Private Shared Sub VaPRadek(stav As String, prodej As Integer)
        ' The selling price and the recommended price both take prodej, and the customer code is
        ' 0.
        Sql("INSERT INTO VaP ([ID-VaP], SmlouvaVaP, DokladVaP, StavVaP, PredmetVaP, KodSkupinyVaP, KodAdresareVaP, NakupVaP, RabatVaP, ProdejVaP, DoporucenyVaP, UctovalVaP, VIPVaP) " &
            "VALUES (1, '20000001', '1', '" & stav & "', 'Telefon', 1, 0, 1000, 500, " & prodej & ", " & prodej & ", 'admin', 'ne')")
        ' These values pick contract 20000001, document 1, matching the inserted row.
        Nastav("SmlouvaVaPForm", "20000001")
        Nastav("DokladVaPForm", "1")
        Nastav("RCVaPForm", "%")
    End Sub

    Private Shared Sub KomiseRadek(stav As String)
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234')")
        Sql("INSERT INTO Komise ([ID-Komise], SmlouvaKomise, DokladKomise, StavKomise, PredmetKomise, KodSkupinyKomise, KodAdresareKomise, NakupKomise, RabatKomise, ProdejKomise, DoporucenyKomise, UctovalKomise, VIPKomise) " &
            "VALUES (1, '30000001', '1', '" & stav & "', 'Kolo', 1, 1, 1000, 200, 1200, 1200, 'admin', 'ne')")
        Nastav("SmlouvaKomiseForm", "30000001")
        Nastav("DokladKomiseForm", "1")
        Nastav("RCKomiseForm", "%")
    End Sub

    ''' <summary>The main window the VaP and Komise forms re-enable (its default instance), shown and logged in.</summary>
    Private Shared Function Hlavni() As HlavniOkno
        ' The default instance is used because the VaP and Komise forms re-enable that instance,
        ' not a new one.
        Dim h As HlavniOkno = Vychozi("HlavniOkno")
        h.Show()
        h.Prihlasit("admin", "admin")
        Return h
    End Function

    ''' <summary>The rows the main window lists on the VaP ("V") or Komise ("K") tab for a state over the last week.</summary>
    Private Shared Function Seznam(tab As String, stav As String) As Integer
        Dim h = Hlavni()
        ' The range runs from a week ago to tomorrow, so rows dated today fall inside it.
        CType(Prvek(h, tab & "DatumOd"), DateTimePicker).Value = Today.AddDays(-7)
        CType(Prvek(h, tab & "DatumDo"), DateTimePicker).Value = Today.AddDays(1)
        Prvek(h, tab & "Stav").Text = stav
        Klik(h, If(tab = "V", "VaPFiltrovat_Click", "KomiseFiltrovat_Click"))
        ' The count is taken from the binding source after the filter handler has run.
        Return CInt(Prvek(h, If(tab = "V", "VaPBindingSource", "KomiseBindingSource")).Count)
    End Function

    <Fact>
    Public Sub ProdejBezNakupuZapiseVydejIPrijem()
        BezEET()
        Nastav("ProdejVaPBezN", "ano")
        Dim f As New VaP
        f.Show()
        ' An item left without a name gets the form's own message.
        Pis(f, "txSkupina", "Sportovní potřeby", "txVykup", "700", "txVratit", "1100")
        ' Yes is the answer to the form's confirmation.
        ZavirejDialogy(DialogResult.Yes)
        Klik(f, "tlProdetBezNakupu_Click")
        Assert.Contains("Nezadali jste potřební údaje.", Zpravy)
        Polozka(f, "Kolo", "Sportovní potřeby", "700", "1100")
        Klik(f, "tlProdetBezNakupu_Click")
        Assert.Equal("Prodáno", Sql("SELECT StavVaP FROM VaP"))
        ' The purchase goes out as -700 and the sale comes in as 1100: 10000 - 700 + 1100 = 10400.
        Assert.Equal(-700D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Výběr'")))
        Assert.Equal(1100D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Vklad'")))
        Assert.Equal(10400D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        ' The sale has no customer; the main window lists it all the same.
        Assert.Equal(1, Seznam("V", "Prodáno"))
    End Sub

    <Fact>
    Public Sub KomiseVraceniAReklamace()
        BezEET()
        KomiseRadek("Skladem")
        Nastav("VraceniMajiteliKomise", "ano")
        Dim f As New Komise
        f.Show()
        Klik(f, "tlVratit_Click")
        Assert.Equal("Vrácení zboží", Sql("SELECT StavKomise FROM Komise"))
        ' Returning goods to their owner moves no cash.
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Pokladna")))
        Assert.Equal(1, Seznam("K", "Vrácení zboží"))

        ' The sale is dated 30 days back so the claim falls inside the claim period.
        Sql("UPDATE Komise SET StavKomise = 'Prodáno', DatumProdejeKomise = '" & Today.AddDays(-30).ToString("yyyy-MM-dd") & "'")
        Nastav("ReklamaceKomise", "ano")
        f = New Komise
        f.Show()
        Klik(f, "tlReklamace_Click")
        Assert.Equal("V reklamační lhůtě", Sql("SELECT StavKomise FROM Komise"))
        ' The whole selling price of 1200 is refunded, leaving 10000 - 1200 = 8800.
        Assert.Equal(-1200D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Výběr' AND TypPlatbyPokladna = 'Komise'")))
        Assert.Equal(8800D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        ' Sold a month ago, claimed today: listed among this week's claims.
        Assert.Equal(1, Seznam("K", "V reklamační lhůtě"))
    End Sub

    <Fact>
    Public Sub NakupDvouPolozekSeZapisemDoPokladny()
        BezEET()
        Nastav("NovaVaP", "ano")
        Dim f As New VaP
        f.Show()
        Zakaznik(f)
        Polozka(f, "Telefon", "Mobilní telefony", "1000", "1500")
        ' Yes keeps the form open for a second item on the same contract; the No below ends it,
        ' and the form hides.
        ZavirejDialogy(DialogResult.Yes)
        Klik(f, "tlUlozit_Click")
        Polozka(f, "Vrtačka", "Nářadí", "800", "1200")
        Pis(f, "txPrislusenstvi", "kufr")
        ZavirejDialogy(DialogResult.No)
        Klik(f, "tlUlozit_Click")
        Assert.False(f.Visible)
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM VaP WHERE SmlouvaVaP = '20000001' AND StavVaP = 'Skladem' AND KodAdresareVaP = 1")))
        ' Nářadí is group 8 in a fresh database.
        Assert.Equal(8L, CLng(Sql("SELECT KodSkupinyVaP FROM VaP WHERE PredmetVaP = 'Vrtačka'")))
        Assert.Equal("kufr", Sql("SELECT PrislusenstviVaP FROM VaP WHERE PredmetVaP = 'Vrtačka'"))
        Assert.Equal("Novák", Sql("SELECT PrijmeniAdresar FROM Adresar WHERE RCAdresar = '800101/1234'"))
        ' One withdrawal covers both items, 1000 + 800 = 1800, under document 50000001; the
        ' balance drops to 8200.
        Assert.Equal(-1800D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Výběr' AND TypPlatbyPokladna = 'VaP' AND CisloDokladuPokladna = '50000001'")))
        Assert.Equal(8200D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        ' The contract counter now holds the contract just issued.
        Assert.Equal(20000001L, CLng(Sql("SELECT VSmlouvaNastaveni FROM Nastaveni")))
    End Sub

    <Fact>
    Public Sub ProdejZeSkladuZapiseVkladDoPokladny()
        BezEET()
        VaPRadek("Skladem", 1500)
        Nastav("ProdejVaP", "ano")
        Dim f As New VaP
        f.Show()
        Klik(f, "tlProdat_Click")
        Assert.Equal("Prodáno", Sql("SELECT StavVaP FROM VaP"))
        ' Sales are written under document 60000001, withdrawals under 50000001.
        Assert.Equal(1500D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Vklad' AND CisloDokladuPokladna = '60000001'")))
        Assert.Equal(11500D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        ' After the sale, the ProdejVaP flag is back to "ne".
        Assert.Equal("ne", Hodnota("ProdejVaP"))
    End Sub

    <Fact>
    Public Sub NakupBezStavuPokladnyNezapiseDoPokladny()
        BezEET()
        ' With no cash balance set, the purchase must refuse to write to Pokladna.
        Sql("UPDATE Nastaveni SET ONaPokladne = NULL")
        Nastav("NovaVaP", "ano")
        Dim f As New VaP
        f.Show()
        Zakaznik(f)
        Polozka(f, "Vrtačka", "Nářadí", "800", "1200")
        ZavirejDialogy(DialogResult.No)
        Klik(f, "tlUlozit_Click")
        Assert.Contains("Nejprve v nastavení musí admin zadat stav pokladny.", Zpravy)
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Pokladna")))
    End Sub

    <Fact>
    Public Sub DlouhyPredmetPonechaZacatek()
        BezEET()
        Nastav("NovaKomise", "ano")
        Dim k As New Komise
        k.Show()
        ' 103 characters are typed; each form keeps only the first 100.
        Prvek(k, "txPredmet").Text = New String("a"c, 100) & "bbb"
        k.Close()
        Nastav("NovaVaP", "ano")
        Dim v As New VaP
        v.Show()
        Prvek(v, "txPredmet").Text = New String("a"c, 100) & "bbb"
        v.Close()
        ' The boxes are read after their forms have closed, so the kept text is checked on the
        ' closed forms.
        Assert.Equal(New String("a"c, 100), Prvek(k, "txPredmet").Text)
        Assert.Equal(New String("a"c, 100), Prvek(v, "txPredmet").Text)
    End Sub

    <Fact>
    Public Sub ProdejBezCenyOdmitnut()
        BezEET()
        ' Selling price 0 must be refused with a message.
        VaPRadek("Skladem", 0)
        Nastav("ProdejVaP", "ano")
        Dim f As New VaP
        f.Show()
        Klik(f, "tlProdat_Click")
        Assert.Contains("Nezadali jste prodejní cenu.", Zpravy)
        ' The refusal leaves the state unchanged and writes no cash row.
        Assert.Equal("Skladem", Sql("SELECT StavVaP FROM VaP"))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Pokladna")))
        f.Close()
    End Sub

    <Fact>
    Public Sub ReklamaceVratiCastku()
        BezEET()
        VaPRadek("Prodáno", 1500)
        Sql("UPDATE VaP SET DatumProdejeVaP = '" & Today.AddDays(-30).ToString("yyyy-MM-dd") & "'")
        Nastav("ReklamaceVaP", "ano")
        Dim f As New VaP
        f.Show()
        Klik(f, "tlReklamace_Click")
        Assert.Equal("V reklamační lhůtě", Sql("SELECT StavVaP FROM VaP"))
        Assert.Equal(-1500D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Výběr' AND CisloDokladuPokladna = '50000001'")))
        ' 10000 - 1500 = 8500 in the line after this one.
        Assert.Equal("Reklamace - vrácení částky reklamujícímu.", Sql("SELECT PoznamkaPokladna FROM Pokladna"))
        Assert.Equal(8500D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        Assert.Equal(1, Seznam("V", "V reklamační lhůtě"))
    End Sub

    <Fact>
    Public Sub KomisePrijemProdejAVyplaceni()
        BezEET()
        Nastav("NovaKomise", "ano")
        Dim f As New Komise
        f.Show()
        Zakaznik(f)
        Polozka(f, "Helma", "Sportovní potřeby", "300", "0")
        ZavirejDialogy(DialogResult.Yes)
        Klik(f, "tlUlozit_Click")
        Polozka(f, "Kolo", "Sportovní potřeby", "1000", "0")
        ' VypocetZastavy turned a purchase price of 1000 into a selling price of 1200.
        Assert.Equal("1200", CStr(Prvek(f, "txVratit").Text))
        ZavirejDialogy(DialogResult.No)
        Klik(f, "tlUlozit_Click")
        ' Only the bike has the selling price 1200, so this finds exactly that row.
        Assert.Equal("Skladem", Sql("SELECT StavKomise FROM Komise WHERE SmlouvaKomise = '30000001' AND ProdejKomise = 1200 AND KodAdresareKomise = 1"))
        Assert.Equal(30000001L, CLng(Sql("SELECT KSmlouvaNastaveni FROM Nastaveni")))
        ' Taking goods into commission pays nothing out.
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Pokladna")))

        ' In the main window the bike (the newest row) is sold; the helmet stays in stock.
        ZavirejDialogy(DialogResult.Cancel)
        Assert.Equal(2, Seznam("K", "Skladem"))
        Dim okno As HlavniOkno = Vychozi("HlavniOkno")
        Klik(okno, "tlProdejKomise_Click")
        ' Single also asserts that exactly one Komise form is open.
        Klik(Application.OpenForms.OfType(Of Komise).Single(), "tlProdat_Click")
        Assert.Equal("Prodáno", Sql("SELECT StavKomise FROM Komise WHERE PredmetKomise = 'Kolo'"))
        Assert.Equal(1200D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Vklad' AND TypPlatbyPokladna = 'Komise'")))

        ' The contract's preview (opened on the helmet) pays out the sold item only.
        Klik(okno, "tlNahledKomise_Click")
        f = Application.OpenForms.OfType(Of Komise).Single()
        Assert.True(CType(Prvek(f, "tlVyplatit"), Button).Visible)
        Klik(f, "tlVyplatit_Click")
        ' The payout equals the bike's purchase price, 1000; the balance is 10000 + 1200 - 1000 =
        ' 10200.
        Assert.Equal(-1000D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Výběr' AND TypPlatbyPokladna = 'Komise'")))
        Assert.Equal("Kolo", Sql("SELECT PredmetKomise FROM Komise WHERE DatumVyplaceniKomise IS NOT NULL"))
        Assert.Equal(10200D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
    End Sub

    <Fact>
    Public Sub VraceniDoZastavarnyJenJednou()
        BezEET()
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar, VIPAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234', 'ne')")
        ' The pledge was due 90 days ago after a 30-day term, so it counts as forfeited.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, PredmetZastavarna, KodSkupinyZastavarna, KodAdresareZastavarna, StavZastavarna, ProdlouzeniZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, DnuZastavarna, VIPZastavarna, UctovalZastavrna, GramuZastavarna, KcZaGramZastavarna, ProdejZastavarna, PocetKovuZastavarna) VALUES (1, '10000001', '" &
            Today.AddDays(-120).ToString("yyyy-MM-dd") & "', '" & Today.AddDays(-90).ToString("yyyy-MM-dd") & "', 'Prsten', 2, 1, 'Aktivní', 0, 1000, 150, 1150, 30, 'ne', 'admin', 0, 0, 1500, 0)")
        ' Starting, the main window moves the forfeited pledge into VaP as "Skladem ze zastavárny".
        Dim okno = Hlavni()
        Klik(okno, "tlVraceniVaP_Click")
        Klik(Vychozi("ZastavarnaUkPr"), "tlVraceniZastay_Click")
        Assert.Equal("Vrácení zástavy majiteli", Sql("SELECT StavVaP FROM VaP"))
        ' After the return, the main window's VaP list shows no rows.
        Assert.Equal(0, CInt(Prvek(okno, "VaPBindingSource").Count))
        ' A returned item does not go back a second time.
        Assert.Equal(1, Seznam("V", "Vrácení zástavy majiteli"))
        Klik(okno, "tlVraceniVaP_Click")
        Assert.True(okno.Enabled)
        ' The second click moves no cash again: only one Zastavárna row exists.
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM Pokladna WHERE TypPlatbyPokladna = 'Zastavárna'")))
    End Sub

End Class
