Imports System.Drawing.Printing
Imports System.Reflection
Imports GardeLor

Public Class RecordsTests

    ''' <summary>
    ''' Klik opens a new record first, so every Napis call fills the new row. An empty rc skips A3
    ''' entirely, so the birth-number field keeps whatever the new record holds;
    ''' ZakaznikBezRodnehoCislaOdmitnut relies on this to get the rejection. Z3_Click is the last
    ''' step, after all fields are set.
    ''' </summary>
    Private Shared Sub VyplnZakaznika(f As Adresar, rc As String)
        Klik(f, "NovýZáznamToolStripMenuItem_Click")
        If rc <> "" Then Napis(f, "A3", rc)
        Napis(f, "A4", "Dvořák")
        Napis(f, "A5", "Petr")
        Napis(f, "A6", "OP123456")
        Napis(f, "A7", "MÚ Brno")
        Napis(f, "A8", "Hlavní 1")
        Napis(f, "A9", "Brno")
        Napis(f, "A10", "602 00")
        Napis(f, "ChVip", "ne")
        Klik(f, "Z3_Click")
    End Sub

    ''' <summary>Mono leaves tool strip text boxes undisposed; their finalizers fail at unload, so they go first.</summary>
    Private Shared Sub Zavri(f As Adresar)
        ' Both boxes are disposed before Close, and Close runs only if both lookups and casts
        ' succeed; a name that no longer resolves to a disposable control stops the test with an
        ' exception before the form is closed.
        CType(Prvek(f, "Param1ToolStripTextBox"), IDisposable).Dispose()
        CType(Prvek(f, "Param2ToolStripTextBox"), IDisposable).Dispose()
        f.Close()
    End Sub

    <Fact>
    Public Sub ZakaznikPridanANalezenFiltrem()
        NovaDatabaze()
        ' The seeded customer takes ID 1, so the expected ID 2 for the new customer shows the form
        ' appends a row rather than reusing or overwriting one. The later check that row 1 still
        ' reads Novák confirms this.
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234')")
        Dim f As New Adresar
        f.Show()
        VyplnZakaznika(f, "850505/4321")
        Assert.Equal(2L, CLng(Sql("SELECT [ID-Adresar] FROM Adresar WHERE RCAdresar = '850505/4321' AND PrijmeniAdresar = 'Dvořák' AND PSCAdresar = '602 00' AND VIPAdresar = 'ne'")))
        Assert.Equal("Novák", Sql("SELECT PrijmeniAdresar FROM Adresar WHERE [ID-Adresar] = 1"))
        ' The filter text "Dvo" matches Dvořák but appears nowhere in Novák, so exactly one row
        ' should remain in the binding source, and it must be the new customer.
        Prvek(f, "Param2ToolStripTextBox").Text = "Dvo"
        Klik(f, "FillToolStripButton_Click_1")
        Dim adresar As BindingSource = Prvek(f, "AdresarBindingSource")
        Assert.Equal(1, adresar.Count)
        Assert.Equal("850505/4321", adresar.Current("RCAdresar"))
        Zavri(f)
    End Sub

    <Fact>
    Public Sub ZakaznikBezRodnehoCislaOdmitnut()
        NovaDatabaze()
        Dim f As New Adresar
        f.Show()
        VyplnZakaznika(f, "")
        ' Both the message and a row count of zero are required: the rejection has to happen
        ' before anything reaches the Adresar table.
        Assert.Contains("Nezadali jste potřební údaje.", Zpravy)
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Adresar")))
        Zavri(f)
    End Sub

    <Fact>
    Public Sub HodnoceniNaHorniHranici()
        NovaDatabaze()
        ' Only forfeited pledges give a share of exactly 100, equal to the sixth threshold: the top rating.
        Sql("UPDATE Hodnoceni SET ProcentHodnoceni = 100 WHERE [ID-Hodnoceni] = 6")
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234')")
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], KodAdresareZastavarna, StavZastavarna, ZastavenoZaZastavarna) VALUES (1, 1, 'Aktivní propadlé', 1000)")
        Dim f As New Adresar
        f.Show()
        ' The track bar is read straight after Show, so the rating must already be computed while
        ' the form loads. One contract worth 1000, all of it forfeited, gives a share of 100,
        ' which reaches threshold 6.
        Assert.Equal(6, CType(Prvek(f, "TrackBar1"), TrackBar).Value)
        Zavri(f)
    End Sub

    <Fact>
    Public Sub VaPSmlouvaPrevedenaNaJinehoZakaznika()
        NovaDatabaze()
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234')")
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (2, 'Eva', 'Malá', '905512/0001')")
        ' The contract has two documents, both owned by customer 1, so the transfer must move
        ' every row of the contract; the final count expects both under customer 2.
        For Each doklad In {"1", "2"}
            Sql("INSERT INTO VaP (SmlouvaVaP, DokladVaP, KodAdresareVaP, PredmetVaP, StavVaP) VALUES ('20000007', '" & doklad & "', 1, 'Hodinky', 'Skladem')")
        Next
        Dim f As New ZmenaZakaznika
        f.Show()
        ' An unknown contract number changes nothing and says so; the form stays open.
        Prvek(f, "tCisloSNZ").Text = "20000099"
        ' The new owner is given by birth number; 905512/0001 belongs to Eva, ID 2, which is the
        ' KodAdresareVaP the count later checks.
        Prvek(f, "tRcN").Text = "905512/0001"
        Klik(f, "tlZmenit_Click")
        Assert.Contains("Smlouva s tímto číslem nebyla nalezena nebo ji nelze načíst. Zákazník nebyl změněn.", Zpravy)
        Assert.True(f.Visible)
        Prvek(f, "tCisloSNZ").Text = "20000007"
        Prvek(f, "tRcN").Text = "905512/0001"
        Klik(f, "tlZmenit_Click")
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM VaP WHERE KodAdresareVaP = 2")))
        ' A successful change hides the form, unlike the failed attempt above, which had to leave
        ' it visible.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub OpravaDruhehoRadkuSmlouvy()
        NovaDatabaze()
        For Each id In {"1", "2"}
            ' Each table gets two rows on the same contract that differ only in their ID. Which
            ' row was saved can therefore be told only by its ID.
            Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, StavZastavarna, PoplatekZastavarna, VracenoZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna) VALUES (" & id & ", '10000001', 'Aktivní', 100, 1100, '2024-01-01', '2024-01-15')")
            Sql("INSERT INTO VaP ([ID-VaP], SmlouvaVaP, DokladVaP, StavVaP, NakupVaP, RabatVaP, ProdejVaP) VALUES (" & id & ", '20000001', '" & id & "', 'Skladem', 1200, 600, 1800)")
            Sql("INSERT INTO Komise ([ID-Komise], SmlouvaKomise, DokladKomise, StavKomise, RabatKomise, ProdejKomise) VALUES (" & id & ", '30000001', '" & id & "', 'Skladem', 600, 1800)")
        Next
        Dim f As New Opravy
        f.Show()
        ' Each tab: load the contract, correct the row shown second, save; the correction stays on that row.
        For Each karta In {({"tlOk_Click", "Zastavarna", "VracenoZastavarna", "tlUlozit_Click"}), ({"tlOkVaP_Click", "VaP", "ProdejVaP", "tlUlozVaP_Click"}), ({"tlOkKomise_Click", "Komise", "ProdejKomise", "tlUlozKomise_Click"})}
            ' Each karta holds, in order: the load handler, the table name (used to build the
            ' binding source, grid and ID column names), the column to correct, and the save
            ' handler.
            Klik(f, karta(0))
            Dim radky As BindingSource = Prvek(f, karta(1) & "2BindingSource")
            ' Position 1 is the second row as loaded. Its ID is captured before the edit so the
            ' save can be checked against it.
            radky.Position = 1
            Dim upraveny = radky.Current("ID-" & karta(1))
            radky.Current(karta(2)) = 2000
            Klik(f, karta(3))
            ' group_concat lists every ID holding 2000. The string must equal only the edited ID:
            ' "1" would mean the first row was written, and "1,2" would mean both rows were.
            Assert.Equal(upraveny.ToString, Sql("SELECT group_concat([ID-" & karta(1) & "]) FROM " & karta(1) & " WHERE " & karta(2) & " = 2000").ToString)
            ' The change note in Poznamka2 must likewise be stamped on that single row and on no
            ' other.
            Assert.Equal(upraveny.ToString, Sql("SELECT group_concat([ID-" & karta(1) & "]) FROM " & karta(1) & " WHERE Poznamka2" & karta(1) & " LIKE 'Zmenu provedl:%'").ToString)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub OpravaRadkuVSerazeneMrizce()
        NovaDatabaze()
        For Each id In {"1", "2", "3"}
            ' The concatenation "1" & id & "00" gives 1100, 1200 and 1300 for IDs 1, 2 and 3, so
            ' an ascending sort puts ID 1 first.
            Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, StavZastavarna, PoplatekZastavarna, VracenoZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna) VALUES (" & id & ", '10000001', 'Aktivní', 100, 1" & id & "00, '2024-01-01', '2024-01-15')")
            Sql("INSERT INTO VaP ([ID-VaP], SmlouvaVaP, DokladVaP, StavVaP, NakupVaP, RabatVaP, ProdejVaP) VALUES (" & id & ", '20000001', '" & id & "', 'Skladem', 1200, 600, 1" & id & "00)")
            Sql("INSERT INTO Komise ([ID-Komise], SmlouvaKomise, DokladKomise, StavKomise, RabatKomise, ProdejKomise) VALUES (" & id & ", '30000001', '" & id & "', 'Skladem', 600, 1" & id & "00)")
        Next
        Dim f As New Opravy
        f.Show()
        ' Each tab: sort the grid by a column, correct the lowest value so the row moves to the end,
        ' go on to another row and back to the corrected one, save; the correction stays on that record.
        For Each karta In {({"tlOk_Click", "Zastavarna", "VracenoZastavarna", "tlUlozit_Click"}), ({"tlOkVaP_Click", "VaP", "ProdejVaP", "tlUlozVaP_Click"}), ({"tlOkKomise_Click", "Komise", "ProdejKomise", "tlUlozKomise_Click"})}
            Klik(f, karta(0))
            Dim mrizka As DataGridView = Prvek(f, karta(1) & "2DataGridView")
            mrizka.Sort(mrizka.Columns(karta(2)), ComponentModel.ListSortDirection.Ascending)
            Dim radky As BindingSource = Prvek(f, karta(1) & "2BindingSource")
            ' After the sort, position 0 holds the lowest value. Raising it to 2000 makes it the
            ' highest, so the sorted grid moves it to the end.
            radky.Position = 0
            Dim upraveny = radky.Current("ID-" & karta(1))
            radky.Current(karta(2)) = 2000
            radky.Position = 1
            ' The record's position has changed since the edit, so it is found again by its ID
            ' with Find, not by its old index, before saving.
            radky.Position = radky.Find("ID-" & karta(1), upraveny)
            Klik(f, karta(3))
            ' Only the edited ID may hold 2000; a save that wrote by grid position would put the
            ' value on another record.
            Assert.Equal(upraveny.ToString, Sql("SELECT group_concat([ID-" & karta(1) & "]) FROM " & karta(1) & " WHERE " & karta(2) & " = 2000").ToString)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub UlozeniOpravyBezRadku()
        NovaDatabaze()
        Dim f As New Opravy
        f.Show()
        ' Saving before any search, with no row, does nothing.
        For Each ulozit In {"tlUlozit_Click", "tlUlozVaP_Click", "tlUlozKomise_Click"}
            ' Before any load the binding sources hold no rows. Each save handler must simply
            ' return; the form must still be visible afterwards.
            Klik(f, ulozit)
        Next
        Assert.True(f.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub OpravaSPrazdnymiHodnotami()
        NovaDatabaze()
        ' DatumVyplaceniZastavarna is left out here, as are RabatVaP and RabatKomise below, so
        ' these columns are NULL when the rows are loaded.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, StavZastavarna, PoplatekZastavarna, VracenoZastavarna, DatumZastavyZastavarna) VALUES (1, '10000001', 'Aktivní', 100, 1100, '2024-01-01')")
        Sql("INSERT INTO VaP ([ID-VaP], SmlouvaVaP, DokladVaP, StavVaP, NakupVaP, ProdejVaP) VALUES (1, '20000001', '1', 'Skladem', 1200, 1800)")
        Sql("INSERT INTO Komise ([ID-Komise], SmlouvaKomise, DokladKomise, StavKomise, ProdejKomise) VALUES (1, '30000001', '1', 'Skladem', 1800)")
        Dim f As New Opravy
        f.Show()
        ' A pledge not yet paid out and items without a discount: the empty values pass the save.
        For Each karta In {({"tlOk_Click", "Zastavarna", "VracenoZastavarna", "tlUlozit_Click"}), ({"tlOkVaP_Click", "VaP", "ProdejVaP", "tlUlozVaP_Click"}), ({"tlOkKomise_Click", "Komise", "ProdejKomise", "tlUlozKomise_Click"})}
            Klik(f, karta(0))
            Dim radky As BindingSource = Prvek(f, karta(1) & "2BindingSource")
            ' No position is set, so the edit goes to the only loaded row.
            radky.Current(karta(2)) = 2000
            Klik(f, karta(3))
            ' A count of 1 shows the save went through even though the row carries NULL columns.
            Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM " & karta(1) & " WHERE " & karta(2) & " = 2000")))
            ' A value emptied in the grid is stored empty.
            radky.Current(karta(2)) = DBNull.Value
            Klik(f, karta(3))
            ' The second save writes DBNull and must store NULL, not zero or an empty string.
            Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM " & karta(1) & " WHERE " & karta(2) & " IS NULL")))
        Next
        f.Close()
    End Sub

    ''' <summary>
    ''' Uses reflection into System.Drawing's Unix printing service. It builds a printer object with
    ''' the first constructor of the nested SysPrn+Printer type, puts it into the static
    ''' installed_printers table under "Test", and makes "Test" the default printer. If these types
    ''' are absent, GetType returns Nothing and the next call throws.
    ''' </summary>
    Private Shared Sub TestovaciTiskarna()
        Dim skryte = BindingFlags.Static Or BindingFlags.NonPublic
        Dim sluzba = GetType(PrintDocument).Assembly.GetType("System.Drawing.Printing.PrintingServicesUnix")
        Dim tiskarna = GetType(PrintDocument).Assembly.GetType("System.Drawing.Printing.SysPrn+Printer").GetConstructors()(0).Invoke({"", "", "", ""})
        CType(sluzba.GetField("installed_printers", skryte).GetValue(Nothing), Hashtable)("Test") = tiskarna
        sluzba.GetField("default_printer", skryte).SetValue(Nothing, "Test")
    End Sub

    ' The program's main window is the default instance; child forms re-enable it by that name.
    Private Shared Function OknoPrihlasene() As HlavniOkno
        ' Forms is a static, non-public property of My.MyProject, hence these binding flags.
        ' HlavniOkno on the returned object is a public instance property, so a plain GetProperty
        ' finds it.
        Dim formy = GetType(HlavniOkno).Assembly.GetType("GardeLor.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim okno As HlavniOkno = formy.GetType().GetProperty("HlavniOkno").GetValue(formy)
        okno.Show()
        okno.Prihlasit("admin", "admin")
        Dim zalozky As TabControl = Prvek(okno, "TabForm")
        ' After logging in as admin, the services tab is selected so that its combo boxes and
        ' grids are in use when the test runs.
        zalozky.SelectedTab = Prvek(okno, "TabSluzby1")
        Return okno
    End Function

    <Fact>
    Public Sub ProdejSluzebSPokladnimDokladem()
        NovaDatabaze()
        ' The catalog has two Oprava products, priced 150 and 50, and one product in another
        ' category. Choosing Oprava should therefore show exactly two rows.
        Sql("INSERT INTO SluzbySoupis ([ID-SluzbyS], Nazev, Produkt, [Cena za ks]) VALUES (1, 'Oprava', 'Výměna baterie', 150)")
        Sql("INSERT INTO SluzbySoupis ([ID-SluzbyS], Nazev, Produkt, [Cena za ks]) VALUES (2, 'Oprava', 'Čištění', 50)")
        Sql("INSERT INTO SluzbySoupis ([ID-SluzbyS], Nazev, Produkt, [Cena za ks]) VALUES (3, 'Gravírování', 'Písmeno', 20)")
        Sql("UPDATE Nastaveni SET eet = '0'")
        ' Earlier rows must stay as they are (Mono's AddNew leaves Current on the first row).
        Sql("INSERT INTO Pokladna ([ID-Pokladny], CastkaPokladna, StavPokladna) VALUES (1, 70, 'Vklad')")
        ' These seeded rows with ID 1 let the test check that the sale adds new rows and leaves
        ' these as they were.
        Sql("INSERT INTO Sluzby ([ID-Sluzby], Nazev, Produkt, [Cena celkem]) VALUES (1, 'Gravírování', 'Písmeno', 20)")
        Dim okno = OknoPrihlasene()
        Dim sluzba As ComboBox = Prvek(okno, "ComboBox2")
        sluzba.SelectedIndex = sluzba.FindStringExact("Oprava")
        Dim produkty As DataGridView = Prvek(okno, "DataGridView6")
        Assert.Equal(2, produkty.Rows.Count)
        ' Each product row is made current and then added to the basket. Two additions give two
        ' basket rows worth 150 + 50 = 200.
        For Each radek As DataGridViewRow In produkty.Rows
            produkty.CurrentCell = radek.Cells(0)
            Klik(okno, "tlPridatDoKoseS_Click")
        Next
        Assert.Equal(2, CType(Prvek(okno, "DataGridView5"), DataGridView).Rows.Count)
        ' The handler is called with tl500S as the sender. The expected change of 300 = 500 − 200
        ' shows that the amount paid follows the sender.
        Volej(okno, "tl50S_Click", Prvek(okno, "tl500S"), EventArgs.Empty)
        Assert.Equal(FormatCurrency(300), Prvek(okno, "tVratiSluzby").Text)

        ' Receipt ticked: printed on a stand-in printer into a preview.
        TestovaciTiskarna()
        CType(Prvek(okno, "ChDokladSluzby"), CheckBox).Checked = True
        ' A PreviewPrintController renders the receipt into bitmaps instead of sending it to a
        ' printer, so the page can be inspected afterwards.
        Dim nahled As New PreviewPrintController
        CType(Prvek(okno, "PrintDocument2"), PrintDocument).PrintController = nahled
        Klik(okno, "tlProdatSluzbu_Click")
        ' Single requires exactly one preview page for the receipt.
        Dim stranka As Bitmap = nahled.GetPreviewPageInfo().Single().Image
        ' Every fourth pixel in both directions is checked for a red channel below 128. Any dark
        ' pixel proves something was drawn, and the 4-pixel grid cuts GetPixel calls to about a
        ' sixteenth.
        Assert.True(Enumerable.Range(0, stranka.Width \ 4).Any(Function(x) Enumerable.Range(0, stranka.Height \ 4).Any(Function(y) stranka.GetPixel(x * 4, y * 4).R < 128)))
        ' The two sold products get receipt number 60000001 and IDs above the seeded 1, so they
        ' are new rows.
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM Sluzby WHERE DokladSluzby = '60000001' AND Nazev = 'Oprava' AND [ID-Sluzby] > 1")))
        Assert.Equal(70D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE [ID-Pokladny] = 1")))
        Assert.Equal("Písmeno", Sql("SELECT Produkt FROM Sluzby WHERE [ID-Sluzby] = 1"))
        Assert.Equal(150D, CDec(Sql("SELECT [Cena celkem] FROM Sluzby WHERE Produkt = 'Výměna baterie'")))
        ' The cash entry is 150 + 50 = 200, is booked as a deposit under the receipt number, and
        ' is credited to the logged-in admin.
        Assert.Equal(200D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE CisloDokladuPokladna = '60000001' AND StavPokladna = 'Vklad' AND UctovalPokladna = 'admin'")))
        ' The balance of 10200 is the starting 10000 plus the 200 just taken.
        Assert.Equal(10200D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        Assert.Equal(60000001L, CLng(Sql("SELECT OPrijmovyNastaveni FROM Nastaveni")))
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM SluzbyKosik")))
        ' The sale total reaches eet_class even though eet is switched off in the settings.
        Assert.Equal(200.0, eet_class.celkova_castka)
        okno.Close()
    End Sub

    <Fact>
    Public Sub KatalogSluzebNovaAUpravena()
        NovaDatabaze()
        ' The only catalog row has ID 4, so the new item is expected to get ID 5, the next one
        ' after the existing maximum.
        Sql("INSERT INTO SluzbySoupis ([ID-SluzbyS], Nazev, Produkt, [Cena za ks]) VALUES (4, 'Oprava', 'Čištění', 50)")
        Dim f As New SluzbySklad
        f.Show()
        Dim mrizka As DataGridView = Prvek(f, "AdresarDataGridView")
        ' The existing row is edited in the grid before a new row is added. A single Z3_Click must
        ' then save both the edit and the insert.
        mrizka.Rows(0).Cells("CenaZaKsDataGridViewTextBoxColumn").Value = 60
        Klik(f, "NovýZáznamToolStripMenuItem_Click")
        ' The new record appears as the second grid row, after the single seeded one.
        Dim novy = mrizka.Rows(1)
        novy.Cells("NazevDataGridViewTextBoxColumn").Value = "Gravírování"
        novy.Cells("ProduktDataGridViewTextBoxColumn").Value = "Písmeno"
        novy.Cells("CenaZaKsDataGridViewTextBoxColumn").Value = 20
        Klik(f, "Z3_Click")
        Assert.Equal("Písmeno", Sql("SELECT Produkt FROM SluzbySoupis WHERE [ID-SluzbyS] = 5 AND Nazev = 'Gravírování' AND [Cena za ks] = 20"))
        Assert.Equal(60D, CDec(Sql("SELECT [Cena za ks] FROM SluzbySoupis WHERE [ID-SluzbyS] = 4 AND Produkt = 'Čištění'")))
        f.Close()
    End Sub

    <Fact>
    Public Sub SoupisProdejeZaObdobi()
        NovaDatabaze()
        ' Both dates are written as text in the same format the table is queried with. One sale is
        ' dated yesterday and one two years ago.
        Dim vcera = Today.AddDays(-1).ToString("yyyy-MM-dd HH:mm:ss"), loni = Today.AddYears(-2).ToString("yyyy-MM-dd HH:mm:ss")
        Sql("INSERT INTO Sluzby ([ID-Sluzby], Nazev, Produkt, [Datum prodeje], Kusu, [Cena za ks], [Cena celkem], DokladSluzby) VALUES (1, 'Oprava', 'Výměna baterie', '" & vcera & "', 1, 150, 150, '60000001')")
        Sql("INSERT INTO Sluzby ([ID-Sluzby], Nazev, Produkt, [Datum prodeje], Kusu, [Cena za ks], [Cena celkem], DokladSluzby) VALUES (2, 'Oprava', 'Čištění', '" & vcera & "', 1, 50, 50, '60000001')")
        Sql("INSERT INTO Sluzby ([ID-Sluzby], Nazev, Produkt, [Datum prodeje], Kusu, [Cena za ks], [Cena celkem], DokladSluzby) VALUES (3, 'Oprava', 'Čištění', '" & loni & "', 1, 50, 50, '50000001')")
        Dim okno = OknoPrihlasene()
        ' Opening the list disables the main window. Its re-enabling after the list closes is
        ' checked at the end.
        Klik(okno, "Button11_Click")
        Assert.False(okno.Enabled)
        Dim soupis = Application.OpenForms.OfType(Of ProdejSluzeb)().Single()
        ' Xvfb has no window manager to activate the new window; raise Activated as it would.
        Volej(soupis, "ProdejSluzeb_Activated", soupis, EventArgs.Empty)
        ' Only the two sales from yesterday are listed, so the default period leaves out the
        ' two-year-old one. Column c3 sums them: 150 + 50 = 200.
        Assert.Equal(2, CType(Prvek(soupis, "SluzbyBindingSource"), BindingSource).Count)
        Assert.Equal(200D, CDec(CType(Prvek(soupis, "Sluzby2BindingSource"), BindingSource).Current("c3")))
        ' Coming back to the window keeps the filter; closing the service list reloads the lists.
        CType(Prvek(soupis, "tPopis"), ComboBox).Text = "Čištění"
        Klik(soupis, "ZasFiltrovat_Click")
        Volej(soupis, "ProdejSluzeb_Activated", soupis, EventArgs.Empty)
        ' After Activated runs again, the Čištění filter still leaves one row: yesterday's Čištění
        ' sale, not the old one.
        Assert.Equal(1, CType(Prvek(soupis, "SluzbyBindingSource"), BindingSource).Count)
        Klik(soupis, "MSeznamy_Click")
        ' The new catalog entry is inserted directly while the catalog window is open. Only the
        ' reload after that window closes can bring it into tSluzba.
        Sql("INSERT INTO SluzbySoupis ([ID-SluzbyS], Nazev, Produkt, [Cena za ks]) VALUES (1, 'Leštění', 'Prsten', 80)")
        Application.OpenForms.OfType(Of SluzbySklad)().Single().Close()
        Volej(soupis, "ProdejSluzeb_Activated", soupis, EventArgs.Empty)
        Assert.True(CType(Prvek(soupis, "tSluzba"), ComboBox).FindStringExact("Leštění") >= 0)
        soupis.Close()
        ' Closing the list must give control back to the main window.
        Assert.True(okno.Enabled)
        okno.Close()
    End Sub

End Class
