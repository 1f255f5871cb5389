''' <summary>
''' Holds the application's shared state as public Shared fields and fills them from the data layer
''' in spojeni and from the current rows of binding sources on the Nastaveni and PokladnaNova forms.
''' Each loader reads its source right after the spojeni call that loads it, except ZakaznikAdresar,
''' which reads whatever rows spojeni.AdapterAdresar already holds. Settings loaders replace
''' database nulls with defaults (0, "NE" or the literal text "Nothing"), and two of them also copy
''' values into eet_class. The pawnshop part works as a pair: ZPromenneSmlouvy loads one contract
''' and calls NactiPromennePolozkyZastavarny for each item row, which overwrites the item fields and
''' adds to the amount totals, then derives day counts from the dates read. Because every field is
''' Shared, each loader overwrites values other code may still read; for example, Prihlasen is
''' written by both NactiPromenneNastaveni and NactiPromennePokladny.
''' </summary>
Public Class promenne

    ''' <summary>
    ''' Set by NactiPromenneNastaveni to one more than the stored counter, so a stored 41 gives 42;
    ''' a null counter leaves 0, not 1.
    ''' </summary>
    Public Shared PPD As Integer
    Public Shared VPD As Integer
    Public Shared NaPokladne As Double, DnesniDatum As Date
    Public Shared Prihlasen, StavPokladny As String

    Public Shared DPHvProcentech As Integer
    Public Shared CisloPoklZarizeni, CisloProvozovnyEET, EET, PlatciDPH, RezimUctovani As String
    Public Shared AutoProdluzovani As String


    ''' <summary>
    ''' Filled by NacteniNastaveni; a null setting becomes 0. StribroVaP is read from the
    ''' VStribroProdejNastaveni column and ZlatoVaP from VZlatoVykupNastaveni.
    ''' </summary>
    Public Shared MinimalniPoplatekZastavy, ZlatoZlomky, MaxZaZlato, Stribro, Zlato, ZlatoProdej, ZlatoVaP, StribroVaP As Double
    Public Shared ZtrataSmlouvy As Double
    Public Shared UrokZUroku, VIP As String
    ''' <summary>
    ''' Computed like PPD: the stored ZSmlouvaNastaveni plus one, or 0 when that value is null.
    ''' </summary>
    Public Shared nCisloZastavniSmlouvy As Integer
    Public Shared ProcentUroku As Integer
    Public Shared IdPokladny As Integer
    Public Shared CisloSmlouvyPokladny, CisloDokladuPokladna, PoznamkaPokladny As String
    Public Shared PohybNaPokladne As Double
    Public Shared DatumVystaveniPd As Date

    Public Shared FyNazev, FyUlice, FyMesto, FyPsc, FyIco, FyDic, FyEmail, FyTelefon, FyWeb, FyBanka, FyUcet, FyKodBanky, FySpisovaZnacka, FyPobocka, FyUliceP, FyMestoP, FyPSCP, FyICP, FySidlo As String


    Public Shared vIdVaP As Integer
    Public Shared vStav, vVraceniDoZastavarny As String
    Public Shared ArrayZboziACen As ArrayList

    Public Shared ZCisloSmlouvy As String '----------------------------------------------promenne pro zastavarnu START--------------------------------------------------------------
    Public Shared ZDatumZastaveni, ZDatumVyplaceni, ZDatumProdlouzeni, ZDatumZastaveniProdlouzeni, ZDatumSplatnostProdlouzeni, ZDatumDnesni As Date
    Public Shared ZIdZakaznika As Integer
    Public Shared ZPocetProdlouzeni As Integer
    Public Shared zIdZastavy, zIdZastavyNove As Integer
    Public Shared ZStav As String
    ''' <summary>
    ''' Totals over every item row of the contract loaded by ZPromenneSmlouvy, which zeroes them
    ''' before reading because the item loader adds to them with +=.
    ''' </summary>
    Public Shared ZCastkaZastaveni, ZCastkaPoplatek, ZCastkaVraceno As Double
    Public Shared ZDnu, ZDnuUctovano, ZDnuUctovanoCelkem, ZDnuProdlouzeni As Integer
    Public Shared ZVip As String

    Public Shared ZPredmet As String

    Public Shared ZSkupina As Integer

    Public Shared ZSerioveCislo As String
    Public Shared ZPrislusenstvi As String
    Public Shared ZPoznamka As String
    Public Shared ZPoznamka2 As String

    Public Shared ZZakaznik As Integer
    Public Shared ZGramu, ZKcZaGram As Double
    Public Shared ZRyzost As String
    Public Shared ZCastkaProdej As Double
    Public Shared ZUctoval As String
    Public Shared ZPocetKovu As Integer
    Public Shared ZCisloSmlouvyProdlouzene As Integer
    Public Shared ZPocetPolozek As Integer
    Public Shared ZPocetPolozekUkonceni As Integer
    ''' <summary>
    ''' Whole days from the pledge date, or from the extension date, to today, as chosen in
    ''' ZPromenneSmlouvy.
    ''' </summary>
    Public Shared ZRozdilVeDnech As Integer
    Public Shared ZPrichodPrekrocenODnu As Integer
    Public Shared ZPrepocetVyplaceni, ZPrepocetPoplatku, ZCelkemVyplaceni, ZCelkemPoplatk As Double
    Public Shared ZTextPoplatekUkoceni As Double
    Public Shared ZTextPoplatekProdlouzeni As Double
    Public Shared ZMaxDnu As Integer
    Public Shared ZMinDnu As Integer, ZMaxUroku As Double
    Public Shared ZUrokuNaDenPoPrekroceni As Double
    Public Shared ZDokoncit As String
    Public Shared ZVyberNaPokladne, ZVkladNaPokladne As Double

    Public Shared ZVyberPoznamka As String

    '----------------------------------------------------------------------END-----------------------------------------------------------------------------


    Public Shared Sub NactiPromenneNastaveni()


        ' Both loads must come first: the reads below take the current row of
        ' Nastaveni.NastaveniBindingSource and then loop over spojeni.Nastaveni_adapter.
        Call spojeni.NahrejNastaveni()

        Call spojeni.NahrejNastaveniEET()

        'Pokladna
        If Nastaveni.NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then
            PPD = 0
        Else
            ' The stored value is the last number used, so adding one yields the next. Late
            ' binding converts the column value before the addition.
            PPD = Nastaveni.NastaveniBindingSource.Current("OPrijmovyNastaveni") + 1
        End If

        'Smlouva
        If Nastaveni.NastaveniBindingSource.Current("ZSmlouvaNastaveni") Is DBNull.Value Then
            nCisloZastavniSmlouvy = 0
        Else
            nCisloZastavniSmlouvy = Nastaveni.NastaveniBindingSource.Current("ZSmlouvaNastaveni") + 1
        End If

        'Pokladna
        If Nastaveni.NastaveniBindingSource.Current("OVydajovyNastaveni") Is DBNull.Value Then
            VPD = 0
        Else
            VPD = Nastaveni.NastaveniBindingSource.Current("OVydajovyNastaveni") + 1
        End If
        If Nastaveni.NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            NaPokladne = 0
        Else
            NaPokladne = Nastaveni.NastaveniBindingSource.Current("ONaPokladne")
        End If
        If Nastaveni.NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            Prihlasen = ""
        Else
            Prihlasen = Nastaveni.NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("ODPHVetsiNastaveni") Is DBNull.Value Then
            DPHvProcentech = 0
        Else
            DPHvProcentech = Nastaveni.NastaveniBindingSource.Current("ODPHVetsiNastaveni")
        End If
        'Zatavarna'''''
        If Nastaveni.NastaveniBindingSource.Current("ZOstatniNastaveni") Is DBNull.Value Then
            ' The field is a String, so a null setting stores the text "0". ZPromenneSmlouvy
            ' compares this field with "NE", and "0" does not match it.
            AutoProdluzovani = 0
        Else
            AutoProdluzovani = Nastaveni.NastaveniBindingSource.Current("ZOstatniNastaveni")
        End If

        DnesniDatum = Now

        ' Each row overwrites every field, so with several rows the last one wins. Val turns the
        ' eet and platciDph text into numbers; text that does not start with a digit gives 0.
        While spojeni.Nastaveni_adapter.Read()

            CisloPoklZarizeni = spojeni.Nastaveni_adapter.Item("cisloPoklZ").ToString()
            CisloProvozovnyEET = spojeni.Nastaveni_adapter.Item("oznaceniPr").ToString()
            EET = spojeni.Nastaveni_adapter.Item("eet").ToString()
            PlatciDPH = spojeni.Nastaveni_adapter.Item("platciDph").ToString()
            RezimUctovani = spojeni.Nastaveni_adapter.Item("rezimUcto").ToString()
            eet_class.EetCisloProdejny = CisloProvozovnyEET
            eet_class.CisloPoklZ = CisloPoklZarizeni
            eet_class.rezim = RezimUctovani
            eet_class.eet = Val(EET)
            eet_class.platciDph = Val(PlatciDPH)
        End While
    End Sub

    Public Shared Sub NacteniNastaveni()

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''Nacteni nastav''''''''''''''''''''''''''''''''''''''''''''''''

        '''''''''''''''''''''''''''zastavarna''''''''''''''''''''''''

        If Nastaveni.NastaveniBindingSource.Current("ZPoplatekNastaveni") Is DBNull.Value Then
            MinimalniPoplatekZastavy = 0
        Else
            MinimalniPoplatekZastavy = Nastaveni.NastaveniBindingSource.Current("ZPoplatekNastaveni")
        End If
        ' VIP and UrokZUroku default to the text "NE" rather than 0, because other code compares
        ' them as strings.
        If Nastaveni.NastaveniBindingSource.Current("OVIP") Is DBNull.Value Then
            VIP = "NE"
        Else
            VIP = Nastaveni.NastaveniBindingSource.Current("OVIP")
        End If
        If Nastaveni.NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") Is DBNull.Value Then
            ZlatoZlomky = 0
        Else
            ZlatoZlomky = Nastaveni.NastaveniBindingSource.Current("ZZlatoZlokyNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("ZZlatoMaxNastaveni") Is DBNull.Value Then
            MaxZaZlato = 0
        Else
            MaxZaZlato = Nastaveni.NastaveniBindingSource.Current("ZZlatoMaxNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("ZStribroNastaveni") Is DBNull.Value Then
            Stribro = 0
        Else
            Stribro = Nastaveni.NastaveniBindingSource.Current("ZStribroNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("ZZlatoNastaveni") Is DBNull.Value Then
            Zlato = 0
        Else
            Zlato = Nastaveni.NastaveniBindingSource.Current("ZZlatoNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("VZlatoProdejNastaveni") Is DBNull.Value Then
            ZlatoProdej = 0
        Else
            ZlatoProdej = Nastaveni.NastaveniBindingSource.Current("VZlatoProdejNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("VZlatoVykupNastaveni") Is DBNull.Value Then
            ZlatoVaP = 0
        Else
            ZlatoVaP = Nastaveni.NastaveniBindingSource.Current("VZlatoVykupNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("VStribroProdejNastaveni") Is DBNull.Value Then
            StribroVaP = 0
        Else
            StribroVaP = Nastaveni.NastaveniBindingSource.Current("VStribroProdejNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("OZtrataSmlNastaveni") Is DBNull.Value Then
            ZtrataSmlouvy = 0
        Else
            ZtrataSmlouvy = Nastaveni.NastaveniBindingSource.Current("OZtrataSmlNastaveni")
        End If
        If Nastaveni.NastaveniBindingSource.Current("ZUrokZUrokuNastaveni") Is DBNull.Value Then
            UrokZUroku = "NE"
        Else
            UrokZUroku = Nastaveni.NastaveniBindingSource.Current("ZUrokZUrokuNastaveni")
        End If
    End Sub

    Public Shared Sub NactiIdPokladny()

        ' PosledniIdPokladny must fill PokladnaNova.IDPokladny1BindingSource before its current
        ' row is read. The result is one more than the value found there, or 0 when that value is
        ' null.
        Call spojeni.PosledniIdPokladny()
        If PokladnaNova.IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then
            IdPokladny = 0
        Else
            IdPokladny = PokladnaNova.IDPokladny1BindingSource.Current("IDPokladny1") + 1
        End If
    End Sub

    Public Shared Sub NactiPromennePokladny()

        ' Uses whatever IdPokladny currently holds as the key, then overwrites it with the row's
        ' ID-Pokladny, converted from text to Integer.
        Call spojeni.NahrejPokladnuDleId(IdPokladny)
        While spojeni.pokladna_adapter.Read()
            eet_class.fik = spojeni.pokladna_adapter.Item("fik").ToString
            eet_class.bkp = spojeni.pokladna_adapter.Item("bkp").ToString
            eet_class.pkp = spojeni.pokladna_adapter.Item("pkp").ToString
            IdPokladny = spojeni.pokladna_adapter.Item("ID-Pokladny").ToString
            CisloSmlouvyPokladny = spojeni.pokladna_adapter.Item("CisloSmluvPokladna").ToString
            CisloDokladuPokladna = spojeni.pokladna_adapter.Item("CisloDokladuPokladna").ToString
            StavPokladny = spojeni.pokladna_adapter.Item("StavPokladna").ToString
            PohybNaPokladne = spojeni.pokladna_adapter.Item("CastkaPokladna").ToString
            ' Each text value is converted implicitly into the Double and Date fields, so an empty
            ' or unparseable value raises an InvalidCastException.
            DatumVystaveniPd = spojeni.pokladna_adapter.Item("DatumZaplaceniPokladna").ToString
            Prihlasen = spojeni.pokladna_adapter.Item("UctovalPokladna").ToString
            PoznamkaPokladny = spojeni.pokladna_adapter.Item("PoznamkaPokladna").ToString

            ' Only the size of the movement is kept: a stored -500 becomes 500, so the sign is no
            ' longer available from PohybNaPokladne.
            If PohybNaPokladne < 0 Then
                PohybNaPokladne = PohybNaPokladne * (-1)
            End If
        End While

    End Sub

    Public Shared Sub Firma()

        ' Every company field falls back to the literal text "Nothing" (a string, not the VB
        ' Nothing) when the column is null, so printing code gets non-empty text.
        Call spojeni.NahrejFirmu()
        If Nastaveni.InfoFyBindingSource.Current("Nazev") Is DBNull.Value Then
            FyNazev = "Nothing"
        Else
            FyNazev = Nastaveni.InfoFyBindingSource.Current("Nazev")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Ulice") Is DBNull.Value Then
            FyUlice = "Nothing"
        Else
            FyUlice = Nastaveni.InfoFyBindingSource.Current("Ulice")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Mesto") Is DBNull.Value Then
            FyMesto = "Nothing"
        Else
            FyMesto = Nastaveni.InfoFyBindingSource.Current("Mesto")
        End If
        If Nastaveni.InfoFyBindingSource.Current("PSC") Is DBNull.Value Then
            FyPsc = "Nothing"
        Else
            FyPsc = Nastaveni.InfoFyBindingSource.Current("PSC")
        End If

        If Nastaveni.InfoFyBindingSource.Current("ICO") Is DBNull.Value Then
            FyIco = "Nothing"
        Else
            FyIco = Nastaveni.InfoFyBindingSource.Current("ICO")
        End If
        If Nastaveni.InfoFyBindingSource.Current("DIC") Is DBNull.Value Then
            FyDic = "Nothing"
        Else
            FyDic = Nastaveni.InfoFyBindingSource.Current("DIC")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Email") Is DBNull.Value Then
            FyEmail = "Nothing"
        Else
            FyEmail = Nastaveni.InfoFyBindingSource.Current("Email")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Telefon") Is DBNull.Value Then
            FyTelefon = "Nothing"
        Else
            FyTelefon = Nastaveni.InfoFyBindingSource.Current("Telefon")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Web") Is DBNull.Value Then
            FyWeb = "Nothing"
        Else
            FyWeb = Nastaveni.InfoFyBindingSource.Current("Web")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Banka") Is DBNull.Value Then
            FyBanka = "Nothing"
        Else
            FyBanka = Nastaveni.InfoFyBindingSource.Current("Banka")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Ucet") Is DBNull.Value Then
            FyUcet = "Nothing"
        Else
            FyUcet = Nastaveni.InfoFyBindingSource.Current("Ucet")
        End If
        If Nastaveni.InfoFyBindingSource.Current("KodBanky") Is DBNull.Value Then
            FyKodBanky = "Nothing"
        Else
            FyKodBanky = Nastaveni.InfoFyBindingSource.Current("KodBanky")
        End If
        If Nastaveni.InfoFyBindingSource.Current("SpisovaZnacka") Is DBNull.Value Then
            FySpisovaZnacka = "Nothing"
        Else
            FySpisovaZnacka = Nastaveni.InfoFyBindingSource.Current("SpisovaZnacka")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Pobocka") Is DBNull.Value Then
            FyPobocka = "Nothing"
        Else
            FyPobocka = Nastaveni.InfoFyBindingSource.Current("Pobocka")
        End If
        If Nastaveni.InfoFyBindingSource.Current("UliceP") Is DBNull.Value Then
            FyUliceP = "Nothing"
        Else
            FyUliceP = Nastaveni.InfoFyBindingSource.Current("UliceP")
        End If
        If Nastaveni.InfoFyBindingSource.Current("MestoP") Is DBNull.Value Then
            FyMestoP = "Nothing"
        Else
            FyMestoP = Nastaveni.InfoFyBindingSource.Current("MestoP")
        End If
        If Nastaveni.InfoFyBindingSource.Current("PSCP") Is DBNull.Value Then
            FyPSCP = "Nothing"
        Else
            FyPSCP = Nastaveni.InfoFyBindingSource.Current("PSCP")
        End If
        If Nastaveni.InfoFyBindingSource.Current("ICP") Is DBNull.Value Then
            FyICP = "Nothing"
        Else
            FyICP = Nastaveni.InfoFyBindingSource.Current("ICP")
        End If
        If Nastaveni.InfoFyBindingSource.Current("Sidlo") Is DBNull.Value Then
            FySidlo = "Nothing"
        Else
            FySidlo = Nastaveni.InfoFyBindingSource.Current("Sidlo")
        End If

    End Sub

    '----------------------------------------------------------------------------------ZASTAVARNA-----------------------------------------------------------------

    Public Shared Sub ZPromenneSmlouvy()
        ' The totals must be reset here because the item loader adds to them. Without the reset,
        ' amounts from the previously loaded contract would carry over.
        Call spojeni.NahrejSmlouvuZastavarny(ZCisloSmlouvy)
        ZCastkaZastaveni = 0.0
        ZCastkaPoplatek = 0.0
        ZCastkaVraceno = 0.0
        ZPocetPolozek = 1

        ZPocetPolozekUkonceni = 0


        ' The per-item fields are overwritten on each row, so after the loop they hold the last
        ' row's values, and ZPocetPolozekUkonceni holds the row count. With no rows, the dates and
        ' ZDnu keep the values from an earlier call.
        While spojeni.Adapterzastavarny.Read()
            Call NactiPromennePolozkyZastavarny()

            ZPocetPolozekUkonceni += 1

        End While

        'dny
        If ZPocetProdlouzeni > 0 And AutoProdluzovani = "NE" Then
            ' Extended contracts are counted from the extension date only when AutoProdluzovani is
            ' "NE". For example, with a pledge on day 1, an extension on day 20 and today on day
            ' 25, this branch gives 5 days, while the other branch gives 24.
            ZRozdilVeDnech = DateDiff(DateInterval.Day, ZDatumProdlouzeni, ZDatumDnesni)
        Else
            ZRozdilVeDnech = DateDiff(DateInterval.Day, ZDatumZastaveni, ZDatumDnesni)
        End If

        ' Days past the agreed term, e.g. ZDnu 30 and a difference of 35 gives 5. Within the term
        ' this field is set to 0.
        If ZRozdilVeDnech > ZDnu Then
            ZPrichodPrekrocenODnu = ZRozdilVeDnech - ZDnu
        Else
            ZPrichodPrekrocenODnu = 0
        End If

    End Sub

    Public Shared Sub NactiPromennePolozkyZastavarny()

        ZPredmet = spojeni.Adapterzastavarny.Item("PredmetZastavarna").ToString()

        ' Numeric fields are filled from ToString text through implicit conversion, so an empty or
        ' non-numeric value in these columns raises an InvalidCastException.
        ZSkupina = spojeni.Adapterzastavarny.Item("KodSkupinyZastavarna").ToString()

        ZSerioveCislo = spojeni.Adapterzastavarny.Item("SerioveCisloZastavarna").ToString()
        ZPrislusenstvi = spojeni.Adapterzastavarny.Item("PrislusenstviZastavarna").ToString()
        ZPoznamka = spojeni.Adapterzastavarny.Item("PoznamkaZastavarna").ToString()
        ZPoznamka2 = spojeni.Adapterzastavarny.Item("Poznamka2Zastavarna").ToString()

        ZZakaznik = spojeni.Adapterzastavarny.Item("KodAdresareZastavarna").ToString()
        ZGramu = spojeni.Adapterzastavarny.Item("GramuZastavarna").ToString()
        ZKcZaGram = spojeni.Adapterzastavarny.Item("KcZaGramZastavarna").ToString()
        ZRyzost = spojeni.Adapterzastavarny.Item("RyzostZastavarna").ToString()
        ZCastkaProdej = spojeni.Adapterzastavarny.Item("ProdejZastavarna").ToString()

        ZUctoval = spojeni.Adapterzastavarny.Item("UctovalZastavrna").ToString()

        ZPocetKovu = spojeni.Adapterzastavarny.Item("PocetKovuZastavarna").ToString()
        ' Overwrites the ZCisloSmlouvy that ZPromenneSmlouvy used as the lookup key with the value
        ' stored in the row.
        ZCisloSmlouvy = spojeni.Adapterzastavarny.Item("SmlouvaZastavarna").ToString()


        ' FormatDateTime with ShortDate returns date-only text, which converts back to a Date at
        ' midnight. The stored dates and ZDatumDnesni therefore compare as whole days in
        ' ZPromenneSmlouvy's DateDiff.
        ZDatumZastaveni = FormatDateTime(spojeni.Adapterzastavarny.Item("DatumZastavyZastavarna").ToString(), DateFormat.ShortDate)
        ' An empty payout date leaves ZDatumVyplaceni at the default Date value instead of trying
        ' to parse empty text.
        If spojeni.Adapterzastavarny.Item("DatumVyplaceniZastavarna").ToString() = "" Then
            ZDatumVyplaceni = Nothing
        Else
            ZDatumVyplaceni = FormatDateTime(spojeni.Adapterzastavarny.Item("DatumVyplaceniZastavarna").ToString(), DateFormat.ShortDate)
        End If

        ZDatumDnesni = FormatDateTime(Now, DateFormat.ShortDate)

        If spojeni.Adapterzastavarny.Item("ProdlouzeniZastavarna") Is DBNull.Value Then
            ZPocetProdlouzeni = 0
        Else
            ZPocetProdlouzeni = spojeni.Adapterzastavarny.Item("ProdlouzeniZastavarna").ToString()
        End If

        ' ZPocetProdlouzeni has to be read before this block because the block depends on it. A
        ' null extension date, or zero extensions, falls back to the pledge date, so
        ' ZDatumProdlouzeni always holds a date for the day count.
        If spojeni.Adapterzastavarny.Item("DatumProdlouzeni") Is DBNull.Value Then
            ZDatumProdlouzeni = ZDatumZastaveni
        Else
            If ZPocetProdlouzeni = 0 Then
                ZDatumProdlouzeni = ZDatumZastaveni
            Else
                ZDatumProdlouzeni = FormatDateTime(spojeni.Adapterzastavarny.Item("DatumProdlouzeni").ToString(), DateFormat.ShortDate)

            End If

        End If

        ZIdZakaznika = spojeni.Adapterzastavarny.Item("KodAdresareZastavarna").ToString()
        ZStav = spojeni.Adapterzastavarny.Item("StavZastavarna").ToString()

        ' These three add to the totals instead of assigning, so the contract total covers all
        ' item rows. For example, items pledged for 1000 and 500 give ZCastkaZastaveni 1500.
        ZCastkaZastaveni += spojeni.Adapterzastavarny.Item("ZastavenoZaZastavarna").ToString()
        ZCastkaPoplatek += spojeni.Adapterzastavarny.Item("PoplatekZastavarna").ToString()
        ZCastkaVraceno += spojeni.Adapterzastavarny.Item("VracenoZastavarna").ToString()

        ZDnu = spojeni.Adapterzastavarny.Item("DnuZastavarna").ToString()

        ZVip = spojeni.Adapterzastavarny.Item("VIPZastavarna").ToString()

    End Sub

    Public Shared Sub ZakaznikAdresar()

        ' Reads the rows spojeni.AdapterAdresar already holds and does not load them itself, so
        ' the caller must have executed the customer query first.
        While spojeni.AdapterAdresar.Read()

            ' Jm is built as surname, then a space and the first name when one exists, e.g.
            ' "Surname Firstname". An empty surname gives "Nothing" as the first part.
            If spojeni.AdapterAdresar.Item("PrijmeniAdresar") = "" Then
                Jm = "Nothing"
            Else
                Jm = spojeni.AdapterAdresar.Item("PrijmeniAdresar")
            End If
            If spojeni.AdapterAdresar.Item("JmenoAdresar") = "" Then

            Else
                Jm = Jm & " " & spojeni.AdapterAdresar.Item("JmenoAdresar")
            End If

            ' An empty column leaves cOP, OPV, adr and adr2 untouched, so they keep whatever an
            ' earlier call or row stored.
            If spojeni.AdapterAdresar.Item("OPAdresar") = "" Then

            Else
                cOP = spojeni.AdapterAdresar.Item("OPAdresar")
            End If

            If spojeni.AdapterAdresar.Item("OPVydalAdresar") = "" Then

            Else
                OPV = spojeni.AdapterAdresar.Item("OPVydalAdresar")
            End If

            If spojeni.AdapterAdresar.Item("UliceAdresar") = "" Then

            Else
                adr = spojeni.AdapterAdresar.Item("UliceAdresar")
            End If
            If spojeni.AdapterAdresar.Item("MestoAdresar") = "" Then

            Else
                adr2 = spojeni.AdapterAdresar.Item("MestoAdresar")
            End If
            ' adr2 becomes "City, PSC" when both are present, e.g. "X" and "Y" give "X, Y". It is
            ' the PSC alone when the city is empty, and the city alone when the PSC is empty.
            If spojeni.AdapterAdresar.Item("PSCAdresar") = "" Then

            ElseIf spojeni.AdapterAdresar.Item("MestoAdresar") = "" Then
                adr2 = spojeni.AdapterAdresar.Item("PSCAdresar")
            Else
                adr2 = adr2 & ", " & spojeni.AdapterAdresar.Item("PSCAdresar")
            End If
        End While
    End Sub
End Class
