' Collects the text used for printed pawnshop documents into form fields: company details from
' InfoFyBindingSource, the customer's name, ID and address from AdresarBindingSource, and numbered
' lists of pledged items and accessories from Zastavarna2BindingSource. databaze runs the list
' builders for the current pledge record, advancing the shared counters first so that each entry
' gets its number. NullPoradoveCisla clears those counters and the accumulated lists. Calling it
' before the first record makes numbering start at 1 and keeps one document's items out of the
' next.
Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form

#Region "Informace o firme"
    ''' <summary>
    ''' Copies each company column of the current InfoFyBindingSource row into its Fy field. A
    ''' database null becomes the literal text "Nothing", not the VB Nothing value, so later code
    ''' sees that text wherever a column is blank.
    ''' </summary>
    Public Sub HlavickaFirmny()
        If InfoFyBindingSource.Current("Nazev") Is DBNull.Value Then
            FyNazev = "Nothing"
        Else
            FyNazev = InfoFyBindingSource.Current("Nazev")
        End If

        If InfoFyBindingSource.Current("Ulice") Is DBNull.Value Then
            FyUlice = "Nothing"
        Else
            FyUlice = InfoFyBindingSource.Current("Ulice")
        End If

        If InfoFyBindingSource.Current("Mesto") Is DBNull.Value Then
            FyMesto = "Nothing"
        Else
            FyMesto = InfoFyBindingSource.Current("Mesto")
        End If

        If InfoFyBindingSource.Current("PSC") Is DBNull.Value Then
            FyPsc = "Nothing"
        Else
            FyPsc = InfoFyBindingSource.Current("PSC")
        End If

        If InfoFyBindingSource.Current("ICO") Is DBNull.Value Then
            FyIco = "Nothing"
        Else
            FyIco = InfoFyBindingSource.Current("ICO")
        End If

        If InfoFyBindingSource.Current("DIC") Is DBNull.Value Then
            FyDic = "Nothing"
        Else
            FyDic = InfoFyBindingSource.Current("DIC")
        End If

        If InfoFyBindingSource.Current("Email") Is DBNull.Value Then
            FyEmail = "Nothing"
        Else
            FyEmail = InfoFyBindingSource.Current("Email")
        End If

        If InfoFyBindingSource.Current("Telefon") Is DBNull.Value Then
            FyTelefon = "Nothing"
        Else
            FyTelefon = InfoFyBindingSource.Current("Telefon")
        End If

        If InfoFyBindingSource.Current("Web") Is DBNull.Value Then
            FyWeb = "Nothing"
        Else
            FyWeb = InfoFyBindingSource.Current("Web")
        End If

        If InfoFyBindingSource.Current("Banka") Is DBNull.Value Then
            FyBanka = "Nothing"
        Else
            FyBanka = InfoFyBindingSource.Current("Banka")
        End If

        If InfoFyBindingSource.Current("Ucet") Is DBNull.Value Then
            FyUcet = "Nothing"
        Else
            FyUcet = InfoFyBindingSource.Current("Ucet")
        End If

        If InfoFyBindingSource.Current("KodBanky") Is DBNull.Value Then
            FyKodBanky = "Nothing"
        Else
            FyKodBanky = InfoFyBindingSource.Current("KodBanky")
        End If

        If InfoFyBindingSource.Current("SpisovaZnacka") Is DBNull.Value Then
            FySpisovaZnacka = "Nothing"
        Else
            FySpisovaZnacka = InfoFyBindingSource.Current("SpisovaZnacka")
        End If

        If InfoFyBindingSource.Current("Pobocka") Is DBNull.Value Then
            FyPobocka = "Nothing"
        Else
            FyPobocka = InfoFyBindingSource.Current("Pobocka")
        End If

        If InfoFyBindingSource.Current("UliceP") Is DBNull.Value Then
            FyUliceP = "Nothing"
        Else
            FyUliceP = InfoFyBindingSource.Current("UliceP")
        End If

        If InfoFyBindingSource.Current("MestoP") Is DBNull.Value Then
            FyMestoP = "Nothing"
        Else
            FyMestoP = InfoFyBindingSource.Current("MestoP")
        End If

        If InfoFyBindingSource.Current("PSCP") Is DBNull.Value Then
            FyPSCP = "Nothing"
        Else
            FyPSCP = InfoFyBindingSource.Current("PSCP")
        End If

        If InfoFyBindingSource.Current("ICP") Is DBNull.Value Then
            FyICP = "Nothing"
        Else
            FyICP = InfoFyBindingSource.Current("ICP")
        End If

        If InfoFyBindingSource.Current("Sidlo") Is DBNull.Value Then
            FySidlo = "Nothing"
        Else
            FySidlo = InfoFyBindingSource.Current("Sidlo")
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Builds Jm as the surname, then a space, then the first name. An empty surname gives
    ''' "Nothing", so surname "" with first name "Jan" yields "Nothing Jan". The cOP, OPV, adr and
    ''' adr2 fields are assigned only when their column is non-empty; otherwise they keep whatever
    ''' an earlier call left in them.
    ''' </summary>
    Public Sub ZakaznikAdresar()
        If AdresarBindingSource.Current("PrijmeniAdresar") = "" Then
            Jm = "Nothing"
        Else
            Jm = AdresarBindingSource.Current("PrijmeniAdresar")
        End If
        If AdresarBindingSource.Current("JmenoAdresar") = "" Then
        Else
            Jm = Jm & " " & AdresarBindingSource.Current("JmenoAdresar")
        End If
        If AdresarBindingSource.Current("OPAdresar") = "" Then
        Else
            cOP = AdresarBindingSource.Current("OPAdresar")
        End If
        If AdresarBindingSource.Current("OPVydalAdresar") = "" Then
        Else
            OPV = AdresarBindingSource.Current("OPVydalAdresar")
        End If
        If AdresarBindingSource.Current("UliceAdresar") = "" Then
        Else
            adr = AdresarBindingSource.Current("UliceAdresar")
        End If
        If AdresarBindingSource.Current("MestoAdresar") = "" Then
        Else
            adr2 = AdresarBindingSource.Current("MestoAdresar")
        End If
        ' With an empty city the postcode stands alone, so no city is kept from an earlier customer.
        If AdresarBindingSource.Current("PSCAdresar") = "" Then
        ElseIf AdresarBindingSource.Current("MestoAdresar") = "" Then
            adr2 = AdresarBindingSource.Current("PSCAdresar")
        Else
            ' For example, city "Brno" and postcode "60200" give adr2 = "Brno, 60200".
            adr2 = adr2 & ", " & AdresarBindingSource.Current("PSCAdresar")
        End If
    End Sub

    ''' <summary>
    ''' Empties the item, pledge, note and accessory lists and zeroes the four counters with their
    ''' text forms. The next NacteniPoradovychCisel call therefore numbers from 1, and the list
    ''' builders start a new list without a leading separator.
    ''' </summary>
    Public Sub NullPoradoveCisla()
        PrSerCPre = ""
        PrZastPre = ""
        PrPozn = ""
        PrPrisPre = ""

        pPr = ""
        pPr1 = ""
        pPr2 = ""
        pPr3 = ""

        dPr = 0
        dPr1 = 0
        dPr2 = 0
        dPr3 = 0
    End Sub

    Public Sub databaze()
        ' The counters must advance before the list builders run, because NacteniPrislusenstvi and
        ' NacteniPredmetu prefix each entry with the current pPr and pPr1.
        NacteniPoradovychCisel()
        NacteniPrislusenstvi()
        NacteniPredmetu()
        NacteniZlata()
        NacteniSeriovehoCisla()

    End Sub

    ''' <summary>
    ''' Advances all four counters by one on each call and stores their text in pPr to pPr3. The
    ''' zero branch gives the same result as adding one, so after NullPoradoveCisla the first call
    ''' yields "1", the second "2", and so on.
    ''' </summary>
    Public Sub NacteniPoradovychCisel()
        ''PŘÍSLUŠENSTVI
        If dPr = 0 Then
            dPr = 1
        Else
            dPr = dPr + 1
        End If
        pPr = CStr(dPr)


        ''PŘEDMĚT
        If dPr1 = 0 Then
            dPr1 = 1
        Else
            dPr1 = dPr1 + 1
        End If
        pPr1 = CStr(dPr1)

        ''diamanty
        If dPr2 = 0 Then
            dPr2 = 1
        Else
            dPr2 = dPr2 + 1
        End If
        pPr2 = CStr(dPr2)

        ''Onyx 
        If dPr3 = 0 Then
            dPr3 = 1
        Else
            dPr3 = dPr3 + 1
        End If
        pPr3 = CStr(dPr3)

    End Sub

    ''' <summary>
    ''' Adds the current record's accessory as "n. text" to PrPrisPre. Null or empty values are
    ''' skipped, but pPr has already advanced, so the numbering can have gaps. If only records 1 and
    ''' 3 have accessories, the result is "1. charger ; 3. case".
    ''' </summary>
    Public Sub NacteniPrislusenstvi()
        ''První příslušenství
        If PrPrisPre = "" Then
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then

            Else
                If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
                Else
                    PrPrisPre = pPr & ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
                End If
            End If
        Else
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then

            Else
                If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
                Else
                    ' Entries after the first are joined with " ; "; the first one in the list has
                    ' no separator.
                    PrPrisPre = PrPrisPre & " ; " & pPr & ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the accessory list, this adds an entry for every record with no null or empty check.
    ''' Two records give "1. ring ; 2. chain", and an empty item text still adds the bare "n. "
    ''' prefix.
    ''' </summary>
    Public Sub NacteniPredmetu()
        ''Přdmět zástavy
        If PrZastPre = "" Then
            PrZastPre = pPr1 & ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        Else
            PrZastPre = PrZastPre & " ; " & pPr1 & ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        End If
    End Sub

End Class
