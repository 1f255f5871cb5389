' Runs a data-entry form for the current row of VaP2BindingSource. Pressing Enter moves focus
' through the fields in a fixed order. The numeric text boxes filter keys by hand: non-digits go
' to a shared helper through the class-level fields ch, pismeno, textboxNeutral and
' CisloUniversal. The amount fields call VypocetZastavy or VypocetZastavyZl when the user edits
' them. The save button asks Yes/No/Cancel and sets PridaniPolozky. PotvrditZapis then writes the
' group-specific data and the group code into the current row before the checking helpers run.
Partial Public Class VaP
    Inherits System.Windows.Forms.Form

#Region "Deklarace promnenych"

#End Region

    ''' <summary>
    ''' Lets the text box act as an incremental search over LbSkupina. Nothing happens while the
    ''' list is disabled or the caret is at position 0, which includes the moment the box is
    ''' emptied.
    ''' </summary>
    Private Sub txSkupina_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txSkupina.TextChanged
        If LbSkupina.Enabled = True Then
            Dim what As String
            Dim which As Integer
            If txSkupina.SelectionStart <> 0 Then
                what = txSkupina.Text
                ' An exact match is tried first so that typing "Zlato" selects "Zlato" even if an
                ' item such as "Zlato zlomky" comes earlier in the list. FindString would return
                ' that earlier item, because it only matches the start of the text and ignores
                ' case.
                which = LbSkupina.FindStringExact(what)
                If which >= 0 Then
                    LbSkupina.SelectedIndex = which
                Else
                    ' Falls back to the first item that starts with the typed text. For example,
                    ' "Stř" selects the first item beginning "Stř".
                    which = LbSkupina.FindString(what)
                    If which >= 0 Then
                        LbSkupina.SelectedIndex = which
                    Else
                        ' With no match at all, the selection is cleared so that no stale item
                        ' stays highlighted.
                        LbSkupina.SelectedItem = Nothing
                    End If
                End If
            Else
            End If
        End If
    End Sub

#Region "Zápis skupiny"
    ''' <summary>
    ''' Looks up the ID of the group whose "Skupiny" name equals txSkupina and stores it in
    ''' KodSkupinyVaP of the current VaP2 row. The scan does not stop at a match, so with duplicate
    ''' names the last one wins. With no match or an empty list, the row keeps its old code.
    ''' </summary>
    Public Sub ZapisSkupinu()
        SkupinaProZapis = txSkupina.Text
        SkupinyBindingSource.MoveFirst()
        ' The loop is bounded by Count rather than by end-of-list detection, because MoveNext on
        ' the last item leaves the position there instead of failing.
        For i As Integer = 1 To SkupinyBindingSource.Count
            NactenaSkupina = SkupinyBindingSource.Current("Skupiny")
            If NactenaSkupina = SkupinaProZapis Then
                ZapisKoduSkupiny = SkupinyBindingSource.Current("ID-Skupin")
                VaP2BindingSource.Current("KodSkupinyVaP") = ZapisKoduSkupiny
                ' Commits the new code to the underlying row straight away, so later code that
                ' reads the data source sees it.
                VaP2BindingSource.EndEdit()
            End If
            ' After the loop the group list is left at its last item, not at the matched one.
            SkupinyBindingSource.MoveNext()
        Next
    End Sub
#End Region

#Region "Přepočet zastavárníchciala"
    ''' <summary>
    ''' Runs VypocetZastavy once for every VaP2 row. With exactly one row the calculation runs on
    ''' the current row without moving the position. With several rows the position ends on the last
    ''' row. With zero rows the loop body never runs.
    ''' </summary>
    Public Sub PrepocetSmlouvy()
        If VaP2BindingSource.Count = 1 Then
            VypocetZastavy()
        Else
            VaP2BindingSource.MoveFirst()
            For i As Integer = 1 To VaP2BindingSource.Count
                VypocetZastavy()
                VaP2BindingSource.MoveNext()
            Next i
        End If
    End Sub
#End Region


#Region "Adresa v záhlaví vpravo"

    ''' <summary>
    ''' The Enter key chains focus through the header address boxes: A4, A5, A6, A7, A71, A72, A8,
    ''' A9, A10, A12, and then the item list.
    ''' </summary>
    Private Sub A4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A4.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A5.Focus()
        End If
    End Sub

    Private Sub A4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.TextChanged

    End Sub


    Private Sub A5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A6.Focus()
        End If
    End Sub

    Private Sub A5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.TextChanged

    End Sub



    Private Sub A6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A6.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A7.Focus()
        End If
    End Sub

    Private Sub A6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.TextChanged

    End Sub


    Private Sub A7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A7.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A71.Focus()
        End If
    End Sub

    Private Sub A7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.TextChanged

    End Sub
    ''' <summary>
    ''' Numeric entry that inserts digits itself. Each digit replaces the current selection through
    ''' SelectedText, and Handled stops the default insertion so the digit is not typed twice. Any
    ''' other key is handed to DesetinnaCarka2 through the shared fields. Control keys such as
    ''' Backspace exit before Handled is set, so their normal editing still happens. Other
    ''' characters are suppressed here.
    ''' </summary>
    Private Sub A71_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A71.KeyPress
        If A71.ReadOnly = False Then
            Dim znak As Char
            ' Focus moves first. Enter is then also treated as a non-digit, so the helper still
            ' runs for this box before the handler exits on the control-key check.
            If e.KeyChar = ChrW(Keys.Return) Then
                A72.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = A71
                ' CisloUniversal holds the text as it was before this key, because KeyPress fires
                ' before the box changes.
                CisloUniversal = textboxNeutral.Text
                DesetinnaCarka2()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = A71
                ' Writing to SelectedText puts the digit at the caret and replaces any selected
                ' text. For example, with "1250" fully selected, typing 3 leaves "3".
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub A71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A71.TextChanged

    End Sub

    Private Sub A72_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A72.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A8.Focus()
        End If
    End Sub

    Private Sub A72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A72.TextChanged

    End Sub


    Private Sub A8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A8.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A9.Focus()
        End If
    End Sub

    Private Sub A8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A8.TextChanged

    End Sub


    Private Sub A9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A9.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A10.Focus()
        End If
    End Sub

    Private Sub A9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.TextChanged

    End Sub

    Private Sub A10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A10.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A12.Focus()
        End If
    End Sub

    Private Sub A10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.TextChanged

    End Sub


    ''' <summary>
    ''' Enter on the last header field opens the LbPredmet list and moves focus to txPredmet, which
    ''' starts the item entry.
    ''' </summary>
    Private Sub A12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A12.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            LbPredmet.DroppedDown = True
            ' Resets the pointer to the default arrow after the list is opened from code.
            System.Windows.Forms.Cursor.Current = Cursors.Default
            txPredmet.Focus()
        End If
    End Sub

    Private Sub A12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A12.TextChanged

    End Sub


#End Region

#Region "Poznamka"
    Private Sub txPoznamka_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPoznamka.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txVyrobniCislo.Focus()
            ' Marking Enter as handled stops it from becoming a line break in the note and moves
            ' the user on instead.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Cuts the note to its first 500 characters when focus leaves. A 620-character note becomes
    ''' 500 characters. A shorter note is unchanged, because the selection length is clamped to the
    ''' text length.
    ''' </summary>
    Private Sub txPoznamka_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPoznamka.LostFocus
        txPoznamka.SelectionStart = 0
        txPoznamka.SelectionLength = 500
        txPoznamka.Text = txPoznamka.SelectedText
    End Sub


    Private Sub txPoznamka_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPoznamka.TextChanged

    End Sub

#End Region

#Region "přislušenství"
    Private Sub txPrislusenstvi_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPrislusenstvi.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPoznamka.Focus()
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same 500-character cut as the note field, applied to the accessories text.
    ''' </summary>
    Private Sub txPrislusenstvi_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPrislusenstvi.LostFocus
        txPrislusenstvi.SelectionStart = 0
        txPrislusenstvi.SelectionLength = 500
        txPrislusenstvi.Text = txPrislusenstvi.SelectedText
    End Sub
    Private Sub txPrislusenstvi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPrislusenstvi.TextChanged

    End Sub
#End Region

#Region "Výrobní číslo"
    Private Sub txVyrobniCislo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txVyrobniCislo.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txVykup.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Keeps only the first 100 characters of the serial number when focus leaves.
    ''' </summary>
    Private Sub txVyrobniCislo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVyrobniCislo.LostFocus
        txVyrobniCislo.SelectionStart = 0
        txVyrobniCislo.SelectionLength = 100
        txVyrobniCislo.Text = txVyrobniCislo.SelectedText
    End Sub


    Private Sub txVyrobniCislo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVyrobniCislo.TextChanged

    End Sub
#End Region

#Region "Výkup"
    ''' <summary>
    ''' Selects the whole value on entry. Because KeyPress writes digits into SelectedText, the
    ''' first digit typed replaces the old amount instead of adding to it.
    ''' </summary>
    Private Sub txVykup_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVykup.GotFocus
        txVykup.SelectionStart = 0
        txVykup.SelectionLength = txVykup.Text.Length
    End Sub
    ''' <summary>
    ''' Uses the same digit filter as A71, but non-digits go to ciselnePole instead of
    ''' DesetinnaCarka2. Enter moves on to txVratit.
    ''' </summary>
    Private Sub txVykup_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txVykup.KeyPress
        If txVykup.ReadOnly = False Then
            Dim znak As Char
            If e.KeyChar = ChrW(Keys.Return) Then
                txVratit.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txVykup
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txVykup
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub txVykup_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVykup.LostFocus

    End Sub

    Private Sub txVykup_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVykup.TextChanged
        ' The recalculation runs only for the user's own edits. Text changes made while another
        ' control has focus, such as binding updates or values written by the calculation, do not
        ' start it again.
        If txVykup.Focused Then
            VypocetZastavy()
        End If
    End Sub
#End Region

#Region "Vrátit"
    ''' <summary>
    ''' Selects everything on entry, so typing replaces the stored amount.
    ''' </summary>
    Private Sub txVratit_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVratit.GotFocus
        txVratit.SelectionStart = 0
        txVratit.SelectionLength = txVratit.Text.Length
    End Sub
    ''' <summary>
    ''' Digit filter for the return amount. Enter sends focus to the save button.
    ''' </summary>
    Private Sub txVratit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txVratit.KeyPress
        If txVratit.ReadOnly = False Then
            Dim znak As Char
            If e.KeyChar = ChrW(Keys.Return) Then
                tlUlozit.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txVratit
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txVratit
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub txVratit_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVratit.LostFocus

    End Sub
    Private Sub txVratit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVratit.TextChanged
        ' Recalculates only when the user is typing in this box.
        If txVratit.Focused Then
            VypocetZastavy()
        End If
    End Sub
#End Region

#Region " doporučený prodej"

    ''' <summary>
    ''' Selects the whole value on entry so that a new figure overwrites it.
    ''' </summary>
    Private Sub txDoporucenyProdej_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txDoporucenyProdej.GotFocus
        txDoporucenyProdej.SelectionStart = 0
        txDoporucenyProdej.SelectionLength = txDoporucenyProdej.Text.Length
    End Sub

    ''' <summary>
    ''' Same digit filter through ciselnePole. Enter jumps to txVratit.
    ''' </summary>
    Private Sub txDoporucenyProdej_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txDoporucenyProdej.KeyPress
        If txDoporucenyProdej.ReadOnly = False Then
            Dim znak As Char
            If e.KeyChar = ChrW(Keys.Return) Then
                txVratit.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txDoporucenyProdej
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txDoporucenyProdej
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txDoporucenyProdej_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txDoporucenyProdej.TextChanged

    End Sub

#End Region

#Region "VecZlato"
    Private Sub VecZlato_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VecZlato.GotFocus
    End Sub
    ''' <summary>
    ''' Enter preselects the first purity so that the next box never starts empty, then moves there.
    ''' </summary>
    Private Sub VecZlato_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VecZlato.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            RyzostZlato.SelectedIndex = 0
            RyzostZlato.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Copies the chosen gold item into txPredmet only when the user changed the selection, then
    ''' commits the row. Selection changes made in code while the box is unfocused are ignored.
    ''' </summary>
    Private Sub VecZlato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VecZlato.SelectedIndexChanged
        If VecZlato.Focused Then
            txPredmet.Text = VecZlato.SelectedItem
            VaP2BindingSource.EndEdit()
        End If
    End Sub
#End Region

#Region "RyzostZlato"
    ''' <summary>
    ''' Enter moves to the detail checklist with its first entry selected, ready for checking.
    ''' </summary>
    Private Sub RyzostZlato_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RyzostZlato.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            DetailZlato.SelectedIndex = 0
            DetailZlato.Focus()
        End If
    End Sub
    Private Sub RyzostZlato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RyzostZlato.SelectedIndexChanged

    End Sub
#End Region

#Region "Detail zlato"

    ''' <summary>
    ''' Adjusts the price per gram in steps of 20 as gold details are checked or unchecked, and only
    ''' for the "Zlato" group. ItemCheck fires before the state changes, so e.NewValue is the state
    ''' being applied. The option is identified by SelectedItem, not by e.Index. For example, at
    ''' 1200 per gram, checking "Č. punc" gives 1220, checking "Kamen(y)" gives 1200, and unchecking
    ''' "Kamen(y)" gives 1220 again.
    ''' </summary>
    Private Sub DetailZlato_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles DetailZlato.ItemCheck
        If DetailZlato.Focused Then
            If txSkupina.Text = "Zlato" Then
                ' A negative price is clamped to 0 before the adjustment, so -15 becomes 0 and
                ' then 20 after checking "Č. punc".
                If txKcZaGram.Text <> "" AndAlso CDbl(txKcZaGram.Text) < 0 Then
                    txKcZaGram.Text = 0
                End If
                If e.NewValue = CheckState.Checked Then
                    If DetailZlato.SelectedItem = "Č. punc" Then
                        ' Val reads the leading number of the text and gives 0 for an empty box,
                        ' so an empty price becomes 20.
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
            ' txKcZaGram is not focused when its text is changed here, so its TextChanged handler
            ' skips the recalculation. This explicit call is what updates the totals. It runs for
            ' any focused check change, whatever the group.
            VypocetZastavyZl()
        End If
    End Sub

    Private Sub DetailZlato_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DetailZlato.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txGramu.Focus()
        End If
    End Sub

    Private Sub DetailZlato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailZlato.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Digit filter for the weight in grams. It has no ReadOnly guard, unlike the fields above.
    ''' Enter moves to the price per gram.
    ''' </summary>
    Private Sub txGramu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txGramu.KeyPress
        Dim znak As Char
        If e.KeyChar = ChrW(Keys.Return) Then
            txKcZaGram.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txGramu
            CisloUniversal = textboxNeutral.Text
            ciselnePole()
            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            End If
            e.Handled = True
        Else
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txGramu
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub
    Private Sub txGramu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txGramu.TextChanged
        ' Recalculates the gold amounts only for user edits of the weight.
        If txGramu.Focused Then
            VypocetZastavyZl()
        End If
    End Sub
    ''' <summary>
    ''' Digit filter for the price per gram. Enter moves to the piece count.
    ''' </summary>
    Private Sub txKcZaGram_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKcZaGram.KeyPress
        Dim znak As Char
        If e.KeyChar = ChrW(Keys.Return) Then
            txKusuKovu.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txKcZaGram
            CisloUniversal = textboxNeutral.Text
            ciselnePole()
            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            End If
            e.Handled = True
        Else
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txKcZaGram
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub
    Private Sub txKcZaGram_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txKcZaGram.TextChanged
        ' Recalculates the gold amounts only when the price is typed by the user. Changes from the
        ' detail checklist recalculate on their own.
        If txKcZaGram.Focused Then
            VypocetZastavyZl()
        End If
    End Sub

    ''' <summary>
    ''' Digit filter for the number of metal pieces. Enter moves to the accessories box.
    ''' </summary>
    Private Sub txKusuKovu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKusuKovu.KeyPress
        Dim znak As Char
        If e.KeyChar = ChrW(Keys.Return) Then
            txPrislusenstvi.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            znak = e.KeyChar
            ch = znak.ToString
            textboxNeutral = txKusuKovu
            CisloUniversal = textboxNeutral.Text
            ciselnePole()
            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            End If
            e.Handled = True
        Else
            znak = e.KeyChar
            ch = znak.ToString
            textboxNeutral = txKusuKovu
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub

    Private Sub txKusuKovu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txKusuKovu.TextChanged

    End Sub

#End Region

#Region "Zadáni telefonu"

    ''' <summary>
    ''' The phone fields chain by Enter: number, PIN, credit, the checklist, then accessories. Enter
    ''' is swallowed at each step.
    ''' </summary>
    Private Sub txCisloMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txCisloMobil.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPinMobil.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub txCisloMobil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txCisloMobil.TextChanged

    End Sub

    Private Sub txPinMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPinMobil.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txKreditMobil.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub txPinMobil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPinMobil.TextChanged

    End Sub

    Private Sub txKreditMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKreditMobil.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Focus moves first, then the first checklist entry is selected, so the user starts at
            ' the top of the list.
            DetailMobil.Focus()
            DetailMobil.SelectedIndex = 0
            e.Handled = True
        End If
    End Sub

    Private Sub txKreditMobil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txKreditMobil.TextChanged

    End Sub

    Private Sub DetailMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DetailMobil.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPrislusenstvi.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub DetailMobil_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailMobil.SelectedIndexChanged

    End Sub

#End Region

#Region "Tlačítko Uložit"

    ''' <summary>
    ''' Saves the entry according to a three-way question. Yes commits and checks the current row,
    ''' then disables the grid so a new item can be entered. No commits, checks every row in turn
    ''' and, if all pass, runs ProvesPridaniUkonceni. Cancel, which the message box also returns
    ''' when closed with Esc or the close button, commits and checks in "prohlidka" mode.
    ''' </summary>
    Private Sub tlUlozit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlUlozit.Click

        ' Defaults to "ne" so that PridaniPolozky is never left with a value from an earlier save.
        PridaniPolozky = "ne"
        Dim message, title As String
        Dim style As MsgBoxStyle
        Dim response As DialogResult
        message = "Přejete si přidat novou položku?"
        title = "Upozornění"
        ' zobrazení dialogového okna
        response = MessageBox.Show(message, title, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)


        If response = DialogResult.Yes Then
            PridaniPolozky = "ano"
            PotvrditZapis()
            OveritUlozit()
            ' The grid stays disabled while the new item is entered, so the user cannot move to
            ' another row.
            VaP2DataGridView.Enabled = False
        End If

        If response = DialogResult.No Then
            VaP2DataGridView.Enabled = True
            PridaniPolozky = "ne"
            PotvrditZapis()
            VaP2BindingSource.MoveFirst()
            ' With no rows, the loop is skipped and saving goes straight to ProvesPridaniUkonceni.
            If VaP2BindingSource.Count > 0 Then
                For i As Integer = 1 To VaP2BindingSource.Count
                    ' OveritUlozit2 reports through the shared flag vPoradku. Only "ano" lets the
                    ' walk go on to the next row.
                    OveritUlozit2()
                    If vPoradku = "ano" Then
                        VaP2BindingSource.MoveNext()
                    Else
                        ' Stops on the first failing row and leaves it as the current row.
                        ' ProvesPridaniUkonceni does not run.
                        Exit Sub
                    End If
                Next i
            End If
            ProvesPridaniUkonceni()

        End If

        If response = DialogResult.Cancel Then
            VaP2DataGridView.Enabled = True
            PridaniPolozky = "prohlidka"
            PotvrditZapis()
            OveritUlozit()
        End If

    End Sub

#Region "Potvrzení Zápisu"
    ''' <summary>
    ''' Writes the group-specific details into the current VaP2 row, then its group code. EndEdit
    ''' runs first so that values bound from the controls reach the row before these columns are
    ''' set.
    ''' </summary>
    Public Sub PotvrditZapis()

        VaP2BindingSource.EndEdit()

        SkupinaProZapis = txSkupina.Text

        ' All four precious-metal groups store the selected purity in the same column, RyzostVaP.
        If SkupinaProZapis = "Zlato" Then
            VaP2BindingSource.Current("RyzostVaP") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Zlato zlomky" Then
            VaP2BindingSource.Current("RyzostVaP") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Stříbro" Then
            VaP2BindingSource.Current("RyzostVaP") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Stříbro zlomky" Then
            VaP2BindingSource.Current("RyzostVaP") = RyzostZlato.SelectedItem
        ElseIf SkupinyVaPDetail = "Mobilní telefony" Then
            Call ZapsatMobil()
        Else
            Call ZapsatPrislusenstvi()
        End If
        ' Runs for every group, so KodSkupinyVaP always follows the group name shown in txSkupina.
        Call ZapisSkupinu()
    End Sub

#End Region

#Region "Zapisat mobil"
    ''' <summary>
    ''' Builds a comma-separated phone summary and adds it to the row's note. The parts are number,
    ''' PIN, credit and then each checked DetailMobil item, and empty boxes are left out. For
    ''' example, number 123, empty PIN, credit 150 and one checked item X give "Tel. č.: 123,
    ''' Kredit: 150, X".
    ''' </summary>
    Public Sub ZapsatMobil()
        TextMobilu = ""
        ' Brings the phone tab to the front before its controls are read.
        TabControl1.SelectedTab = TabMobil
        If TextMobilu = "" Then
            If txCisloMobil.Text = "" Then
            Else
                TextMobilu = "Tel. č.: " & txCisloMobil.Text
            End If
        Else
            If txCisloMobil.Text = "" Then
            Else
                TextMobilu = TextMobilu & ", " & "Tel. č.: " & txCisloMobil.Text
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
                TextMobilu = TextMobilu & ", " & "Pin:" & txPinMobil.Text
            End If
        End If

        If TextMobilu = "" Then
            If txKreditMobil.Text = "" Then
            Else
                TextMobilu = "Kredit: " & txKreditMobil.Text
                DetailMobil.SelectedIndex = 0
            End If
        Else
            If txKreditMobil.Text = "" Then
            Else
                TextMobilu = TextMobilu & ", " & "Kredit: " & txKreditMobil.Text
                DetailMobil.SelectedIndex = 0
            End If
        End If

        ' The checked items are appended in list order after the typed values.
        For i As Integer = 0 To (DetailMobil.CheckedItems.Count - 1)
            If TextMobilu = "" Then
                TextMobilu = DetailMobil.CheckedItems(i)
            Else
                TextMobilu = TextMobilu + ", " + DetailMobil.CheckedItems(i)
            End If
        Next i
        ' A null or empty note is replaced by the phone text. Otherwise the text is added after
        ' the existing note with ", ", unless the note already ends with it.
        If VaP2BindingSource.Current("PoznamkaVaP") Is DBNull.Value Then
            ' Commits pending edits before the note column is overwritten, so a later commit from
            ' the bound controls cannot replace the new text.
            VaP2BindingSource.EndEdit()
            VaP2BindingSource.Current("PoznamkaVaP") = TextMobilu
        Else
            If VaP2BindingSource.Current("PoznamkaVaP") = "" Then
                VaP2BindingSource.EndEdit()
                VaP2BindingSource.Current("PoznamkaVaP") = TextMobilu
            Else
                VaP2BindingSource.EndEdit()
                ' The ordinal EndsWith test makes repeated saves idempotent. A note "Poškrábaný"
                ' becomes "Poškrábaný, Tel. č.: 123" on the first save and stays that way on the
                ' next save, as long as the phone details are unchanged.
                If Not CStr(VaP2BindingSource.Current("PoznamkaVaP")).EndsWith(TextMobilu, StringComparison.Ordinal) Then
                    TextMobilu = VaP2BindingSource.Current("PoznamkaVaP") & ", " & TextMobilu
                    VaP2BindingSource.Current("PoznamkaVaP") = TextMobilu
                End If
            End If
        End If

    End Sub



#End Region
#End Region


End Class
