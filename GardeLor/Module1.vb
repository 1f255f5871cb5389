' Holds the program's shared state as public module fields, plus two small text utilities.
' castkaSlovy spells a whole amount from 0 to 999 999 in Czech words. It cuts digits out of
' cisloCastky through the shared textboxCastkaSlovy and hands each one to a helper that appends a
' word to slovy: KcSlovyDoDeseti, KcSlovyDoDeseti2, desitky, stovky, tisice or KcSlovyDoDvaceti.
' The helpers and castkaSlovy talk only through the globals JedineCislo, slovy and koruny, so
' cisloCastky must be set and slovy emptied before the call; the result is left in slovy and
' koruny. ciselnePole, DesetinnaCarka and DesetinnaCarka2 handle a '.' or ',' held in pismeno by
' writing into textboxNeutral.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports Ionic.Zip
Imports System.Windows
Imports System.Net.Mail

Module Module1

    ''' <summary>
    ''' Like PanelNeutral, txtBox, textboxCastkaSlovy and textboxNeutral, this control is created
    ''' when the module is first used and is not added to any form in this module.
    ''' </summary>
    Public textBOxLenght As New TextBox 'hlídá délku textu v editboxu


    ''' <summary>
    ''' Of the String, Integer, Double and Date fields declared here, the module's own procedures
    ''' touch only cisloCastky, JedineCislo, slovy, koruny, s, returnValue, pismeno and
    ''' CisloUniversal; every other field is just storage with its type's default value until
    ''' assigned.
    ''' </summary>
    Public demo, NahrataSlozka, PrevedeneZboziDoVaP, ZavritSluzby, adr2, vypisSlozek, zmenaDema As String
    Public FySpisovaZnacka As String
    Public dleZakona As String

    Public VyhledejPredmet As String
    Public VyhledavanyPredmet As String


    ''' <summary>
    ''' Integer identifiers start at 0 until assigned.
    ''' </summary>
    Public IDZastavarny As Integer
    Public IDAdresare As Integer
    Public IDAdresarePuvodni As Integer
    Public IDPokladny As Integer

    Public IDVaP As Integer
    Public IDMaloobchodu As Integer
    Public IDKomise As Integer

    Public Heslo, Opravneni, StavHesla, Uctuje As String

    'Moduly
    Public NastaveniVPD, NastaveniPPD As String

    'Pokladna
    Public PokladnaPoznamka As String
    Public EnablePokladna, VytisknoutDokladPokladna As String
    Public EnableGardeLor As String
    Public PokladnaTextEnable As String

    Public CastkaNaPokladne As Double
    Public PohybNaPokladne As Double
    ''' <summary>
    ''' Assigning Nothing to an Integer gives 0, so this starts exactly like any other Integer
    ''' field.
    ''' </summary>
    Public CisloPDPokladna As Integer = Nothing
    ''' <summary>
    ''' Nothing for a Date is its default value, midnight on 1 January of year 1 (Date.MinValue), so
    ''' an unset date can be recognised by comparing with Date.MinValue.
    ''' </summary>
    Public PokladnaDatum As Date = Nothing
    Public TypPokladna As String
    Public CisloSmlouvyPokladna As String
    Public PoznamkaPokladna As String
    Public StavPokladna As String

    Public PoznamkaPokladny As String


    'Zastavárna
    Public SmlouvaZastavarna, SmlouvaZastavarnaForm, RCZastavarna, RCZastavarnaForm, PrijmeniZastavarna, PredmetZastavarna, StavZastavarna, StavZastavarnaDetail, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna As String
    Public RyzostZlata, PridanaPoznakaZastavy, PridanaPoznakaZastavy2 As String 'Ryzost Zlata ->        PridanaPoznak -> Za
    Public SkupinaZas, GramuZlata, DnuZastavyDetail, SmlouvaCisloZasDetail As Integer
    Public IDAdresareZapis As Integer
    Public NahledZastavy, NovaZastava, KopieZastavy, StavSmlouvyZastavarny, ZruseniSmlZastavarny As String
    Public ZavriZastavarnu As String
    Public TelefonZas As String
    Public DatumZastavarna1 As Date
    Public DatumZastavarna2 As Date
    Public KcZaGramZlata As Double
    Public DoporucenyProdejVypocet As Double
    Public ReklamacniLhuta As Double
    Public prCastkaP As Double

    Public ProdlAutoJe As String
    Public FyPobocka, FyUliceP, FyMestoP, FyPSCP, FyICP, FySidlo As String


    'Výkup a prodej
    Public SmlouvaVaP, DokladVaPForm, SmlouvaVaPForm, RCVaP, RCVaPForm, PrijmeniVaP, PredmetVaP, StavVaP, StavVaPDetail, UctujeVaP, VIPVaP, SkupinyVaP As String
    Public RyzostZlataVaP, PridanaPoznakaVaP, PridanaPoznakaVaP2 As String 'Ryzost Zlata ->        PridanaPoznak -> Va
    Public SkupinaVaP, GramuZlataVaP, DnuVaPDetail, SmlouvaCisloVaPDetail, DokladCisloVaPDetail As Integer
    Public NahledVaP, NovaVaP, KopieVaP, StavSmlouvyVaP, ZruseniSmlVaP, ZavriVaP, ProdejVaP, ProdejVaPBezN As String
    Public ReklamaceVaP As String
    Public VraceniMajiteli As String
    Public SmlouvaVaPVracena As String
    Public DatumVaP1, DatumVaP2 As Date
    Public KcZaGramZlataVaP As Double
    Public DoporucenyProdejVypocetVaP As Double
    Public HrubyZisk As Double

    'Komise
    Public SmlouvaKomise, DokladKomiseForm, SmlouvaKomiseForm, RCKomise, RCKomiseForm, PrijmeniKomise, PredmetKomise, StavKomise, StavKomiseDetail, UctujeKomise, VIPKomise, SkupinyKomise As String
    Public RyzostZlataKomise, PridanaPoznakaKomise, PridanaPoznakaKomise2 As String 'Ryzost Zlata ->        PridanaPoznak -> Kom
    Public SkupinaKomise, GramuZlataKomise, DnuKomiseDetail, SmlouvaCisloKomiseDetail, DokladCisloKomiseDetail As Integer
    Public NahledKomise, NovaKomise, KopieKomise, StavSmlouvyKomise, ZruseniSmlKomise, ZavriKomise, ProdejKomise, ReklamaceKomise As String
    Public VraceniMajiteliKomise As String
    Public SmlouvaKomiseVracena As String
    Public VyplaceniKomise As String
    Public DatumKomise1, DatumKomise2 As Date
    Public KcZaGramZlataKomise As Double
    Public DoporucenyProdejVypocetKomise As Double
    Public ProvizeKomise As Double
    Public MinPoplatekKomise As Double
    Public VraceniPenezKomPr As Double 'Vrací se celá Cena, tak jak je napsaná ve smlouvě
    Public VraceniPenezKom As Double 'Vrací se cena snížená o Provize


    'MALOOBCHOD
    Public NovyPredmetMal, NovyFakturaMal As String
    Public fillMal, StavMal, SkupinaMal, PredmetMal, DokladMal, EanMal As String
    Public IDMalZrusit As Integer
    Public IDMalJe As Integer
    Public IDSkupinaJe As Integer
    Public IDDOdavateleFiltr As Integer
    Public NactiNahledMaloobchodu, NactiNahledMaloobchodu2, NovyZaznamMaloobchodu As String
    Public ZavritMaloobchdSoupis As String
    Public NalezenoID As String
    Public DodavatelMalJe As String
    Public SkupinaMalJe As String
    Public ZrusitAkciMal As String
    Public SklademPredmet, SklademStav As String
    Public NeupravovatMal As String


    'netřeba
    Public PanelNeutral As New Panel()
    Public txtBox As New TextBox()
    Public RC, Prijmeni, OPVydal, bodAno, Jm, adr, cOP, OPV As String
    Public bod As Integer

    ''' <summary>
    ''' None of these fonts is created here, so each is Nothing until assigned.
    ''' </summary>
    Public tableFont As Font
    Public TitleFont As System.Drawing.Font
    Public TitleFont02 As System.Drawing.Font
    Public TitleFont01 As System.Drawing.Font
    Public TitleFont03 As System.Drawing.Font
    Public TitleFont04 As System.Drawing.Font
    Public TitleFont05 As System.Drawing.Font
    Public x1, x2, x3, x4, x5, x6, x7, x8, x9, x10, x11 As Integer
    Public y As Integer
    Public YLine As Integer
    Public Yc As Integer
    Public lines As Integer
    Public Line As Integer
    'Print
    Public x00, x01, x02, x03, x04 As Integer
    Public x1a, x2a, x3a, x4a, x5a, x6a, x7a, x8a, x9a, x10a, x11a, x12a As Integer
    Public w0, w1, w2, w3, w4, w5, w6, w7, w8, w9, w10 As Integer
    Public WP1 As Integer
    Public pageWidth, pageHeight As Integer
    Public pageNo As Integer

    Public FyNazev, FyUlice, FyMesto, FyPsc, FyIco, FyDic, FyEmail, FyTelefon, FyWeb, FyBanka, FyUcet, FyKodBanky As String

    'Převod čísla to slov
    Public a, b, c, d, e, f, g, h As String

    Public R, R1, R2, R3 As RectangleF

    'Rušení zboží
    Public ZruseniZboziStav As String
    Public ZruseniZbozi As String
    Public ProvestZruseni As String 'ProvestZruseniZastavarny
    Public textZruseni As String

    Public reklamaceDatumProdej As Date


    Public NastaveniUzU As String
    Public NastaveniOPVydal As String
    ''' <summary>
    ''' Whole-day counts, percentages and ratings are Integer, while fees, minimums and per-gram
    ''' prices are Double so they can carry decimals.
    ''' </summary>
    Public PocetDnuZastavy As Integer
    Public ProcentDnuZastavy As Integer
    Public PocetDnuNastaveni As Integer
    Public reklamceDnu As Integer
    Public NastaveniPoplatek As Double
    Public NastaveniMinimalniPoplatek As Double
    Public NastaveniMaxZaZlato As Double
    Public NastaveniZaStribro As Double
    Public NastaveniZaZlato As Double
    Public NastaveniZlatoZlomky As Double
    Public NastaveniZlatoProdej As Double 'doporučený prodej
    Public NastaveniZlatoVaP As Double
    Public NastaveniStribroVaP As Double
    Public ProcentVypocet As Double
    Public Hodnoceni1 As Integer
    Public Hodnoceni2 As Integer
    Public Hodnoceni3 As Integer
    Public Hodnoceni4 As Integer
    Public Hodnoceni5 As Integer
    Public Hodnoceni6 As Integer
    Public Hodnoceni7 As Integer
    'Převod čísla to slov
    Public JedineCislo, cisloCastky, slovy, koruny, pr2 As String
    Public lench As Integer
    ''' <summary>
    ''' ciselnePole reads s as the text it tries to parse.
    ''' </summary>
    Public s, ch As String
    ''' <summary>
    ''' DesetinnaCarka searches CisloUniversal for an existing '.' or ',' and treats pismeno as the
    ''' single character being handled.
    ''' </summary>
    Public CisloUniversal As String
    Public pismeno As String
    ''' <summary>
    ''' Set by ciselnePole to the result of Double.TryParse, so the outcome stays readable after the
    ''' call.
    ''' </summary>
    Public returnValue As Boolean

    ''' <summary>
    ''' castkaSlovy loads cisloCastky into this box and reads digits back through Select and
    ''' SelectedText.
    ''' </summary>
    Public textboxCastkaSlovy As New TextBox()
    ''' <summary>
    ''' DesetinnaCarka and DesetinnaCarka2 write separators into this box at its current selection,
    ''' replacing any selected text.
    ''' </summary>
    Public textboxNeutral As New TextBox() 'Norder

    'Reklamace
    Public JmenoRekl, AdresaRekl, TelefonRekl, PoznamkaRekl, celkovaPoznamka, TypReklamace As String
    Public ReklamovatVaP As String
    Public ReklamovatKomise As String
    Public textReklamace As String
    Public LhutaDnuReklamace As Integer
    ''' <summary>
    ''' Appends the word for a units digit 1–9 held in JedineCislo, capitalised when slovy is still
    ''' empty and joined without a space otherwise. For example, 3 gives "Tři" on empty slovy and
    ''' "Třicettři" after "Třicet". For 0 it writes no word and sets koruny to " Kč", which
    ''' castkaSlovy later overwrites with "~Kč". Any other value, such as 15, leaves both untouched.
    ''' </summary>
    Public Sub KcSlovyDoDeseti()

        ' JedineCislo is a String, so each comparison converts it to a number; the text "3"
        ' produced from Val compares equal to 3.
        If JedineCislo = 0 Then
            koruny = " Kč"

        ElseIf JedineCislo = 1 Then
            If slovy = "" Then
                slovy = "Jedna"
            Else
                slovy = slovy & "jedna"
            End If
        ElseIf JedineCislo = 2 Then
            If slovy = "" Then
                slovy = "Dvě"

            Else
                slovy = slovy & "dvě"
            End If
        ElseIf JedineCislo = 3 Then
            If slovy = "" Then
                slovy = "Tři"
            Else
                slovy = slovy & "tři"
            End If
        ElseIf JedineCislo = 4 Then
            If slovy = "" Then
                slovy = "Čtyři"
            Else
                slovy = slovy & "čtyři"
            End If
        ElseIf JedineCislo = 5 Then
            If slovy = "" Then
                slovy = "Pět"
            Else
                slovy = slovy & "pět"
            End If
        ElseIf JedineCislo = 6 Then
            If slovy = "" Then
                slovy = "Šest"
            Else
                slovy = slovy & "šest"
            End If
        ElseIf JedineCislo = 7 Then
            If slovy = "" Then
                slovy = "Sedm"
            Else
                slovy = slovy & "sedm"
            End If
        ElseIf JedineCislo = 8 Then
            If slovy = "" Then
                slovy = "Osm"
            Else
                slovy = slovy & "osm"
            End If
        ElseIf JedineCislo = 9 Then
            If slovy = "" Then
                slovy = "Devět"
            Else
                slovy = slovy & "devět"
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Same digit mapping, but for the units digit of the thousands in a five- or six-digit amount,
    ''' so the word carries the thousands suffix: 1 gives "jednatisíc", 2 "dvatisíce", 0 just
    ''' "tisíc". On empty slovy only the bare capitalised digit word is written, but castkaSlovy
    ''' calls it right after a desitky or stovky call for the leading digit. For 10 000, slovy
    ''' already holds "Deset" and becomes "Desettisíc". A 0 also sets koruny to " Kč".
    ''' </summary>
    Public Sub KcSlovyDoDeseti2()

        If JedineCislo = 0 Then
            If slovy = "" Then
                slovy = "tisíc"
            Else
                slovy = slovy & "tisíc"
            End If
            koruny = " Kč"

        ElseIf JedineCislo = 1 Then
            If slovy = "" Then
                slovy = "Jedna"
            Else
                slovy = slovy & "jednatisíc"
            End If
        ElseIf JedineCislo = 2 Then
            If slovy = "" Then
                slovy = "Dvě"

            Else
                slovy = slovy & "dvatisíce"
            End If
        ElseIf JedineCislo = 3 Then
            If slovy = "" Then
                slovy = "Tři"
            Else
                slovy = slovy & "třitisíc"
            End If
        ElseIf JedineCislo = 4 Then
            If slovy = "" Then
                slovy = "Čtyři"
            Else
                slovy = slovy & "čtyřitisíc"
            End If
        ElseIf JedineCislo = 5 Then
            If slovy = "" Then
                slovy = "Pět"
            Else
                slovy = slovy & "pěttisíc"
            End If
        ElseIf JedineCislo = 6 Then
            If slovy = "" Then
                slovy = "Šest"
            Else
                slovy = slovy & "šesttisíc"
            End If
        ElseIf JedineCislo = 7 Then
            If slovy = "" Then
                slovy = "Sedm"
            Else
                slovy = slovy & "sedmtisíc"
            End If
        ElseIf JedineCislo = 8 Then
            If slovy = "" Then
                slovy = "Osm"
            Else
                slovy = slovy & "osmtisíc"
            End If
        ElseIf JedineCislo = 9 Then
            If slovy = "" Then
                slovy = "Devět"
            Else
                slovy = slovy & "devěttisíc"
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Appends the tens word for a single digit 1–9, for example 4 gives "čtyřicet". 0 or any
    ''' two-digit value adds nothing, so when castkaSlovy passes a whole value such as 15 here, only
    ''' the following KcSlovyDoDvaceti call adds a word.
    ''' </summary>
    Public Sub desitky()
        If JedineCislo = 1 Then
            If slovy = "" Then
                slovy = "Deset"
            Else
                slovy = slovy & "deset"
            End If
        ElseIf JedineCislo = 2 Then
            If slovy = "" Then
                slovy = "Dvacet"
            Else
                slovy = slovy & "dvacet"
            End If
        ElseIf JedineCislo = 3 Then
            If slovy = "" Then
                slovy = "Třicet"
            Else
                slovy = slovy & "třicet"
            End If
        ElseIf JedineCislo = 4 Then
            If slovy = "" Then
                slovy = "Čtyřicet"
            Else
                slovy = slovy & "čtyřicet"
            End If
        ElseIf JedineCislo = 5 Then
            If slovy = "" Then
                slovy = "Padesát"
            Else
                slovy = slovy & "padesát"
            End If
        ElseIf JedineCislo = 6 Then
            If slovy = "" Then
                slovy = "Šedesát"
            Else
                slovy = slovy & "šedesát"
            End If
        ElseIf JedineCislo = 7 Then
            If slovy = "" Then
                slovy = "Sedmdesát"
            Else
                slovy = slovy & "sedmdesát"
            End If
        ElseIf JedineCislo = 8 Then
            If slovy = "" Then
                slovy = "Osmdesát"
            Else
                slovy = slovy & "osmdesát"
            End If
        ElseIf JedineCislo = 9 Then
            If slovy = "" Then
                slovy = "Devadesát"
            Else
                slovy = slovy & "devadesát"
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Appends the hundreds word for a digit 1–9: 2 gives "dvěstě", 5 gives "pětset". 0 adds
    ''' nothing, which is how the zero hundreds digit in 12 005 is skipped.
    ''' </summary>
    Public Sub stovky()
        If JedineCislo = 1 Then
            If slovy = "" Then
                slovy = "Jednosto"
            Else
                slovy = slovy & "jednosto"
            End If
        ElseIf JedineCislo = 2 Then
            If slovy = "" Then
                slovy = "Dvěstě"
            Else
                slovy = slovy & "dvěstě"
            End If
        ElseIf JedineCislo = 3 Then
            If slovy = "" Then
                slovy = "Třista"
            Else
                slovy = slovy & "třista"
            End If
        ElseIf JedineCislo = 4 Then
            If slovy = "" Then
                slovy = "Čtyřista"
            Else
                slovy = slovy & "čtyřista"
            End If
        ElseIf JedineCislo = 5 Then
            If slovy = "" Then
                slovy = "Pětset"
            Else
                slovy = slovy & "pětset"
            End If
        ElseIf JedineCislo = 6 Then
            If slovy = "" Then
                slovy = "Šestset"
            Else
                slovy = slovy & "šestset"
            End If
        ElseIf JedineCislo = 7 Then
            If slovy = "" Then
                slovy = "Sedmset"
            Else
                slovy = slovy & "sedmset"
            End If
        ElseIf JedineCislo = 8 Then
            If slovy = "" Then
                slovy = "Osmset"
            Else
                slovy = slovy & "osmset"
            End If
        ElseIf JedineCislo = 9 Then
            If slovy = "" Then
                slovy = "Devětset"
            Else
                slovy = slovy & "devětset"
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Appends the word for the leading digit of a four-digit amount with the matching Czech plural
    ''' of tisíc: 1 gives "Jedentisíc", 2–4 end in "tisíce", 5–9 end in "tisíc", and 0 adds nothing.
    ''' </summary>
    Public Sub tisice()
        If JedineCislo = 1 Then
            If slovy = "" Then
                slovy = "Jedentisíc"
            Else
                slovy = slovy & "jedentisíc"
            End If
        ElseIf JedineCislo = 2 Then
            If slovy = "" Then
                slovy = "Dvatisíce"
            Else
                slovy = slovy & "dvatisíce"
            End If
        ElseIf JedineCislo = 3 Then
            If slovy = "" Then
                slovy = "Třitisíce"
            Else
                slovy = slovy & "třitisíce"
            End If
        ElseIf JedineCislo = 4 Then
            If slovy = "" Then
                slovy = "Čtyřitisíce"
            Else
                slovy = slovy & "čtyřitisíce"
            End If
        ElseIf JedineCislo = 5 Then
            If slovy = "" Then
                slovy = "Pěttisíc"
            Else
                slovy = slovy & "pěttisíc"
            End If
        ElseIf JedineCislo = 6 Then
            If slovy = "" Then
                slovy = "Šesttisíc"
            Else
                slovy = slovy & "šesttisíc"
            End If
        ElseIf JedineCislo = 7 Then
            If slovy = "" Then
                slovy = "Sedmtisíc"
            Else
                slovy = slovy & "sedmtisíc"
            End If
        ElseIf JedineCislo = 8 Then
            If slovy = "" Then
                slovy = "Osmtisíc"
            Else
                slovy = slovy & "osmtisíc"
            End If
        ElseIf JedineCislo = 9 Then
            If slovy = "" Then
                slovy = "Devěttisíc"
            Else
                slovy = slovy & "devěttisíc"
            End If
        Else

        End If
    End Sub

    ''' <summary>
    ''' Appends the word for a whole value 11–20 in JedineCislo, for example 13 gives "třináct". 10
    ''' is not handled here; castkaSlovy gets it from desitky with digit 1. Any other value adds
    ''' nothing.
    ''' </summary>
    Public Sub KcSlovyDoDvaceti()

        If JedineCislo = 11 Then
            If slovy = "" Then
                slovy = "Jedenáct"
            Else
                slovy = slovy & "jedenáct"
            End If
        ElseIf JedineCislo = 12 Then
            If slovy = "" Then
                slovy = "Dvanáct"
            Else
                slovy = slovy & "dvanáct"
            End If
        ElseIf JedineCislo = 13 Then
            If slovy = "" Then
                slovy = "Třináct"
            Else
                slovy = slovy & "třináct"
            End If
        ElseIf JedineCislo = 14 Then
            If slovy = "" Then
                slovy = "Čtrnáct"
            Else
                slovy = slovy & "čtrnáct"
            End If
        ElseIf JedineCislo = 15 Then
            If slovy = "" Then
                slovy = "Patnáct"
            Else
                slovy = slovy & "patnáct"
            End If
        ElseIf JedineCislo = 16 Then
            If slovy = "" Then
                slovy = "Šestnáct"
            Else
                slovy = slovy & "šestnáct"
            End If
        ElseIf JedineCislo = 17 Then
            If slovy = "" Then
                slovy = "Sedmnáct"
            Else
                slovy = slovy & "sedmnáct"
            End If
        ElseIf JedineCislo = 18 Then
            If slovy = "" Then
                slovy = "Osmnáct"
            Else
                slovy = slovy & "osmnáct"
            End If
        ElseIf JedineCislo = 19 Then
            If slovy = "" Then
                slovy = "Devatenáct"
            Else
                slovy = slovy & "devatenáct"
            End If
        ElseIf JedineCislo = 20 Then
            If slovy = "" Then
                slovy = "Dvacet"
            Else
                slovy = slovy & "dvacet"
            End If
        Else

        End If
    End Sub


    ''' <summary>
    ''' Spells the whole amount in cisloCastky into slovy and sets koruny to "~Kč". The magnitude
    ''' picks a branch. In each branch, txtBox.Select(start, length) with SelectedText cuts digits
    ''' out by position, Val turns them into a number, and that number is stored in JedineCislo
    ''' before the matching helper appends its word. Nothing here clears slovy, so the caller must
    ''' empty it first. Amounts of a million or more fall through with slovy unchanged.
    ''' </summary>
    Public Sub castkaSlovy()

        ' txtBox now points at the shared textboxCastkaSlovy; the box created at declaration is no
        ' longer used after this.
        txtBox = textboxCastkaSlovy
        ' Digit positions below count from the first character of this text, and a Select whose
        ' length reaches past the end stops at the last character.
        txtBox.Text = cisloCastky


        ' Single digits and 10: 7 gives "Sedm", 10 reads its first digit 1 so desitky gives
        ' "Deset", and 0 adds no word.
        If cisloCastky < 11 Then
            txtBox.Select(0, 1)
            JedineCislo = Val(txtBox.SelectedText)

            If cisloCastky = 10 Then
                desitky()
            Else
                KcSlovyDoDeseti()
            End If
        ElseIf cisloCastky < 21 Then
            ' 11–20 are read as one two-digit value, so 14 becomes "Čtrnáct" through
            ' KcSlovyDoDvaceti.
            txtBox.Select(0, 2)
            JedineCislo = Val(txtBox.SelectedText)
            KcSlovyDoDvaceti()
            If cisloCastky = 20 Then
                desitky()

            End If
        ElseIf cisloCastky < 100 Then
            ' 21–99 take the tens word from the first digit and the units word from the second: 57
            ' gives "Padesátsedm", and for 50 the 0 adds no word.
            txtBox.Select(0, 1)
            JedineCislo = Val(txtBox.SelectedText)
            desitky()
            txtBox.Select(1, 2)
            JedineCislo = Val(txtBox.SelectedText)
            KcSlovyDoDeseti()
        ElseIf cisloCastky < 1000 Then
            ' Three digits: the hundreds digit is spelt first, then the last two digits read as
            ' one number decide how the rest is spelt.
            txtBox.Select(0, 1)
            JedineCislo = Val(txtBox.SelectedText)
            stovky()
            txtBox.Select(1, 3)
            JedineCislo = Val(txtBox.SelectedText)

            ' Tail 00–10: 305 gives "Třistapět", 310 gives "Třistadeset", 300 stops at "Třista".
            If JedineCislo < 11 Then
                If JedineCislo = 10 Then
                    txtBox.Select(1, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                Else
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)

                    If JedineCislo = 0 Then
                        'nevypiseme
                    Else
                        KcSlovyDoDeseti()
                    End If
                End If
            Else
                txtBox.Select(1, 3)
                JedineCislo = Val(txtBox.SelectedText)

                ' Tail 11–20 goes whole to KcSlovyDoDvaceti, so 315 gives "Třistapatnáct"; a tail
                ' of exactly 20 is spelt from its tens digit as "dvacet".
                If JedineCislo < 21 Then
                    If JedineCislo = 20 Then
                        txtBox.Select(1, 1)
                        JedineCislo = Val(txtBox.SelectedText)
                        desitky()
                    Else
                        KcSlovyDoDvaceti()
                    End If
                ElseIf JedineCislo = 30 Or 40 Or 50 Or 60 Or 70 Or 80 Or 90 Then
                    txtBox.Select(1, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)

                    If JedineCislo = 0 Then
                        'nevypiseme
                    Else
                        KcSlovyDoDeseti()
                    End If
                Else
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)

                    If JedineCislo = 0 Then
                        'nevypiseme
                    Else
                        KcSlovyDoDeseti()
                    End If
                End If
            End If
        ElseIf cisloCastky < 10000 Then
            ' Four digits: tisice spells the leading digit with its plural of tisíc, and stovky is
            ' skipped when the hundreds digit is 0.
            txtBox.Select(0, 1)
            JedineCislo = Val(txtBox.SelectedText)
            tisice()
            txtBox.Select(1, 1)
            JedineCislo = Val(txtBox.SelectedText)

            If JedineCislo = 0 Then
            Else
                stovky()
            End If

            txtBox.Select(2, 3)
            JedineCislo = Val(txtBox.SelectedText)

            ' Tail up to 10 is spelt digit by digit, so 2005 gives "Dvatisícepět" and 2010 gives
            ' "Dvatisícedeset".
            If JedineCislo < 11 Then
                txtBox.Select(2, 1)
                JedineCislo = Val(txtBox.SelectedText)
                desitky()
                txtBox.Select(3, 1)
                JedineCislo = Val(txtBox.SelectedText)
                If JedineCislo = 0 Then
                Else
                    KcSlovyDoDeseti()
                End If
            Else
                ' For 11–20 desitky adds nothing, so 1215 gives "Jedentisícdvěstěpatnáct" from
                ' KcSlovyDoDvaceti alone.
                If JedineCislo < 21 Then
                    desitky()

                    If JedineCislo = 0 Then

                    Else
                        KcSlovyDoDvaceti()
                    End If
                ElseIf JedineCislo = 30 And 40 And 50 And 60 And 70 And 80 And 90 Then
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                    txtBox.Select(3, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                Else
                    ' Other tails are spelt tens then units, so 1234 ends in "třicetčtyři" and
                    ' 1230 in "třicet".
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                    txtBox.Select(3, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    If JedineCislo = 0 Then
                    Else
                        KcSlovyDoDeseti()
                    End If
                End If
            End If

        ElseIf cisloCastky < 100000 Then
            ' Five digits: the first two digits form the thousands number, for example 10 000
            ' gives "Desettisíc" via desitky and then KcSlovyDoDeseti2 with a 0 units digit.
            txtBox.Select(0, 2)
            JedineCislo = Val(txtBox.SelectedText)
            If JedineCislo < 11 Then
                txtBox.Select(0, 1)
                JedineCislo = Val(txtBox.SelectedText)
                desitky()
                txtBox.Select(1, 1)
                JedineCislo = Val(txtBox.SelectedText)
                KcSlovyDoDeseti2()
            ElseIf JedineCislo < 21 Then
                ' 12 000 gives "Dvanácttisíc": desitky ignores 12, KcSlovyDoDvaceti writes
                ' "dvanáct", and the suffix is appended directly.
                desitky()
                If JedineCislo = 0 Then

                Else
                    KcSlovyDoDvaceti()
                    slovy = slovy & "tisíc"
                End If
            ElseIf JedineCislo = 30 And 40 And 50 And 60 And 70 And 80 And 90 Then
                txtBox.Select(0, 1)
                JedineCislo = Val(txtBox.SelectedText)
                desitky()
                txtBox.Select(1, 1)
                JedineCislo = Val(txtBox.SelectedText)
            Else
                ' Other thousands numbers are tens then units with the suffix: 40 000 gives
                ' "Čtyřicettisíc", 25 000 gives "Dvacetpěttisíc".
                txtBox.Select(0, 1)
                JedineCislo = Val(txtBox.SelectedText)
                desitky()
                txtBox.Select(1, 1)
                JedineCislo = Val(txtBox.SelectedText)

                If JedineCislo = 0 Then
                    slovy = slovy & "tisíc"
                Else
                    KcSlovyDoDeseti2()
                End If
            End If

            ' Hundreds digit of the lower three; stovky adds nothing for 0.
            txtBox.Select(2, 1)
            JedineCislo = Val(txtBox.SelectedText)
            stovky()

            txtBox.Select(3, 4)
            JedineCislo = Val(txtBox.SelectedText)

            ' The last two digits follow the same tens-and-units rules as the four-digit branch,
            ' read from position 3 instead of 2.
            If JedineCislo < 11 Then
                txtBox.Select(3, 1)
                JedineCislo = Val(txtBox.SelectedText)
                desitky()

                txtBox.Select(4, 1)
                JedineCislo = Val(txtBox.SelectedText)

                If JedineCislo = 0 Then

                Else
                    KcSlovyDoDeseti()
                End If

            ElseIf JedineCislo < 21 Then
                desitky()
                If JedineCislo = 0 Then

                Else
                    KcSlovyDoDvaceti()
                End If
            ElseIf JedineCislo = 30 And 40 And 50 And 60 And 70 And 80 And 90 Then
                txtBox.Select(3, 1)
                JedineCislo = Val(txtBox.SelectedText)
                desitky()
                txtBox.Select(4, 1)
                JedineCislo = Val(txtBox.SelectedText)
            Else

                txtBox.Select(3, 1)
                JedineCislo = Val(txtBox.SelectedText)
                desitky()
                txtBox.Select(4, 1)
                JedineCislo = Val(txtBox.SelectedText)

                If JedineCislo = 0 Then

                Else
                    KcSlovyDoDeseti()
                End If
            End If
        ElseIf cisloCastky < 1000000 Then
            ' Six digits: the hundreds-of-thousands digit comes first, then positions 1–2 form the
            ' rest of the thousands number, which in every path ends in a form of "tisíc".
            txtBox.Select(0, 1)
            JedineCislo = Val(txtBox.SelectedText)
            stovky()
            txtBox.Select(1, 2)
            JedineCislo = Val(txtBox.SelectedText)

            ' Thousands tail up to 10: 105 000 gives "Jednostopěttisíc" and 100 000 gives
            ' "Jednostotisíc".
            If JedineCislo < 11 Then
                If JedineCislo = 10 Then
                    txtBox.Select(1, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                    slovy = slovy & "tisíc"
                Else
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)

                    If JedineCislo = 0 Then
                        'nevypiseme
                        slovy = slovy & "tisíc"
                    Else
                        KcSlovyDoDeseti2()
                    End If
                End If
            Else
                If JedineCislo < 21 Then
                    ' 11–20 thousands: 120 000 gives "Jednostodvacettisíc"; the check below still
                    ' sees 20, for which KcSlovyDoDeseti adds nothing before "tisíc".
                    desitky()
                    If JedineCislo = 0 Then

                    Else
                        KcSlovyDoDvaceti()
                    End If
                ElseIf JedineCislo = 30 And 40 And 50 And 60 And 70 And 80 And 90 Then
                    txtBox.Select(1, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                Else
                    ' 21–99 thousands are tens then units, and the units digit left in JedineCislo
                    ' drives the check below, so 145 000 gives "Jednostočtyřicetpěttisíc".
                    txtBox.Select(1, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                    txtBox.Select(2, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                End If

                ' "tisíc" is appended here; the units word is added only when the units digit of
                ' the thousands group is not zero.
                If JedineCislo = 0 Then
                    slovy = slovy & "tisíc"
                Else
                    KcSlovyDoDeseti()
                    slovy = slovy & "tisíc"
                End If
            End If

            ' Lower three digits: the hundreds digit at position 3, then positions 4–5 as a
            ' two-digit tail.
            txtBox.Select(3, 1)
            JedineCislo = Val(txtBox.SelectedText)
            stovky()

            txtBox.Select(4, 4)
            JedineCislo = Val(txtBox.SelectedText)

            ' Tail rules match the three-digit branch: 10 from its tens digit, 01–09 from the
            ' units digit, and 00 adds nothing.
            If JedineCislo < 11 Then
                If JedineCislo = 10 Then
                    txtBox.Select(4, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                Else
                    txtBox.Select(5, 1)
                    JedineCislo = Val(txtBox.SelectedText)

                    If JedineCislo = 0 Then
                        'nevypiseme
                    Else
                        KcSlovyDoDeseti()
                    End If
                End If
            Else
                ' 11–20 go whole to KcSlovyDoDvaceti; 21–99 are tens then units, so 100 234 gives
                ' "Jednostotisícdvěstětřicetčtyři".
                If JedineCislo < 21 Then
                    KcSlovyDoDvaceti()
                Else
                    txtBox.Select(4, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    desitky()
                    txtBox.Select(5, 1)
                    JedineCislo = Val(txtBox.SelectedText)
                    If JedineCislo = 0 Then
                        'nevypiseme
                    Else
                        KcSlovyDoDeseti()
                    End If
                End If
            End If
        Else

        End If
        ' Runs on every call and overrides any " Kč" a digit helper wrote, so after castkaSlovy
        ' koruny is always "~Kč".
        koruny = "~Kč"
    End Sub


#Region "Textové pole"
    ''' <summary>
    ''' Tries to read s as a Double with Double.TryParse, which follows the current culture's number
    ''' format. The parsed number is discarded and only the success flag is kept in returnValue.
    ''' DesetinnaCarka runs only when s fails to parse.
    ''' </summary>
    Public Sub ciselnePole()
        Dim cislo As Double
        returnValue = Double.TryParse(s, cislo)

        If returnValue = False Then
            Call DesetinnaCarka()
        Else

        End If
    End Sub
#End Region


    ''' <summary>
    ''' When pismeno is '.' or ',' and CisloUniversal contains neither character, writes a comma
    ''' into textboxNeutral at its current selection, so both keys produce the same separator. If
    ''' either separator is already present, or pismeno is any other character, the box is left
    ''' unchanged.
    ''' </summary>
    Public Sub DesetinnaCarka()
        If pismeno = "." Then 'DesetinnaCarka
            If CisloUniversal.Contains(".") Then
            ElseIf CisloUniversal.Contains(",") Then
            Else
                Select Case pismeno
                    Case (".").ToString
                        textboxNeutral.SelectedText = ","
                    Case Else
                        textboxNeutral.SelectedText = pismeno
                End Select
            End If
        ElseIf pismeno = "," Then
            If CisloUniversal.Contains(".") Then
            ElseIf CisloUniversal.Contains(",") Then
            Else
                Select Case pismeno
                    Case (",").ToString
                        textboxNeutral.SelectedText = ","
                    Case Else
                        textboxNeutral.SelectedText = pismeno
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes a '.' into textboxNeutral whenever pismeno is '.'. It does not check for an existing
    ''' separator and does not turn the dot into a comma; any other character is ignored.
    ''' </summary>
    Public Sub DesetinnaCarka2() 'jen pro text u ceny
        If pismeno = "." Then
            textboxNeutral.SelectedText = pismeno
        End If
    End Sub

End Module
