' A data-entry form for commission items. Pressing Enter moves focus from field to field, and the
' numeric boxes filter keystrokes. Amounts are recomputed when price, weight or option fields
' change, and group, fineness or phone details are written into the current row of
' Komise2BindingSource before saving. The numeric KeyPress handlers share the class fields ch,
' pismeno, textboxNeutral and CisloUniversal, filling them before calling ciselnePole or
' DesetinnaCarka2. Saving through tlUlozit_Click always runs PotvrditZapis first, and the dialog
' choice then decides which check routine follows. Most TextChanged recalculations run only while
' their own box has focus, so values the code writes into other boxes do not set off further
' recalculation.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing


Partial Public Class Komise
    Inherits System.Windows.Forms.Form

#Region "Ovládání textů a skupin"


    ''' <summary>
    ''' Typing in txSkupina selects the matching entry in LbSkupina. An exact match wins first, then
    ''' the first item that begins with the typed text, and with neither the selection is cleared.
    ''' For typed text "Zl", FindStringExact returns -1 unless an item is exactly "Zl", so
    ''' FindString picks the first item starting with "Zl". Both searches ignore case.
    ''' </summary>
    Private Sub txSkupina_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txSkupina.TextChanged
        If LbSkupina.Enabled = True Then
            ' With the caret at position 0 the list selection is left exactly as it was.
            If txSkupina.SelectionStart <> 0 Then

                Dim Text As String = txSkupina.Text
                Dim Shoda As Integer

                Shoda = LbSkupina.FindStringExact(Text)
                If Not Shoda = -1 Then
                    LbSkupina.SelectedIndex = Shoda
                Else
                    'Najit shodu v aktualnim seznamu - pri odmazavani stavajiciho textu
                    Shoda = LbSkupina.FindString(Text)
                    If Not Shoda = -1 Then
                        LbSkupina.SelectedIndex = Shoda
                    Else
                        'Pokud neni shoda vůbec - tak vše smazat
                        LbSkupina.SelectedItem = Nothing
                    End If
                End If
            Else
                'nastava ve chvili, kdy backspacem umazeme poslední pismeno

            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the code of the typed group into the current commission row by scanning every row of
    ''' SkupinyBindingSource from the first. It compares the "Skupiny" column with txSkupina and
    ''' copies "ID-Skupin" of a match into KodSkupinyKomise. If several rows match, each one
    ''' overwrites the code, so the last match stands. If none match, the code is left unchanged.
    ''' </summary>
    Public Sub ZapisSkupinu()

        SkupinaProZapis = txSkupina.Text

        SkupinyBindingSource.MoveFirst()
        ' MoveFirst plus Count iterations of MoveNext visits every group row once, whatever the
        ' position was before. Afterwards the groups source is left on its last row.
        For i = 1 To SkupinyBindingSource.Count
            NactenaSkupina = SkupinyBindingSource.Current("Skupiny")
            If NactenaSkupina = SkupinaProZapis Then
                ZapisKoduSkupiny = SkupinyBindingSource.Current("ID-Skupin")

                Komise2BindingSource.Current("KodSkupinyKomise") = ZapisKoduSkupiny
                Komise2BindingSource.EndEdit()
            End If
            SkupinyBindingSource.MoveNext()
        Next

    End Sub

    ''' <summary>
    ''' Runs VypocetZastavy once for each commission row. With exactly one row it is called without
    ''' moving the position. Otherwise the position is reset to the first row and ends on the last.
    ''' With zero rows, only MoveFirst runs.
    ''' </summary>
    Public Sub PrepocetSmlouvy()
        If Komise2BindingSource.Count = 1 Then
            VypocetZastavy()
        Else
            Komise2BindingSource.MoveFirst()
            For i = 1 To Komise2BindingSource.Count
                VypocetZastavy()
                Komise2BindingSource.MoveNext()
            Next
        End If

    End Sub


    Private Sub A4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A4.TextChanged


    End Sub

    Private Sub A5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A5.TextChanged

    End Sub

    Private Sub A6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A6.TextChanged

    End Sub

    Private Sub A7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A7.TextChanged

    End Sub

    Private Sub A8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A8.TextChanged

    End Sub

    Private Sub A9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A9.TextChanged

    End Sub

    Private Sub A10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A10.TextChanged

    End Sub


    Private Sub A12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A12.TextChanged

    End Sub

    ''' <summary>
    ''' Enter walks the fields in order A4, A5, A6, A7, A71, A72, A8, A9, A10, A12 and then
    ''' txPredmet.
    ''' </summary>
    Private Sub A4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A4.KeyPress

        If e.KeyChar = Chr(13) Then A5.Focus()
    End Sub

    Private Sub A5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A5.KeyPress


        If e.KeyChar = Chr(13) Then A6.Focus()

    End Sub

    Private Sub A6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A6.KeyPress
        If e.KeyChar = Chr(13) Then A7.Focus()
    End Sub

    Private Sub A7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A7.KeyPress
        If e.KeyChar = Chr(13) Then A71.Focus()
    End Sub

    ''' <summary>
    ''' Filters keys for A71 only while it is editable. Enter moves focus to A72 but then carries
    ''' on, because Enter is not a digit. It goes through DesetinnaCarka2 and, being a control
    ''' character, is not marked handled. Other non-digits are suppressed after DesetinnaCarka2 has
    ''' seen them.
    ''' </summary>
    Private Sub A71_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A71.KeyPress

        If A71.ReadOnly = False Then
            If e.KeyChar = Chr(13) Then
                A72.Focus()
            End If

            ' DesetinnaCarka2 is called with no arguments, so the shared fields ch, pismeno,
            ' textboxNeutral and CisloUniversal are assigned just before it.
            If Not Char.IsDigit(e.KeyChar) Then
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = A71
                CisloUniversal = textboxNeutral.Text
                DesetinnaCarka2()

                ' Control characters such as Backspace and Enter keep their default TextBox
                ' handling. Every other non-digit is swallowed by setting Handled.
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                Else
                    e.Handled = True
                End If
            Else
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = A71

                ' na pozici a vymene delku za objekt vybraneho textu znaku, ktery byl zadan
                textboxNeutral.SelectedText = ch

                ' The digit has already been inserted through SelectedText, replacing any
                ' selection at the caret. Setting Handled stops the TextBox from inserting it a
                ' second time.
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub A71_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A71.TextChanged

    End Sub

    Private Sub A72_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A72.KeyPress

        If e.KeyChar = Chr(13) Then A8.Focus()

    End Sub

    Private Sub A72_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A72.TextChanged

    End Sub

    Private Sub DetailZlato_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailZlato.SelectedIndexChanged


    End Sub
#End Region

#Region "Textové box"

    Private Sub A8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A8.KeyPress

        If e.KeyChar = Chr(13) Then A9.Focus()

    End Sub

    Private Sub A9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A9.KeyPress

        If e.KeyChar = Chr(13) Then A10.Focus()
    End Sub

    Private Sub A10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A10.KeyPress

        If e.KeyChar = Chr(13) Then A12.Focus()

    End Sub

    Private Sub A12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A12.KeyPress

        ' Enter on the last field opens the LbPredmet drop-down, resets the cursor and moves focus
        ' to txPredmet.
        If e.KeyChar = Chr(13) Then
            LbPredmet.DroppedDown = True
            Windows.Forms.Cursor.Current = Cursors.Default
            txPredmet.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on focus means the first digit typed, inserted through SelectedText
    ''' in the KeyPress handler, replaces the old amount.
    ''' </summary>
    Private Sub txVykup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVykup.GotFocus
        txVykup.SelectionStart = 0
        txVykup.SelectionLength = txVykup.Text.Length
    End Sub

    ''' <summary>
    ''' Uses the same digit filter as A71, but hands non-digits to ciselnePole, and Enter moves to
    ''' the save button.
    ''' </summary>
    Private Sub txVykup_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txVykup.KeyPress

        If Me.txVykup.ReadOnly = False Then
            If e.KeyChar = Chr(13) Then
                tlUlozit.Focus()
            End If

            If Not Char.IsDigit(e.KeyChar) Then
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = txVykup
                CisloUniversal = textboxNeutral.Text
                ciselnePole()

                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                Else
                    e.Handled = True
                End If

            Else
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = txVykup
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txVykup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVykup.LostFocus

    End Sub

    Private Sub txVykup_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVykup.TextChanged
        ' The recalculation runs only while the user is typing here. When txVratit_TextChanged
        ' writes txVykup.Text, txVykup is not focused, so VypocetZastavy is not triggered from
        ' that path.
        If txVykup.Focused Then
            VypocetZastavy()
        End If
    End Sub

    Private Sub txVratit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVratit.GotFocus
        txVratit.SelectionStart = 0
        txVratit.SelectionLength = txVratit.Text.Length
    End Sub

    Private Sub txVratit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txVratit.KeyPress
        If Me.txVratit.ReadOnly = False Then
            If e.KeyChar = Chr(13) Then
                tlUlozit.Focus()
            End If

            If Not Char.IsDigit(e.KeyChar) Then
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = txVratit
                CisloUniversal = textboxNeutral.Text
                ciselnePole()

                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                Else
                    e.Handled = True
                End If

            Else
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = txVratit
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub txVratit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVratit.LostFocus



    End Sub

    ''' <summary>
    ''' Splits a typed sale price into purchase price and commission fee using the percentage in
    ''' ProvizeKomise. With ProvizeKomise 25 the divisor is 1.25. For 1000 that gives purchase 800
    ''' and fee 200; for 1001 it gives 800.8, rounded to 801, and fee 200. Math.Round rounds
    ''' midpoints to the even number.
    ''' </summary>
    Private Sub txVratit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVratit.TextChanged

        If txVratit.Focused Then
            If IsNumeric(txVratit.Text) Then
                ProdejKomiseVypocet = txVratit.Text
            Else
                ProdejKomiseVypocet = Nothing
            End If
            ' RabatKomiseVypocet first holds the divisor, 1 plus the percentage as a fraction, and
            ' is then reused for the fee in whole units.
            RabatKomiseVypocet = ProvizeKomise / 100 + 1
            NakupKomiseVypocet = Math.Round(ProdejKomiseVypocet / RabatKomiseVypocet)
            RabatKomiseVypocet = Math.Round(ProdejKomiseVypocet - NakupKomiseVypocet)
            ' The results go into txPoplatek and txVykup. Neither has focus at this point, so
            ' their own recalculation handlers stay idle.
            txPoplatek.Text = RabatKomiseVypocet
            txVykup.Text = NakupKomiseVypocet
        End If

    End Sub

    Private Sub txDoporucenyProdej_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txDoporucenyProdej.GotFocus
        txDoporucenyProdej.SelectionStart = 0
        txDoporucenyProdej.SelectionLength = txDoporucenyProdej.Text.Length
    End Sub

    ''' <summary>
    ''' Uses the same digit filter as txVykup. Enter here moves on to txVratit, where the sale price
    ''' is typed.
    ''' </summary>
    Private Sub txDoporucenyProdej_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txDoporucenyProdej.KeyPress
        If Me.txDoporucenyProdej.ReadOnly = False Then
            If e.KeyChar = Chr(13) Then
                txVratit.Focus()
            End If

            If Not Char.IsDigit(e.KeyChar) Then
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = txDoporucenyProdej
                CisloUniversal = textboxNeutral.Text
                ciselnePole()

                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                Else
                    e.Handled = True
                End If

            Else
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = txDoporucenyProdej
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txDoporucenyProdej_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txDoporucenyProdej.TextChanged

    End Sub
#End Region

#Region "Ryzosti zlata"


    Private Sub VecZlato_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VecZlato.GotFocus

    End Sub

    Private Sub VecZlato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VecZlato.KeyPress
        ' Enter preselects the first fineness and moves there. RyzostZlato must hold at least one
        ' item, or setting SelectedIndex to 0 throws.
        If e.KeyChar = Chr(13) Then
            RyzostZlato.SelectedIndex = 0
            RyzostZlato.Focus()
        End If

    End Sub

    Private Sub VecZlato_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VecZlato.SelectedIndexChanged
        ' Only a choice the user makes copies the item name into txPredmet, and EndEdit then
        ' commits the bound row.
        If VecZlato.Focused Then
            txPredmet.Text = VecZlato.SelectedItem
            Komise2BindingSource.EndEdit()
        End If
    End Sub

    Private Sub RyzostZlato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RyzostZlato.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter preselects the first DetailZlato option and moves focus to it, which again
            ' needs at least one item.
            DetailZlato.SelectedIndex = 0
            DetailZlato.Focus()
        End If
    End Sub

    Private Sub RyzostZlato_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RyzostZlato.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' For the group "Zlato", each option toggle moves txKcZaGram by 20. Checking "Č. punc" or "VIP
    ''' Klient" adds 20 and unchecking subtracts it; "Kamen(y)" works the other way. For example,
    ''' 1200 becomes 1220 on checking "VIP Klient" and returns to 1200 when it is unchecked.
    ''' ItemCheck fires before the check state changes, so e.NewValue is used rather than the item's
    ''' current state.
    ''' </summary>
    Private Sub DetailZlato_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles DetailZlato.ItemCheck
        If DetailZlato.Focused Then
            If txSkupina.Text = "Zlato" Then

                ' Val reads only the leading numeric part of the text, and non-numeric text gives
                ' 0. The clamp to 0 runs before the adjustment, so "Kamen(y)" checked at 10 leaves
                ' -10 until the next toggle.
                If Val(txKcZaGram.Text) < 0 Then txKcZaGram.Text = 0

                If e.NewValue = CheckState.Checked Then
                    ' The option is identified by DetailZlato.SelectedItem, the highlighted item,
                    ' and not by e.Index.
                    If DetailZlato.SelectedItem = "Č. punc" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) + 20
                    End If

                    If DetailZlato.SelectedItem = "Kamen(y)" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) - 20
                    End If

                    If DetailZlato.SelectedItem = "VIP Klient" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) + 20
                    End If
                Else
                    If DetailZlato.SelectedItem = "Č. punc" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) - 20
                    End If

                    If DetailZlato.SelectedItem = "Kamen(y)" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) + 20
                    End If

                    If DetailZlato.SelectedItem = "VIP Klient" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) - 20
                    End If
                End If


            End If
            ' Recalculates for every group while the list has focus, not only for "Zlato". The
            ' handler calls this itself because txKcZaGram is not focused and its own TextChanged
            ' handler does nothing.
            VypocetZastavyZl()
        End If

    End Sub

    Private Sub DetailZlato_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DetailZlato.KeyPress
        If e.KeyChar = Chr(13) Then txGramu.Focus()
    End Sub


#End Region

#Region "Textboxy"

    ''' <summary>
    ''' Unlike the price boxes, this filter has no ReadOnly check. Enter goes to txKcZaGram.
    ''' </summary>
    Private Sub txGramu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txGramu.KeyPress
        If e.KeyChar = Chr(13) Then txKcZaGram.Focus()

        If Not Char.IsDigit(e.KeyChar) Then
            ch = e.KeyChar
            pismeno = ch.ToString
            textboxNeutral = txGramu
            CisloUniversal = textboxNeutral.Text
            ciselnePole()

            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            Else
                e.Handled = True
            End If

        Else
            ch = e.KeyChar
            pismeno = ch.ToString
            textboxNeutral = txGramu
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub

    Private Sub txGramu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txGramu.TextChanged
        ' Recalculation follows typing only. Weight or price values set by code or by other
        ' handlers do not trigger it from here.
        If txGramu.Focused Then
            VypocetZastavyZl()
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txGramu. Enter goes on to txKusuKovu.
    ''' </summary>
    Private Sub txKcZaGram_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKcZaGram.KeyPress

        If e.KeyChar = Chr(13) Then txKusuKovu.Focus()

        If Not Char.IsDigit(e.KeyChar) Then
            ch = e.KeyChar
            pismeno = ch.ToString
            textboxNeutral = txKcZaGram
            CisloUniversal = textboxNeutral.Text
            ciselnePole()

            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            Else
                e.Handled = True
            End If

        Else
            ch = e.KeyChar
            pismeno = ch.ToString
            textboxNeutral = txKcZaGram
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub

    Private Sub txKcZaGram_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txKcZaGram.TextChanged
        If txKcZaGram.Focused Then
            VypocetZastavyZl()

        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter, but pismeno is not assigned here, so ciselnePole sees whatever value
    ''' an earlier handler left in it.
    ''' </summary>
    Private Sub txKusuKovu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKusuKovu.KeyPress
        If e.KeyChar = Chr(13) Then txPrislusenstvi.Focus()

        If Not Char.IsDigit(e.KeyChar) Then
            ch = e.KeyChar
            textboxNeutral = txKusuKovu
            CisloUniversal = textboxNeutral.Text
            ciselnePole()


            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            Else
                e.Handled = True
            End If
        Else
            ch = e.KeyChar
            textboxNeutral = txKusuKovu
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub

    Private Sub txKusuKovu_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txKusuKovu.TextChanged

    End Sub

    Private Sub txCisloMobil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txCisloMobil.KeyPress
        ' The phone fields chain txCisloMobil, txPinMobil, txKreditMobil, DetailMobil,
        ' txPrislusenstvi, txPoznamka, txVyrobniCislo and txVykup. Handled suppresses the Enter
        ' character in the box being left.
        If e.KeyChar = Chr(13) Then
            txPinMobil.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub txCisloMobil_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txCisloMobil.TextChanged

    End Sub

    Private Sub txPinMobil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPinMobil.KeyPress
        If e.KeyChar = Chr(13) Then
            txKreditMobil.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub txPinMobil_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPinMobil.TextChanged

    End Sub

    Private Sub txKreditMobil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKreditMobil.KeyPress


        ' Focuses DetailMobil and preselects its first option, which requires the list to have at
        ' least one item.
        If e.KeyChar = Chr(13) Then
            DetailMobil.Focus()
            DetailMobil.SelectedIndex = 0
            e.Handled = True
        End If
    End Sub

    Private Sub txKreditMobil_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txKreditMobil.TextChanged

    End Sub

    Private Sub txPrislusenstvi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPrislusenstvi.KeyPress
        If e.KeyChar = Chr(13) Then
            txPoznamka.Focus()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Selecting up to 500 characters and writing the selection back cuts longer text to its first
    ''' 500 characters. Shorter text is unchanged, because the selection length is clamped to the
    ''' text.
    ''' </summary>
    Private Sub txPrislusenstvi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPrislusenstvi.LostFocus
        txPrislusenstvi.SelectionStart = 0
        txPrislusenstvi.SelectionLength = 500
        txPrislusenstvi.Text = txPrislusenstvi.SelectedText
    End Sub

    Private Sub txPrislusenstvi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPrislusenstvi.TextChanged

    End Sub

    Private Sub txPoznamka_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPoznamka.KeyPress

        If e.KeyChar = Chr(13) Then
            txVyrobniCislo.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub txPoznamka_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPoznamka.LostFocus
        txPoznamka.SelectionStart = 0
        txPoznamka.SelectionLength = 500
        txPoznamka.Text = txPoznamka.SelectedText
    End Sub

    Private Sub txPoznamka_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPoznamka.TextChanged

    End Sub

    Private Sub txVyrobniCislo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txVyrobniCislo.KeyPress
        If e.KeyChar = Chr(13) Then
            txVykup.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Same truncation as the accessories and note fields, but to 100 characters.
    ''' </summary>
    Private Sub txVyrobniCislo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVyrobniCislo.LostFocus
        txVyrobniCislo.SelectionStart = 0
        txVyrobniCislo.SelectionLength = 100
        txVyrobniCislo.Text = txVyrobniCislo.SelectedText
    End Sub

    Private Sub txVyrobniCislo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txVyrobniCislo.TextChanged

    End Sub

    Private Sub DetailMobil_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailMobil.SelectedIndexChanged

    End Sub

    Private Sub DetailMobil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DetailMobil.KeyPress
        If e.KeyChar = Chr(13) Then
            txPrislusenstvi.Focus()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Saving asks one three-way question. Yes commits and checks the current item and locks the
    ''' grid for adding another. No commits, then checks each row from the first with OveritUlozit2.
    ''' Cancel commits and checks in browse mode.
    ''' </summary>
    Private Sub tlUlozit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlUlozit.Click

        ' PridaniPolozky carries the choice as "ano", "ne" or "prohlidka", and it is set before
        ' the follow-up calls in each branch run.
        PridaniPolozky = "ne"

        Dim Message As String = "Přejete si přidat novou položku?"
        Dim Caption As String = "Upozornění"

        Dim vysledek As System.Windows.Forms.DialogResult

        vysledek = MessageBox.Show(Message, Caption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        If vysledek = DialogResult.Yes Then

            PridaniPolozky = "ano"
            PotvrditZapis()
            OveritUlozit()

            Komise2DataGridView.Enabled = False

        ElseIf vysledek = DialogResult.No Then

            Komise2DataGridView.Enabled = True

            PridaniPolozky = "ne"

            PotvrditZapis()

            Komise2BindingSource.MoveFirst()
            ' The first row whose check leaves vPoradku not equal to "ano" ends the sub there.
            ' That row stays current and ProvesPridaniUkonceni is skipped. With zero rows the loop
            ' is skipped and ProvesPridaniUkonceni runs at once.
            If Komise2BindingSource.Count > 0 Then
                For i = 1 To Komise2BindingSource.Count
                    OveritUlozit2()
                    If vPoradku = "ano" Then

                        Komise2BindingSource.MoveNext()
                    Else : Exit Sub
                    End If
                Next
            End If

            ProvesPridaniUkonceni()
        ElseIf vysledek = DialogResult.Cancel Then

            Komise2DataGridView.Enabled = True
            PridaniPolozky = "prohlidka"
            PotvrditZapis()
            OveritUlozit()

        End If
    End Sub


    ''' <summary>
    ''' EndEdit commits pending edits from the bound controls before the code writes into the
    ''' current row. For the four precious-metal groups the selected fineness is stored in
    ''' RyzostKomise. Otherwise, if SkupinyKomiseDetail equals "Mobilní telefony" the phone summary
    ''' is built, and any other case goes to ZapsatPrislusenstvi. ZapisSkupinu then stores the group
    ''' code in every case.
    ''' </summary>
    Public Sub PotvrditZapis()

        Komise2BindingSource.EndEdit()
        SkupinaProZapis = txSkupina.Text

        If SkupinaProZapis = "Zlato" Then
            Komise2BindingSource.Current("RyzostKomise") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Zlato zlomky" Then
            Komise2BindingSource.Current("RyzostKomise") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Stříbro" Then
            Komise2BindingSource.Current("RyzostKomise") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Stříbro zlomky" Then
            Komise2BindingSource.Current("RyzostKomise") = RyzostZlato.SelectedItem
        ElseIf SkupinyKomiseDetail = "Mobilní telefony" Then
            ZapsatMobil()
        Else : ZapsatPrislusenstvi()
        End If

        ZapisSkupinu()

    End Sub

    ''' <summary>
    ''' Switches to TabMobil and builds a summary from the phone number, PIN, credit and checked
    ''' DetailMobil options, then writes it into PoznamkaKomise. Each part gets a ", " separator
    ''' only when text already comes before it. For number "123", an empty PIN, credit "50" and one
    ''' checked option X, the result is "Tel. č.: 123, Kredit: 50, X".
    ''' </summary>
    Public Sub ZapsatMobil()

        TextMobilu = ""
        TabControl1.SelectedTab = TabMobil

        If TextMobilu = "" Then
            If txCisloMobil.Text = "" Then
            Else
                TextMobilu = "Tel. č.: " & txCisloMobil.Text
            End If
        Else
            If txCisloMobil.Text = "" Then
            Else
                TextMobilu = TextMobilu & ", Tel. č.: " & txCisloMobil.Text
            End If
        End If

        If TextMobilu = "" Then
            If txPinMobil.Text = "" Then
            Else
                TextMobilu = "Pin: " & txPinMobil.Text
            End If
        Else
            If txPinMobil.Text = "" Then
            Else
                ' When the PIN follows earlier text, its label is written as ", Pin:" with no
                ' space before the value.
                TextMobilu = TextMobilu & ", Pin:" & txPinMobil.Text
            End If
        End If

        If TextMobilu = "" Then
            If txKreditMobil.Text = "" Then
            Else
                TextMobilu = "Kredit: " & txKreditMobil.Text
                ' A filled credit also selects the first DetailMobil item. In a CheckedListBox,
                ' selecting an item does not change its check state.
                DetailMobil.SelectedIndex = 0
            End If
        Else
            If txKreditMobil.Text = "" Then
            Else
                TextMobilu = TextMobilu & ", Kredit: " & txKreditMobil.Text
                DetailMobil.SelectedIndex = 0
            End If
        End If

        ' Checked options are added in list order. With none checked, the loop does nothing.
        For i = 0 To DetailMobil.CheckedItems.Count - 1
            If TextMobilu = "" Then
                TextMobilu = DetailMobil.CheckedItems(i)
            Else
                TextMobilu = TextMobilu + ", " + DetailMobil.CheckedItems(i)
            End If
        Next

        ' An empty or DBNull note is replaced. Otherwise the text is appended after ", ", unless
        ' the note already ends with it.
        If Komise2BindingSource.Current("PoznamkaKomise") Is DBNull.Value Then
            Komise2BindingSource.EndEdit()
            Komise2BindingSource.Current("PoznamkaKomise") = TextMobilu
        ElseIf Komise2BindingSource.Current("PoznamkaKomise") = "" Then
            Komise2BindingSource.EndEdit()
            Komise2BindingSource.Current("PoznamkaKomise") = TextMobilu
        Else
            Komise2BindingSource.EndEdit()
            ' The ordinal EndsWith test stops a repeated save from appending the same summary
            ' again. A note "abc, Tel. č.: 123" with summary "Tel. č.: 123" is left as it is.
            If Not CStr(Komise2BindingSource.Current("PoznamkaKomise")).EndsWith(TextMobilu, StringComparison.Ordinal) Then
                TextMobilu = Komise2BindingSource.Current("PoznamkaKomise") & ", " & TextMobilu
                Komise2BindingSource.Current("PoznamkaKomise") = TextMobilu
            End If
        End If

    End Sub
#End Region


End Class
