Imports System.Reflection
Imports GardeLor

Public Class RetailTests

    ''' <summary>Types into a box and leaves it (bound boxes write on leaving, LostFocus recalculates).</summary>
    Private Shared Sub Napis(f As Object, jmeno As String, text As String)
        Dim box As Control = Prvek(f, jmeno)
        box.Text = text
        ' Each binding is written explicitly because no real focus change happens here, so the
        ' bound row gets the typed text at once.
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
        ' The handler is found by the name of the box plus "_LostFocus" among non-public instance
        ' methods, and is invoked with the box as the sender. Boxes without such a method are
        ' skipped.
        Dim m = f.GetType().GetMethod(jmeno & "_LostFocus", BindingFlags.NonPublic Or BindingFlags.Instance)
        If m IsNot Nothing Then m.Invoke(f, {box, EventArgs.Empty})
    End Sub

    ''' <summary>A stock row bought for 100 + 21 % VAT a piece, sold for prodej a piece (VAT 21 % in it).</summary>
    Private Shared Sub Skladem(id As Integer, predmet As String, kusu As Integer, prodej As Integer)
        ' The price columns are filled from kusu and prodej using integer division: prodej 242
        ' gives 242*100\121 = 200 without VAT and 242*21\121 = 42 VAT. The "c" columns are per-row
        ' totals, so kusu 3 gives a purchase of 300/63/363 and a sale of 726. The EAN is "859"
        ' followed by the id, so id 1 gives 8591.
        Sql("INSERT INTO Maloobchod ([ID-Mal], DatumNakupuMal, PredmetMal, StavMal, KodSkupinyMal, KodDodavateleMal, FaCisloMal, UctovalMal, DokladMal, EanMal, KusuMal, " &
            "NakupMalBezDPH, NakupMalDPH, NakupMalSDPH, NakupMalBezDPHc, NakupMalDPHc, NakupMalSDPHc, ProdejMalBezDPH, ProdejMalDPH, ProdejMalSPDH, ProdejMalBezDPHc, ProdejMalDPHc, ProdejMalSDPHc) " &
            "VALUES (" & id & ", '" & Today.ToString("yyyy-MM-dd HH:mm:ss") & "', '" & predmet & "', 'Skladem', 2, 1, 'FA-1', 'admin', '', '859" & id & "', " & kusu & ", " &
            "100, 21, 121, " & 100 * kusu & ", " & 21 * kusu & ", " & 121 * kusu & ", " & prodej * 100 \ 121 & ", " & prodej * 21 \ 121 & ", " & prodej & ", 0, 0, " & prodej * kusu & ")")
    End Sub

    Private Shared Sub Zacni()
        NovaDatabaze()
    End Sub

    Private Shared Sub ZavritOkna()
        ' ToList copies the form list first, because disposing a form removes it from
        ' Application.OpenForms while the loop runs.
        For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
            o.Dispose()
        Next
    End Sub

    Private Shared Function OknoPrihlasene() As HlavniOkno
        ' A new HlavniOkno instance is created here, rather than the default instance, and the
        ' retail tab TabNMal is selected after logging in.
        Dim okno As New HlavniOkno
        okno.Show()
        okno.Prihlasit("admin", "admin")
        CType(Prvek(okno, "TabForm"), TabControl).SelectedTab = Prvek(okno, "TabNMal")
        Return okno
    End Function

    ''' <summary>Main window → Sklad → Příjem zboží, supplier and invoice picked.</summary>
    Private Shared Function Prijem(okno As HlavniOkno) As MaloobchodNaskladnit
        Klik(okno, "tlNahledMal_Click")
        ' Single fails if there are none or several stock-list forms, so the forms left by earlier
        ' tests must be gone; ZavritOkna disposes them at the end of each test.
        Klik(Application.OpenForms.OfType(Of MaloobchodSoupis).Single(), "tlPrecenit_Click")
        Dim f = Application.OpenForms.OfType(Of MaloobchodNaskladnit).Single()
        ' Index 0 selects the first supplier, which the saved rows later show as KodDodavateleMal
        ' 1.
        CType(Prvek(f, "CDodavatel"), ComboBox).SelectedIndex = 0
        Prvek(f, "tFaktura").Text = "FA-77"
        Return f
    End Function

    Private Shared Sub Polozka(f As MaloobchodNaskladnit, predmet As String, kusu As String, nakup As String, prodej As String)
        ' The item name is set directly, without Napis, so no binding write or LostFocus handler
        ' runs for it.
        Prvek(f, "tPredmet").Text = predmet
        ' Index 1 is the group that the stored rows later show as KodSkupinyMal 2.
        CType(Prvek(f, "CSkupina"), ComboBox).SelectedIndex = 1
        Napis(f, "tKs", kusu)
        Napis(f, "tP3", prodej)
        Napis(f, "tN1", nakup)
    End Sub

    <Fact>
    Public Sub PrijemDvouPolozekSVydajemZPokladny()
        Zacni()
        Dim okno = OknoPrihlasene()
        Dim f = Prijem(okno)
        ' The first item is 1 piece at 100 without VAT, selling for 242. The second is 2 pieces at
        ' 50, selling for 121 each.
        Polozka(f, "Prsten", "1", "100", "242")
        ZavirejDialogy(DialogResult.Yes)
        Klik(f, "tlNaskladnit_Click")
        Polozka(f, "Řetízek", "2", "50", "121")
        Dim odchod As New System.ComponentModel.CancelEventArgs
        ' OnValidating is raised on tN2 directly. The event must not be cancelled, so leaving the
        ' field is allowed with these values.
        Volej(Prvek(f, "tN2"), "OnValidating", odchod)
        Assert.False(odchod.Cancel)
        Dim prijemka As Form = Prvek(f, "PrintPreviewDialog2")
        ZavirejDialogy(DialogResult.No)
        Klik(f, "tlNaskladnit_Click")
        ' The receipt preview dialog holds the No set by ZavirejDialogy, so it was opened and then
        ' dismissed.
        Assert.Equal(DialogResult.No, prijemka.DialogResult)
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM Maloobchod WHERE FaCisloMal = 'FA-77' AND StavMal = 'Skladem' AND KodSkupinyMal = 2 AND KodDodavateleMal = 1 AND UctovalMal = 'admin'")))
        ' 50 plus 21 % VAT is 60.5 a piece, and two pieces come to 121.
        Assert.Equal(121D, CDec(Sql("SELECT NakupMalSDPHc FROM Maloobchod WHERE PredmetMal = 'Řetízek' AND KusuMal = 2 AND NakupMalSDPH = 60.5")))
        Assert.Equal(242D, CDec(Sql("SELECT ProdejMalSDPHc FROM Maloobchod WHERE PredmetMal = 'Řetízek'")))
        ' The withdrawal is the purchase with VAT for both items: 121 + 121 = 242, booked as a
        ' negative amount under expense number 50000001.
        Assert.Equal(-242D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Výběr' AND TypPlatbyPokladna = 'Maloobchod' AND CisloDokladuPokladna = '50000001'")))
        ' The balance of 9758 is the starting 10000 minus that 242.
        Assert.Equal(9758D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        Assert.Equal(50000001L, CLng(Sql("SELECT OVydajovyNastaveni FROM Nastaveni")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub PrijemSectePolozkyIPoPolozceZaNulu()
        Zacni()
        Dim f = Prijem(OknoPrihlasene())
        ZavirejDialogy(DialogResult.Yes)
        Polozka(f, "Prsten", "1", "100", "242")
        Klik(f, "tlNaskladnit_Click")
        ' A zero-priced item sits between two priced ones, so the sums must carry on correctly
        ' past it.
        Polozka(f, "Krabička", "1", "0", "0")
        Klik(f, "tlNaskladnit_Click")
        Polozka(f, "Řetízek", "1", "50", "121")
        Klik(f, "tlNaskladnit_Click")
        ' The sale total is 242 + 0 + 121 = 363; the purchase total is 121 + 0 + 60.5 = 181.5.
        Assert.Equal(363.0, CDbl(Prvek(f, "tProdejC").Text))
        Assert.Equal(181.5, CDbl(Prvek(f, "tNakupC").Text))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub PrijemPrirazkaUDalsiPolozky()
        Zacni()
        Dim f = Prijem(OknoPrihlasene())
        Polozka(f, "Prsten", "1", "100", "242")
        ZavirejDialogy(DialogResult.Yes)
        Klik(f, "tlNaskladnit_Click")
        Polozka(f, "Řetízek", "1", "50", "121")
        ' The checkbox is ticked after the second item has been filled. The check then reads the
        ' current row of the binding source directly, without any save.
        CType(Prvek(f, "ChRabat"), CheckBox).Checked = True
        ' 60.50 with VAT plus 20 % markup rounded to whole units.
        Assert.Equal(72.5D, CDec(CType(Prvek(f, "Maloobchod2BindingSource"), BindingSource).Current("ProdejMalSPDH")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub FakturaDodavateleNakupSDphNaHalere()
        Zacni()
        Skladem(1, "Prsten", 3, 242)
        Klik(OknoPrihlasene(), "tlNahledMal_Click")
        Klik(Application.OpenForms.OfType(Of MaloobchodSoupis).Single(), "Button1_Click")
        Dim d = Application.OpenForms.OfType(Of MaloobchodDodavatel).Single()
        CType(Prvek(d, "MaloobchodFakturaBindingSource"), BindingSource).Current("NakupMalSDPH") = 100.5D
        ' The method is called directly after setting 100.5 on the invoice row. Finding the total
        ' in the table shows it writes through: 100.5 × 3 pieces = 301.5.
        Volej(d, "VypocetNakupsDPH")
        Assert.Equal(301.5D, CDec(Sql("SELECT NakupMalSDPHc FROM Maloobchod WHERE [ID-Mal] = 1")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub PrijemNajdeZboziPodleUlozenehoEan()
        Zacni()
        Skladem(1, "Prsten", 1, 242)
        Dim f = Prijem(OknoPrihlasene())
        ' 8591 is the EAN that Skladem stores for id 1.
        Prvek(f, "tEan").Text = "8591"
        Volej(f, "ProjdiDetailEan")
        Assert.Equal("Prsten", Prvek(f, "tPredmet").Text)
        Dim novy As New MaloobchodNovy
        ' A separate MaloobchodNovy is created only to load its MaloobchodPredmet2 table. The
        ' first row must carry the stored sale price of 242.
        Volej(novy, "NahrejPredmet2")
        Assert.Equal(242D, CDec(CType(Prvek(novy, "_MyDatabase_1DataSet"), DataSet).Tables("MaloobchodPredmet2").Rows(0)("ProdejMalSPDH")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub NovyPrijemBezStavuPokladnyBezVydaje()
        Zacni()
        ' The cash balance is set to NULL so that the no-balance path is taken.
        Sql("UPDATE Nastaveni SET ONaPokladne = NULL")
        Nastav("NovyZaznamMaloobchodu", "ano")
        Dim f As New MaloobchodNovy
        f.Show()
        ' IDDodavatele and IDSkupiny are called explicitly, the second after the group has been
        ' chosen.
        Volej(f, "IDDodavatele")
        CType(Prvek(f, "CSkupina"), ComboBox).SelectedIndex = 1
        Volej(f, "IDSkupiny")
        Napis(f, "tFaktura", "FA-78")
        Napis(f, "tKs", "1")
        Napis(f, "tN1", "100")
        Napis(f, "tP1", "200")
        ZavirejDialogy(DialogResult.No)
        Klik(f, "tlNaskladnit_Click")
        ' The message appears, yet the item is still stored: one row with FA-78. There is no cash
        ' entry, and the balance stays NULL.
        Assert.Contains("Nejprve v nastavení musí admin zadat stav pokladny.", Zpravy)
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM Maloobchod WHERE FaCisloMal = 'FA-78'")))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Pokladna")))
        Assert.Equal(DBNull.Value, Sql("SELECT ONaPokladne FROM Nastaveni"))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub PrijemCteCelyEanITenKteryZacinaJinym()
        Zacni()
        Skladem(1, "Prsten", 1, 242)
        Skladem(2, "Řetízek", 1, 121)
        ' Item 2's EAN, 859, is a prefix of item 1's EAN, 8591.
        Sql("UPDATE Maloobchod SET EanMal = '859' WHERE [ID-Mal] = 2")
        Dim f = Prijem(OknoPrihlasene())
        Dim ean As TextBox = Prvek(f, "tEan")
        Dim poznamka As TextBox = Prvek(f, "tPoznamka")
        ' Typed or scanned key by key: each key goes to the box that has the focus.
        ean.Focus()
        ' Each character goes to whichever box has the focus at that moment. If focus moved to
        ' tPoznamka once "859" matched, the last "1" would land in the note, so the asserts
        ' require a prefix match not to move focus while typing.
        For Each znak In "8591"
            Dim box = If(poznamka.Focused, poznamka, ean)
            box.Text &= znak
        Next
        Assert.Equal("Prsten", Prvek(f, "tPredmet").Text)
        Assert.Equal("", poznamka.Text)
        ' The shorter code, scanned over the filled item, is taken on the scanner's Enter.
        ean.Focus()
        ean.Text = ""
        For Each znak In "859"
            ean.Text &= znak
        Next
        ' Character 13 stands for the scanner's Enter. Only then is the shorter code taken as
        ' complete, which selects Řetízek and moves focus to tPoznamka.
        Volej(f, "tEan_KeyPress", ean, New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("Řetízek", Prvek(f, "tPredmet").Text)
        Assert.True(poznamka.Focused)
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub PolozkaBezNakupniCenyOdmitnuta()
        Zacni()
        Dim okno = OknoPrihlasene()
        Dim f = Prijem(okno)
        Prvek(f, "tPredmet").Text = "Prsten"
        Napis(f, "tKs", "1")
        ' No purchase price is typed, so tN1 stays empty.
        Napis(f, "tP3", "242")
        ZavirejDialogy(DialogResult.No)
        ' Nothing may be saved: the message appears, the form stays open, and both Maloobchod and
        ' Pokladna remain empty.
        Klik(f, "tlNaskladnit_Click")
        Assert.Contains("Nemáte vyplněnou nákupní cenu.", Zpravy)
        Assert.True(f.Visible)
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Maloobchod")))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Pokladna")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub ProdejZKosikuSVracenimAPrijmem()
        Zacni()
        Skladem(1, "Prsten", 3, 242)
        Skladem(2, "Řetízek", 1, 121)
        Sql("UPDATE Nastaveni SET eet = '0'")
        Dim okno = OknoPrihlasene()
        ' The filter "Prs" leaves only Prsten in the stock binding source.
        Prvek(okno, "tNazevMal").Text = "Prs"
        Dim sklad As BindingSource = Prvek(okno, "MaloobchodBindingSource")
        Assert.Equal(1, sklad.Count)
        Prvek(okno, "tKs").Text = "2"
        Klik(okno, "tlOkMal_Click")
        Assert.Equal("8591", CStr(Sql("SELECT EANKosik FROM MaloobchodKosik")))
        ' To pay is 2 × 242 = 484. Both sides are formatted the same way, so the check compares
        ' the amounts.
        Assert.Equal(FormatCurrency(484), FormatCurrency(CDbl(Prvek(okno, "tZaplatitMal").Text)))
        ' Paying with the 500 button leaves 500 − 484 = 16 as change.
        Volej(okno, "tl50_Click", Prvek(okno, "tl500"), EventArgs.Empty)
        Assert.Equal(FormatCurrency(16), Prvek(okno, "tVratit").Text)
        Klik(okno, "ProdatMal_Click")
        ' The stock row keeps 3 − 2 = 1 piece. The 2 sold pieces go into a new row, ID 3, marked
        ' Prodáno with a sale date.
        Assert.Equal(1L, CLng(Sql("SELECT KusuMal FROM Maloobchod WHERE [ID-Mal] = 1 AND StavMal = 'Skladem'")))
        Assert.Equal(2L, CLng(Sql("SELECT KusuMal FROM Maloobchod WHERE [ID-Mal] = 3 AND StavMal = 'Prodáno' AND DokladMal = '2' AND DatumProdejeMal IS NOT NULL")))
        Assert.Equal(484D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Vklad' AND TypPlatbyPokladna = 'Maloobchod' AND CisloDokladuPokladna = '60000001'")))
        ' The balance of 10484 is the starting 10000 plus the 484 deposit, and the basket is
        ' emptied.
        Assert.Equal(10484D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM MaloobchodKosik")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub NovaSkupinaANovyDodavatel()
        Zacni()
        Klik(OknoPrihlasene(), "tlNahledMal_Click")
        Dim soupis = Application.OpenForms.OfType(Of MaloobchodSoupis).Single()
        Klik(soupis, "MSkupiny_Click")
        Dim s = Application.OpenForms.OfType(Of MaloobchodSkupiny).Single()
        Klik(s, "Novy_Click")
        ' Row index 3 is the new group, after three existing rows, and it is expected to get ID 4.
        CType(Prvek(s, "SkupinyDataGridView"), DataGridView).Rows(3).Cells(1).Value = "Hodinky"
        Klik(s, "Z3_Click")
        Klik(soupis, "MDodavatel_Click")
        Dim d = Application.OpenForms.OfType(Of MaloobchodDodavatele).Single()
        Klik(d, "Novy_Click")
        ' Row index 1 is the new supplier, after the one existing supplier, and it is expected to
        ' get ID 2.
        CType(Prvek(d, "DodavateleDataGridView"), DataGridView).Rows(1).Cells(1).Value = "Bazar Novák"
        Klik(d, "Z3_Click")
        ' The listing checks the new ID and name together with an existing row that stays
        ' unchanged.
        Assert.Equal("1 Ostatní, 4 Hodinky", CStr(Sql("SELECT group_concat([ID-Skupiny] || ' ' || Nazev, ', ') FROM MaloobchodSkupiny WHERE [ID-Skupiny] IN (1, 4)")))
        Assert.Equal("1 Vlastní nákup, 2 Bazar Novák", CStr(Sql("SELECT group_concat([ID-Dod] || ' ' || NazevDod, ', ') FROM MaloobchodDodavatele")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub ZruseniZboziVeSkladu()
        Zacni()
        Skladem(1, "Prsten", 1, 242)
        Dim okno = OknoPrihlasene()
        Klik(okno, "tlNahledMal_Click")
        Dim soupis = Application.OpenForms.OfType(Of MaloobchodSoupis).Single()
        Assert.Equal(1, CType(Prvek(soupis, "MaloobchodNahledBindingSource"), BindingSource).Count)
        Klik(soupis, "MZrusit_Click")
        Dim z = Application.OpenForms.OfType(Of Zruseni).Single()
        Prvek(z, "LbDuvod").Text = "Poškozeno"
        Klik(z, "Button1_Click")
        ' The cancellation is checked only after two Activated calls on the stock list.
        Klik(soupis, "MaloobchodSoupis_Activated")
        Klik(soupis, "MaloobchodSoupis_Activated")
        ' The reason is stored in Poznamka2Mal with a fixed prefix and a trailing comma. The state
        ' becomes Zrušeno, and a cancel date is set.
        Assert.Equal("Důvod zrušení: Poškozeno,", CStr(Sql("SELECT Poznamka2Mal FROM Maloobchod WHERE StavMal = 'Zrušeno' AND DatumZruseniMal IS NOT NULL")))
        ZavritOkna()
    End Sub

    <Fact>
    Public Sub ZruseniAPoznamkaKdyzZboziNelzeNacist()
        ' NovaDatabaze returns the folder holding Data.sdf, which the test then moves away.
        Dim slozka = NovaDatabaze()
        Skladem(1, "Prsten", 1, 242)
        Klik(OknoPrihlasene(), "tlNahledMal_Click")
        Dim soupis = Application.OpenForms.OfType(Of MaloobchodSoupis).Single()
        Klik(soupis, "MZrusit_Click")
        Dim z = Application.OpenForms.OfType(Of Zruseni).Single()
        Prvek(z, "LbDuvod").Text = "Poškozeno"
        Klik(z, "Button1_Click")
        ' The database can't be opened while the row is loaded (e.g. its folder is unreachable).
        Dim data = IO.Path.Combine(slozka, "Data.sdf")
        ' While the file is renamed, the note action and Activated run against a database that
        ' cannot be opened.
        IO.File.Move(data, data & ".pryc")
        ZavirejDialogy(DialogResult.Yes)
        Klik(soupis, "MPoznamka_Click")
        Klik(soupis, "MaloobchodSoupis_Activated")
        ' The file is moved back before the asserts, because Sql needs the database.
        IO.File.Move(data & ".pryc", data)
        Assert.DoesNotContain("Chcete přidat poznámku ke zboží?", Zpravy)
        ' The row is still Skladem with no note, so neither the cancellation nor a note was stored
        ' while the database was missing.
        Assert.Equal("Skladem", CStr(Sql("SELECT StavMal FROM Maloobchod WHERE [ID-Mal] = 1 AND Poznamka2Mal IS NULL")))
        ZavritOkna()
    End Sub

End Class
