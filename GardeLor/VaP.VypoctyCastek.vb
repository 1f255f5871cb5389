' Turns the form's text boxes and bound rows into rounded amounts for an item and, for a refund,
' into a new cash register row, all through class fields shared between the methods. VypocetCastek
' and VypocetCastekZl pick a path from the txSkupina text: read the boxes into fields, compute
' purchase, sale, difference and price per gram, then write the results back. The gold path caps
' the price per gram at NastaveniMaxZaZlato. For the refund, NacteniPromenneSouctuVD fills the
' amount, ZapsatPromenePokladnaVD builds the row and eet_class fields, ZapsatPromenneNastaveniVD
' stores the running totals, and UlozitVseVD saves.
Partial Public Class VaP
    Inherits System.Windows.Forms.Form

    Public Sub NacteniPromenneSouctuVD()

        ' The null test comes first so the numeric comparison below never sees a database null; a
        ' null, zero or negative sum leaves the movement at 0.
        If VaPSoucetBindingSource.Current("ProdejVaP3") Is DBNull.Value Then
            PohybNaPokladne = 0
        ElseIf VaPSoucetBindingSource.Current("ProdejVaP3") <= 0 Then
            PohybNaPokladne = 0
        Else
            PohybNaPokladne = FormatCurrency(VaPSoucetBindingSource.Current("ProdejVaP3"))

        End If

        ' Read here but only copied into the register row's contract column later, in
        ' ZapsatPromenePokladnaVD.
        SmlouvaCisloVaPDetail = VaP2BindingSource.Current("SmlouvaVaP")
        PoznamkaPokladna = "Reklamace - vrácení částky reklamujícímu."

    End Sub

    Public Sub ZapsatPromenePokladnaVD()
        ' The next ID is the highest stored ID plus one, so an empty result gives ID 1.
        NahrejIDPokladny()
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        CisloSmlouvyPokladna = ""
        PokladnaDatum = Now()
        TypPokladna = ""
        StavPokladna = "Výběr"
        ' The running cash balance drops by the refund, e.g. 10000 - 1500 = 8500, while the row
        ' itself stores the movement as -1500.
        CastkaNaPokladne = CastkaNaPokladne - PohybNaPokladne
        CisloSmlouvyPokladna = SmlouvaCisloVaPDetail

        ' Every assignment below goes to whatever row is Current after this call, so it must run
        ' before them.
        NovyZaznamPokl()

        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne * -1)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "VaP"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = CisloSmlouvyPokladna
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna


        ' With a null setting only a message is shown, and Uctuje keeps whatever value it held
        ' before.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna


        ' EndEdit commits the row to the binding source; the eet_class fields below are set
        ' afterwards and are not part of the row.
        PokladnaBindingSource.EndEdit()

        'EET
        eet_class.ZDPH0 = 0
        ' All tax bases and taxes are zeroed so that the whole rounded negative refund goes into
        ' celkova_castka and PDPH1.
        eet_class.ZDPH1Public = 0
        eet_class.DPH1 = 0
        eet_class.ZDPH2 = 0
        eet_class.DPH2 = 0
        eet_class.ZDPH3 = 0
        eet_class.DPH3 = 0
        eet_class.PDPH2 = 0
        eet_class.PDPH3 = 0
        eet_class.CDPH = 0
        eet_class.urceno_cerpani = 0
        eet_class.cerpani_zauctovani = 0
        eet_class.prvni_zaslani = 1
        eet_class.celkova_castka = Math.Round(PohybNaPokladne * -1)
        eet_class.PDPH1 = Math.Round(PohybNaPokladne * -1)
        eet_class.CisloPoklD = CisloPDPokladna
        eet_class.id_pokladny = IDPokladny
        eet_class.datum_odelsani_off = ""
        eet_class.datum_odpovedi_off = ""
        'konec EET

    End Sub

    Public Sub ZapsatPromenneNastaveniVD()

        ' Depends on CastkaNaPokladne and CisloPDPokladna as ZapsatPromenePokladnaVD left them, so
        ' it has to run after that method.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OVydajovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()

    End Sub

    Public Sub UlozitVseVD()
        UlozitNastaveni()
        UlozitPokladnu()
    End Sub

    Public Sub NacteniVstupnichHodnot()
        ' A box that is empty or not numeric counts as 0 instead of raising a conversion error.
        If IsNumeric(txVykup.Text) Then
            NakupVaPVypocet = txVykup.Text
        Else
            NakupVaPVypocet = 0
        End If

        If IsNumeric(txDoporucenyProdej.Text) Then
            DoporucenyVaPVypocet = txDoporucenyProdej.Text
        Else
            DoporucenyVaPVypocet = 0
        End If

        If IsNumeric(txVratit.Text) Then
            ProdejVaPVypocet = txVratit.Text
        Else
            ProdejVaPVypocet = 0
        End If
    End Sub

    Public Sub NacteniVstupnichHodnotZ()
        If IsNumeric(txGramu.Text) Then
            GramuVaPVypocet = txGramu.Text
        Else
            GramuVaPVypocet = 0
        End If

        If IsNumeric(txKcZaGram.Text) Then
            KcZaGramVaPVypocet = txKcZaGram.Text
        Else
            KcZaGramVaPVypocet = 0
        End If
    End Sub

    Public Sub NacteniVstupnichHodnotS()
        If IsNumeric(txGramu.Text) Then
            GramuVaPVypocet = txGramu.Text
        Else
            GramuVaPVypocet = 0
        End If

        If IsNumeric(txKcZaGram.Text) Then
            KcZaGramVaPVypocet = txKcZaGram.Text
        Else
            KcZaGramVaPVypocet = 0
        End If
    End Sub

    ''' <summary>
    ''' Both gold groups take the gold calculation and both silver groups the silver one. Every
    ''' other group, mobile phones included, only gets the difference from the three general boxes.
    ''' </summary>
    Public Sub VypocetCastek()
        If txSkupina.Text = "Zlato" Then
            NacteniVstupnichHodnot()
            NacteniVstupnichHodnotZ()
            VypocetCastekZlato()
            ZapisCastek()
        ElseIf txSkupina.Text = "Zlato zlomky" Then
            NacteniVstupnichHodnot()
            NacteniVstupnichHodnotZ()
            VypocetCastekZlato()
            ZapisCastek()
        ElseIf txSkupina.Text = "Stříbro" Then
            NacteniVstupnichHodnot()
            NacteniVstupnichHodnotS()
            VypocetCastekStribro()
            ZapisCastek()
        ElseIf txSkupina.Text = "Stříbro zlomky" Then
            NacteniVstupnichHodnot()
            NacteniVstupnichHodnotS()
            VypocetCastekStribro()
            ZapisCastek()
        ElseIf txSkupina.Text = "Mobilní telefony" Then
            NacteniVstupnichHodnot()
            VypocetCastekOstatni()
            ZapisCastek()
        Else
            NacteniVstupnichHodnot()
            VypocetCastekOstatni()
            ZapisCastek()
        End If
    End Sub

    Public Sub VypocetCastekOstatni()

        'nastaveni
        RabatVaPVypocet = Math.Round(ProdejVaPVypocet - NakupVaPVypocet)
        DoporucenyVaPVypocet = 0
        PocetKsKovuVaPVypocet = 0
        KcZaGramVaPVypocet = 0
        GramuVaPVypocet = 0
    End Sub

    Public Sub VypocetCastekZlato()
        VypocetPoplatku()
        ' When ProdejVaP is "ano" only the fee box is refreshed, and the price per gram and its
        ' cap are skipped.
        If ProdejVaP = "ano" Then
            txPoplatek.Text = RabatVaPVypocet
        Else

            ' Zero grams gives a price per gram of 0, which also prevents a division by zero.
            If GramuVaPVypocet = 0 Then
                KcZaGramVaPVypocet = 0
            Else
                KcZaGramVaPVypocet = Math.Round(NakupVaPVypocet / GramuVaPVypocet)
            End If

            ' Within the limit nothing more is done.
            If (NastaveniMaxZaZlato >= KcZaGramVaPVypocet) Then

            Else
                MessageBox.Show("Cena za gram nesmí přesáhnout " & NastaveniMaxZaZlato, "Upozornění")
                KcZaGramVaPVypocet = NastaveniMaxZaZlato
                ' Purchase is rebuilt from the cap, e.g. 2 g at 5000 lowers a 2000 cap to 2 × 2000
                ' = 4000; the difference is then recomputed and every box is rewritten.
                NakupVaPVypocet = KcZaGramVaPVypocet * GramuVaPVypocet
                VypocetPoplatku()
                ZapisCastekZZl()
            End If
        End If
    End Sub

    Public Sub VypocetPoplatku()

        RabatVaPVypocet = Math.Round(ProdejVaPVypocet - NakupVaPVypocet)
        ' Math.Round rounds halves to even, so 2.5 becomes 2. The silver path also calls this
        ' method, so its recommended sale is priced with the gold rate NastaveniZlatoProdej.
        DoporucenyProdejVypocet = Math.Round(GramuVaPVypocet * NastaveniZlatoProdej)

        'nastaveni
        If ProdejVaP = "ano" Then
        Else
            txDoporucenyProdej.Text = DoporucenyProdejVypocet
        End If

    End Sub

    Public Sub VypocetCastekStribro()
        VypocetPoplatku()

        If GramuVaPVypocet = 0 Then
            KcZaGramVaPVypocet = 0
        Else
            KcZaGramVaPVypocet = Math.Round(NakupVaPVypocet / GramuVaPVypocet)
        End If

    End Sub

    Public Sub ZapisCastek()

        txPoplatek.Text = RabatVaPVypocet
        txVratit.Text = ProdejVaPVypocet
        txKcZaGram.Text = KcZaGramVaPVypocet

        'nastaveni
        If ProdejVaP = "ano" Then
        Else
            ' Overwrites the recommended-sale value that VypocetPoplatku wrote, replacing it with
            ' the sale amount.
            txDoporucenyProdej.Text = ProdejVaPVypocet
        End If
    End Sub

    Public Sub VypocetZastavy()
        VypocetCastek()
    End Sub

    ''' <summary>
    ''' This path starts from grams and price per gram rather than from the purchase box. Groups
    ''' other than gold or silver leave every box unchanged.
    ''' </summary>
    Public Sub VypocetCastekZl()
        If txSkupina.Text = "Zlato" Then
            NacteniVstupnichHodnotZZl()
            VypocetCastekZlatoZl()
            ZapisCastekZZl()
        ElseIf txSkupina.Text = "Zlato zlomky" Then
            NacteniVstupnichHodnotZZl()
            VypocetCastekZlatoZl()
            ZapisCastekZZl()
        ElseIf txSkupina.Text = "Stříbro" Then
            NacteniVstupnichHodnotSZl()
            VypocetCastekStribroZl()
            ZapisCastekSZl()
        ElseIf txSkupina.Text = "Stříbro zlomky" Then
            NacteniVstupnichHodnotSZl()
            VypocetCastekStribroZl()
            ZapisCastekSZl()
        Else
            'nic
        End If

    End Sub

    Public Sub NacteniVstupnichHodnotZZl()
        If IsNumeric(txGramu.Text) Then
            GramuVaPVypocet = txGramu.Text
        Else
            GramuVaPVypocet = 0
        End If

        If IsNumeric(txKcZaGram.Text) Then
            KcZaGramVaPVypocet = txKcZaGram.Text
        Else
            KcZaGramVaPVypocet = 0
        End If
    End Sub

    Public Sub NacteniVstupnichHodnotSZl()
        If IsNumeric(txGramu.Text) Then
            GramuVaPVypocet = txGramu.Text
        Else
            GramuVaPVypocet = 0
        End If

        If IsNumeric(txKcZaGram.Text) Then
            KcZaGramVaPVypocet = txKcZaGram.Text
        Else
            KcZaGramVaPVypocet = 0
        End If
    End Sub

    Public Sub VypocetCastekZlatoZl()
        ' A price within the limit is used as typed. A higher one is replaced by the cap and also
        ' written back into txKcZaGram.
        If (NastaveniMaxZaZlato >= KcZaGramVaPVypocet) Then
            VypocetMaxZaGram()
        Else
            MessageBox.Show("Cena za gram nesmí přesáhnout " & NastaveniMaxZaZlato, "Upozornění")
            KcZaGramVaPVypocet = NastaveniMaxZaZlato
            VypocetMaxZaGram()
            txKcZaGram.Text = KcZaGramVaPVypocet
        End If

    End Sub

    Public Sub VypocetMaxZaGram()
        ' Example: 2 g at 1800 gives purchase 3600, sale at a rate of 2100 gives 4200, and the
        ' difference is 600.
        NakupVaPVypocet = Math.Round(KcZaGramVaPVypocet * GramuVaPVypocet)
        ProdejVaPVypocet = Math.Round(NastaveniZlatoProdej * GramuVaPVypocet)
        RabatVaPVypocet = Math.Round(ProdejVaPVypocet - NakupVaPVypocet)
        DoporucenyProdejVypocet = Math.Round(GramuVaPVypocet * NastaveniZlatoProdej)

        txDoporucenyProdej.Text = DoporucenyProdejVypocet
    End Sub

    Public Sub VypocetCastekStribroZl()
        NakupVaPVypocet = Math.Round(KcZaGramVaPVypocet * GramuVaPVypocet)
        ' Same as the gold version but priced at NastaveniStribroVaP, and with no cap on the price
        ' per gram.
        ProdejVaPVypocet = Math.Round(NastaveniStribroVaP * GramuVaPVypocet)
        RabatVaPVypocet = Math.Round(ProdejVaPVypocet - NakupVaPVypocet)
        DoporucenyProdejVypocet = Math.Round(GramuVaPVypocet * NastaveniStribroVaP)

        txDoporucenyProdej.Text = DoporucenyProdejVypocet
    End Sub

    ''' <summary>
    ''' Unlike the two writers below, this one leaves txVykup unchanged.
    ''' </summary>
    Public Sub ZapisCastekZl()

        txPoplatek.Text = RabatVaPVypocet
        txVratit.Text = ProdejVaPVypocet
        txDoporucenyProdej.Text = ProdejVaPVypocet

    End Sub

    Public Sub ZapisCastekZZl()

        ' The recommended-sale box is set to the sale amount here, replacing the value
        ' VypocetMaxZaGram or VypocetCastekStribroZl put there.
        txVykup.Text = NakupVaPVypocet
        txPoplatek.Text = RabatVaPVypocet
        txVratit.Text = ProdejVaPVypocet
        txDoporucenyProdej.Text = ProdejVaPVypocet


    End Sub

    Public Sub ZapisCastekSZl()

        txVykup.Text = NakupVaPVypocet
        txPoplatek.Text = RabatVaPVypocet
        txVratit.Text = ProdejVaPVypocet
        txDoporucenyProdej.Text = ProdejVaPVypocet

    End Sub

    Public Sub VypocetZastavyZl()
        VypocetCastekZl()
    End Sub

End Class
