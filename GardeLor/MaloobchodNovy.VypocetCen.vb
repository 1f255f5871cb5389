' Computes retail purchase and sale prices with and without VAT for one item on the MaloobchodNovy
' form, and keeps the entry boxes in step while the user types. Key handlers move focus along a
' fixed chain of boxes on Enter and filter the numeric boxes. TextChanged handlers rerun one of
' four calculation paths, but only while the edited box has focus. Each path reads the boxes into
' shared Vypocet fields, fills the shared KopyMal result fields, and writes results back into
' boxes other than the one being typed in. NacteniNastaveni has to run before any path, because it
' loads the VAT rate and the provision rate the arithmetic uses. When NactiNahledMaloobchodu is
' "ano", keys are not handled and only an Admin triggers recalculation.
Partial Public Class MaloobchodNovy
    Inherits System.Windows.Forms.Form

    Private Sub tPredmet_TextChanged(sender As Object, e As EventArgs) Handles tPredmet.TextChanged
        If CPredmet.Enabled = True Then
            ' Matching is skipped while the caret sits at position 0, which is where setting Text
            ' from code leaves it. Otherwise the typed text is matched against the combo entries,
            ' first exactly and then by prefix; for example "Pr" with no exact entry selects the
            ' first item starting with "Pr". With no match, the selection is cleared.
            If tPredmet.SelectionStart <> 0 Then
                Dim hledany As String = tPredmet.Text
                Dim index As Integer = CPredmet.FindStringExact(hledany)

                If (index >= 0) Then
                    CPredmet.SelectedIndex = index
                Else
                    index = CPredmet.FindString(hledany)
                    If (index >= 0) Then
                        CPredmet.SelectedIndex = index
                    Else
                        CPredmet.SelectedItem = Nothing
                    End If
                End If
            End If
        End If

        If tPredmet.Text = "" Then
        Else
            ' A text equal to the combo's SelectedValue counts as a finished pick. The first such
            ' change only switches zmena from "ne" to "ano"; a later one moves the caret to the
            ' note box.
            If tPredmet.Text = CPredmet.SelectedValue Then
                If zmena = "ne" Then
                    zmena = "ano"
                Else
                    tPoznamka.Focus()
                End If
            End If
        End If

        If tPredmet.Text.Length > 100 Then
            MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" + tPredmet.Text.Length.ToString, "Upozornění")
            Dim vypocet As Integer = tPredmet.Text.Length - 100
            ' Only the first 100 characters are kept. For 105 characters Substring(0, 100) drops
            ' the last 5. The new text is exactly 100 long, so the re-raised TextChanged does not cut
            ' it again.
            tPredmet.Text = tPredmet.Text.Substring(0, 100)
        Else
        End If

    End Sub


    Private Sub tFaktura_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tFaktura.KeyPress
        If NactiNahledMaloobchodu = "ano" Then
        Else
            ' Enter opens the group combo's list and moves to tSkupina, so the next value can be
            ' picked at once; in preview mode the key is ignored.
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                CSkupina.DroppedDown = True
                tSkupina.Focus()
            Else
            End If
        End If

    End Sub
    Private Sub tFaktura_TextChanged(sender As System.Object, e As System.EventArgs) Handles tFaktura.TextChanged

    End Sub

    Private Sub tPoznamka_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tPoznamka.KeyPress
        If NactiNahledMaloobchodu = "ano" Then
        Else
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                ' Enter in the note moves to the piece count, which starts the numeric part of the
                ' chain.
                tKs.Focus()
            Else
            End If
        End If
    End Sub

    Private Sub tPoznamka_TextChanged(sender As System.Object, e As System.EventArgs) Handles tPoznamka.TextChanged

    End Sub


    Private Sub tKs_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tKs.KeyPress
        If NactiNahledMaloobchodu = "ano" Then
        Else
            If tKs.Focused = True Then
                ' Enter moves to tN1. Enter is a control character, so it still reaches the
                ' non-digit branch below and is not marked handled.
                If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    tN1.Focus()
                End If

                ' Digits are written into SelectedText by hand and then marked handled, so a digit
                ' replaces any selection at the caret once; without e.Handled the box would insert
                ' it a second time. A non-digit is passed to ciselnePole together with the box and
                ' its current text. Control keys such as Backspace then fall through to the box,
                ' and every other key is swallowed.
                If Not Char.IsDigit(e.KeyChar) Then
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tKs
                    CisloUniversal = textboxNeutral.Text

                    ciselnePole()

                    If Char.IsControl(e.KeyChar) Then
                        Exit Sub
                    Else
                        e.Handled = True
                    End If

                Else
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tKs
                    textboxNeutral.SelectedText = ch
                    e.Handled = True

                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Recalculates only while tKs has focus, so values written into other boxes by a calculation
    ''' do not start a calculation of their own. In preview mode only Admin rights allow
    ''' recalculation.
    ''' </summary>
    Private Sub tKs_TextChanged(sender As System.Object, e As System.EventArgs) Handles tKs.TextChanged
        If NactiNahledMaloobchodu = "ano" Then
            If Opravneni = "Admin" Then
                If tKs.Focused = True Then
                    VypocetMalNakup2()
                End If
            End If
        Else
            If tKs.Focused = True Then
                VypocetMalNakup2()
            End If
        End If
    End Sub


    Private Sub tN1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tN1.KeyPress
        If NactiNahledMaloobchodu = "ano" Then
        Else
            If tN1.Focused = True Then
                ' Enter moves from the purchase price to the net sale price.
                If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    tP1.Focus()
                End If
                If Not Char.IsDigit(e.KeyChar) Then
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tN1
                    CisloUniversal = textboxNeutral.Text

                    ciselnePole()

                    If Char.IsControl(e.KeyChar) Then
                        Exit Sub
                    Else
                        e.Handled = True
                    End If

                Else
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tN1
                    textboxNeutral.SelectedText = ch
                    e.Handled = True

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Purchase price edits use the same path as the piece count, which takes the sale price from
    ''' the gross box tP3.
    ''' </summary>
    Private Sub tN1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tN1.TextChanged
        If NactiNahledMaloobchodu = "ano" Then
            If Opravneni = "Admin" Then
                If tN1.Focused = True Then
                    VypocetMalNakup2()
                End If
            End If
        Else
            If tN1.Focused = True Then
                VypocetMalNakup2()
            End If
        End If
    End Sub

    Private Sub tp1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tP1.KeyPress
        If NactiNahledMaloobchodu = "ano" Then
        Else
            If tP1.Focused = True Then
                ' Enter skips tP2, which only shows computed VAT, and goes to the gross sale
                ' price.
                If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    tP3.Focus()
                End If
                If Not Char.IsDigit(e.KeyChar) Then
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tP1
                    CisloUniversal = textboxNeutral.Text
                    ciselnePole()
                    If Char.IsControl(e.KeyChar) Then
                        Exit Sub
                    Else
                        e.Handled = True
                    End If

                Else
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tP1
                    textboxNeutral.SelectedText = ch
                    e.Handled = True

                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' A net sale price typed into tP1 goes through VypocetMalProdeje, which derives VAT and gross
    ''' from it and writes every sale box except tP1.
    ''' </summary>
    Private Sub tp1_TextChanged(sender As System.Object, e As System.EventArgs) Handles tP1.TextChanged
        If NactiNahledMaloobchodu = "ano" Then
            If Opravneni = "Admin" Then
                If tP1.Focused = True Then
                    VypocetMalProdeje()
                End If
            End If
        Else
            If tP1.Focused = True Then
                VypocetMalProdeje()
            End If
        End If
    End Sub


    Private Sub tP3_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tP3.KeyPress
        If NactiNahledMaloobchodu = "ano" Then
        Else
            If tP3.Focused = True Then
                ' Enter on the gross price moves to the stock-in button, which ends the chain.
                If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                    tlNaskladnit.Focus()
                End If
                If Not Char.IsDigit(e.KeyChar) Then
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tP3
                    CisloUniversal = textboxNeutral.Text

                    ciselnePole()

                    If Char.IsControl(e.KeyChar) Then
                        Exit Sub
                    Else
                        e.Handled = True
                    End If

                Else
                    ch = e.KeyChar
                    pismeno = ch
                    textboxNeutral = tP3
                    textboxNeutral.SelectedText = ch
                    e.Handled = True

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A gross price typed into tP3 is split into net and VAT by VypocetMalProdeje2, which writes
    ''' every sale box except tP3.
    ''' </summary>
    Private Sub tP3_TextChanged(sender As System.Object, e As System.EventArgs) Handles tP3.TextChanged
        If NactiNahledMaloobchodu = "ano" Then
            If Opravneni = "Admin" Then
                If tP3.Focused = True Then
                    VypocetMalProdeje2()
                End If
            End If
        Else
            If tP3.Focused = True Then
                VypocetMalProdeje2()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the current settings row. A missing VAT rate or provision falls back to 20 after a
    ''' message box, and a missing retail ID gives 0. It then resets the issue date to today, the
    ''' status to "Skladem" and both document numbers to empty strings.
    ''' </summary>
    Sub NacteniNastaveni()
        NahrejNastaveni()
        NahrejPredmet2()
        If NastaveniBindingSource.Current("ODPHVetsiNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení určené DPH.", "Upozornění")
            VypocetDPHMensi = 20
        Else
            VypocetDPHMensi = NastaveniBindingSource.Current("ODPHVetsiNastaveni")
        End If
        If NastaveniBindingSource.Current("MProvizeProdej") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení určené DPH.", "Upozornění")
            VypocetProvize = 20
        Else
            VypocetProvize = NastaveniBindingSource.Current("MProvizeProdej")
        End If

        NahrejIDMal()
        If IDMal1BindingSource.Current("IDMal1") Is DBNull.Value Then
            IDMaloobchodu = 0
        Else

            IDMaloobchodu = IDMal1BindingSource.Current("IDMal1")
        End If



        VypocetVystaveni = Today
        VypocetStav = "Skladem"
        ProdejniDokladC = ""
        FakturaC = ""

    End Sub

    ''' <summary>
    ''' Full path that writes all result boxes, tP1 and tP3 included, as currency strings; used when
    ''' the selected item changes with ChRabat checked.
    ''' </summary>
    Sub VypocetMalNakup()
        NacteniVstupnichHodnot()
        VypocetNakupu()
        ZapisVypocet()
    End Sub

    Sub NacteniVstupnichHodnot()
        ' A count that is not numeric counts as 1 piece and a purchase price that is not numeric
        ' as 0, so an empty box still gives a result instead of failing.
        If IsNumeric(tKs.Text) Then
            VypocetKusu = tKs.Text
        Else
            VypocetKusu = 1
        End If

        If IsNumeric(tN1.Text) Then
            VypocetNakup = tN1.Text
        Else
            VypocetNakup = 0
        End If

        ' With ChRabat unchecked, tP1 is first refilled with the current item's stored net retail
        ' price, so the sale side starts from the stored price, not from the typed one. With no
        ' items, tP1 stays as it is.
        If ChRabat.Checked = True Then
        Else

            If MaloobchodPredmet2BindingSource.Count > 0 Then
                If IsNumeric(MaloobchodPredmet2BindingSource.Current("ProdejMalBezDPH")) Then
                    tP1.Text = MaloobchodPredmet2BindingSource.Current("ProdejMalBezDPH")
                End If
            End If

        End If

        If IsNumeric(tP1.Text) Then
            VypocetProdej = tP1.Text
        Else
            VypocetProdej = 0
        End If
    End Sub
    Sub VypocetNakupu()
        ' Example: purchase 100 at VAT 20 and 3 pieces gives VAT 20.00, gross 120.00, and line
        ' totals 300.00, 60.00 and 360.00. Line totals multiply the already rounded unit values.
        ' The gross line total adds two values already at 2 decimals, so it is not rounded again.
        NakupMalBezDPHKopyMal = VypocetNakup
        NakupMalDPHKopyMal = Math.Round(NakupMalBezDPHKopyMal * (VypocetDPHMensi / 100), 2)
        NakupMalSDPHKopyMal = Math.Round(NakupMalDPHKopyMal + NakupMalBezDPHKopyMal, 2)
        NakupMalBezDPHcKopyMal = Math.Round(NakupMalBezDPHKopyMal * VypocetKusu, 2)
        NakupMalDPHcKopyMal = Math.Round(NakupMalDPHKopyMal * VypocetKusu, 2)
        NakupMalSDPHcKopyMal = NakupMalBezDPHcKopyMal + NakupMalDPHcKopyMal

        ' With ChRabat checked, the net sale price is the purchase price plus the provision share,
        ' and here the provision is rounded to a whole unit. Example: provision 20 on purchase 100
        ' gives 20, net 120, VAT 24 and gross 144. Without ChRabat, the net sale price is the tP1
        ' value read earlier.
        If ChRabat.Checked = True Then
            RabatMal = Math.Round((VypocetProvize / 100) * NakupMalBezDPHKopyMal)
            ProdejMalBezDPHKopyMal = RabatMal + NakupMalBezDPHKopyMal
            ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 4)
            ' Math.Round without a digit count rounds to a whole unit, with midpoints going to the
            ' even number. Sale VAT keeps 4 decimals, but gross prices and line totals end up
            ' whole.
            ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        Else
            ProdejMalBezDPHKopyMal = VypocetProdej
            ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 4)
            ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        End If


    End Sub

    ''' <summary>
    ''' FormatCurrency uses the current culture. Writing tP1 and tP3 raises their TextChanged, which
    ''' recalculates only if that box has focus.
    ''' </summary>
    Sub ZapisVypocet()
        tN2.Text = FormatCurrency(NakupMalDPHKopyMal)
        tN3.Text = FormatCurrency(NakupMalSDPHKopyMal)
        tN4.Text = FormatCurrency(NakupMalBezDPHcKopyMal)
        tN5.Text = FormatCurrency(NakupMalDPHcKopyMal)
        tN6.Text = FormatCurrency(NakupMalSDPHcKopyMal)

        tP1.Text = FormatCurrency(ProdejMalBezDPHKopyMal)
        tP2.Text = FormatCurrency(ProdejMalDPHKopyMal)
        tP3.Text = FormatCurrency(ProdejMalSPDHKopyMal)
        tP4.Text = FormatCurrency(ProdejMalBezDPHcKopyMal)
        tP5.Text = FormatCurrency(ProdejMalDPHcKopyMal)
        tP6.Text = FormatCurrency(ProdejMalSDPHcKopyMal)

    End Sub

    ''' <summary>
    ''' Path for edits to tKs or tN1. The gross sale price is read from tP3, and only the purchase
    ''' boxes and the sale line totals are written back, so tP1 to tP3 and the box being edited stay
    ''' untouched.
    ''' </summary>
    Sub VypocetMalNakup2()
        NacteniVstupnichHodnot2()
        VypocetNakupu2()
        ZapisVypocet2()
    End Sub

    Sub NacteniVstupnichHodnot2()
        If IsNumeric(tKs.Text) Then
            VypocetKusu = tKs.Text
        Else
            VypocetKusu = 1
        End If

        If IsNumeric(tN1.Text) Then
            VypocetNakup = tN1.Text
        Else
            VypocetNakup = 0
        End If

        If IsNumeric(tP3.Text) Then 'tp3 se otevira
            VypocetProdej = tP3.Text
        Else
            VypocetProdej = 0
        End If

    End Sub

    Sub VypocetNakupu2()
        NakupMalBezDPHKopyMal = VypocetNakup
        NakupMalDPHKopyMal = Math.Round(NakupMalBezDPHKopyMal * (VypocetDPHMensi / 100), 2)
        NakupMalSDPHKopyMal = Math.Round(NakupMalDPHKopyMal + NakupMalBezDPHKopyMal, 2)
        NakupMalBezDPHcKopyMal = Math.Round(NakupMalBezDPHKopyMal * VypocetKusu, 2)
        NakupMalDPHcKopyMal = Math.Round(NakupMalDPHKopyMal * VypocetKusu, 2)
        NakupMalSDPHcKopyMal = NakupMalBezDPHcKopyMal + NakupMalDPHcKopyMal


        If ChRabat.Checked = True Then
            ' In this path the provision keeps 4 decimals, so its result can differ from
            ' VypocetNakupu when the provision share is not whole.
            RabatMal = Math.Round((VypocetProvize / 100) * NakupMalBezDPHKopyMal, 4)
            ProdejMalBezDPHKopyMal = RabatMal + NakupMalBezDPHKopyMal
            ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 4)
            ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 4)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        Else

            ' The gross price includes VAT, so the VAT share is rate/(rate+100). At 20 this is
            ' 20/120, and a gross of 120 splits into VAT 20 and net 100. Net is taken as the
            ' difference, so net plus VAT gives back the entered gross.
            KoeficientDPH = VypocetDPHMensi / (VypocetDPHMensi + 100)

            ProdejMalDPHKopyMal = Math.Round(VypocetProdej * KoeficientDPH, 4)
            ProdejMalBezDPHKopyMal = Math.Round(VypocetProdej - ProdejMalDPHKopyMal, 4)
            ProdejMalSPDHKopyMal = ProdejMalBezDPHKopyMal + ProdejMalDPHKopyMal
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 4)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        End If

    End Sub

    ''' <summary>
    ''' Raw numbers are assigned without currency formatting, so after this path these boxes show
    ''' plain values with up to 4 decimals.
    ''' </summary>
    Sub ZapisVypocet2()
        tN2.Text = NakupMalDPHKopyMal
        tN3.Text = NakupMalSDPHKopyMal
        tN4.Text = NakupMalBezDPHcKopyMal
        tN5.Text = NakupMalDPHcKopyMal
        tN6.Text = NakupMalSDPHcKopyMal

        tP4.Text = ProdejMalBezDPHcKopyMal
        tP5.Text = ProdejMalDPHcKopyMal
        tP6.Text = ProdejMalSDPHcKopyMal
    End Sub

    ''' <summary>
    ''' Path for edits to tP1, the net sale price. Purchase inputs are read too, but only sale boxes
    ''' are written, and tP1 itself is skipped so the typing is not disturbed.
    ''' </summary>
    Sub VypocetMalProdeje()
        NacteniVstupnichHodnotProdeje()
        VypocetProdeje()
        ZapisVypocetProdeje()
    End Sub

    Sub NacteniVstupnichHodnotProdeje()
        If IsNumeric(tKs.Text) Then
            VypocetKusu = tKs.Text
        Else
            VypocetKusu = 1
        End If

        If IsNumeric(tN1.Text) Then
            VypocetNakup = tN1.Text
        Else
            VypocetNakup = 0
        End If

        If IsNumeric(tP1.Text) Then
            VypocetProdej = tP1.Text
        Else
            VypocetProdej = 0
        End If


    End Sub

    Sub VypocetProdeje()
        ' Example: net 100 at 20 and 2 pieces gives VAT 20, gross 120, line net 200, line VAT 40
        ' and line gross 240.
        ProdejMalBezDPHKopyMal = VypocetProdej
        ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 4)
        ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
        ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 4)
        ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
        ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
    End Sub

    Sub ZapisVypocetProdeje()
        tP2.Text = ProdejMalDPHKopyMal
        ' Setting tP3 here fires tP3_TextChanged, but no recalculation follows because the focus
        ' is on tP1.
        tP3.Text = ProdejMalSPDHKopyMal
        tP4.Text = ProdejMalBezDPHcKopyMal
        tP5.Text = ProdejMalDPHcKopyMal
        tP6.Text = ProdejMalSDPHcKopyMal

    End Sub

    ''' <summary>
    ''' Path for edits to tP3 and for item changes with ChRabat unchecked.
    ''' </summary>
    Sub VypocetMalProdeje2()
        NacteniVstupnichHodnotProdeje2()
        VypocetProdeje2()
        ZapisVypocetProdeje2()
    End Sub

    Sub NacteniVstupnichHodnotProdeje2()
        If IsNumeric(tKs.Text) Then
            VypocetKusu = tKs.Text
        Else
            VypocetKusu = 1
        End If

        If IsNumeric(tN1.Text) Then
            VypocetNakup = tN1.Text
        Else
            VypocetNakup = 0
        End If

        If IsNumeric(tP3.Text) Then 'tp3 se otevira
            ' The gross price goes into VypocetProdej2, which is separate from the VypocetProdej
            ' used by the other paths.
            VypocetProdej2 = tP3.Text
        Else
            VypocetProdej2 = 0
        End If
    End Sub

    Sub VypocetProdeje2()
        ' Example: gross 144, 3 pieces at 20 gives VAT 24, net 120, line net 360, line VAT 72 and
        ' line gross 432.
        KoeficientDPH = VypocetDPHMensi / (VypocetDPHMensi + 100)

        ProdejMalDPHKopyMal = Math.Round(VypocetProdej2 * KoeficientDPH, 4)
        ProdejMalBezDPHKopyMal = Math.Round(VypocetProdej2 - ProdejMalDPHKopyMal, 4)
        ProdejMalSPDHKopyMal = ProdejMalBezDPHKopyMal + ProdejMalDPHKopyMal
        ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 4)
        ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
        ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
    End Sub

    Sub ZapisVypocetProdeje2()
        tP1.Text = ProdejMalBezDPHKopyMal
        tP2.Text = ProdejMalDPHKopyMal
        tP4.Text = ProdejMalBezDPHcKopyMal
        tP5.Text = ProdejMalDPHcKopyMal
        tP6.Text = ProdejMalSDPHcKopyMal

    End Sub

    Private Sub MaloobchodPredmet2BindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles MaloobchodPredmet2BindingSource.CurrentChanged

    End Sub

    Private Sub MaloobchodPredmet2BindingSource_PositionChanged(sender As Object, e As EventArgs) Handles MaloobchodPredmet2BindingSource.PositionChanged
        ' When the current item changes, its stored gross price goes into tP3 as currency, and the
        ' recalculation is started explicitly, because tP3_TextChanged does nothing unless tP3 has
        ' focus. With ChRabat checked, the full path rebuilds the sale prices from purchase plus
        ' provision and overwrites the tP3 just set. Otherwise the gross is split into net and
        ' VAT. An empty list or a non-numeric price leaves the boxes as they are.
        If MaloobchodPredmet2BindingSource.Count > 0 Then
            If IsNumeric(MaloobchodPredmet2BindingSource.Current("ProdejMalSPDH")) Then
                tP3.Text = FormatCurrency(MaloobchodPredmet2BindingSource.Current("ProdejMalSPDH"))

                If ChRabat.Checked = True Then
                    VypocetMalNakup()
                End If

                If ChRabat.Checked = False Then
                    VypocetMalProdeje2()
                End If
            End If
        End If

    End Sub
End Class
