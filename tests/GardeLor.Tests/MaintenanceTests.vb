' Maintenance: the trial key generator, the reset of the database (Vymaz), the help window and the
' Excel import's grid-to-table path, each opened from the main window's menu.
Imports GardeLor

''' <summary>
''' Opens each form through its My.Forms default instance, as the main window's menu items do, and
''' checks what the form shows or writes.
''' </summary>
Public Class MaintenanceTests

    <Fact>
    Public Sub GeneratorUkazeDnyAKlicSCislemPokladnyADatem()
        NovaDatabaze()
        ' The generator's default instance is fetched before the menu opens it. The Shown handler
        ' therefore runs on the same object while the form is modal.
        Dim gen As Form = Vychozi("generovani")
        ' The menu opens it modally; the user enters the days and clicks the button before it closes.
        AddHandler gen.Shown, Sub()
                                  Prvek(gen, "dnu").Text = "30"
                                  Klik(gen, "Button1_Click")
                              End Sub
        ' Returns only after the modal generator closes. The Shown handler has filled in 30 days
        ' and clicked the button by then.
        Klik(Vychozi("HlavniOkno"), "MenuItem19_Click")

        Assert.Equal("30", CStr(Prvek(gen, "tDnu").Text))
        Assert.Equal("1", CStr(Prvek(gen, "tCisloPokl").Text))
        Dim klic = CStr(Prvek(gen, "tLic").Text)
        ' The key is the encrypted text of the register number and the expiry date. Decrypted, it
        ' shows register 1 and a date 30 days from today in dd.MM.yyyy.
        Assert.DoesNotContain("::", klic)
        Assert.Equal(":1::/" & Today.AddDays(30).ToString("dd.MM.yyyy") & "//", New Simple3Des("YOUR_LICENCE_KEY").DecryptData(klic))
    End Sub

    <Fact>
    Public Sub VymazVyprazdniTabulkyAVratiUkazkovouFirmu()
        NovaDatabaze()
        ' These rows and settings are what the reset must wipe or restore.
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar) VALUES (1, 'Jan')")
        Sql("INSERT INTO Zastavarna (SmlouvaZastavarna) VALUES ('101')")
        Sql("UPDATE InfoFy SET Nazev = 'Jiná firma' WHERE [ID-Fy] = 2")
        Sql("UPDATE Nastaveni SET ZSmlouvaNastaveni = 10000055, ONaPokladne = 999")

        ' MenuItem21_Click runs the reset, which ends with the message "hotovo".
        Klik(Vychozi("HlavniOkno"), "MenuItem21_Click")

        Assert.Contains("hotovo", Zpravy)
        For Each tabulka In {"Adresar", "Zastavarna", "Opravneni"}
            Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM " & tabulka)))
        Next
        ' The reset puts back the sample company in row 2, the contract counter 10000000 and a
        ' cash balance of 10000.
        Assert.Equal("bralelix.example", Sql("SELECT Nazev FROM InfoFy WHERE [ID-Fy] = 2"))
        Assert.Equal(10000000L, CLng(Sql("SELECT ZSmlouvaNastaveni FROM Nastaveni")))
        Assert.Equal(10000L, CLng(Sql("SELECT ONaPokladne FROM Nastaveni")))
    End Sub

    <Fact>
    Public Sub NapovedaUkazeTextVybranehoTematu()
        NovaDatabaze()
        Dim okno As Form = Vychozi("HlavniOkno")
        ' The help window opens and disables the main window until it closes again.
        Klik(okno, "MenuItem4_Click")
        Dim napoveda As Form = Vychozi("Napoveda")
        Assert.True(napoveda.Visible)
        Assert.False(okno.Enabled)
        Dim strom As TreeView = Prvek(napoveda, "TreeView1")
        ' Nodes are found by key. Selecting one puts that topic's text into TextBox1, and the
        ' Pokladna topic has empty text.
        strom.SelectedNode = strom.Nodes.Find("VIP", True)(0)
        Assert.StartsWith("VIP program:", CStr(Prvek(napoveda, "TextBox1").Text))
        strom.SelectedNode = strom.Nodes.Find("Pokladna", True)(0)
        Assert.Equal("", CStr(Prvek(napoveda, "TextBox1").Text))
        napoveda.Close()
        Assert.True(okno.Enabled)
    End Sub

    <Fact>
    Public Sub ImportZapiseRadkyZTabulkyDoAdresareADochazky()
        NovaDatabaze()
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar) VALUES (1, 'Eva')")
        Dim okno As Form = Vychozi("HlavniOkno")
        ' The import form is opened from the main menu, and its default instance is used below.
        Klik(okno, "MenuItem1_Click")
        Dim import As Form = Vychozi("Import")
        ' The sheet as nactiexcel2 would show it (Jet OLE DB is not there under Mono).
        Dim list As New DataTable
        ' Fifteen columns F0 to F14, laid out as the sheet's columns. F1 holds the ID, F3 and F4
        ' the names, and F8 the city.
        For i = 0 To 14
            list.Columns.Add("F" & i)
        Next
        list.Rows.Add("x", "7", "2020-05-01", "Jan", "Novák", "800101/1234", "OP1", "Hlavní 1", "Brno", "602 00", "", "", "0", "Ne", "MÚ Brno")
        Prvek(import, "DataGridView1").DataSource = list
        ' Button2_Click and then Button3_Click take the grid into Adresar. The ID cell 7 becomes
        ' the row's key, and row 1 stays untouched.
        Klik(import, "Button2_Click")
        Klik(import, "Button3_Click")

        Assert.Equal("Jan Novák Brno", Sql("SELECT JmenoAdresar || ' ' || PrijmeniAdresar || ' ' || MestoAdresar FROM Adresar WHERE [ID-Adresar] = 7"))
        Assert.Equal("Eva", Sql("SELECT JmenoAdresar FROM Adresar WHERE [ID-Adresar] = 1"))
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM Adresar")))

        ' Attendance (tab Docházka, nactiexcel7): only the sheet's rows are saved.
        Dim dochazka As New DataTable
        For i = 0 To 3
            dochazka.Columns.Add("F" & i)
        Next
        ' Only this single sheet row may end up in Dochazka.
        dochazka.Rows.Add("Eva Malá", "2020-05-04 08:00", "2020-05-04 16:00", "8")
        Prvek(import, "DataGridView11").DataSource = dochazka
        Klik(import, "Button19_Click")
        Klik(import, "Button17_Click")
        Assert.Equal("Eva Malá", Sql("SELECT group_concat(Jmeno) FROM Dochazka"))
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM Dochazka")))

        ' Retail stock (Maloobchod) and cash book (Pokladna): a two-row sheet adds two rows, no more.
        Dim zbozi As New DataTable
        ' Twenty-seven columns; the Nothing cells stand for empty sheet cells.
        For i = 0 To 26
            zbozi.Columns.Add("F" & i)
        Next
        zbozi.Rows.Add("", "2020-05-01", Nothing, Nothing, "Prsten")
        zbozi.Rows.Add("", "2020-05-02", Nothing, Nothing, "Řetízek")
        Prvek(import, "DataGridView7").DataSource = zbozi
        Klik(import, "Button13_Click")
        Klik(import, "Button11_Click")
        Assert.Equal("Prsten,Řetízek", Sql("SELECT group_concat(PredmetMal) FROM Maloobchod"))
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM Maloobchod")))
        Dim pokladna As New DataTable
        For i = 0 To 9
            pokladna.Columns.Add("F" & i)
        Next
        ' The sign of the amount sets the state. 500 becomes Vklad and -200 becomes Výběr.
        pokladna.Rows.Add("Hotově", "1", "101", "2020-05-01", "500", "500", "", "admin", "", "2020-05-01 10:00")
        pokladna.Rows.Add("Hotově", "2", "102", "2020-05-02", "-200", "300", "", "admin", "", "2020-05-02 11:00")
        Prvek(import, "DataGridView9").DataSource = pokladna
        Klik(import, "Button16_Click")
        Klik(import, "Button14_Click")
        Assert.Equal("Vklad,Výběr", Sql("SELECT group_concat(StavPokladna) FROM Pokladna"))
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM Pokladna")))
        ' Closing the import form enables the main window again.
        import.Close()
        Assert.True(okno.Enabled)
    End Sub

    <Fact>
    Public Sub ImportAdresareBezIDDaKazdemuRadkuJineID()
        NovaDatabaze()
        Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar) VALUES (1, 'Eva')")
        Klik(Vychozi("HlavniOkno"), "MenuItem1_Click")
        Dim import As Form = Vychozi("Import")
        ' Two sheet rows with an empty ID cell.
        Dim list As New DataTable
        For i = 0 To 14
            list.Columns.Add("F" & i)
        Next
        list.Rows.Add("x", Nothing, "2020-05-01", "Jan")
        list.Rows.Add("x", Nothing, "2020-05-02", "Petr")
        Prvek(import, "DataGridView1").DataSource = list
        Klik(import, "Button2_Click")
        Klik(import, "Button3_Click")
        Assert.Equal("Eva,Jan,Petr", Sql("SELECT group_concat(JmenoAdresar) FROM (SELECT JmenoAdresar FROM Adresar ORDER BY [ID-Adresar])"))
        import.Close()
    End Sub
End Class
