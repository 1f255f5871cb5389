' Posts cash-register entries and recomputes the payment for a pawn contract being returned or
' extended, all on this form's binding sources and shared fields. Amount recalculation runs from
' the checkbox and text handlers, sets ZakaznikZaplati and PordlouzitZastaveno, and shows the
' amount in tZaplatit. The copy routines rebuild or update the contract rows, top the fee up to
' the configured minimum and save. Each cash posting needs the balance and document number loaded
' from the settings row first; it adds one row, writes the new balance and number back to
' settings, and then both are saved.
Imports System.Data.SqlServerCe

Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form


    Public Sub ZapsatPromenePokladna()
        NahrejIDPokladny()
        ' An empty IDPokladny1 counts as 0, so the first cash row gets ID 1; otherwise the value
        ' read is incremented, e.g. 41 gives 42.
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        IDPokladny = IDPokladny + 1
        ' The document number is raised before it is written, so settings end up holding the last
        ' number used, not the next one.
        CisloPDPokladna = CisloPDPokladna + 1
        PoznamkaPokladna = PoznamkaPokladny
        PokladnaDatum = Now
        TypPokladna = ""
        StavPokladna = "Vklad"
        ' The running balance stays unrounded here and is rounded only when written; e.g. balance
        ' 1000 and movement 150.4 give a row amount of 150 and a stored balance of 1150.
        CastkaNaPokladne = CastkaNaPokladne + PohybNaPokladne
        CisloSmlouvyPokladna = SmlouvaCisloZasDetail
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Zastavárna"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = KopieCisla2
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna

        ' With no value in settings a message is shown, but posting continues and Uctuje keeps
        ' whatever it held before.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna

        ' EndEdit commits the new row to the binding source only; nothing reaches the database
        ' until UlozitPokladnu runs.
        PokladnaBindingSource.EndEdit()

    End Sub
    ''' <summary>
    ''' Must run after ZapsatPromenePokladna, because it stores the balance and document number that
    ''' method has just advanced.
    ''' </summary>
    Public Sub ZapsatPromenneNastaveni()
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
    End Sub

    Public Sub UlozitVse()
        ' Saves the contract, then the cash rows, then settings.
        UlozitSmlouvuZastavarny()
        UlozitPokladnu()
        UlozitNastaveni()
    End Sub

    ''' <summary>
    ''' Loads settings, stops if any are missing, sets the movement to the loss fee with its note,
    ''' writes one cash row and the updated settings, then saves cash and settings without touching
    ''' the contract.
    ''' </summary>
    Public Sub PokladnaZauctovaniZtraty()
        NacisNastaveniPokladnyZtraty()
        If PokladnaNastaveniChybi Then Exit Sub
        NacteniPromenneZtraty()
        ZapsatPromenePokladnaZtraty()
        ZapsatPromenneNastaveniZtraty()
        UlozitVseZtraty()
    End Sub
    ''' <summary>
    ''' The flag is reset on every call; each missing value shows its own message, so several
    ''' messages can appear in one call.
    ''' </summary>
    Public Sub NacisNastaveniPokladnyZtraty()
        PokladnaNastaveniChybi = False
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            PokladnaNastaveniChybi = True
            ' Close does not leave this method; the checks below still run, and the caller
            ' skips the posting when a setting is missing.
            Me.Close()
        Else
            CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        End If

        If NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
            PokladnaNastaveniChybi = True
            Me.Close()
        Else
            ' A document number of 0 or below is treated as unset; e.g. 17 is accepted, and the
            ' next posting gets 18.
            If NastaveniBindingSource.Current("OPrijmovyNastaveni") <= 0 Then
                MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
                PokladnaNastaveniChybi = True
                Me.Close()
            Else
                CisloPDPokladna = NastaveniBindingSource.Current("OPrijmovyNastaveni")
            End If
        End If
    End Sub
    Public Sub NacteniPromenneZtraty()
        PohybNaPokladne = ZtrataSmluvy
        PoznamkaPokladny = "Za ztrátu smlouvy"
    End Sub

    ''' <summary>
    ''' Same steps as ZapsatPromenePokladna; PohybNaPokladne and PoznamkaPokladny must already be
    ''' set, here by NacteniPromenneZtraty.
    ''' </summary>
    Public Sub ZapsatPromenePokladnaZtraty()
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
        PokladnaBindingSource.Current("CisloSmluvPokladna") = KopieCisla2
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna
        PokladnaBindingSource.EndEdit()

    End Sub
    ''' <summary>
    ''' The balance and the last used document number are written back here.
    ''' </summary>
    Public Sub ZapsatPromenneNastaveniZtraty()
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Unlike UlozitVse it does not save the contract, only cash rows and settings.
    ''' </summary>
    Public Sub UlozitVseZtraty()
        UlozitPokladnu()
        UlozitNastaveni()
    End Sub


#Region "Vraceni"
    ''' <summary>
    ''' All three handlers recompute through ProvestPrepocetZaplaceni2, so ticking a box or editing
    ''' the text refreshes the amount at once.
    ''' </summary>
    Private Sub chZtrataSmlouvy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chZtrataSmlouvy.CheckedChanged
        ProvestPrepocetZaplaceni2()
    End Sub

    Private Sub chPoplatekZaplacen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chPoplatekZaplacen.CheckedChanged
        ProvestPrepocetZaplaceni2()
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ProvestPrepocetZaplaceni2()
    End Sub
    Public Sub ProvestPrepocetZaplaceni()
        ' Three cases: extension with fee paid, where the customer pays the fee; extension without
        ' fee, where the customer pays 0 and the amount is carried into the new pledge; plain
        ' return, where the customer pays CelkemVratit.
        If ChProdlouzeni.Checked = True Then
            If chPoplatekZaplacen.Checked = True Then
                If chZtrataSmlouvy.Checked = True Then
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek + ZtrataSmluvy
                Else
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek
                End If
            Else
                If chZtrataSmlouvy.Checked = True Then
                    ' Here the unpaid total CelkemVratit plus any loss fee becomes the new pledged
                    ' amount instead of being paid.
                    PordlouzitZastaveno = CelkemVratit
                    PordlouzitZastaveno = PordlouzitZastaveno + ZtrataSmluvy
                    ZakaznikZaplati = 0
                Else
                    PordlouzitZastaveno = CelkemVratit
                    ZakaznikZaplati = 0
                End If
            End If
            VyplnitProdlozeni()
        Else
            ' E.g. CelkemVratit 1200 with a loss fee of 50 gives 1250 to pay.
            ZakaznikZaplati = CelkemVratit
            If chZtrataSmlouvy.Checked = True Then
                ZakaznikZaplati = ZakaznikZaplati + ZtrataSmluvy
            Else : ZakaznikZaplati = ZakaznikZaplati
            End If
            EnableFalse()
        End If
        ' A digit count of -1 uses the regional default for decimal places.
        tZaplatit.Text = FormatCurrency(ZakaznikZaplati, -1, , , )
    End Sub
    ''' <summary>
    ''' Unlike ProvestPrepocetZaplaceni, an extension without fee carries CelkemZastaveno rather
    ''' than CelkemVratit, and the form controls chVPD and the extension date are updated too.
    ''' </summary>
    Public Sub ProvestPrepocetZaplaceni2()
        If ChProdlouzeni.Checked = True Then
            If chPoplatekZaplacen.Checked = True Then
                chVPD.Visible = True
                ' A paid extension starts from the original pledge date plus the days charged;
                ' without payment the original date is shown.
                tVystaveniProdlouzeni.Text = KopieDatumZastavy2.AddDays(UctovanoDnu)
                If chZtrataSmlouvy.Checked = True Then
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek + ZtrataSmluvy
                Else
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek
                End If
                VyplnitProdlozeni2()
            Else
                ' Unchecked before hiding so a hidden box can never stay checked.
                chVPD.Checked = False
                chVPD.Visible = False
                tVystaveniProdlouzeni.Text = KopieDatumZastavy2
                If chZtrataSmlouvy.Checked = True Then
                    PordlouzitZastaveno = CelkemZastaveno
                    PordlouzitZastaveno = PordlouzitZastaveno + ZtrataSmluvy
                    ZakaznikZaplati = 0
                Else
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = 0
                End If
                VyplnitProdlozeni3()
            End If
        Else
            chVPD.Checked = False
            ZakaznikZaplati = CelkemVratit
            If chZtrataSmlouvy.Checked = True Then
                ZakaznikZaplati = ZakaznikZaplati + ZtrataSmluvy
            Else : ZakaznikZaplati = ZakaznikZaplati
            End If
            EnableFalse()
        End If
        tZaplatit.Text = FormatCurrency(ZakaznikZaplati, -1, , , )
    End Sub
    ''' <summary>
    ''' Amounts match ProvestPrepocetZaplaceni2, but chVPD visibility and the date box are left
    ''' alone and the unpaid case fills through VyplnitProdlozeni4.
    ''' </summary>
    Public Sub ProvestPrepocetZaplaceni3()
        If ChProdlouzeni.Checked = True Then
            If chPoplatekZaplacen.Checked = True Then
                If chZtrataSmlouvy.Checked = True Then
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek + ZtrataSmluvy
                Else
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek
                End If
                VyplnitProdlozeni2()
            Else
                If chZtrataSmlouvy.Checked = True Then
                    PordlouzitZastaveno = CelkemZastaveno
                    PordlouzitZastaveno = PordlouzitZastaveno + ZtrataSmluvy
                    ZakaznikZaplati = 0
                Else
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = 0
                End If
                VyplnitProdlozeni4()
            End If
        Else
            chVPD.Checked = False
            ZakaznikZaplati = CelkemVratit
            If chZtrataSmlouvy.Checked = True Then
                ZakaznikZaplati = ZakaznikZaplati + ZtrataSmluvy
            Else : ZakaznikZaplati = ZakaznikZaplati
            End If
            EnableFalse()
        End If
        tZaplatit.Text = FormatCurrency(ZakaznikZaplati, -1, , , )
    End Sub

    ''' <summary>
    ''' Builds a new contract from the copy rows with the paid fee and any loss fee added, tops up
    ''' to the minimum fee, then posts cash and saves cash and settings.
    ''' </summary>
    Public Sub KopieSmlouvyBez()

        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        SmlouvaZastavarnaForm = SmlouvaCisloZasDetail
        NahratSmlouvu()
        NahrejIDZastavarny()

        ' An empty IDZastavarna1 gives a base of 0 for the new rows.
        If IDZastavarna1BindingSource.Current("IDZastavarna1") Is DBNull.Value Then
            IDZastavarny = 0
        Else
            IDZastavarny = IDZastavarna1BindingSource.Current("IDZastavarna1")
        End If
        ' The loop bound is read once when the loop starts, and each pass reads the current copy
        ' row before moving to the next.
        For i As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            NovyZaznam()
            ZapisPromenneKopie()
            ZastavarnaKopieBindingSource.MoveNext()
        Next
        ' Runs after the loop, so it works on whichever Zastavarna2 row is current once the new
        ' rows are written.
        PripoctiPoplatek()
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()
        PokladnaZauctovaniMinus()
        UlozitVseZtraty()

    End Sub
    ''' <summary>
    ''' Updates existing contract rows in place: both sources advance together, so the i-th copy row
    ''' is written onto the i-th contract row. No cash posting follows.
    ''' </summary>
    Public Sub KopieSmlouvyBez2()

        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        NahratSmlouvu()
        For i As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            ZapisPromenneKopie2()
            ZastavarnaKopieBindingSource.MoveNext()
            Zastavarna2BindingSource.MoveNext()
        Next
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()


    End Sub

    ''' <summary>
    ''' E.g. pledged 1000, loss fee 50 and fee paid 200 give 1250; at 10 % the fee is 125 and the
    ''' returned amount 1375.
    ''' </summary>
    Public Sub PripoctiPoplatek()
        NacistPromenneKopie()
        If chZtrataSmlouvy.Checked = True Then KopieZastavenoZa = KopieZastavenoZa + ZtrataSmluvy
        KopieZastavenoZa = KopieZastavenoZa + CelkemPolplatek
        Zastavarna2BindingSource.Current("ZastavenoZaZastavarna") = KopieZastavenoZa
        KopiePoplatek = Math.Round(KopieZastavenoZa * (PordlouzitProcent / 100))
        Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek
        KopieVraceno = KopiePoplatek + KopieZastavenoZa
        Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno
        Zastavarna2BindingSource.EndEdit()

    End Sub
    Public Sub KopieSmlouvy()
        ' The loss fee is posted to cash as its own entry before the contract is rebuilt, so it is
        ' not added to the pledged amount as in KopieSmlouvyBez.
        If chZtrataSmlouvy.Checked = True Then
            PokladnaZauctovaniZtraty()
        End If
        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        SmlouvaZastavarnaForm = SmlouvaCisloZasDetail
        NahratSmlouvu()
        NahrejIDZastavarny()
        If IDZastavarna1BindingSource.Current("IDZastavarna1") Is DBNull.Value Then
            IDZastavarny = 0
        Else
            IDZastavarny = IDZastavarna1BindingSource.Current("IDZastavarna1")
        End If
        For i As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            NovyZaznam()
            ZapisPromenneKopie()
            ZastavarnaKopieBindingSource.MoveNext()
        Next
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()
        PokladnaZauctovaniMinus()
        UlozitVseZtraty()
    End Sub
    ''' <summary>
    ''' Same in-place update as KopieSmlouvyBez2, preceded by the loss posting when checked, and
    ''' followed by the posting from PokladnaZauctovani2 and saving cash and settings.
    ''' </summary>
    Public Sub KopieSmlouvy2()
        If chZtrataSmlouvy.Checked = True Then
            PokladnaZauctovaniZtraty()
        End If
        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        NahratSmlouvu()

        For i As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            ZapisPromenneKopie2()
            ZastavarnaKopieBindingSource.MoveNext()
            Zastavarna2BindingSource.MoveNext()
        Next
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()
        PokladnaZauctovani2()
        UlozitVseZtraty()
    End Sub
    ''' <summary>
    ''' An empty or non-positive fee sum counts as 0, so the minimum check below applies in full.
    ''' </summary>
    Public Sub NacteniPromenneSouctu2()
        If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") Is DBNull.Value Then
            ProveritMinPoplatek = 0
        ElseIf ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") <= 0 Then
            ProveritMinPoplatek = 0
        Else
            ProveritMinPoplatek = FormatCurrency(ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2"), -1, , , )
        End If
    End Sub
    Public Sub VypocetMin()
        ' E.g. minimum 100 and fee sum 70 add 30 to the current row's fee. Only one top-up is
        ' made, after which the sum is reloaded and saved.
        If NastaveniMinimalniPoplatek > ProveritMinPoplatek Then
            ' ProveritMinPoplatek briefly holds the shortfall; NacteniPromenneSouctu2 below sets
            ' it back to the reloaded sum.
            ProveritMinPoplatek = NastaveniMinimalniPoplatek - ProveritMinPoplatek
            KopiePoplatek = Math.Round(KopiePoplatek + ProveritMinPoplatek)
            Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek
            KopieVraceno = KopiePoplatek + KopieZastavenoZa
            Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno
            Zastavarna2BindingSource.EndEdit()
            UlozitSmlouvuZastavarny()
            NahrejSoucet()
            NacteniPromenneSouctu2()
        End If
    End Sub
#End Region


End Class
