' Partial Class VaP handles finishing a pawn or buy-in contract on the VaP form. OveritZastavarnu
' checks the current VaP2 row and sets the shared flag vPoradku to "ano" or "ne".
' PridatPolozkuNaSmlouvu adds another item row under the same contract number. DokonciSmlouvu
' saves the contract, then posts its purchase total to the cash book as a withdrawal. It writes
' the new cash balance and document counters back to the settings row, saves everything, prints
' and closes the form. PokladnaNastavena carries the result of the cash-settings check to
' PokladnaZauctovani.
Partial Class VaP
    Inherits System.Windows.Forms.Form

    Private PokladnaNastavena As Boolean

    Sub OveritZastavarnu()
        ' Each call either fills in one missing default, reports one missing required field, or
        ' reaches "ano". Filling in a default also ends the call with "ne". For example, with both
        ' the address code and the state empty, the first call sets the address and the second
        ' sets the state, so the check must be repeated until it passes.
        vPoradku = "ne"
        If VaP2BindingSource.Current("KodAdresareVaP") Is System.DBNull.Value Then
        VaP2BindingSource.Current("KodAdresareVaP") = AdresarBindingSource.Current("ID-Adresar")
        Else
        If VaP2BindingSource.Current("KodAdresareVaP") <= 0 Then
        VaP2BindingSource.Current("KodAdresareVaP") = AdresarBindingSource.Current("ID-Adresar")
        Else
        ' Each field is tested for DBNull before it is compared with "" or 0, so the comparison
        ' only ever sees a real value.
        If VaP2BindingSource.Current("StavVaP") Is System.DBNull.Value Then
        VaP2BindingSource.Current("StavVaP") = "Skladem"
        Else
        If VaP2BindingSource.Current("StavVaP") = "" Then
        VaP2BindingSource.Current("StavVaP") = "Skladem"
        Else
        If VaP2BindingSource.Current("UctovalVaP") Is System.DBNull.Value Then
        ' Without a logged-in user setting, only the message is shown, and whatever Uctuje already
        ' held is still written on the next line.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is System.DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        VaP2BindingSource.Current("UctovalVaP") = Uctuje
        Else
        If VaP2BindingSource.Current("UctovalVaP") = "" Then
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is System.DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        VaP2BindingSource.Current("UctovalVaP") = Uctuje
        Else
        If VaP2BindingSource.Current("VIPVaP") Is System.DBNull.Value Then
        VaP2BindingSource.Current("VIPVaP") = "ne"
        Else
        If VaP2BindingSource.Current("VIPVaP") = "" Then
        VaP2BindingSource.Current("VIPVaP") = "ne"
        Else
        ' The required item fields need both a non-null value and a non-empty or positive value.
        ' Each failing field focuses its own input box.
        If VaP2BindingSource.Current("PredmetVaP") Is System.DBNull.Value Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txPredmet.Focus()
        Else
        If VaP2BindingSource.Current("KodSkupinyVaP") Is System.DBNull.Value Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txSkupina.Focus()
        Else
        If VaP2BindingSource.Current("NakupVaP") Is System.DBNull.Value Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txVykup.Focus()
        Else
        If VaP2BindingSource.Current("DoporucenyVaP") Is System.DBNull.Value Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txVratit.Focus()
        Else
        If VaP2BindingSource.Current("PredmetVaP") = "" Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txPredmet.Focus()
        Else
        If VaP2BindingSource.Current("KodSkupinyVaP") <= 0 Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txSkupina.Focus()
        Else
        If VaP2BindingSource.Current("NakupVaP") <= 0 Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txVykup.Focus()
        Else
        If VaP2BindingSource.Current("DoporucenyVaP") <= 0 Then
        MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
        txVratit.Focus()
        Else
        ' Rabat and sale price have no input of their own, so the focus goes to the return-amount
        ' box.
        If VaP2BindingSource.Current("RabatVaP") Is System.DBNull.Value Then
        MessageBox.Show("Nezadali jste potřební údaje. Zkuste vystavit smlouvu opakovaně.", "Upozornění")
        txVratit.Focus()
        Else
        If VaP2BindingSource.Current("ProdejVaP") Is System.DBNull.Value Then
        MessageBox.Show("Nezadali jste potřební údaje. Zkuste vystavit smlouvu opakovaně.", "Upozornění")
        txVratit.Focus()
        Else
        vPoradku = "ano"
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
        End If
    End Sub

    Sub PridatPolozkuNaSmlouvu()

        ' Leftover checkbox selections and phone fields from the previous item are cleared before
        ' the new row is started.
        ZrusitOznaceni()
        ' Without the logged-in user setting no row is created at all.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is System.DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") : Exit Sub
        NovyZaznam()
        ' IDs and document numbers are counted locally. For example, if IDVaP is 41, the new row
        ' gets 42, and each added item also takes the next DokladVaPDetail number.
        IDVaP = IDVaP + 1
        VaP2BindingSource.Current("ID-VaP") = IDVaP
        Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        VaP2BindingSource.Current("UctovalVaP") = Uctuje
        VaP2BindingSource.Current("VIPVaP") = "ne"
        VaP2BindingSource.Current("KodAdresareVaP") = IDAdresare
        DokladCisloVaPDetail = DokladCisloVaPDetail + 1
        VaP2BindingSource.Current("DokladVaP") = DokladCisloVaPDetail
        VaP2BindingSource.EndEdit()

        ' Contract number, pledge date and state are shared by all items of one contract, so they
        ' are copied into the new row's form fields.
        txSmlouvaZastavarny.Text = SmlouvaCisloVaPDetail
        txDatumZastavy.Text = DatumZastavyJe
        txStavZastavarna.Text = StavVaPDetail
        txSkupina.Text = ""
        VaP2BindingSource.EndEdit()

        VyplnitNullPromenne()
        VyplnitNull()
        VaP2BindingSource.EndEdit()
        ' Opening the item list and focusing the item box lets the user type the next item
        ' straight away.
        LbPredmet.DroppedDown = True
        txPredmet.Select()
        txPredmet.Focus()
    End Sub

    Sub ZrusitOznaceni()
        txCisloMobil.Text = ""
        txPinMobil.Text = ""
        txKreditMobil.Text = ""
        Dim SelMobil As Integer
        For Each SelMobil In CheckedListBox5.CheckedIndices
            CheckedListBox5.SetItemChecked(SelMobil, False)
        Next SelMobil

        Dim SelEl As Integer
        For Each SelEl In DetailMobil.CheckedIndices
            DetailMobil.SetItemChecked(SelEl, False)
        Next SelEl

        Dim SelZl As Integer
        For Each SelZl In DetailZlato.CheckedIndices
            DetailZlato.SetItemChecked(SelZl, False)
        Next SelZl
    End Sub

    Sub DokonciSmlouvu()
        UlozitSmlouvuVaP()
        ' Both filter variables are set before NahrejSoucet, because the cash posting reads the
        ' total from VaPSoucetBindingSource.
        DokladVaPForm = "%"
        SmlouvaVaPForm = txSmlouvaZastavarny.Text

        NahrejSoucet()
        ' Posting must come before UlozitVse, because it changes the settings and cash rows that
        ' UlozitVse then saves.
        PokladnaZauctovani()
        UlozitVse()

        NahrejInfoFy()
        SubTiskSklad02()
        Me.Close()
    End Sub

    Sub PokladnaZauctovani()
        ' The order matters. Settings supply the current balance and the last document number, the
        ' total supplies the amount, and the new balance and number are only known after the cash
        ' row is written.
        NacisNastaveniPokladny()
        If Not PokladnaNastavena Then Exit Sub
        NacteniPromenneSouctu()
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveni()
    End Sub

    Sub NacisNastaveniPokladny()
        ' The flag is reset on every call, so an earlier success cannot let posting run with
        ' missing settings.
        PokladnaNastavena = False
        If (NastaveniBindingSource.Current("ONaPokladne") Is System.DBNull.Value) Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            ' The balance is read before the document number is checked, so CastkaNaPokladne may
            ' already be updated even when posting is then refused.
            CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        End If

        If (NastaveniBindingSource.Current("OVydajovyNastaveni") Is System.DBNull.Value) Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            ' A document number of zero or less counts as not set.
            If NastaveniBindingSource.Current("OVydajovyNastaveni") <= 0 Then
                MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
                Me.Close()
                Exit Sub
            Else
                CisloPDPokladna = NastaveniBindingSource.Current("OVydajovyNastaveni")
                PokladnaNastavena = True
            End If
        End If
    End Sub

    Sub NacteniPromenneSouctu()
        ' A missing or non-positive total gives a movement of 0, so a cash row is still written
        ' but with amount 0.
        If VaPSoucetBindingSource.Current("NakupVaP1") Is System.DBNull.Value Then
            PohybNaPokladne = 0
        Else
            If VaPSoucetBindingSource.Current("NakupVaP1") <= 0 Then
                PohybNaPokladne = 0
            Else
                ' NumDigitsAfterDecimal -1 uses the regional default number of decimals, and the
                ' result is formatted as regional currency.
                PohybNaPokladne = FormatCurrency(VaPSoucetBindingSource.Current("NakupVaP1"), _
                    -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
            End If
        End If
    End Sub

    Sub ZapsatPromenePokladna()
        NahrejIDPokladny()
        ' An empty IDPokladny1 means no cash rows exist yet, so the first new ID is 1. Otherwise,
        ' for example, 17 becomes 18.
        If IDPokladny1BindingSource.Current("IDPokladny1") Is System.DBNull.Value Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        IDPokladny = IDPokladny + 1
        ' The document number continues from the settings value. For example, 250 becomes 251,
        ' which ZapsatPromenneNastaveni then stores back.
        CisloPDPokladna = CisloPDPokladna + 1
        CisloSmlouvyPokladna = ""
        PokladnaDatum = Now
        TypPokladna = ""
        StavPokladna = "Výběr"
        ' The purchase leaves the till. For example, a balance of 10000 and a movement of 3500
        ' leave 6500, and the row records -3500.
        CastkaNaPokladne = CastkaNaPokladne - PohybNaPokladne

        CisloSmlouvyPokladna = SmlouvaCisloVaPDetail
        PoznamkaPokladna = ""
        'radek
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        ' Math.Round rounds halves to the nearest even whole number by default, so 2.5 becomes 2.
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne * -1)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "VaP"

        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = CisloSmlouvyPokladna
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is System.DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        PokladnaBindingSource.Current("UctovalPokladna") = Module1.Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna

        PokladnaBindingSource.EndEdit()
    End Sub

    Sub ZapsatPromenneNastaveni()
        ' Storing the balance and the last used numbers lets the next contract and cash document
        ' continue from here.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OVydajovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.Current("VSmlouvaNastaveni") = SmlouvaCisloVaPDetail
        NastaveniBindingSource.Current("VDokladNastaveni") = DokladCisloVaPDetail

        NastaveniBindingSource.EndEdit()
    End Sub

    Sub UlozitVse()
        UlozitNastaveni()
        UlozitAdresar()
        UlozitPokladnu()
    End Sub

    Private Sub TiskSmlouvy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlTiskSmlouvy.Click
        ' Printing is offered again without saving anything, and only OK triggers it.
        Dim vysledek As DialogResult = MessageBox.Show("Přejete si vytisknout smlouvu?", "Dotaz", MessageBoxButtons.OKCancel)
        If vysledek = DialogResult.OK Then
            NahrejInfoFy()
            SubTiskSklad02()
        End If
    End Sub

End Class
