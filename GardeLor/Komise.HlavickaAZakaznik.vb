' Copies the current company record and the current address book record into form-level variables,
' and resets a group of text and numeric fields. HlavickaFirmny and ZakaznikAdresar each read by
' column name from the Current row of their binding source, so both need a current row to be
' positioned first. They treat empty data differently: company columns test for DBNull, customer
' columns compare with an empty string. NullPoradoveCisla sets its eight variables back to empty
' text or zero.
Partial Public Class Komise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each column is read from InfoFyBindingSource.Current. A DBNull value stores the literal text
    ''' "Nothing", not the VB Nothing keyword, so any code that reads these variables gets that word
    ''' in place of the missing value.
    ''' </summary>
    Sub HlavickaFirmny()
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


        ' The P-suffixed columns are read the same way as Ulice, Mesto and PSC, each into its own
        ' variable, so the two sets stay independent.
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

    ''' <summary>
    ''' Builds the customer name and address by comparing each column with "". An empty value leaves
    ''' its variable unchanged, so cOP, OPV and adr keep whatever an earlier call put there.
    ''' </summary>
    Sub ZakaznikAdresar()

        ' If the surname is empty, Jm becomes "Nothing", and a first name is still appended after
        ' it. For example, surname "" and first name "Jan" gives "Nothing Jan", while "Novak" and
        ' "Jan" gives "Novak Jan".
        If AdresarBindingSource.Current("PrijmeniAdresar") = "" Then
            Jm = "Nothing"
        Else
            Jm = AdresarBindingSource.Current("PrijmeniAdresar")
        End If

        If AdresarBindingSource.Current("JmenoAdresar") = "" Then
        Else
            Jm = Jm & " " & AdresarBindingSource.Current("JmenoAdresar") 'Jméno
        End If


        If AdresarBindingSource.Current("OPAdresar") = "" Then
        Else
            cOP = AdresarBindingSource.Current("OPAdresar")
        End If

        If AdresarBindingSource.Current("OPVydalAdresar") = "" Then
        Else
            OPV = AdresarBindingSource.Current("OPVydalAdresar")
        End If

        'adr
        If AdresarBindingSource.Current("UliceAdresar") = "" Then
        Else
            ' Only a street replaces adr. City and postcode are appended after ", ", so "Hlavni
            ' 1", "Brno" and "60200" give "Hlavni 1, Brno, 60200". With an empty street, the city
            ' is appended to the earlier value of adr.
            adr = AdresarBindingSource.Current("UliceAdresar")
        End If

        If AdresarBindingSource.Current("MestoAdresar") = "" Then
        Else
            adr = adr & ", " & AdresarBindingSource.Current("MestoAdresar")
        End If

        If AdresarBindingSource.Current("PSCAdresar") = "" Then
        Else
            adr = adr & ", " & AdresarBindingSource.Current("PSCAdresar")
        End If

    End Sub

    ''' <summary>
    ''' Sets the four text variables to "" and the four numeric ones to 0, so later code starts from
    ''' empty values.
    ''' </summary>
    Sub NullPoradoveCisla()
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
End Class
