' Handles the return of a pawned item in a Windows Forms dialog, which either ends the contract or
' extends it for a fee. The checkbox handlers keep the end and extend options exclusive and refill
' the extension fields. The extension fee is a day-based percentage of the pledged sum, with a
' minimum. The return button marks the contract rows, writes a cash register row, advances the
' stored cash balance and document number in the settings row, and saves. On extension it sets the
' new contract state and runs KopieSmlouvy or KopieSmlouvyBez and the print routines; on a lost
' contract it posts a separate fee. Module-level variables carry values between these steps, so
' the call order matters.
Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by NacisNastaveniPokladny and read by its callers. It is needed because Me.Close does
    ''' not return from the calling method, so the callers would otherwise go on to post and save.
    ''' </summary>
    Private PokladnaNastaveniChybi As Boolean

    ''' <summary>
    ''' Finds the first table row whose Dnu covers RozdilDnu and takes its day limit and percentage.
    ''' With rows of 7, 14 and 30 days in that order and RozdilDnu 10, the first pass moves on from
    ''' 7 and the second matches 14. The third pass restarts at row 0 and only moves on, so
    ''' UctovanoDnuDo ends at 14.
    ''' </summary>
    Public Sub VzpocetDnuSplatnosti() '  prepocte kolikátý den spada v platnost jake procento
        NactgeniObycProcent1()
        DnuZastavyBindingSource.MoveFirst()
        ' The loop always runs Count times and has no early exit. Resetting Position to 0 after a
        ' match makes the remaining passes scan again from the first row.
        For i = 1 To DnuZastavyBindingSource.Count
            DnuNastaveni = DnuZastavyBindingSource.Current("Dnu")
            If DnuNastaveni >= RozdilDnu Then
                UctovanoDnuDo = DnuZastavyBindingSource.Current("Dnu")
                ProvedNacteniProcent()
                ProcentaDo = ProcentDnuZastavy
                DnuZastavyBindingSource.Position = 0
            Else
                ' This branch is taken only on the last row when even that row's days fall short
                ' of RozdilDnu.
                If DnuZastavyBindingSource.Position + 1 = DnuZastavyBindingSource.Count Then
                    ProvedNacteniProcent()
                    ' Past the last table row, each pass adds PrvniDnu days and PrvniProcenta
                    ' percent until RozdilDnu is covered. For example, with a last row of 30 days,
                    ' PrvniDnu 7, PrvniProcenta 2 and RozdilDnu 40, the days go to 37 and then 44,
                    ' so UctovanoDnuDo ends at 44 and the percentage rises by 4. The loop stops at
                    ' once if PrvniDnu is not positive.
                    Do
                        If DnuNastaveni >= RozdilDnu OrElse PrvniDnu <= 0 Then
                            DnuZastavyBindingSource.Position = 0
                            Exit Do
                        End If
                        DnuNastaveni = DnuNastaveni + PrvniDnu
                        UctovanoDnuDo = DnuNastaveni
                        ProcentDnuZastavy += PrvniProcenta
                        ProcentaDo = ProcentDnuZastavy
                    Loop
                Else
                    DnuZastavyBindingSource.MoveNext()
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the current contract's number, extension count and two dates into the Kopie
    ''' variables. A null or empty number becomes "", and a null or non-positive count becomes 0.
    ''' </summary>
    Public Sub NacistPromenneZastavy() '  uzavre okno vraceni pokud nema nacteny vhodne promene
        If Zastavarna2BindingSource.Current("SmlouvaZastavarna") Is DBNull.Value Then
            KopieCisla2 = ""
        Else
            If Zastavarna2BindingSource.Current("SmlouvaZastavarna") = "" Then
                KopieCisla2 = ""
            Else
                KopieCisla2 = Zastavarna2BindingSource.Current("SmlouvaZastavarna")
            End If
        End If
        If Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") Is DBNull.Value Then
            KopieProdlouzeni2 = 0
        Else
            If Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") <= 0 Then
                KopieProdlouzeni2 = 0
            Else
                KopieProdlouzeni2 = Zastavarna2BindingSource.Current("ProdlouzeniZastavarna")
            End If
        End If
        ' Me.Close does not end this method, so a missing date still lets the following fields be
        ' read.
        If Zastavarna2BindingSource.Current("DatumZastavyZastavarna") Is DBNull.Value Then
            Me.Close()
        Else
            KopieDatumZastavy2 = Zastavarna2BindingSource.Current("DatumZastavyZastavarna")
        End If
        If Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") Is DBNull.Value Then
            Me.Close()
        Else
            KopieDatumVyplaceni2 = Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna")
        End If
    End Sub

    ''' <summary>
    ''' Makes extension and termination exclusive and shows the matching group box. Setting
    ''' ChUkonceni raises its CheckedChanged only when its state really changes, and ZmmenaCH2 then
    ''' sets ChProdlouzeni to the value it already has, so the two handlers do not loop.
    ''' </summary>
    Public Sub ZmmenaCH() 'zeminit GB a CH prodlouzeni

        If ChProdlouzeni.CheckState = CheckState.Checked Then
            ChUkonceni.CheckState = CheckState.Unchecked
            GbUkonceni.Visible = False
            GbProdlouzeni2.Visible = True
            ' Clears ChPPD whenever extension is chosen.
            ChPPD.Checked = False
        End If

        If ChProdlouzeni.CheckState = CheckState.Unchecked Then
            ChUkonceni.CheckState = CheckState.Checked
            GbUkonceni.Visible = True
            GbProdlouzeni2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This is the mirror of ZmmenaCH. Changing ChProdlouzeni from here raises
    ''' ChProdlouzeni_CheckedChanged, which is what triggers the recalculation when the user toggles
    ''' termination.
    ''' </summary>
    Public Sub ZmmenaCH2() 'zeminit GB a CH ukončení

        If ChUkonceni.CheckState = CheckState.Checked Then
            ChProdlouzeni.CheckState = CheckState.Unchecked
            GbUkonceni.Visible = True
            GbProdlouzeni2.Visible = False
            ' Clears chVPD whenever termination is chosen.
            chVPD.Checked = False
        End If

        If ChUkonceni.CheckState = CheckState.Unchecked Then
            ChProdlouzeni.CheckState = CheckState.Checked
            GbUkonceni.Visible = False
            GbProdlouzeni2.Visible = True
        End If
    End Sub

    Private Sub ChUkonceni_CheckedChanged(sender As Object, e As System.EventArgs) Handles ChUkonceni.CheckedChanged
        ZmmenaCH2()
    End Sub

    ''' <summary>
    ''' The order matters: the boxes are synced first, then the pledged sum and days are refreshed
    ''' before ProvestPrepocetZaplaceni uses them. Only after that are the extension fields enabled,
    ''' or cleared by EnableFalse.
    ''' </summary>
    Private Sub ChProdlouzeni_CheckedChanged(sender As Object, e As System.EventArgs) Handles ChProdlouzeni.CheckedChanged
        'zeminí check boxy a vyvolá  prepočty
        ZmmenaCH()
        ZadatZastaveno()
        ProvestPrepocetZaplaceni()
        If ChProdlouzeni.Checked = True Then
            EnableTrue()
        Else
            EnableFalse()
        End If
    End Sub

    ''' <summary>
    ''' Takes the percentage from ProvedNacteniProcent and keeps it in PordlouzitProcent, which
    ''' VyplnitProdlozeni uses for the fee.
    ''' </summary>
    Public Sub NactiProcentProdlouzeni() 'nactem koleknote procento s rozsahu a prepočtu

        ProvedNacteniProcent()
        PordlouzitProcent = ProcentDnuZastavy

    End Sub

    Public Sub ZadatZastaveno() '  zada castku zastaveno do kratke hodnoty a zada posledni pocet dnu
        PordlouzitZastaveno = CelkemZastaveno '  cislo poprdvidenem danu po zmacknuti tlacitka
        ' As in VyplnitProdlozeni, empty text counts as 0 days.
        If cDnyProdlouzeni.Text = "" Then
            PordlouzitDnu = 0
        Else
            ' The text is converted implicitly, so non-numeric text raises an
            ' InvalidCastException.
            PordlouzitDnu = cDnyProdlouzeni.Text
        End If
        tDnuProdlouzeni.Text = PordlouzitDnu
    End Sub


    ''' <summary>
    ''' Fills the extension fields. The fee is the pledged sum times the percentage, rounded, and
    ''' raised to NastaveniMinimalniPoplatek if lower; the amount to return is the sum plus the fee.
    ''' For example, 5000 at 12 % gives 600, a minimum of 800 lifts the fee to 800, and the customer
    ''' returns 5800.
    ''' </summary>
    Public Sub VyplnitProdlozeni()
        If cDnyProdlouzeni.Text = "" Then '  kontrola prav dny v krakte hodnote
            PordlouzitDnu = 0
        Else
            PordlouzitDnu = cDnyProdlouzeni.Text
        End If
        NactiProcentProdlouzeni()

        tDnuProdlouzeni.Text = PordlouzitDnu
        tVystaveniProdlouzeni.Text = Date.Today
        ' The new due date counts the days from today, not from the old due date.
        tSplatnostProdlouzeni.Text = Date.Today.AddDays(PordlouzitDnu)
        ' The new extension count is the stored count plus one, and KopieProdlouzeni2 itself is
        ' left unchanged.
        KopieProdlouzeni3 = KopieProdlouzeni2 + 1
        tPocetProdlouzeni.Text = KopieProdlouzeni3
        ' If VyplnitCisloSmlouvy closes the form, this method still runs to its end.
        VyplnitCisloSmlouvy()
        tSmlouvaProdlouzeni.Text = SmlouvaCisloZasDetail
        tZastavenoProdl.Text = FormatCurrency(PordlouzitZastaveno)
        ' Math.Round with no mode rounds halves to even, so 2.5 becomes 2 and 3.5 becomes 4.
        PordlouzitPoplatek = Math.Round(PordlouzitZastaveno * (PordlouzitProcent / 100))
        If NastaveniMinimalniPoplatek > PordlouzitPoplatek Then
            PordlouzitPoplatek = NastaveniMinimalniPoplatek
        End If
        tPoplatekProdl.Text = FormatCurrency(Math.Round(PordlouzitPoplatek))
        PordlouzitVratit = PordlouzitZastaveno + PordlouzitPoplatek
        tVratiProdl.Text = FormatCurrency(Math.Round(PordlouzitVratit))
    End Sub

    ''' <summary>
    ''' The next contract number is the stored ZSmlouvaNastaveni plus one, and it is not written
    ''' back to the settings here. A null or non-positive stored value shows a message and closes
    ''' the form.
    ''' </summary>
    Public Sub VyplnitCisloSmlouvy() '  vyplni promeni SmlouvaCisloZasDetail s nastaveni
        NacteniPromenneProdl()
        If NastaveniBindingSource.Current("ZSmlouvaNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nelze vyplnit cislo smlouvy, nejprve jej musí admin nastavit v nastavení.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("ZSmlouvaNastaveni") <= 0 Then
                MessageBox.Show("Nelze vyplnit cislo smlouvy, nejprve jej musí admin nastavit v nastavení.", "Upozornění")
                Me.Close()
            Else
                SmlouvaCisloZasDetail = NastaveniBindingSource.Current("ZSmlouvaNastaveni")
                SmlouvaCisloZasDetail = SmlouvaCisloZasDetail + 1
            End If
        End If
    End Sub

    Public Sub EnableTrue()

        GbProdlouzeni.Enabled = True
        GbProdlouzeni2.Enabled = True
        chPoplatekZaplacen.CheckState = CheckState.Checked
    End Sub

    ''' <summary>
    ''' Disables and empties every extension field and shows only ZakaznikZaplati as the amount to
    ''' pay.
    ''' </summary>
    Public Sub EnableFalse()
        GbProdlouzeni.Enabled = False
        GbProdlouzeni2.Enabled = False
        chPoplatekZaplacen.CheckState = CheckState.Unchecked
        chVPD.CheckState = CheckState.Unchecked
        tDnuProdlouzeni.Text = ""
        tVystaveniProdlouzeni.Text = ""
        tSplatnostProdlouzeni.Text = ""
        tPocetProdlouzeni.Text = ""
        tSmlouvaProdlouzeni.Text = ""
        tZastavenoProdl.Text = ""
        tPoplatekProdl.Text = ""
        tVratiProdl.Text = ""
        tZaplatit.Text = FormatCurrency(ZakaznikZaplati)
    End Sub

    ''' <summary>
    ''' Every contract row is marked as ended before the cash posting, so that PokladnaZauctovani
    ''' saves the new state together with the cash row and settings. If the cash settings are
    ''' missing, the method stops without the extension, loss or owner-return steps.
    ''' </summary>
    Private Sub tlVraceniZastay_Click(sender As System.Object, e As System.EventArgs) Handles tlVraceniZastay.Click
        KontrolaStavUkonci() 'Nastaví na uzaklené, případně prodloužené
        NacteniPromenneSouctu() ' naplni promenne pohybuna pokladne a poznamka pokladny
        PokladnaZauctovani() 'menime nastaveni, doplnuje za pochybuz, rovnou ukládá
        If PokladnaNastaveniChybi Then
            Exit Sub
        End If
        ' On extension, the new contract gets an active state, and the fee checkbox decides which
        ' copy routine runs.
        If ChProdlouzeni.Checked = True Then 'uložení smlouva zastárny, rovnou ukládá a kopíruje smlouvu
            NacteniPromenneProdl()
            If chPoplatekZaplacen.Checked = True Then 'uložení smlouva zastárny, rovnou ukládá a kopíruje smlouvu
                StavSmlouvyZastavarny = "Aktivní prodloužené"
                KopieSmlouvy()
            Else
                StavSmlouvyZastavarny = "Aktivní bez poplatku"
                KopieSmlouvyBez()
            End If
            If chVPD.CheckState = CheckState.Checked Then
                SubTiskSklad03()
            End If
            SubTiskSklad02()
        ElseIf chZtrataSmlouvy.Checked = True Then
            PokladnaZauctovaniZtraty() ' je hotovo - menime nastaveni, doplnuje za pochybuz, rovnou ukládá
        End If
        ' Runs in both branches, and also when neither extension nor loss applies.
        If VraceniMajiteli = "ano" Then
            VaPVratitMajiteli() 'doplní stav vá p, uloží
        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' A null setting counts as "ANO", and any value other than "ANO" gives "NE".
    ''' </summary>
    Public Sub NacteniPromenneProdl() 'naplni promeni prodlauto je
        If NastaveniBindingSource.Current("ZOstatniNastaveni") Is DBNull.Value Then
            ProdlAutoJe = "ANO"
        Else
            If NastaveniBindingSource.Current("ZOstatniNastaveni") = "ANO" Then
                ProdlAutoJe = "ANO"
            Else
                ProdlAutoJe = "NE"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the state and transfer date on each loaded VaP3 row. The loop starts at whatever row
    ''' NahratVaP leaves current, and MoveNext on the last row stays there. UlozitSmlouvuVaP runs
    ''' even when no rows were loaded.
    ''' </summary>
    Public Sub VaPVratitMajiteli() 'po proplaceni vraceni zastavy doplni a rovnou uklada stav smlouvi do vap
        SmlouvaVaPForm = SmlouvaVaPVracena
        NahratVaP()
        If VaP3BindingSource.Count > 0 Then
            For i = 1 To VaP3BindingSource.Count
                VaP3BindingSource.Current("StavVaP") = "Vrácení zástavy majiteli"
                VaP3BindingSource.Current("DatumPrevoduVaP") = Now
                VaP3BindingSource.EndEdit()
                VaP3BindingSource.MoveNext()
            Next
        End If
        UlozitSmlouvuVaP()
    End Sub

    ''' <summary>
    ''' Writes the same ended state to every row of Zastavarna2BindingSource. The label only records
    ''' whether the contract was extended and whether the fee was paid.
    ''' </summary>
    Public Sub KontrolaStavUkonci() 'Nastaví na uzaklené, případně prodloužené
        Zastavarna2BindingSource.MoveFirst()
        For i = 1 To Zastavarna2BindingSource.Count
            If ChProdlouzeni.Checked = True Then
                If chPoplatekZaplacen.Checked = True Then
                    StavSmlouvyZastavarny = "Ukončené prodloužené"
                Else
                    StavSmlouvyZastavarny = "Ukončené bez poplatku"
                End If
            Else
                StavSmlouvyZastavarny = "Ukončené"
            End If
            Zastavarna2BindingSource.Current("StavZastavarna") = StavSmlouvyZastavarny
            Zastavarna2BindingSource.EndEdit()
            Zastavarna2BindingSource.MoveNext()
        Next
    End Sub

    Public Sub NacteniPromenneSouctu()
        ' The whole amount to return, CelkemVratit, becomes the cash movement, with an empty note.
        PohybNaPokladne = CelkemVratit
        PoznamkaPokladny = ""
    End Sub

    ''' <summary>
    ''' Loads and checks the settings, then adds the cash row, writes the new balance and document
    ''' number back to the settings, and saves all three. Both receipt checkboxes print through
    ''' SubTiskSklad03, so with both ticked it prints twice.
    ''' </summary>
    Public Sub PokladnaZauctovani() ' je hotovo - menime nastaveni, doplnuje za pochybuz, rovnou ukládá
        'naplní promenne pohybuna pokladne a poznamka pokladny tady nebo v jinem definovano
        NacteniPromenneProdl() 'naplni promeni prodlauto je
        NacisNastaveniPokladny() 'nacte promenne stav pokladny, pokladni doklady z noveho se nacita
        If PokladnaNastaveniChybi Then
            Exit Sub
        End If
        ZapsatPromenePokladna() 'doplni promi do pokladny, ale je to musi ulozit, prida
        ZapsatPromenneNastaveni() ' zmmenni nasetveni stavu na a datumu prevzetiau
        UlozitVse()
        If ChPPD.CheckState = CheckState.Checked Then
            CisloSmlouvyPokladna = KopieCisla2
            SubTiskSklad03()
        End If
        If chVPD.CheckState = CheckState.Checked Then
            CisloSmlouvyPokladna = KopieCisla2
            SubTiskSklad03()
        End If
    End Sub

    ''' <summary>
    ''' Checks that the settings hold a cash balance and a positive document number. The flag is
    ''' cleared first so that an earlier failure does not carry over.
    ''' </summary>
    Public Sub NacisNastaveniPokladny() 'nacte promenne stav pokladny, pokladni doklady z noveho se nacita
        PokladnaNastaveniChybi = False
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            PokladnaNastaveniChybi = True
            Me.Close()
        Else
            CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        End If
        If NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
            PokladnaNastaveniChybi = True
            Me.Close()
        Else
            If NastaveniBindingSource.Current("OPrijmovyNastaveni") <= 0 Then
                MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
                PokladnaNastaveniChybi = True
                Me.Close()
            Else
                CisloPDPokladna = NastaveniBindingSource.Current("OPrijmovyNastaveni")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The new cash row gets the last ID plus one, or 1 when the last ID is null, and the next
    ''' document number. The balance grows by the movement: a balance of 10000 and a movement of
    ''' 5800 give 15800. Amounts are rounded before they are stored.
    ''' </summary>
    Public Sub ZapsatPromenePokladna() 'doplni promi do pokladny, ale je to musi ulozit, prida
        NahrejIDPokladny()
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        PoznamkaPokladna = PoznamkaPokladny
        PokladnaDatum = Now
        TypPokladna = ""
        StavPokladna = "Vklad"
        CastkaNaPokladne = CastkaNaPokladne + PohybNaPokladne
        CisloSmlouvyPokladna = SmlouvaCisloZasDetail
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Zastavárna"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        ' The row stores the copied contract number KopieCisla2, not CisloSmlouvyPokladna set
        ' above.
        PokladnaBindingSource.Current("CisloSmluvPokladna") = KopieCisla2
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            ' On a null value, Uctuje keeps whatever it held before and is still written to the
            ' row.
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna
        PokladnaBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Must run after ZapsatPromenePokladna, which advances both values, so that the next posting
    ''' continues from them.
    ''' </summary>
    Public Sub ZapsatPromenneNastaveni() '  zmmenni nasetveni stavu na a datumu prevzetiau
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Saves the contract rows, then the cash register, then the settings.
    ''' </summary>
    Public Sub UlozitVse()
        UlozitSmlouvuZastavarny()
        UlozitPokladnu()
        UlozitNastaveni()
    End Sub

    ''' <summary>
    ''' Follows the same sequence as PokladnaZauctovani, using the lost-contract fee as the
    ''' movement.
    ''' </summary>
    Public Sub PokladnaZauctovaniZtraty() ' je hotovo - menime nastaveni, doplnuje za pochybuz, rovnou ukládá
        'naplní promenne pohybuna pokladne a poznamka pokladny tady nebo v jinem definovano
        NacisNastaveniPokladnyZtraty()
        NacteniPromenneZtraty()
        ZapsatPromenePokladnaZtraty()
        ZapsatPromenneNastaveniZtraty()
        UlozitVseZtraty()
    End Sub

    ''' <summary>
    ''' Runs the same checks as NacisNastaveniPokladny but does not set PokladnaNastaveniChybi.
    ''' </summary>
    Public Sub NacisNastaveniPokladnyZtraty() ' NACTE A KONTROLŮJE POKLADNÍ ÚDAJE
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Me.Close()
        Else
            CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        End If
        If NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("OPrijmovyNastaveni") <= 0 Then
                MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
                Me.Close()
            Else
                CisloPDPokladna = NastaveniBindingSource.Current("OPrijmovyNastaveni")
            End If
        End If
    End Sub

    Public Sub NacteniPromenneZtraty() 'naplni
        ' The movement is the lost-contract fee ZtrataSmluvy, and the note names the loss.
        PohybNaPokladne = ZtrataSmluvy
        PoznamkaPokladny = "Za ztrátu smlouvy"
    End Sub

End Class
