' Receives retail goods into stock and, when finished, posts what they cost as a cash-register
' withdrawal. tlNaskladnit_Click drives everything. Yes validates the current row, adds it to the
' running totals and opens a new row that keeps the same header data. No validates, saves the
' rows, posts the cash entry, saves settings and cash register, and closes the form. The methods
' pass data through shared variables such as KontrolaJe, the Celkem totals, IDMaloobchodu,
' CastkaNaPokladne and CisloPDPokladna, so the order of calls matters.
Imports JADU
Partial Public Class MaloobchodNovy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by NacisNastaveniPokladny. It is True only when a cash balance is set and the
    ''' document-number setting is present and above zero. PokladnaZauctovani writes nothing to the
    ''' cash register while it is False.
    ''' </summary>
    Private PokladnaNastavena As Boolean

    Private Sub ChRabat_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChRabat.CheckedChanged
        ' While NactiNahledMaloobchodu is "ano", changing the checkbox does not recalculate
        ' prices.
        If NactiNahledMaloobchodu = "ano" Then
            Exit Sub
        End If

        If ChRabat.Checked = True Then
            VypocetMalNakup()
        End If
        ' Unchecking puts the sale price from the current MaloobchodPredmet2 row back into tP3 and
        ' recalculates. Nothing happens when that list is empty or the price is not numeric.
        If ChRabat.Checked = False Then
            If MaloobchodPredmet2BindingSource.Count > 0 Then
                If IsNumeric(MaloobchodPredmet2BindingSource.Current("ProdejMalSPDH")) = True Then
                    tP3.Text = FormatCurrency(MaloobchodPredmet2BindingSource.Current("ProdejMalSPDH"))
                    VypocetMalProdeje2()
                End If
            End If
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' The short date follows the current culture's format.
        txDatumZastavy.Text = FormatDateTime(DateTimePicker1.Value, vbShortDate)
    End Sub

    Private Sub tlNaskladnit_Click(sender As Object, e As EventArgs) Handles tlNaskladnit.Click
        Dim msgText As String = "Přejete si přidat novou položku?"
        Dim sCaption As String = "Upozornění"
        ' Yes keeps the form open for another item, No finishes and closes it, and Cancel does
        ' nothing.
        Dim response As DialogResult = MessageBox.Show(msgText, sCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        If response = DialogResult.Yes Then
            KontrolaPolozek()
            If KontrolaJe = "ano" Then
                SoucetPolozekMal()
                PridatPolozku()
            End If
        End If

        If response = DialogResult.No Then
            KontrolaPolozek()
            If KontrolaJe = "ano" Then
                UlozitMal()
                PokladnaZauctovani()
                UlozitVse()
                ' fillMal is set before Close, so it is already "ano" when the form closes.
                fillMal = "ano"
                Me.Close()
            End If
        End If

        If response = DialogResult.Cancel Then
        End If
    End Sub

    ''' <summary>
    ''' Keeps running totals of sale price, purchase price and pieces. The Celkem variable holds the
    ''' last row's value and Celkem...2 holds the sum. Example: a first row of 100 gives 100/100,
    ''' and a second row of 50 gives 50/150. The zero test looks at the previous row's value, not at
    ''' the sum.
    ''' </summary>
    Sub SoucetPolozekMal()
        If CelkemSDPHProdej = 0 Then
            CelkemSDPHProdej = MaloobchodNovyBindingSource.Current("ProdejMalSDPHc")
            CelkemSDPHProdej2 = CelkemSDPHProdej

        Else
            CelkemSDPHProdej = MaloobchodNovyBindingSource.Current("ProdejMalSDPHc")
            CelkemSDPHProdej2 = CelkemSDPHProdej + CelkemSDPHProdej2

        End If
        If CelkemSDPHNakup = 0 Then
            CelkemSDPHNakup = MaloobchodNovyBindingSource.Current("NakupMalSDPHc")
            CelkemSDPHNakup2 = CelkemSDPHNakup
        Else
            CelkemSDPHNakup = MaloobchodNovyBindingSource.Current("NakupMalSDPHc")
            CelkemSDPHNakup2 = CelkemSDPHNakup + CelkemSDPHNakup2
        End If
        If CelkemKsMal = 0 Then
            CelkemKsMal = MaloobchodNovyBindingSource.Current("KusuMal")
            CelkemKsMal2 = CelkemKsMal
        Else
            CelkemKsMal = MaloobchodNovyBindingSource.Current("KusuMal")
            CelkemKsMal2 = CelkemKsMal + CelkemKsMal2
        End If
        ' The purchase total goes to CelkemPujceno, the sale total to CelkemVraceno and the piece
        ' count to TextBox1.
        CelkemPujceno.Text = FormatCurrency(CelkemSDPHNakup2)
        CelkemVraceno.Text = FormatCurrency(CelkemSDPHProdej2)
        TextBox1.Text = FormatNumber(CelkemKsMal2)
    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, which shows a message and
    ''' focuses the matching control. KontrolaJe becomes "ano" only when every check passes.
    ''' </summary>
    Sub KontrolaPolozek()
        KontrolaJe = "ne"
        ' Commits typed values to the row so the checks read what the user entered.
        MaloobchodNovyBindingSource.EndEdit()

        If MaloobchodNovyBindingSource.Current("KodSkupinyMal") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou skupinu. Pokud chcete vytvořit novou, proveďte tak na formuláři skladu tlačítkem seznamy - skupiny.", "Upozornění")
            tSkupina.Focus()

        ElseIf MaloobchodNovyBindingSource.Current("KodDodavateleMal") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte vyplněného dodavatele. Pokud chcete přidat nového, proveďte tak na formuláři skladu tlačítkem seznamy - dodavatelé.", "Upozornění")
            tDodavatel.Focus()

        ElseIf MaloobchodNovyBindingSource.Current("KusuMal") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte vyplněný počet kusů.", "Upozornění")
            tKs.Focus()
        ElseIf MaloobchodNovyBindingSource.Current("KusuMal") <= 0 Then
            MessageBox.Show("Nemáte vyplněný počet kusů.", "Upozornění")
            tKs.Focus()

        ElseIf MaloobchodNovyBindingSource.Current("NakupMalBezDPH") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou nákupní cenu.", "Upozornění")
            tN1.Focus()
        ElseIf MaloobchodNovyBindingSource.Current("NakupMalBezDPH") <= 0 Then
            MessageBox.Show("Nemáte vyplněnou nákupní cenu.", "Upozornění")
            tN1.Focus()

        ElseIf MaloobchodNovyBindingSource.Current("ProdejMalBezDPH") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP3.Focus()
        ElseIf MaloobchodNovyBindingSource.Current("ProdejMalBezDPH") <= 0 Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP3.Focus()

        ElseIf MaloobchodNovyBindingSource.Current("ProdejMalBezDPH") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP1.Focus()
        ElseIf MaloobchodNovyBindingSource.Current("ProdejMalBezDPH") <= 0 Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP1.Focus()

        ElseIf MaloobchodNovyBindingSource.Current("FaCisloMal") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte vyplněné číslo dodavatelské faktury.", "Upozornění")
            tFaktura.Focus()
        ElseIf MaloobchodNovyBindingSource.Current("FaCisloMal") = "" Then
            MessageBox.Show("Nemáte vyplněné číslo dodavatelské faktury.", "Upozornění")
            tFaktura.Focus()

        Else
            KontrolaJe = "ano"
        End If
    End Sub

    ''' <summary>
    ''' Copies the header fields of the validated row into a new row, so the next item starts with
    ''' the same supplier, group, invoice and date. Focus then goes back to the supplier field.
    ''' </summary>
    Sub PridatPolozku()
        NacisUdajeMal()
        NovyZaznamMal()
        ZapisNoveUdaje2()
        tDodavatel.Select()

    End Sub

    Sub NacisUdajeMal()
        ' These values are read before NovyZaznamMal runs, and ZapisNoveUdaje2 writes them to
        ' whatever row is current afterwards.
        FakturaC = MaloobchodNovyBindingSource.Current("FaCisloMal")
        IDDadavateleMal = MaloobchodNovyBindingSource.Current("KodDodavateleMal")
        IDSkupinyMal = MaloobchodNovyBindingSource.Current("KodSkupinyMal")
        VypocetVystaveni = MaloobchodNovyBindingSource.Current("DatumNakupuMal")
    End Sub

    Sub ZapisNoveUdaje2()
        ' The ID is counted in memory: if IDMaloobchodu is 41, the row gets 42.
        IDMaloobchodu = IDMaloobchodu + 1
        MaloobchodNovyBindingSource.Current("ID-Mal") = IDMaloobchodu
        MaloobchodNovyBindingSource.Current("KodDodavateleMal") = IDDadavateleMal
        MaloobchodNovyBindingSource.Current("KodSkupinyMal") = IDSkupinyMal
        MaloobchodNovyBindingSource.Current("DokladMalNakup") = CisloFakturyDod
        MaloobchodNovyBindingSource.Current("DokladMal") = ProdejniDokladC
        MaloobchodNovyBindingSource.Current("FaCisloMal") = FakturaC
        MaloobchodNovyBindingSource.Current("DatumNakupuMal") = VypocetVystaveni

        MaloobchodNovyBindingSource.Current("StavMal") = VypocetStav

        ' If the setting is missing, the user gets a warning, but Uctuje keeps its earlier value
        ' and is still written to the row.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        MaloobchodNovyBindingSource.Current("UctovalMal") = Uctuje
        MaloobchodNovyBindingSource.EndEdit()

    End Sub

    Private Sub tlVymazatPolozku_Click(sender As Object, e As EventArgs) Handles tlVymazatPolozku.Click
        ' Throws away uncommitted edits to the current row before closing.
        MaloobchodNovyBindingSource.CancelEdit()
        Me.Close()

    End Sub

    Sub PokladnaZauctovani()

        ' The filters are set before NahratMalSum so the sum row is loaded with them.
        FilterStavMal = "%"
        NovyPredmetMal = "%"
        NovyFakturaMal = "%"

        NahratMalSum()
        NacisNastaveniPokladny()
        ' If the settings are missing, no cash record is written. Close does not stop the caller,
        ' so UlozitVse still runs afterwards in tlNaskladnit_Click.
        If Not PokladnaNastavena Then Exit Sub
        NacteniPromenneSouctu()
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveni()

    End Sub

    Sub NacisNastaveniPokladny()
        PokladnaNastavena = False
        ' A missing balance returns at once. The document-number branch ends the method anyway.
        If NastaveniBindingSource.Current("ONaPokladne") Is System.DBNull.Value = True Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        End If
        If NastaveniBindingSource.Current("OVydajovyNastaveni") Is System.DBNull.Value = True Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("OVydajovyNastaveni") <= 0 Then
                MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
                Me.Close()
            Else
                CisloPDPokladna = NastaveniBindingSource.Current("OVydajovyNastaveni")
                PokladnaNastavena = True
            End If
        End If
    End Sub

    Sub NacteniPromenneSouctu()
        ' PohybNaPokladne is 0 when the purchase sum is null or not positive, and the sum
        ' otherwise.
        If MaloobchodNovySumBindingSource.Current("NakupMalSDPHc6") Is System.DBNull.Value = True Then
            PohybNaPokladne = 0
        Else
            If MaloobchodNovySumBindingSource.Current("NakupMalSDPHc6") <= 0 Then
                PohybNaPokladne = 0
            Else
                PohybNaPokladne = FormatCurrency(MaloobchodNovySumBindingSource.Current("NakupMalSDPHc6"))
            End If
        End If
    End Sub

    Sub ZapsatPromenePokladna()
        ' The new ID is one more than IDPokladny1, so a null value gives 1. The document number
        ' also goes up by one. Example: a balance of 10000 with a movement of 2500 leaves 7500,
        ' and the record stores -2500.
        NahrejIDPokladny()
        If IDPokladny1BindingSource.Current("IDPokladny1") Is System.DBNull.Value = True Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        CisloSmlouvyPokladna = ""
        PokladnaDatum = DateAndTime.Now
        TypPokladna = ""
        StavPokladna = "Výběr"
        CastkaNaPokladne = CastkaNaPokladne - PohybNaPokladne

        CisloSmlouvyPokladna = CisloFakturyDod

        NovyZaznamPokl()

        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        ' Math.Round rounds halves to even by default, so 2500.5 is stored as 2500.
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne * -1)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Maloobchod"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = CisloSmlouvyPokladna
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = Module1.PoznamkaPokladna

        If NastaveniBindingSource.Current("OOstatniNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna

        PokladnaBindingSource.EndEdit()

    End Sub

    Sub ZapsatPromenneNastaveni()
        ' Writes back the new balance and the last document number, so the next posting continues
        ' from them. UlozitNastaveni saves them later.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OVydajovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
    End Sub

    Sub UlozitVse()
        ' Settings are saved before the cash register.
        UlozitNastaveni()
        UlozitPokladnu()

    End Sub

End Class
