Imports System.Data.SqlServerCe
Imports System.Reflection
Imports GardeLor

''' <summary>
''' Walks pawn contracts through their life. Tests create one on the Zastavarna form, then end,
''' extend, lose, copy, cancel and print it, checking Zastavarna, Pokladna, Adresar and Nastaveni
''' rows. Forms are reached through reflection: Prvek, Volej and Klik call their private handlers
''' and controls.
''' </summary>
Public Class PawnTests

    ''' <summary>
    ''' The same binding flags as in Databaze, so Friend designer members and private members are
    ''' found too.
    ''' </summary>
    Private Const Skryte = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>
    ''' Presses Enter in a box. The box's KeyPress handler is called with the control as sender and
    ''' character 13.
    ''' </summary>
    Private Shared Sub Enter(f As Object, jmeno As String)
        Volej(f, jmeno & "_KeyPress", Prvek(f, jmeno), New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>
    ''' Fills one item. Item, amount and days go through Napis so their bindings write the values.
    ''' The group name is set on the box's text only; VypocetPoplatku then works out the fee for
    ''' that item.
    ''' </summary>
    Private Shared Sub Polozka(f As Zastavarna, predmet As String, skupina As String, pujceno As String, dny As String)
        Napis(f, "txPredmet", predmet)
        CType(Prvek(f, "txSkupina"), TextBox).Text = skupina
        Napis(f, "txPujceno", pujceno)
        Napis(f, "txDny", dny)
        Volej(f, "VypocetPoplatku")
    End Sub

    ''' <summary>
    ''' The Module1 flags choose a new contract without preview or copy. They are set before the
    ''' form is created and shown.
    ''' </summary>
    Private Shared Function NovaZastavarna() As Zastavarna
        Nastav("NovaZastava", "ano")
        Nastav("NahledZastavy", "ne")
        Nastav("KopieZastavy", "ne")
        Dim f As New Zastavarna
        f.Show()
        Return f
    End Function

    ''' <summary>A contract of 1000 Kč pledged 10 days ago for 14 days, selected in the main window.</summary>
    Private Shared Sub SmlouvaVHlavnimOkne()
        ' The customer has ID 1. The contract runs 14 days with 1000 lent, a 100 fee and 1100 to
        ' repay, pledged 10 days ago and due in 4 days.
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar, VIPAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234', 'ne')")
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, PredmetZastavarna, KodSkupinyZastavarna, KodAdresareZastavarna, StavZastavarna, ProdlouzeniZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, DnuZastavarna, VIPZastavarna, UctovalZastavrna, GramuZastavarna, KcZaGramZastavarna, ProdejZastavarna, PocetKovuZastavarna) VALUES (1, '10000001', '" &
            Today.AddDays(-10).ToString("yyyy-MM-dd") & "', '" & Today.AddDays(4).ToString("yyyy-MM-dd") & "', 'Prsten', 2, 1, 'Aktivní', 0, 1000, 100, 1100, 14, 'ne', 'admin', 0, 0, 0, 0)")
        ' The cash form's default instance lives across tests; its rows belong to the previous database.
        CType(Prvek(Vychozi("Pokladna"), "_MyDatabase_1DataSet"), _MyDatabase_1DataSet).Pokladna.Clear()
        ' The adapter gets a connection to the test's database. Fill then uses wildcard filters
        ' and a date range from a year ago to tomorrow, so this contract is in the main window's
        ' dataset.
        Dim h As Object = Vychozi("HlavniOkno")
        Dim ta As Object = Prvek(h, "ZastavarnaTableAdapter")
        ta.GetType().GetProperty("Connection", Skryte).SetValue(ta, New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf"))
        Volej(ta, "Fill", CType(Prvek(h, "_MyDatabase_1DataSet"), _MyDatabase_1DataSet).Zastavarna, "%", "%", "%", Today.AddYears(-1), Today.AddDays(1), "%", "%", "%", "%", "%")
    End Sub

    <Fact>
    Public Sub NovaSmlouvaSeDvemaPolozkamaAVyplatouVPokladne()
        NovaDatabaze()
        Dim f = NovaZastavarna()
        ' This birth number is not in Adresar, so after Enter the customer's details are typed in
        ' by hand.
        Napis(f, "A3", "850505/4321")
        Enter(f, "A3")
        Dim udaje = {"A4", "Dvořák", "A5", "Petr", "A6", "OP123456", "A7", "MÚ Brno", "A71", "1.1.2030", "A72", "Brno", "A8", "Hlavní 1", "A9", "Brno", "A10", "602 00"}
        For i = 0 To udaje.Length - 1 Step 2
            Napis(f, udaje(i), udaje(i + 1))
        Next
        Polozka(f, "Vrtačka", "Nářadí", "1000", "14")
        ' The first save is answered Yes and the second No. The asserts show both items under
        ' contract 10000001.
        ZavirejDialogy(DialogResult.Yes)
        Klik(f, "tlUlozit_Click")
        ' A gold item: picking the group puts the price per gram from Nastaveni (1000 Kč) into the item.
        Dim skupiny As ComboBox = Prvek(f, "LbSkupina")
        ' Picking Zlato and pressing Enter loads the price per gram for the gold item.
        skupiny.SelectedIndex = skupiny.FindStringExact("Zlato")
        Enter(f, "LbSkupina")
        ' A decimal comma, as the Czech culture expects.
        Napis(f, "txGramu", "0,5")
        Polozka(f, "Prsten", "Zlato", "500", "7")
        ZavirejDialogy(DialogResult.No)
        Klik(f, "tlUlozit_Click")

        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM Zastavarna WHERE SmlouvaZastavarna = '10000001' AND StavZastavarna = 'Aktivní' AND KodAdresareZastavarna = 1")))
        ' 14 days: 10 % of 1000; 7 days: 5 % of 500 = 25, raised to the minimum fee of 100.
        Assert.Equal(1100D, CDec(Sql("SELECT VracenoZastavarna FROM Zastavarna WHERE PredmetZastavarna = 'Vrtačka' AND KodSkupinyZastavarna = 8")))
        Assert.Equal(600D, CDec(Sql("SELECT VracenoZastavarna FROM Zastavarna WHERE PredmetZastavarna = 'Prsten' AND KodSkupinyZastavarna = 10 AND KcZaGramZastavarna = 1000")))
        ' Vrácení reads these as numbers; an item without gold details stores 0, not NULL.
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Zastavarna WHERE GramuZastavarna IS NULL OR KcZaGramZastavarna IS NULL OR ProdejZastavarna IS NULL OR PocetKovuZastavarna IS NULL")))
        ' The payout is one Výběr of -1500, which is 1000 plus 500 lent, under document number
        ' 50000001.
        Assert.Equal(-1500D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Výběr' AND CisloDokladuPokladna = '50000001' AND CisloSmluvPokladna = '10000001'")))
        ' The cash balance reads 8500 afterwards, which is 1500 less than 10000.
        Assert.Equal(8500D, CDec(Sql("SELECT ONaPokladne FROM Nastaveni")))
        Assert.Equal("10000001", Sql("SELECT ZSmlouvaNastaveni FROM Nastaveni").ToString)
        ' The new customer's contract count is 1.
        Assert.Equal("1", Sql("SELECT PocetSmluvAdresar FROM Adresar WHERE RCAdresar = '850505/4321' AND PrijmeniAdresar = 'Dvořák'").ToString)
    End Sub

    <Fact>
    Public Sub PrazdneRodneCisloOdmitnuto()
        NovaDatabaze()
        Dim f = NovaZastavarna()
        ' Enter on an empty box shows "Není rodné číslo" and loads no customer.
        Enter(f, "A3")
        Assert.Contains("Není rodné číslo", Zpravy)
        Assert.Equal(0, CType(Prvek(f, "AdresarBindingSource"), BindingSource).Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrijmeniZustaneBezKrestnihoJmena()
        NovaDatabaze()
        ' Only a surname is stored; the first name is empty.
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar, OPAdresar, OPVydalAdresar, UliceAdresar, MestoAdresar, PSCAdresar, VIPAdresar) VALUES (1, '', 'Dvořák', '850505/4321', 'OP123456', 'MÚ Brno', 'Hlavní 1', 'Brno', '602 00', 'ne')")
        Dim f = NovaZastavarna()
        Napis(f, "A3", "850505/4321")
        Enter(f, "A3")
        ' The name printed on the contract and the voucher.
        Volej(f, "ZakaznikAdresar")
        Assert.Equal("Dvořák", GetType(Zastavarna).Assembly.GetType("GardeLor.Module1").GetField("Jm").GetValue(Nothing))
        f.Close()
    End Sub

    <Fact>
    Public Sub SmlouvaVytistenaBezCestyKLogu()
        NovaDatabaze()
        SmlouvaVHlavnimOkne()
        Sql("UPDATE Adresar SET OPAdresar = '123456', OPVydalAdresar = 'Praha', UliceAdresar = 'Dlouhá 1', MestoAdresar = 'Praha', PSCAdresar = '110 00'")
        ' No logo path in the settings: the contract is printed in its text-only layout.
        Sql("UPDATE Nastaveni SET KOstatniNastaveni = NULL")
        ' Opens the existing contract 10000001 in preview mode, not as a new one.
        Nastav("NovaZastava", "ne")
        Nastav("NahledZastavy", "ano")
        Nastav("SmlouvaZastavarnaForm", "10000001")
        Dim f As New Zastavarna
        f.Show()
        Dim doc As Printing.PrintDocument = Prvek(f, "PrintDocument1")
        Dim ps = doc.DefaultPageSettings
        ' NastavitSloupce is called before the page handler, as the print path does.
        Volej(f, "NastavitSloupce", doc)
        ' The page is drawn into a bitmap the size of the page bounds. The printed text is then
        ' read back from the Module1 txtBox.
        Using bmp As New Bitmap(ps.Bounds.Width, ps.Bounds.Height), g = Graphics.FromImage(bmp)
            Volej(f, "PrintDocument1_PrintPage", doc, New Printing.PrintPageEventArgs(g, ps.Bounds, ps.Bounds, ps))
        End Using
        Dim vytisteno As TextBox = GetType(Zastavarna).Assembly.GetType("GardeLor.Module1").GetField("txtBox", Skryte).GetValue(Nothing)
        Assert.StartsWith("Zástavce prohlašuje", vytisteno.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ZastavniSmlouvaVytistenaBezCestyKLogu()
        NovaDatabaze()
        SmlouvaVHlavnimOkne()
        Sql("UPDATE Adresar SET OPAdresar = '123456', OPVydalAdresar = 'Praha', UliceAdresar = 'Dlouhá 1', MestoAdresar = 'Praha', PSCAdresar = '110 00'")
        Sql("UPDATE Nastaveni SET KOstatniNastaveni = NULL")
        ' TiskZastavniSmlouvy takes the contract number and the customer from the promenne
        ' globals.
        promenne.nCisloZastavniSmlouvy = 10000001
        promenne.ZZakaznik = 1
        Dim tisk As New TiskZastavniSmlouvy
        Dim doc As Printing.PrintDocument = Prvek(tisk, "PrintZastavniSmlouvy")
        Dim ps = doc.DefaultPageSettings
        tisk.VytisknoutSmlouvu()
        ' The captured page settings are put back, so the page event gets the same bounds as the
        ' bitmap.
        doc.DefaultPageSettings = ps
        Using bmp As New Bitmap(ps.Bounds.Width, ps.Bounds.Height), g = Graphics.FromImage(bmp)
            Volej(tisk, "PrintZastavniSmlouvy_PrintPage", doc, New Printing.PrintPageEventArgs(g, ps.Bounds, ps.Bounds, ps))
        End Using
        Dim vytisteno As TextBox = GetType(Zastavarna).Assembly.GetType("GardeLor.Module1").GetField("txtBox", Skryte).GetValue(Nothing)
        Assert.StartsWith("Zástavce prohlašuje", vytisteno.Text)
    End Sub

    <Fact>
    Public Sub SmlouvaUkoncenaSPoplatkem()
        NovaDatabaze()
        SmlouvaVHlavnimOkne()
        Dim f As ZastavarnaUkPr = Vychozi("ZastavarnaUkPr")
        f.Show()
        ' The amount due is 1000 plus the 100 fee. No-break spaces become plain spaces, since the
        ' Czech culture may group thousands with U+00A0.
        Assert.Equal("1 100,00 Kč", CType(Prvek(f, "tZaplatit"), TextBox).Text.Replace(ChrW(160), " "))
        ' Ending the contract sets Ukončené, stores 1100 as repaid and records a Vklad of 1100 in
        ' Pokladna.
        Klik(f, "tlVraceniZastay_Click")
        Assert.Equal("Ukončené", Sql("SELECT StavZastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1"))
        Assert.Equal(1100D, CDec(Sql("SELECT VracenoZastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1")))
        Assert.Equal(1100D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Vklad' AND CisloSmluvPokladna = '10000001'")))
    End Sub

    <Fact>
    Public Sub SmlouvaProdlouzena()
        NovaDatabaze()
        SmlouvaVHlavnimOkne()
        Dim f As ZastavarnaUkPr = Vychozi("ZastavarnaUkPr")
        f.Show()
        ' Only extension is chosen, with the fee marked as paid.
        CType(Prvek(f, "ChUkonceni"), CheckBox).Checked = False
        CType(Prvek(f, "ChProdlouzeni"), CheckBox).Checked = True
        CType(Prvek(f, "chPoplatekZaplacen"), CheckBox).Checked = True
        ' The days combo is left at the tier it shows (7), as the user sees it.
        Klik(f, "tlVraceniZastay_Click")
        ' The extension counter goes to 1 and the term to 7 days, due 7 days from today. The cash
        ' book takes just the 100 fee.
        Assert.Equal("Aktivní prodloužené", Sql("SELECT StavZastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1"))
        Assert.Equal("1", Sql("SELECT ProdlouzeniZastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1").ToString)
        Assert.Equal("7", Sql("SELECT DnuZastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1").ToString)
        Assert.Equal(Today.AddDays(7), CDate(Sql("SELECT DatumVyplaceniZastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1")))
        Assert.Equal(100D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Vklad' AND CisloSmluvPokladna = '10000001'")))
    End Sub

    <Fact>
    Public Sub ZtrataSmlouvySeDvemaPolozkamaZaplacenaJednou()
        NovaDatabaze()
        SmlouvaVHlavnimOkne()
        ' A second item on the same contract number and customer, with the same amounts as the
        ' first.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, PredmetZastavarna, KodSkupinyZastavarna, KodAdresareZastavarna, StavZastavarna, ProdlouzeniZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, DnuZastavarna, VIPZastavarna, UctovalZastavrna, GramuZastavarna, KcZaGramZastavarna, ProdejZastavarna, PocetKovuZastavarna) VALUES (2, '10000001', '" &
            Today.AddDays(-10).ToString("yyyy-MM-dd") & "', '" & Today.AddDays(4).ToString("yyyy-MM-dd") & "', 'Kytara', 9, 1, 'Aktivní', 0, 1000, 100, 1100, 14, 'ne', 'admin', 0, 0, 0, 0)")
        Dim f As ZastavarnaUkPr = Vychozi("ZastavarnaUkPr")
        ' The box is ticked before Show, so the total computed when the form opens already
        ' includes the lost-contract fee.
        CType(Prvek(f, "chZtrataSmlouvy"), CheckBox).Checked = True
        f.Show()
        Assert.Equal("2 220,00 Kč", CType(Prvek(f, "tZaplatit"), TextBox).Text.Replace(ChrW(160), " "))
        Klik(f, "tlVraceniZastay_Click")
        ' Two items of 1000 Kč with 100 Kč fee each, plus the lost-contract fee of 20 Kč once.
        Assert.Equal(2220D, CDec(Sql("SELECT CastkaPokladna FROM Pokladna WHERE StavPokladna = 'Vklad' AND CisloSmluvPokladna = '10000001'")))
    End Sub

    <Fact>
    Public Sub KopieSmlouvySVlastnimSouctem()
        NovaDatabaze()
        SmlouvaVHlavnimOkne()
        ' A second item under the same contract number, with fewer columns filled than the first.
        Sql("INSERT INTO Zastavarna ([ID-Zastavarna], SmlouvaZastavarna, PredmetZastavarna, KodSkupinyZastavarna, KodAdresareZastavarna, StavZastavarna, ZastavenoZaZastavarna, PoplatekZastavarna, VracenoZastavarna, DnuZastavarna) VALUES (2, '10000001', 'Kytara', 9, 1, 'Aktivní', 1000, 100, 1100, 14)")
        Sql("UPDATE Nastaveni SET ZSmlouvaNastaveni = '10000001'")
        ' The main window's copy button opens the Zastavarna default instance, which is read
        ' below.
        Klik(Vychozi("HlavniOkno"), "tlKopieZastavy_Click")
        ' The copy has one item of the two: 1000 Kč and 100 Kč fee, not the source's 2000 / 2200.
        Dim f As Zastavarna = Vychozi("Zastavarna")
        Assert.Equal("1000", CType(Prvek(f, "CelkemPujceno"), TextBox).Text)
        Assert.Equal("1100", CType(Prvek(f, "CelkemVraceno"), TextBox).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SmlouvaZrusena()
        NovaDatabaze()
        SmlouvaVHlavnimOkne()
        Nastav("NovaZastava", "ne")
        Nastav("NahledZastavy", "ano")
        Nastav("SmlouvaZastavarnaForm", "10000001")
        Dim f As New Zastavarna
        f.Show()
        ' The cancel button opens a Zruseni form. It is found among the open forms, not as a
        ' default instance.
        Klik(f, "tlZrusitSml_Click")
        Dim z = Application.OpenForms.OfType(Of Zruseni)().Single()
        CType(Prvek(z, "LbDuvod"), ComboBox).Text = "Na přání zákazníka"
        ' Confirms the reason. Activated is then raised by hand, as returning to the contract form
        ' would raise it.
        Klik(z, "Button1_Click")
        Volej(f, "Zastavarna_Activated", f, EventArgs.Empty)
        Assert.Equal("Zrušeno", Sql("SELECT StavZastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1"))
        ' The contract becomes Zrušeno, and its second note begins with the chosen reason.
        Assert.StartsWith("Důvod zrušení: Na přání zákazníka", Sql("SELECT Poznamka2Zastavarna FROM Zastavarna WHERE [ID-Zastavarna] = 1").ToString)
        f.Close()
    End Sub
End Class
