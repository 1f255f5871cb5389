' Fills form-level fields from the current rows of two binding sources so that other code can use
' a company header and a customer block. HlavickaFirmny reads the company record from
' InfoFyBindingSource, and ZakaznikAdresar reads the customer record from AdresarBindingSource.
' NullPoradoveCisla resets a set of text and numeric fields to empty and zero. The methods share
' state only through these form fields. Each must run after its binding source is positioned on
' the wanted row and before the fields are read.
Imports System.Data.SqlServerCe
Partial Public Class VaP
    Inherits System.Windows.Forms.Form

#Region "F"

#End Region

    ''' <summary>
    ''' Copies each column of the company row under InfoFyBindingSource's current position into its
    ''' matching Fy field. A database null becomes the literal text "Nothing" rather than an empty
    ''' string, so a missing value shows up visibly wherever the field is displayed.
    ''' </summary>
    Sub HlavickaFirmny()
        If InfoFyBindingSource.Current("Nazev") Is DBNull.Value = True Then
            FyNazev = "Nothing"
        Else
            FyNazev = InfoFyBindingSource.Current("Nazev")
        End If

        If InfoFyBindingSource.Current("Ulice") Is DBNull.Value = True Then
            FyUlice = "Nothing"
        Else
            FyUlice = InfoFyBindingSource.Current("Ulice")
        End If
        If InfoFyBindingSource.Current("Mesto") Is DBNull.Value = True Then
            FyMesto = "Nothing"
        Else
            FyMesto = InfoFyBindingSource.Current("Mesto")
        End If
        If InfoFyBindingSource.Current("PSC") Is DBNull.Value = True Then
            FyPsc = "Nothing"
        Else
            FyPsc = InfoFyBindingSource.Current("PSC")
        End If

        If InfoFyBindingSource.Current("ICO") Is DBNull.Value = True Then
            FyIco = "Nothing"
        Else
            FyIco = InfoFyBindingSource.Current("ICO")
        End If
        If InfoFyBindingSource.Current("DIC") Is DBNull.Value = True Then
            FyDic = "Nothing"
        Else
            FyDic = InfoFyBindingSource.Current("DIC")
        End If

        If InfoFyBindingSource.Current("Email") Is DBNull.Value = True Then
            FyEmail = "Nothing"
        Else
            FyEmail = InfoFyBindingSource.Current("Email")
        End If
        If InfoFyBindingSource.Current("Telefon") Is DBNull.Value = True Then
            FyTelefon = "Nothing"
        Else
            FyTelefon = InfoFyBindingSource.Current("Telefon")
        End If
        If InfoFyBindingSource.Current("Web") Is DBNull.Value = True Then
            FyWeb = "Nothing"
        Else
            FyWeb = InfoFyBindingSource.Current("Web")
        End If

        If InfoFyBindingSource.Current("Banka") Is DBNull.Value = True Then
            FyBanka = "Nothing"
        Else
            FyBanka = InfoFyBindingSource.Current("Banka")
        End If
        If InfoFyBindingSource.Current("Ucet") Is DBNull.Value = True Then
            FyUcet = "Nothing"
        Else
            FyUcet = InfoFyBindingSource.Current("Ucet")
        End If


        If InfoFyBindingSource.Current("KodBanky") Is DBNull.Value = True Then
            FyKodBanky = "Nothing"
        Else
            FyKodBanky = InfoFyBindingSource.Current("KodBanky")
        End If

        If InfoFyBindingSource.Current("SpisovaZnacka") Is DBNull.Value = True Then
            FySpisovaZnacka = "Nothing"
        Else
            FySpisovaZnacka = InfoFyBindingSource.Current("SpisovaZnacka")
        End If

        If InfoFyBindingSource.Current("Pobocka") Is DBNull.Value = True Then
            FyPobocka = "Nothing"
        Else
            FyPobocka = InfoFyBindingSource.Current("Pobocka")
        End If

        If InfoFyBindingSource.Current("UliceP") Is DBNull.Value = True Then
            FyUliceP = "Nothing"
        Else
            FyUliceP = InfoFyBindingSource.Current("UliceP")
        End If

        If InfoFyBindingSource.Current("MestoP") Is DBNull.Value = True Then
            FyMestoP = "Nothing"
        Else
            FyMestoP = InfoFyBindingSource.Current("MestoP")
        End If

        If InfoFyBindingSource.Current("PSCP") Is DBNull.Value = True Then
            FyPSCP = "Nothing"
        Else
            FyPSCP = InfoFyBindingSource.Current("PSCP")
        End If
        If InfoFyBindingSource.Current("ICP") Is DBNull.Value = True Then
            FyICP = "Nothing"
        Else
            FyICP = InfoFyBindingSource.Current("ICP")
        End If

        If InfoFyBindingSource.Current("Sidlo") Is DBNull.Value = True Then
            FySidlo = "Nothing"
        Else
            FySidlo = InfoFyBindingSource.Current("Sidlo")
        End If
    End Sub
    ''' <summary>
    ''' Jm is built as surname, a space, then first name. For example, surname Novak and first name
    ''' Jan give "Novak Jan", while an empty surname gives "Nothing Jan".
    ''' </summary>
    Sub ZakaznikAdresar()
        If AdresarBindingSource.Current("PrijmeniAdresar") = "" Then
            Jm = "Nothing"
        Else
            Jm = AdresarBindingSource.Current("PrijmeniAdresar")
        End If
        If AdresarBindingSource.Current("JmenoAdresar") = "" Then
        Else
            Jm = Jm & " " & AdresarBindingSource.Current("JmenoAdresar")
        End If

        ' Columns that are empty are not assigned, so cOP, OPV and adr keep whatever value an
        ' earlier call left in them.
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
            ' adr is joined with a comma and a space. For example, street A, city B and code 1
            ' give "A, B, 1".
            adr = AdresarBindingSource.Current("UliceAdresar")
        End If
        ' When the street is empty, the city is appended to the earlier value of adr rather than
        ' to a blank.
        If AdresarBindingSource.Current("MestoAdresar") = "" Then
        Else
            adr = adr & ", " & AdresarBindingSource.Current("MestoAdresar")
        End If
        If AdresarBindingSource.Current("PSCAdresar") = "" Then
            ' An empty postal code leaves the sub with adr holding only street and city. Because
            ' this is the last step, nothing else is skipped.
            Exit Sub
        Else
            adr = adr & ", " & AdresarBindingSource.Current("PSCAdresar")
        End If
    End Sub

    ''' <summary>
    ''' Clears the Pr and pPr text fields to empty strings and the dPr numeric fields to zero, so
    ''' code that fills them next starts from blank values.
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
