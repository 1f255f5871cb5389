' Settings window (Nastaveni): settings saved and read back by promenne, users that can log in,
' groups, the Zastavárna statistics and the contract texts.
Imports System.Drawing.Printing
Imports System.Reflection
Imports GardeLor

''' <summary>
''' Every test starts from NovaDatabaze and drives the settings form through its controls and
''' handlers, then checks the database, promenne, the main window or the printed page.
''' UzivatelUpravenAZrusen calls NovyUzivatelSePrihlasi first, so it starts with user jana already
''' saved.
''' </summary>
Public Class SettingsTests
    ''' <summary>
    ''' These flags match public and non-public, instance and shared members, so the reflection
    ''' below finds the generated Forms property and its members whatever their visibility.
    ''' </summary>
    Private Const Skryte = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>The default instance, as Admin > Nastavení and promenne use it; shown, so Load runs.</summary>
    Private Shared Function Otevri() As Nastaveni
        ' The My.Forms collection is not reachable from the test assembly, so it is read through
        ' the GardeLor.My.MyProject type; Forms is shared, hence GetValue(Nothing).
        Dim forms = GetType(Nastaveni).Assembly.GetType("GardeLor.My.MyProject").GetProperty("Forms", Skryte).GetValue(Nothing)
        ' Reading the Nastaveni property returns the default instance, the same object the
        ' application opens, rather than a new form.
        Dim f As Nastaveni = forms.GetType().GetProperty("Nastaveni", Skryte).GetValue(forms)
        ' Show is what raises Load, which fills the controls; without it the reads below would see
        ' empty boxes.
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub NastaveniUlozenaPromenneJeNactou()
        NovaDatabaze()
        Dim f = Otevri()
        ' A fresh database reads back as VAT 21 and EET on; the test changes both and checks them
        ' below.
        Assert.Equal("21", CStr(Prvek(f, "DPH01").Text))
        Assert.True(CBool(Prvek(f, "eet_ano").Checked))
        Prvek(f, "TabControl2").SelectedIndex = 1
        Napis(f, "DPH01", "15")
        Prvek(f, "tEetCisloPr").Text = "22"
        ' eet_ano and eet_ne share one group, so checking eet_ne clears eet_ano, as the next line
        ' confirms.
        Prvek(f, "eet_ne").Checked = True
        Assert.False(CBool(Prvek(f, "eet_ano").Checked))
        Prvek(f, "TabControl1").SelectedIndex = 7
        Napis(f, "editNazev", "Zastavárna U Mostu")
        ' No save handler is clicked: the values reach the database when the form closes, and
        ' promenne reads them only after this.
        f.Close()
        ' Settings are reloaded before Firma, and only then are FyNazev, DPHvProcentech,
        ' CisloProvozovnyEET and EET compared.
        promenne.NactiPromenneNastaveni()
        promenne.Firma()
        Assert.Equal("Zastavárna U Mostu", promenne.FyNazev)
        Assert.Equal(15, promenne.DPHvProcentech)
        Assert.Equal("22", promenne.CisloProvozovnyEET)
        ' The checked eet_ne radio button comes back as the string "2".
        Assert.Equal("2", promenne.EET)
    End Sub

    <Fact>
    Public Sub NovyUzivatelSePrihlasi()
        NovaDatabaze()
        Dim f = Otevri()
        Prvek(f, "TabControl1").SelectedIndex = 1
        Klik(f, "tlU2_Click")
        ' Saving with the name and password still empty only shows the message; the real save
        ' follows after typing.
        Klik(f, "tlUlozitOpravneni_Click")
        Assert.Contains("Zadejte jméno a heslo.", Zpravy)
        Napis(f, "tPass2", "jana")
        Napis(f, "tPass3", "tajne")
        Klik(f, "tlUlozitOpravneni_Click")
        ' A saved user's name box turns read-only.
        Assert.True(CBool(Prvek(f, "tPass2").ReadOnly))
        f.Close()
        Dim okno As New HlavniOkno
        ' A new main window reads the users from the database only once NahrejNastaveni has run.
        Volej(okno, "NahrejNastaveni")
        Assert.False(okno.Prihlasit("jana", "jine"))
        Assert.True(okno.Prihlasit("jana", "tajne"))
        ' Logged in as jana, the settings menu is disabled: jana was stored as "Uživatel" while
        ' admin stays "Admin".
        Assert.False(CBool(Prvek(okno, "MenuNastaveni").Enabled))
        Assert.Equal({"Admin", "Uživatel"}, {Sql("SELECT Opravneni FROM Opravneni WHERE Jmeno = 'admin'"), Sql("SELECT Opravneni FROM Opravneni WHERE Jmeno = 'jana'")})
        okno.Dispose()
    End Sub

    <Fact>
    Public Sub UzivatelUpravenAZrusen()
        NovyUzivatelSePrihlasi()
        Zpravy.Clear()
        Dim f = Otevri()
        Prvek(f, "TabControl1").SelectedIndex = 1
        Dim uzivatele As BindingSource = Prvek(f, "OpravneniBindingSource")
        ' Find returns the index of the row whose Jmeno is jana, so Button1 edits that row and not
        ' the first one.
        uzivatele.Position = uzivatele.Find("Jmeno", "jana")
        Klik(f, "Button1_Click")
        Napis(f, "tPass3", "nove")
        Klik(f, "tlUlozitOpravneni_Click")
        Assert.Equal("nove", Sql("SELECT Heslo FROM Opravneni WHERE Jmeno = 'jana'"))
        ' The position is set again so the delete acts on jana rather than on whichever row the
        ' save left current.
        uzivatele.Position = uzivatele.Find("Jmeno", "jana")
        Klik(f, "Button1_Click")
        Klik(f, "tlZrusitOpravneni_Click")
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Opravneni WHERE Jmeno = 'jana'")))
        ' With jana gone, only the admin row remains, so the count is 1.
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM Opravneni")))
        ' Zpravy was cleared before the edit, so empty means neither the edit nor the delete
        ' showed a message.
        Assert.Empty(Zpravy)
        f.Close()
    End Sub

    <Fact>
    Public Sub RocniVysledkyVytisteny()
        NovaDatabaze()
        ' One ended contract for 2023: 5000 lent and 6000 returned.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], StavZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, ZastavenoZaZastavarna, VracenoZastavarna) VALUES (1, 'Ukončené', '2023-03-05 10:00:00', '2023-04-02 10:00:00', 5000, 6000)")
        Dim f = Otevri()
        ' Setting the year is what fills txC: 6000 - 5000 = 1000.
        Prvek(f, "NumericUpDown9").Value = 2023
        Assert.Equal(FormatCurrency(1000, 0), CStr(Prvek(f, "txC").Text))
        ' The page setup and the preview are answered OK; the preview's Print button then prints.
        Klik(f, "ZasTisk_Click")
        ' The PreviewPrintController renders pages in memory, so Print runs the PrintPage handler
        ' without a printer.
        Dim doc As PrintDocument = Prvek(f, "PrintDocument4")
        Dim nahled As New PreviewPrintController
        doc.PrintController = nahled
        doc.Print()
        ' The yearly results fit on exactly one page.
        Assert.Single(nahled.GetPreviewPageInfo())
        f.Close()
    End Sub

    <Fact>
    Public Sub NovaSkupina()
        NovaDatabaze()
        Dim f = Otevri()
        ' Tab 5 is the groups page.
        Prvek(f, "TabControl1").SelectedIndex = 5
        Klik(f, "Novy_Click")
        Napis(f, "A3", "Hodinky")
        Klik(f, "Z3_Click")
        ' The new group gets ID 14, after the groups of the fresh database, and group 1 keeps its
        ' name.
        Assert.Equal(14L, CLng(Sql("SELECT [ID-Skupin] FROM Skupiny WHERE Skupiny = 'Hodinky'")))
        Assert.Equal("Mobilní telefony", Sql("SELECT Skupiny FROM Skupiny WHERE [ID-Skupin] = 1"))
        Assert.True(CBool(Prvek(f, "A3").ReadOnly))
        f.Close()
    End Sub

    <Fact>
    Public Sub ZastavarnaVysledkyPoMesicich()
        NovaDatabaze()
        ' KOstatni2Nastaveni sets the bar step to 4000, which the bar heights below are measured
        ' in.
        Sql("UPDATE Nastaveni SET KOstatni2Nastaveni = '4000'")
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], StavZastavarna, DatumZastavyZastavarna, ZastavenoZaZastavarna) VALUES (1, 'Aktivní', '2023-01-10 10:00:00', 10000)")
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], StavZastavarna, DatumZastavyZastavarna, DatumZruseniZastavarna, ZastavenoZaZastavarna) VALUES (2, 'Zrušeno', '2023-02-01 10:00:00', '2023-02-02 10:00:00', 2000)")
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], StavZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, ZastavenoZaZastavarna, VracenoZastavarna) VALUES (3, 'Ukončené', '2023-03-05 10:00:00', '2023-04-02 10:00:00', 5000, 6000)")
        ' Row 4 is dated 2022, so it falls outside the selected year and adds nothing to the 2023
        ' figures.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], StavZastavarna, DatumZastavyZastavarna, ZastavenoZaZastavarna) VALUES (4, 'Aktivní', '2022-12-31 10:00:00', 7000)")
        Sql("INSERT INTO Pokladna ([ID-Pokladny], TypPlatbyPokladna, PoznamkaPokladna, DatumZaplaceniPokladna, CastkaPokladna) VALUES (1, 'Zastavárna', 'Poplatek za prodlouženou smlouvu.', '2023-05-01 10:00:00', 300)")
        Dim f = Otevri()
        Prvek(f, "NumericUpDown1").Value = 2023
        ' 10000 + 2000 + 5000 = 17000: the cancelled contract counts as lent, and row 4 is left
        ' out.
        Assert.Equal(FormatCurrency(17000, 0), CStr(Prvek(f, "txPujceno").Text))
        Assert.Equal(FormatCurrency(6000, 0), CStr(Prvek(f, "txVraceno").Text))
        ' 6000 returned - 5000 lent on the ended contract = 1000.
        Assert.Equal(FormatCurrency(1000, 0), CStr(Prvek(f, "txRadekDPH").Text))
        Assert.Equal(FormatCurrency(2000, 0), CStr(Prvek(f, "txZruseneZ").Text))
        ' The 300 comes from the Pokladna row of type Zastavárna, not from Zastavarna.
        Assert.Equal(FormatCurrency(300, 0), CStr(Prvek(f, "txUrokSPrSmluv").Text))
        ' Bars: January 10000 and February 2000 pawned, April 6000 returned, in steps of 4000.
        Assert.Equal({4, 2, 1}, {CInt(Prvek(f, "Panel9").Height), CInt(Prvek(f, "Panel10").Height), CInt(Prvek(f, "Panel22").Height)})
        Assert.Equal({1, 3}, {CInt(Prvek(f, "Panel3b").Height), CInt(Prvek(f, "Panel4b").Height)})
        f.Close()
    End Sub

    <Fact>
    Public Sub RokZahrnujePosledniDen()
        NovaDatabaze()
        ' Pawned and paid out on the last day of the year, at 09:00 and 10:00.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], StavZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, ZastavenoZaZastavarna, VracenoZastavarna) VALUES (1, 'Ukončené', '2023-12-31 09:00:00', '2023-12-31 10:00:00', 5000, 6000)")
        Dim f = Otevri()
        Prvek(f, "NumericUpDown1").Value = 2023
        ' Both statistics must still count times later than midnight on 31 December: 6000 - 5000 =
        ' 1000.
        Assert.Equal(FormatCurrency(1000, 0), CStr(Prvek(f, "txHrubyZisk").Text))
        Prvek(f, "NumericUpDown9").Value = 2023
        Assert.Equal(FormatCurrency(1000, 0), CStr(Prvek(f, "txC").Text))
        f.Close()
    End Sub

    <Fact>
    Public Sub TextSmlouvyUlozenAVytisten()
        NovaDatabaze()
        Dim f = Otevri()
        Prvek(f, "TabControl1").SelectedIndex = 6
        Assert.StartsWith("Zástavce prohlašuje", CStr(Prvek(f, "TextBox23").Text))
        Prvek(f, "TextBox23").Text = "Nové podmínky zástavy."
        ' tlZas1 saves the contract text and reports "Uloženo.".
        Klik(f, "tlZas1_Click")
        Assert.Contains("Uloženo.", Zpravy)
        f.Close()
        ' The pawn contract print reads the saved text.
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar, OPAdresar, OPVydalAdresar, UliceAdresar, MestoAdresar, PSCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234', '123456', 'Praha', 'Dlouhá 1', 'Praha', '110 00')")
        ' The contract and customer rows the print reads; KodAdresareZastavarna 1 points at the
        ' Adresar row above.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, StavZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, KodAdresareZastavarna, KodSkupinyZastavarna, PredmetZastavarna, ZastavenoZaZastavarna, UctovalZastavrna) " &
            "VALUES (1, '10000001', 'Aktivní', '2023-01-10 10:00:00', '2023-02-10 10:00:00', 1, 1, 'Prsten', 1000, 'admin')")
        ' These promenne values pick contract 10000001 and customer 1, the rows just inserted.
        promenne.nCisloZastavniSmlouvy = 10000001
        promenne.ZZakaznik = 1
        ' VytisknoutSmlouvu() loads the contract; its page setup is left without PageSettings under Mono, so the
        ' page is drawn here with the settings the dialog would hand back.
        Dim tisk As New TiskZastavniSmlouvy
        Dim doc As PrintDocument = Prvek(tisk, "PrintZastavniSmlouvy")
        ' The default settings object is held before the call so the same settings can be assigned
        ' back afterwards.
        Dim ps = doc.DefaultPageSettings
        tisk.VytisknoutSmlouvu()
        doc.DefaultPageSettings = ps
        ' A bitmap the size of the page bounds serves as the drawing surface for the page.
        Using bmp As New Bitmap(ps.Bounds.Width, ps.Bounds.Height), g = Graphics.FromImage(bmp)
            ' The handler is called directly with doc as sender, and the page bounds are passed as
            ' both margin and page bounds.
            Volej(tisk, "PrintZastavniSmlouvy_PrintPage", doc, New PrintPageEventArgs(g, ps.Bounds, ps.Bounds, ps))
        End Using
        ' Module1.txtBox, read by reflection, holds the contract text the page printed.
        Dim vytisteno As TextBox = GetType(Nastaveni).Assembly.GetType("GardeLor.Module1").GetField("txtBox", Skryte).GetValue(Nothing)
        Assert.Equal("Nové podmínky zástavy.", vytisteno.Text)
    End Sub

End Class
