Imports System.IO
Imports System.Reflection
Imports GardeLor

''' <summary>
''' Drives the main window against the database NovaDatabaze builds for the test. Each test seeds
''' rows with Sql, opens the window, then reads controls through Prvek and table rows through Sql.
''' The amount-in-words test is the one that needs no database.
''' </summary>
Public Class MainFormTests

    ''' <summary>
    ''' Gives the date dnu days from today at midnight, as text that SQL inserts accept. A negative
    ''' dnu gives a past date: Den(-10) is ten days ago at 00:00:00.
    ''' </summary>
    Private Shared Function Den(dnu As Integer) As String
        Return Today.AddDays(dnu).ToString("yyyy-MM-dd HH:mm:ss")
    End Function

    ''' <summary>
    ''' Inserts an active contract for address 1 and group 1, with 1000 pledged and a sale price of
    ''' 1500. It is pledged 30 days before its due date, and it falls due splatnostPredDny days ago.
    ''' A negative value moves the due date into the future: Zastava("101", -10) is pledged 20 days
    ''' ago and due in 10 days.
    ''' </summary>
    Private Shared Sub Zastava(smlouva As String, splatnostPredDny As Integer)
        Sql("INSERT INTO Zastavarna (SmlouvaZastavarna, StavZastavarna, DatumZastavyZastavarna, DatumVyplaceniZastavarna, KodAdresareZastavarna, KodSkupinyZastavarna, PredmetZastavarna, ZastavenoZaZastavarna, ProdejZastavarna, UctovalZastavrna, VIPZastavarna) " &
            "VALUES ('" & smlouva & "', 'Aktivní', '" & Den(-splatnostPredDny - 30) & "', '" & Den(-splatnostPredDny) & "', 1, 1, 'Prsten " & smlouva & "', 1000, 1500, 'admin', 'Ne')")
    End Sub

    ''' <summary>
    ''' Uses a new instance, not the My.Forms default instance. Show runs the window's start-up
    ''' work, and the Databaze timer answers any dialog that work opens.
    ''' </summary>
    Private Shared Function Otevri() As HlavniOkno
        Dim okno As New HlavniOkno
        okno.Show()
        Return okno
    End Function

    <Fact>
    Public Sub StartOtevreZamceneOknoAZastavarnu()
        NovaDatabaze()
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234')")
        ' Due in ten days, so opening the window leaves the contract Aktivní. The window itself
        ' opens locked until someone logs in.
        Zastava("101", -10)
        Dim okno = Otevri()
        Assert.True(okno.Visible)
        Assert.False(CBool(Prvek(okno, "TabForm").Enabled))
        Assert.Equal("Aktivní", CStr(Prvek(okno, "ZStav").Text))
        Assert.Equal(1, CInt(Prvek(okno, "ZastavarnaBindingSource").Count))
        ' The status strip shows today's date in the current culture's short format.
        Assert.Equal(FormatDateTime(Now, DateFormat.ShortDate), CStr(Prvek(okno, "ToolStripDatum").Text))
        okno.Close()
    End Sub

    <Fact>
    Public Sub PrihlaseniOdmitneSpatneHesloAZapiseDochazku()
        NovaDatabaze()
        Dim okno = Otevri()
        ' The dialog answered with empty fields is refused three times; the window stays locked.
        Assert.Equal(3, Zpravy.Where(Function(z) z = "Špatné jméno nebo heslo.").Count)
        ' Prihlasit is called directly. A wrong password returns False and leaves the menu
        ' disabled.
        Assert.False(okno.Prihlasit("admin", "spatne"))
        Assert.False(CBool(Prvek(okno, "Menu1").Enabled))
        ' A good login unlocks the tabs and settings and shows the user name. It also opens one
        ' attendance row with no Konec; closing the window fills Konec in.
        Assert.True(okno.Prihlasit("admin", "admin"))
        Assert.True(CBool(Prvek(okno, "TabForm").Enabled And Prvek(okno, "MenuNastaveni").Enabled))
        Assert.Equal("admin", CStr(Prvek(okno, "ToolStripJmeno").Text))
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM Dochazka WHERE Jmeno = 'admin' AND Konec IS NULL")))
        okno.Close()
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM Dochazka WHERE Jmeno = 'admin' AND Konec IS NOT NULL")))
    End Sub

    <Fact>
    Public Sub PropadAPrevodDoVaP()
        NovaDatabaze()
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234')")
        ' The window's start-up checks move these contracts by age. Due 5 days ago stays Aktivní;
        ' due 40 days ago becomes Aktivní propadlé. Due 90 and 100 days ago go to VaP, which is
        ' why VaP ends with two rows.
        Zastava("201", 5)
        Zastava("202", 40)
        Zastava("203", 90)
        Zastava("204", 100)
        Dim okno = Otevri()
        Assert.Equal("Aktivní", Sql("SELECT StavZastavarna FROM Zastavarna WHERE SmlouvaZastavarna = '201'"))
        Assert.Equal("Aktivní propadlé", Sql("SELECT StavZastavarna FROM Zastavarna WHERE SmlouvaZastavarna = '202'"))
        Assert.Equal("Převedené do VaP", Sql("SELECT StavZastavarna FROM Zastavarna WHERE SmlouvaZastavarna = '203'"))
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM VaP")))
        ' The transferred contract takes VaP number 20000001, and the counter in Nastaveni then
        ' stands at 20000002.
        Assert.Equal("Skladem ze zastavárny", Sql("SELECT StavVaP FROM VaP WHERE SmlouvaPrevodVaP = '203' AND SmlouvaVaP = '20000001'"))
        Assert.Equal(20000002L, CLng(Sql("SELECT VSmlouvaNastaveni FROM Nastaveni")))
        okno.Close()
    End Sub

    <Fact>
    Public Sub FiltrZastavarnyPodleSmlouvy()
        NovaDatabaze()
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar, PrijmeniAdresar, RCAdresar) VALUES (1, 'Jan', 'Novák', '800101/1234')")
        Zastava("301", -10)
        Zastava("302", -10)
        Dim okno = Otevri()
        Assert.Equal(2, CInt(Prvek(okno, "ZastavarnaBindingSource").Count))
        ' The text is set on the box, then the button's handler runs as a click would. The binding
        ' source narrows to the one matching row.
        Prvek(okno, "ZSmluva").Text = "302"
        Klik(okno, "ZasFiltrovat_Click")
        Assert.Equal(1, CInt(Prvek(okno, "ZastavarnaBindingSource").Count))
        Assert.Equal("302", CStr(Prvek(okno, "ZastavarnaBindingSource").Current("SmlouvaZastavarna")))
        ' tSum is the remaining row's pledged 1000, formatted in the current culture's currency.
        Assert.Equal(FormatCurrency(1000), CStr(Prvek(okno, "tSum").Text))
        okno.Close()
    End Sub

    <Fact>
    Public Sub ZalohaZapiseZipDoObouSlozek()
        Dim slozka = NovaDatabaze()
        ' Both backup targets sit inside the test's own temporary folder, so they vanish with it.
        Dim z1 = Path.Combine(slozka, "zaloha1"), z2 = Path.Combine(slozka, "zaloha2")
        Sql("UPDATE Nastaveni SET OCestaZalozyNastaveni = '" & z1 & "', OCestaZalohy2Nastaveni = '" & z2 & "'")
        Dim okno = Otevri()
        Klik(okno, "MZaloha_Click")
        Dim konec = Now.AddSeconds(20)
        ' The backup finishes by showing a message that starts with "Záloha". DoEvents keeps the
        ' dialog timer ticking until that message arrives or 20 seconds pass.
        Do While Not Zpravy.Any(Function(z) z.StartsWith("Záloha")) And Now < konec
            Application.DoEvents()
        Loop
        For Each cil In {z1, z2}
            ' Single also checks that each folder received exactly one zip.
            Dim zip = Directory.GetFiles(cil, "*.zip").Single()
            Using soubor = Ionic.Zip.ZipFile.Read(zip)
                Assert.True(soubor.ContainsEntry("Data.sdf"))
            End Using
        Next
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM PrehratDatabazi")))
        okno.Close()
    End Sub

    ''' <summary>Runs akce with the file dialog confirmed (its Open button) and message boxes answered Yes (the Databaze timer paused).</summary>
    Private Shared Sub OdpovidejAno(akce As Action)
        ' Stops the shared Databaze timer so that only the timer below answers dialogs while akce
        ' runs.
        Dim hodiny = CType(GetType(Databaze).GetProperty("Hodiny", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Timer)
        hodiny.Stop()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then
                                       Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       ' A message box (it has msgbox_text) is answered Yes. Any
                                       ' other modal form, such as the file dialog, gets its
                                       ' AcceptButton clicked.
                                       If text IsNot Nothing Then
                                           Zpravy.Add(CStr(text.GetValue(f)))
                                           f.DialogResult = DialogResult.Yes
                                       Else
                                           f.AcceptButton.PerformClick()
                                       End If
                                   End If
                               Next
                           End Sub
        t.Start()
        ' akce runs on this thread. The modal dialogs it opens pump messages, and that lets t
        ' tick.
        akce()
        t.Stop()
        hodiny.Start()
    End Sub

    <Fact>
    Public Sub NahratDatabaziZPosledniZalohy()
        Dim slozka = NovaDatabaze()
        Sql("UPDATE Nastaveni SET OCestaZalozyNastaveni = '" & Path.Combine(slozka, "z1") & "', OCestaZalohy2Nastaveni = '" & Path.Combine(slozka, "z2") & "'")
        Dim okno = Otevri()
        Klik(okno, "MZaloha_Click")
        Dim konec = Now.AddSeconds(20)
        Do While Not Zpravy.Any(Function(z) z.StartsWith("Záloha")) And Now < konec
            Application.DoEvents()
        Loop
        ' This row is added after the backup, so loading the backup must drop it.
        Sql("INSERT INTO Skupiny ([ID-Skupin], Skupiny) VALUES (99, 'Po záloze')")
        OdpovidejAno(Sub() Klik(okno, "MNahratData_Click"))
        Assert.Contains("Databáze nahrána.", Zpravy)
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM Skupiny WHERE Skupiny = 'Po záloze'")))
        okno.Close()
    End Sub

    <Fact>
    Public Sub CastkaSlovyPiseDesitkyATisice()
        ' The amount in words printed on the receipts (Module1.castkaSlovy).
        Dim modul = GetType(HlavniOkno).Assembly.GetType("GardeLor.Module1")
        ' castkaSlovy takes no arguments. It reads the amount from the Module1 global cisloCastky
        ' and leaves its words in slovy, which is cleared first so each call starts empty.
        Dim slovy = Function(castka As String)
                        Nastav("cisloCastky", castka)
                        Nastav("slovy", "")
                        modul.GetMethod("castkaSlovy").Invoke(Nothing, Nothing)
                        Return CStr(modul.GetField("slovy").GetValue(Nothing))
                    End Function
        ' Tens, then thousands written as one word. For example, 140500 becomes
        ' Jednostočtyřicettisícpětset.
        Assert.Equal("Deset", slovy("10"))
        Assert.Equal("Sedmdesát", slovy("70"))
        Assert.Equal("Padesáttisíc", slovy("50000"))
        Assert.Equal("Jednostotisíc", slovy("100000"))
        Assert.Equal("Jednostočtyřicettisícpětset", slovy("140500"))
    End Sub

End Class
