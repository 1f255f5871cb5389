Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Komise
    Inherits System.Windows.Forms.Form

#Region "Nahrání a uložení"
    Public Sub NahrejInfoFy()
        Try
            InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            InfoFyTableAdapter.Fill(_MyDatabase_1DataSet.InfoFy)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the settings row into shared fields. The gold and silver prices keep their earlier
    ''' values when a column is DBNull. The commission, the minimum fee and the two numbering fields
    ''' fall back to defaults instead. It needs NastaveniBindingSource to have a current row, which
    ''' NahrejNastaveni fills just before this in Komise_Load.
    ''' </summary>
    Public Sub NacteniNastaveni()
        Dim n = NastaveniBindingSource.Current
        If Not n("ZZlatoNastaveni") Is DBNull.Value Then NastaveniZaZlato = n("ZZlatoNastaveni")
        If Not n("ZZlatoMaxNastaveni") Is DBNull.Value Then NastaveniMaxZaZlato = n("ZZlatoMaxNastaveni")
        If Not n("ZZlatoZlokyNastaveni") Is DBNull.Value Then NastaveniZlatoZlomky = n("ZZlatoZlokyNastaveni")
        If Not n("ZStribroNastaveni") Is DBNull.Value Then NastaveniZaStribro = n("ZStribroNastaveni")
        If Not n("VZlatoProdejNastaveni") Is DBNull.Value Then NastaveniZlatoProdej = n("VZlatoProdejNastaveni")
        If Not n("VStribroProdejNastaveni") Is DBNull.Value Then NastaveniStribroVaP = n("VStribroProdejNastaveni")
        ' A missing commission counts as 0, so the price calculations work without it rather than
        ' failing.
        If n("KProvizeNastaveni") Is DBNull.Value Then ProvizeKomise = 0 Else ProvizeKomise = n("KProvizeNastaveni")
        If n("KMinPoplatekNastaveni") Is DBNull.Value Then MinPoplatekKomise = 0 Else MinPoplatekKomise = n("KMinPoplatekNastaveni")
        ' The setting holds the last contract number used, and the form works with the next one.
        ' For example, a stored 41 gives 42, and an empty setting gives 1. ZapisKomisi writes the
        ' number back once the contract is finished.
        If n("KSmlouvaNastaveni") Is DBNull.Value Then SmlouvaCisloKomiseDetail = 1 Else SmlouvaCisloKomiseDetail = n("KSmlouvaNastaveni") + 1
        ' The document number is not raised here, because PridatPolozkuNaSmlouvu adds 1 before
        ' writing each item. With 7 stored, the first new item gets 8.
        If n("KDokladNastaveni") Is DBNull.Value Then DokladCisloKomiseDetail = 0 Else DokladCisloKomiseDetail = n("KDokladNastaveni")
    End Sub

    ''' <summary>
    ''' Validate runs validation on the focused control first. If validation fails, nothing is saved
    ''' and no message is shown.
    ''' </summary>
    Public Sub UlozitSmlouvuKomise()
        If Validate() Then
            Try
                Komise2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
                Komise2BindingSource.EndEdit()
                ' Update sends every inserted, changed and deleted Komise2 row to the database on
                ' a fresh connection.
                Komise2TableAdapter.Update(Me._MyDatabase_1DataSet.Komise2)
            Catch ex As Exception
                ' On any failure the form is told to close, and the edits not yet saved are
                ' dropped with it.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike the contract and address saves, this save does not call Validate first. On failure it
    ''' only shows a message, and the form stays open.
    ''' </summary>
    Public Sub UlozitNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            ' EndEdit commits the pending edit of the current settings row, so Update sees the new
            ' numbers and cash balance.
            NastaveniBindingSource.EndEdit()
            NastaveniTableAdapter.Update(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub

    ''' <summary>
    ''' The address row added in A3_LostFocus for an unknown customer reaches the database through
    ''' this save, which ZapisKomisi calls.
    ''' </summary>
    Public Sub UlozitAdresar()
        If Validate() Then
            Try
                AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
                AdresarBindingSource.EndEdit()
                AdresarTableAdapter.Update(Me._MyDatabase_1DataSet.Adresar)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The cash row filled by ZapsatPromenePokladna is written to the database here. A failure
    ''' shows a message and is otherwise ignored.
    ''' </summary>
    Public Sub UlozitPokladnu()
        Try
            PokladnaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            PokladnaBindingSource.EndEdit()
            PokladnaTableAdapter.Update(Me._MyDatabase_1DataSet.Pokladna)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení pokladny.")
        End Try
    End Sub

    ''' <summary>
    ''' EndEdit commits the row being edited before a new one is added. MoveLast makes the new row
    ''' Current, so the writes through Current that follow in PridatPolozkuNaSmlouvu fill the new
    ''' item.
    ''' </summary>
    Sub NovyZaznam()
        Try
            Komise2BindingSource.EndEdit()
            Komise2BindingSource.AddNew()
            Komise2BindingSource.MoveLast()
        Catch ex As System.Exception
            ' If AddNew fails, the message is shown and Current stays on whatever row was current
            ' before.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as NovyZaznam, but for the cash list. ZapsatPromenePokladna relies on the
    ''' new cash row being Current afterwards.
    ''' </summary>
    Sub NovyZaznamPokl()
        Try
            Me.PokladnaBindingSource.EndEdit()
            Me.PokladnaBindingSource.AddNew()
            Me.PokladnaBindingSource.MoveLast()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the shared calculation and detail fields to 0 or "". A new item then starts without
    ''' values left over from the previous item.
    ''' </summary>
    Sub VyplnitNullPromenne()
        GramuKomiseVypocet = 0 : KcZaGramKomiseVypocet = 0 : NakupKomiseVypocet = 0 : RabatKomiseVypocet = 0
        ProdejKomiseVypocet = 0 : DoporucenyKomiseVypocet = 0 : PocetKsKovuKomiseVypocet = 0
        PredmetKomiseDetail = "" : SerioveCisloKomiseDetail = "" : PrislusenstviKomiseDetail = "" : PoznamkaKomiseDetail = ""
        Poznamka2KomiseDetail = "" : SkupinyKomiseDetail = "" : RyzostKomiseDetail = "" : KodSkupinyKomiseDetail = 0
        GramuKomiseDetail = 0 : KcZaGramKomiseDetail = 0 : NakupKomiseDetail = 0 : PoplatekKomiseDetail = 0
        ProdejKomiseDetail = 0 : DoporucenyKomiseDetail = 0 : PocetKsKovuKomiseDetail = 0
    End Sub

    ''' <summary>
    ''' Fills the new current item with the contract number, date and state. It also turns its
    ''' price, weight and count columns into 0 and its note columns into "". With 0 stored,
    ''' tlProdat_Click still treats ProdejKomise as a missing price, because it rejects values of 0
    ''' or less.
    ''' </summary>
    Sub VyplnitNull()
        Dim r = Komise2BindingSource.Current
        r("SmlouvaKomise") = SmlouvaCisloKomiseDetail
        r("DatumKomise") = DatumZastavyJe
        r("StavKomise") = StavKomiseDetail
        For Each sl As String In {"NakupKomise", "RabatKomise", "ProdejKomise", "DoporucenyKomise", "GramuKomise", "KcZaGramKomise", "PocetKovuKomise"}
            r(sl) = 0
        Next
        For Each sl As String In {"PoznamkaKomise", "Poznamka2Komise", "PrislusenstviKomise", "SerioveCisloKomise"}
            r(sl) = ""
        Next
    End Sub

    ''' <summary>
    ''' Appends the current item to numbered lists joined by " ; ". For example, "Prsten" and then
    ''' "Retizek" give "1. Prsten ; 2. Retizek". The counter dPr is reset only by NullPoradoveCisla,
    ''' so without that call the numbering carries on from the previous contract.
    ''' </summary>
    Public Sub databaze()
        dPr = dPr + 1
        pPr = CStr(dPr)
        Dim r = Komise2BindingSource.Current
        PrZastPre = PrZastPre & If(PrZastPre = "", "", " ; ") & pPr & ". " & r("PredmetKomise").ToString
        ' Accessories, serial numbers and notes are added only when not empty, but they keep the
        ' item's own number. One list can therefore read "1. X ; 3. Y".
        If r("PrislusenstviKomise").ToString <> "" Then PrPrisPre = PrPrisPre & If(PrPrisPre = "", "", " ; ") & pPr & ". " & r("PrislusenstviKomise").ToString
        If r("SerioveCisloKomise").ToString <> "" Then PrSerCPre = PrSerCPre & If(PrSerCPre = "", "", " ; ") & pPr & ". " & r("SerioveCisloKomise").ToString
        If r("PoznamkaKomise").ToString <> "" Then PrPozn = PrPozn & If(PrPozn = "", "", " ; ") & pPr & ". " & r("PoznamkaKomise").ToString
    End Sub
#End Region

#Region "Pokladna"
    ''' <summary>
    ''' Set by NacisNastaveniPokladny. Both booking paths check it and stop when the cash desk
    ''' settings are missing.
    ''' </summary>
    Private PokladnaNastavena As Boolean

    ''' <summary>
    ''' Two settings are required, the cash balance and the expense voucher number. If the first is
    ''' missing, the form closes and the method exits at once. If the second is missing, the form
    ''' closes, but CastkaNaPokladne is already loaded and the flag stays False.
    ''' </summary>
    Sub NacisNastaveniPokladny()
        PokladnaNastavena = False
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            ' CastkaNaPokladne is the running cash balance. ZapsatPromenePokladna changes it, and
            ' PokladnaZauctovaniPD stores it back.
            CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        End If
        If NastaveniBindingSource.Current("OVydajovyNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
            Me.Close()
        Else
            ' This starts as the expense voucher number. PokladnaZauctovaniPD replaces it with the
            ' receipt number before booking.
            CisloPDPokladna = NastaveniBindingSource.Current("OVydajovyNastaveni")
            PokladnaNastavena = True
        End If
    End Sub

    ''' <summary>
    ''' Turns the purchase total into an amount that is never negative. For example, DBNull or -150
    ''' give 0, and 1200 gives 1200.
    ''' </summary>
    Sub NacteniPromenneSouctu()
        If KomiseSoucetBindingSource.Current("NakupKomise1") Is DBNull.Value Then
            PohybNaPokladne = 0
        ElseIf KomiseSoucetBindingSource.Current("NakupKomise1") <= 0 Then
            PohybNaPokladne = 0
        Else
            PohybNaPokladne = KomiseSoucetBindingSource.Current("NakupKomise1")
        End If
    End Sub

    ''' <summary>"Výběr" books -PohybNaPokladne, "Vklad" books +PohybNaPokladne.</summary>
    Sub ZapsatPromenePokladna(Optional ByVal stav As String = "Výběr")
        ' The highest cash ID is read again right before the booking. The new row gets that value
        ' plus one: 57 gives 58, and DBNull gives 1.
        NahrejIDPokladny()
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then IDPokladny = 0 Else IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        IDPokladny = IDPokladny + 1
        ' The voucher number is raised before it is written to the row. The caller has to store it
        ' back into the settings, or the next booking reuses it.
        CisloPDPokladna = CisloPDPokladna + 1
        StavPokladna = stav
        ' Vklad books a positive amount and any other state a negative one, after rounding.
        ' Math.Round rounds halves to the even number. So 1234.6 gives ±1235, while 1234.5 gives
        ' ±1234.
        Dim castka As Double = If(stav = "Vklad", 1, -1) * Math.Round(PohybNaPokladne)
        ' The balance moves by the signed amount. For example, 10000 and -1235 give 8765.
        CastkaNaPokladne = CastkaNaPokladne + castka
        ' Without a login setting, a message is shown, but the booking goes on and Uctuje keeps
        ' its previous value.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")

        ' The new cash row becomes Current, so every write through Current below fills that row.
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        PokladnaBindingSource.Current("CastkaPokladna") = castka
        ' The row stores the balance after this movement, rounded.
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Komise"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = CisloSmlouvyPokladna
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = Now
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna
        PokladnaBindingSource.EndEdit()

        ' Every other amount field of eet_class is zeroed, so nothing is left over from an earlier
        ' booking. Only celkova_castka and PDPH1 carry the signed amount.
        eet_class.ZDPH0 = 0 : eet_class.ZDPH1Public = 0 : eet_class.DPH1 = 0 : eet_class.ZDPH2 = 0 : eet_class.DPH2 = 0
        eet_class.ZDPH3 = 0 : eet_class.DPH3 = 0 : eet_class.PDPH2 = 0 : eet_class.PDPH3 = 0 : eet_class.CDPH = 0
        eet_class.urceno_cerpani = 0 : eet_class.cerpani_zauctovani = 0 : eet_class.prvni_zaslani = 1
        eet_class.celkova_castka = castka
        eet_class.PDPH1 = castka
        eet_class.CisloPoklD = CisloPDPokladna
        eet_class.id_pokladny = IDPokladny
        eet_class.datum_odelsani_off = ""
        eet_class.datum_odpovedi_off = ""
        eet_class.fik = "" : eet_class.bkp = "" : eet_class.pkp = ""
    End Sub

    ''' <summary>
    ''' Books the sale to the cash desk in a fixed order: read the numbering and totals, fill the
    ''' cash row, write the balance and receipt number to the settings, save the settings and then
    ''' the cash row, call eet_class.MainEET, and print. The contract number comes from the current
    ''' Komise2 row.
    ''' </summary>
    Public Sub PokladnaZauctovaniPD()
        NacisNastaveniPokladny()
        If Not PokladnaNastavena Then Exit Sub
        ' Replaces the expense number read by NacisNastaveniPokladny with the receipt number. If
        ' it is 120, the voucher gets 121, and 121 is stored back below.
        If NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then CisloPDPokladna = 0 Else CisloPDPokladna = NastaveniBindingSource.Current("OPrijmovyNastaveni")
        ' The sale total is read directly, not through NacteniPromenneSouctu, so a negative total
        ' is not clamped to 0 here.
        If KomiseSoucetBindingSource.Current("ProdejKomise3") Is DBNull.Value Then PohybNaPokladne = 0 Else PohybNaPokladne = KomiseSoucetBindingSource.Current("ProdejKomise3")
        CisloSmlouvyPokladna = Komise2BindingSource.Current("SmlouvaKomise").ToString
        PoznamkaPokladna = ""
        ZapsatPromenePokladna("Vklad")
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
        ' The settings are saved before the cash row. If the cash save then fails, the settings
        ' already hold the raised number and the new balance.
        UlozitNastaveni()
        UlozitPokladnu()
        eet_class.MainEET("Komise")
        TiskDokladu(PrintDocument2, PageSetupDialog2)
    End Sub

    ''' <summary>
    ''' Builds the item and note summaries from Komise2BindingSource.List, joined by ", ". Because
    ''' the list follows the binding source's Filter, tlVyplatit_Click can limit the summary to the
    ''' items just paid out. Empty notes are left out.
    ''' </summary>
    Sub TiskDokladu(ByVal dokument As PrintDocument, ByVal nastaveni As PageSetupDialog)
        prPredmetKomise = ""
        prPoznamkyKomise = ""
        For Each r As DataRowView In Komise2BindingSource.List
            prPredmetKomise = prPredmetKomise & If(prPredmetKomise = "", "", ", ") & r("PredmetKomise").ToString
            If r("PoznamkaKomise").ToString <> "" Then prPoznamkyKomise = prPoznamkyKomise & If(prPoznamkyKomise = "", "", ", ") & r("PoznamkaKomise").ToString
        Next
        ' The dialog opens on the document's own current settings, so choices from an earlier
        ' print of the same document carry over.
        nastaveni.PageSettings = dokument.DefaultPageSettings
        nastaveni.AllowOrientation = False
        ' Cancelling prints nothing, but the summary strings above have already been rebuilt.
        If nastaveni.ShowDialog() = DialogResult.OK Then
            dokument.DefaultPageSettings = nastaveni.PageSettings
            ' The fonts are shared with SubTiskSklad02, so they are disposed and rebuilt before
            ' each print. TitleFont05 is left as it is.
            If tableFont IsNot Nothing Then tableFont.Dispose()
            If TitleFont IsNot Nothing Then TitleFont.Dispose()
            If TitleFont01 IsNot Nothing Then TitleFont01.Dispose()
            If TitleFont02 IsNot Nothing Then TitleFont02.Dispose()
            If TitleFont03 IsNot Nothing Then TitleFont03.Dispose()
            tableFont = New Font("Arial", 9)
            TitleFont = New Font("Arial", 9, FontStyle.Bold)
            TitleFont01 = New Font("Arial", 8)
            TitleFont02 = New Font("Arial", 10)
            TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
            With dokument.DefaultPageSettings
                ' With a width of 827 and margins of 100, pageWidth is 627 and x1 is 120.
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                x1 = .Margins.Left + 20
            End With
            ' These are the same column steps as in SubTiskSklad02. Starting from x1 = 120, they
            ' give x2 = 220, x3 = 270, and so on up to x10 = 740.
            x2 = x1 + 100 : x3 = x2 + 50 : x4 = x3 + 40 : x5 = x4 + 60 : x6 = x5 + 60
            x7 = x6 + 60 : x8 = x7 + 85 : x9 = x8 + 85 : x10 = x9 + 80 : x11 = x10 + 90
            ' pageNo is set to 0 before every print job.
            pageNo = 0
            dokument.Print()
        End If
    End Sub
#End Region

#Region "Otevření a zavření"
    ''' <summary>Mono writes a bound box back to its row only on Validating, not on EndEdit as .NET does; the item boxes are set from code (calculation, new item), so their bindings write at once.</summary>
    Sub VazbyIhned(ByVal c As Control)
        ' Only bindings whose source is Komise2BindingSource are switched, so edits reach the item
        ' row as the property changes. Komise_Load calls this once. Each call adds one more
        ' PrazdnyText handler to each of these bindings.
        For Each b As Binding In c.DataBindings
            If b.DataSource Is Komise2BindingSource Then
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                AddHandler b.Parse, AddressOf PrazdnyText
            End If
        Next
        ' The recursion reaches boxes nested inside panels and tab pages.
        For Each d As Control In c.Controls
            VazbyIhned(d)
        Next
    End Sub

    ''' <summary>An empty box gives DBNull to a number or date column (as .NET does with formatting on).</summary>
    Sub PrazdnyText(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' An empty box bound to a number or date column gives DBNull, while an empty box bound to
        ' a text column keeps "". Non-empty text goes through the binding's normal conversion.
        If TypeOf e.Value Is String AndAlso e.Value = "" AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' VazbyIhned runs first, so that later assignments from code reach the rows. The settings are
    ''' loaded before NacteniNastaveni reads them. IDKomise holds the highest ID, which
    ''' PridatPolozkuNaSmlouvu raises by 1.
    ''' </summary>
    Private Sub Komise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VazbyIhned(Me)
        NahrejNastaveni()
        NacteniNastaveni()
        NahrejSkupiny()
        NahrejInfoFy()
        NahrejIDKomise()
        ' An empty result gives 0, so the first item of an empty table gets ID 1.
        If IDKomise1BindingSource.Current("IDKomise1") Is DBNull.Value Then IDKomise = 0 Else IDKomise = IDKomise1BindingSource.Current("IDKomise1")
        NahrejIDPokladny()
        ' In the new-contract branch, RC keeps the value copied here, and A3_LostFocus copies it
        ' again before any address load.
        PromenneAdresare()
        If NovaKomise = "ano" Then
            ' A new contract starts with no customer. IDAdresare 0 goes into the first item until
            ' A3_LostFocus sets the real code.
            RCKomiseForm = ""
            StavKomiseDetail = "Skladem"
            DatumZastavyJe = Now
            IDAdresare = 0
            PridatPolozkuNaSmlouvu()
            ' Only a new contract unlocks the editing boxes. In view mode they stay as the
            ' designer set them.
            For Each t As TextBox In {txPredmet, txSkupina, txVykup, txVratit, txPrislusenstvi, txPoznamka, txVyrobniCislo, A3, A4, A5, A6, A7, A71, A72, A8, A9, A10, A11, A12}
                t.ReadOnly = False
            Next
            LbPredmet.Enabled = True
            LbSkupina.Enabled = True
            TabControl1.Enabled = True
            tlVymazatPolozku.Visible = True
            tlUlozit.Visible = True
            A3.Focus()
        Else
            ' An existing contract is loaded through the filters SmlouvaKomiseForm and
            ' DokladKomiseForm, and the customer through RC. All of these must be set before the
            ' form opens.
            NahratKomise()
            NahrejSoucet()
            NahrejAdresar()
            Komise2BindingSource.MoveFirst()
            Komise2DataGridView.Enabled = True
            ' Each mode flag shows its own button. Komise_FormClosing resets the flags to "ne".
            If ProdejKomise = "ano" Then
                txVratit.ReadOnly = False
                tlProdat.Visible = True
            End If
            If ReklamaceKomise = "ano" Then tlReklamace.Visible = True
            If VraceniMajiteliKomise = "ano" Then tlVratit.Visible = True
            If VyplaceniKomise = "ano" Then tlVyplatit.Visible = True
            ' In view mode the payout button appears only when some item is sold but not yet paid
            ' out. This uses the same select as tlVyplatit_Click.
            If NahledKomise = "ano" AndAlso _MyDatabase_1DataSet.Komise2.Select("StavKomise = 'Prodáno' AND DatumVyplaceniKomise IS NULL").Length > 0 Then tlVyplatit.Visible = True
            ' MoveFirst raises PositionChanged only when the position actually changes. The
            ' handler is therefore called directly, so the group and detail of the first row are
            ' filled.
            Komise2BindingSource_PositionChanged(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Activated fires on every return to this form. The flag is cleared first, so the cancellation
    ''' runs only once.
    ''' </summary>
    Private Sub Komise_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If ProvestZruseni = "ano" Then
            ProvestZruseni = "ne"
            For Each r As DataRowView In Komise2BindingSource.List
                r("StavKomise") = "Zrušeno"
                r("DadumZruseniKomise") = Now
                ' The cancellation text is placed before any existing note. For example, "X" and
                ' an existing "Y" give "X, Y". Cutting at 500 characters keeps the start.
                PridanaPoznakaKomise2 = ZruseniZbozi & If(r("Poznamka2Komise").ToString = "", "", ", " & r("Poznamka2Komise").ToString)
                If PridanaPoznakaKomise2.Length > 500 Then PridanaPoznakaKomise2 = PridanaPoznakaKomise2.Substring(0, 500)
                r("Poznamka2Komise") = PridanaPoznakaKomise2
                r.EndEdit()
            Next
            UlozitSmlouvuKomise()
        End If
    End Sub

    Private Sub Komise_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing every mode flag makes the next opening choose its mode afresh. The main window
        ' is enabled again.
        NovaKomise = "ne"
        NahledKomise = "ne"
        ProdejKomise = "ne"
        ReklamaceKomise = "ne"
        VraceniMajiteliKomise = "ne"
        VyplaceniKomise = "ne"
        ZavriKomise = "ano"
        ProvestZruseni = "ne"
        HlavniOkno.TopMost = False
        HlavniOkno.Enabled = True
    End Sub
#End Region

#Region "Zákazník a položky"
    Private Sub A3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.GotFocus
        ' Selecting everything makes new typing replace the old value.
        If A3.ReadOnly = False Then A3.SelectAll()
    End Sub

    Private Sub A3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A3.KeyPress
        ' Enter moves to the next box. Handled stops the key from reaching the text box.
        If e.KeyChar = ChrW(Keys.Return) Then
            A4.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.LostFocus
        ' Or evaluates every condition, but the lookup still runs only for a new, non-empty value
        ' in an editable box.
        If A3.ReadOnly Or A3.Text = "" Or A3.Text = RCKomiseForm Then Exit Sub
        RCKomiseForm = A3.Text
        PromenneAdresare()
        NahrejAdresar()
        ' A known customer gives its ID and loads its items. An unknown one gets a new address row
        ' with the next ID, so 310 gives 311. That row is saved later through UlozitAdresar.
        If AdresarBindingSource.Count > 0 Then
            IDAdresare = AdresarBindingSource.Current("ID-Adresar")
            NahrejPredmet()
            NahrejPredmetDetail()
        Else
            AdresarBindingSource.AddNew()
            NahrejIDAdresare()
            If IDAdresar1BindingSource.Current("IDAdresar1") Is DBNull.Value Then IDAdresare = 0 Else IDAdresare = IDAdresar1BindingSource.Current("IDAdresar1")
            IDAdresare = IDAdresare + 1
            AdresarBindingSource.Current("ID-Adresar") = IDAdresare
            AdresarBindingSource.Current("RCAdresar") = RCKomiseForm
            AdresarBindingSource.Current("DatumAdresar") = Now
            AdresarBindingSource.EndEdit()
        End If
        ' Only the current item gets the customer code here. PridatPolozkuNaSmlouvu gives
        ' IDAdresare to the items added later.
        Komise2BindingSource.Current("KodAdresareKomise") = IDAdresare
    End Sub

    Private Sub A3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.TextChanged
    End Sub

    Private Sub CheckedListBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckedListBox5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPrislusenstvi.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub CheckedListBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBox5.SelectedIndexChanged
    End Sub

    Private Sub Komise2BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Komise2BindingSource.CurrentChanged
    End Sub

    Private Sub Komise2BindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Komise2BindingSource.PositionChanged
        ' The handler leaves the boxes unchanged when the list is empty or the item has no group.
        If Komise2BindingSource.Count = 0 Then Exit Sub
        If Komise2BindingSource.Current("KodSkupinyKomise") Is DBNull.Value Then Exit Sub
        Dim skupina As String = ""
        ' Group IDs are compared as text. If none match, the name is "". If several match, the
        ' last one wins.
        For Each s As DataRowView In SkupinyBindingSource.List
            If s("ID-Skupin").ToString = Komise2BindingSource.Current("KodSkupinyKomise").ToString Then skupina = s("Skupiny")
        Next
        txSkupina.Text = skupina
        SkupinyKomiseDetail = skupina
        OtevriDetailZastavrny()
        ' A missing purity clears the selection.
        If Komise2BindingSource.Current("RyzostKomise") Is DBNull.Value Then RyzostZlato.SelectedIndex = -1 Else RyzostZlato.SelectedItem = Komise2BindingSource.Current("RyzostKomise")
    End Sub

    Private Sub tlVymazatPolozku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVymazatPolozku.Click
        If Komise2BindingSource.Count = 0 Then Exit Sub
        If MessageBox.Show("Přejete si vymazat položku?", "Upozornění", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Deleting the last item adds a new blank item, so the contract never stays without
            ' rows.
            Komise2BindingSource.RemoveCurrent()
            If Komise2BindingSource.Count = 0 Then PridatPolozkuNaSmlouvu()
            PrepocetSmlouvy()
        End If
    End Sub

    Private Sub webSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles webSearch.Click
        If NastaveniBindingSource.Current("OInternet1") Is DBNull.Value Then Exit Sub
        ' The address is the setting's prefix followed by the item text as typed. Process.Start
        ' opens it with the system's default handler.
        Process.Start(NastaveniBindingSource.Current("OInternet1") & txPredmet.Text)
    End Sub
#End Region

#Region "Poznámka a zrušení"
    ''' <summary>
    ''' Only the note box is unlocked, and tUlozit_Click locks it again after saving.
    ''' </summary>
    Private Sub VlozitPoznamku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VlozitPoznamku.Click
        tPoznamka2.ReadOnly = False
        tUlozit.Visible = True
        tPoznamka2.Focus()
    End Sub

    Private Sub tUlozit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tUlozit.Click
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        ' Unlike the cancellation note, this replaces Poznamka2Komise on the current item only. It
        ' appends the login name and the short date in brackets, then cuts the result to 500
        ' characters.
        PridanaPoznakaKomise2 = tPoznamka2.Text.Trim & " (" & Uctuje & " " & Now.ToShortDateString & ")"
        If PridanaPoznakaKomise2.Length > 500 Then PridanaPoznakaKomise2 = PridanaPoznakaKomise2.Substring(0, 500)
        Komise2BindingSource.Current("Poznamka2Komise") = PridanaPoznakaKomise2
        Komise2BindingSource.EndEdit()
        UlozitSmlouvuKomise()
        tPoznamka2.ReadOnly = True
        tUlozit.Visible = False
    End Sub

    ''' <summary>
    ''' Only the current row's state is checked. The cancellation itself runs in Komise_Activated
    ''' once ProvestZruseni is "ano".
    ''' </summary>
    Private Sub ZrusitSmlouvu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZrusitSmlouvu.Click
        If Komise2BindingSource.Count = 0 Then Exit Sub
        If Komise2BindingSource.Current("StavKomise").ToString = "Zrušeno" Then
            MessageBox.Show("Smlouva již je zrušená.", "Upozornění")
        ElseIf Komise2BindingSource.Current("StavKomise").ToString = "Prodáno" Then
            MessageBox.Show("Zboží již je prodané.", "Upozornění")
        Else
            Dim SB As New Zruseni
            SB.Show()
            SB.Enabled = True
            SB.TopMost = True
        End If
    End Sub
#End Region

#Region "Prodej, výplata, vrácení, reklamace"
    ''' <summary>
    ''' Every item must have the given state, and the first mismatch shows the message and returns
    ''' False. An empty list returns False with no message. For example, Skladem and Prodáno checked
    ''' against Skladem give False.
    ''' </summary>
    Function OveritStav(ByVal stav As String, ByVal zprava As String) As Boolean
        For Each r As DataRowView In Komise2BindingSource.List
            If r("StavKomise").ToString <> stav Then
                MessageBox.Show(zprava, "Upozornění")
                Return False
            End If
        Next
        Return Komise2BindingSource.Count > 0
    End Function

    Private Sub tlProdat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlProdat.Click
        ' EndEdit commits a price still being typed before the checks read it.
        Komise2BindingSource.EndEdit()
        If Not OveritStav("Skladem", "Zboží není skladem.") Then Exit Sub
        For Each r As DataRowView In Komise2BindingSource.List
            ' OrElse keeps DBNull from reaching the comparison.
            If r("ProdejKomise") Is DBNull.Value OrElse r("ProdejKomise") <= 0 Then
                MessageBox.Show("Nezadali jste prodejní cenu.", "Upozornění")
                txVratit.Focus()
                Exit Sub
            End If
        Next
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        For Each r As DataRowView In Komise2BindingSource.List
            r("StavKomise") = "Prodáno"
            r("DatumProdejeKomise") = Now
            r("UctovalKomise") = Uctuje
            r.EndEdit()
        Next
        UlozitSmlouvuKomise()
        ' The totals are reloaded after saving, so ProdejKomise3 includes the items just sold when
        ' PokladnaZauctovaniPD reads it.
        NahrejSoucet()
        NahrejInfoFy()
        PokladnaZauctovaniPD()
        Close()
    End Sub

    ''' <summary>
    ''' Each item of the contract has its own doklad: the sold items not yet paid out are paid, the others stay.
    ''' </summary>
    Private Sub tlVyplatit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVyplatit.Click
        ' The select runs on the whole table, so no binding filter hides a row from it.
        Dim prodane() As DataRow = _MyDatabase_1DataSet.Komise2.Select("StavKomise = 'Prodáno' AND DatumVyplaceniKomise IS NULL")
        If prodane.Length = 0 Then
            MessageBox.Show("Vyplatit lze jen prodané zboží, které komitentovi ještě nebylo vyplaceno.", "Upozornění")
            Exit Sub
        End If
        NacisNastaveniPokladny()
        If Not PokladnaNastavena Then Exit Sub
        PohybNaPokladne = 0
        For Each r As DataRow In prodane
            ' The purchase prices are added up. For example, 800 and 450 give 1250, which is
            ' booked as -1250 under the default state Výběr.
            PohybNaPokladne += r("NakupKomise")
        Next
        CisloSmlouvyPokladna = Komise2BindingSource.Current("SmlouvaKomise").ToString
        PoznamkaPokladna = "Vyplacení komitentovi."
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveniVD()
        UlozitVseVD()
        Dim zaplacene As String = ""
        For Each r As DataRow In prodane
            ' The payout date is set only on the rows selected above, so unsold items stay payable
            ' later.
            r("DatumVyplaceniKomise") = Now
            zaplacene = zaplacene & If(zaplacene = "", "", ",") & r("ID-Komise").ToString
        Next
        UlozitSmlouvuKomise()
        ' After booking, the amount is negated, so 1250 becomes -1250 before the voucher is
        ' printed.
        PohybNaPokladne = PohybNaPokladne * (-1)
        NahrejInfoFy()
        ' The voucher names the items paid out now.
        Komise2BindingSource.Filter = "[ID-Komise] IN (" & zaplacene & ")"
        ' The print uses the filter just set, so its summary names only the items paid out.
        TiskDokladu(PrintDocument2, PageSetupDialog2)
        Close()
    End Sub

    Private Sub tlVratit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVratit.Click
        ' A return needs every item in stock. It sets the payout date as well and books no cash
        ' movement.
        If Not OveritStav("Skladem", "Vrátit lze jen zboží skladem.") Then Exit Sub
        For Each r As DataRowView In Komise2BindingSource.List
            r("StavKomise") = "Vrácení zboží"
            r("DatumVyplaceniKomise") = Now
            r.EndEdit()
        Next
        UlozitSmlouvuKomise()
        Close()
    End Sub

    Private Sub tlReklamace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlReklamace.Click
        If Not OveritStav("Prodáno", "Reklamovat lze jen prodané zboží.") Then Exit Sub
        ' InputBox returns "" on Cancel, so a cancelled prompt leaves an empty field and the claim
        ' goes on.
        JmenoRekl = InputBox("Jméno a příjmení reklamujícího:", "Reklamace")
        AdresaRekl = InputBox("Adresa reklamujícího:", "Reklamace")
        TelefonRekl = InputBox("Telefon reklamujícího:", "Reklamace")
        PoznamkaRekl = InputBox("Důvod reklamace:", "Reklamace")
        For Each r As DataRowView In Komise2BindingSource.List
            r("StavKomise") = "V reklamační lhůtě"
            r("DatumReklamaceKomise") = Now
            r.EndEdit()
        Next
        UlozitSmlouvuKomise()
        NahrejSoucet()
        NahrejInfoFy()
        PokladnaZauctovaniVD()
        ' Two documents are printed, and each one opens its own page setup dialog.
        TiskDokladu(PrintDocument3, PageSetupDialog3)
        TiskDokladu(PrintDocument2, PageSetupDialog2)
        Close()
    End Sub
#End Region

End Class
