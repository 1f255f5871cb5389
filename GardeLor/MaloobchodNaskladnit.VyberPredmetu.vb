' Lets the user pick an item by name (tPredmet typed against the CPredmet list) or by barcode
' (tEan). ProjdiDetail or ProjdiDetailEan scans MaloobchodPredmet3BindingSource for a matching row
' and leaves it current. provedZapisPredmetu or provedZapisPredmetuEan then copies that row's
' prices, group and barcode into the form and runs the price calculation that ChRabat selects.
' Enter keys pass focus along tFaktura, tEan, tPredmet, tSkupina, tPoznamka, tKs, tN1 and tN2. The
' string flags zmena, nerobit and NactiNahledMaloobchodu, each holding "ano" or "ne", turn parts
' of the handlers on or off.
Imports System.Data.OleDb
Imports JADU
Imports System.Math

Partial Public Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks the item rows from the first, treating a null or empty PredmetMal as "". On the first
    ''' row equal to tPredmet.Text it fills the form and returns, with that row still current for
    ''' callers such as CPredmet_SelectedIndexChanged. With no match the position ends on the last
    ''' row. PredmetZasDetail keeps the last compared value, and tPredmet_KeyPress reads it to tell
    ''' whether a match was found. An empty tPredmet.Text matches the first row with no name.
    ''' </summary>
    Sub ProjdiDetail()
        Dim CisloRadkuPozice, konecSmycky As Integer

        If MaloobchodPredmet3BindingSource.Count.ToString > 0 Then
            MaloobchodPredmet3BindingSource.MoveFirst()
            For CisloRadkuPozice = 1 To MaloobchodPredmet3BindingSource.Count
                If MaloobchodPredmet3BindingSource.Current("PredmetMal") Is DBNull.Value Then
                    PredmetZasDetail = ""
                Else
                    If MaloobchodPredmet3BindingSource.Current("PredmetMal") = "" Then
                        PredmetZasDetail = ""
                    Else
                        PredmetZasDetail = MaloobchodPredmet3BindingSource.Current("PredmetMal")
                    End If
                End If
                If PredmetZasDetail = tPredmet.Text Then
                    provedZapisPredmetu()
                    tPoznamka.Focus()
                    Exit Sub
                End If
                MaloobchodPredmet3BindingSource.MoveNext()
            Next

        Else

        End If
    End Sub
    ''' <summary>
    ''' Zeroes the listed purchase and sale price columns of the current Maloobchod2 row
    ''' (NakupMalBezDPH is not among them), then commits the edit so bound controls show the zeros.
    ''' </summary>
    Sub ZapisVypocet3()
        Maloobchod2BindingSource.Current("NakupMalDPH") = 0
        Maloobchod2BindingSource.Current("NakupMalSDPH") = 0
        Maloobchod2BindingSource.Current("NakupMalBezDPHc") = 0
        Maloobchod2BindingSource.Current("NakupMalDPHc") = 0
        Maloobchod2BindingSource.Current("NakupMalSDPHc") = 0
        '*******************************************************************************************
        '****************************prodejní ceny
        Maloobchod2BindingSource.Current("ProdejMalBezDPH") = 0
        Maloobchod2BindingSource.Current("ProdejMalDPH") = 0


        Maloobchod2BindingSource.Current("ProdejMalSPDH") = 0

        Maloobchod2BindingSource.Current("ProdejMalBezDPHc") = 0
        Maloobchod2BindingSource.Current("ProdejMalDPHc") = 0
        Maloobchod2BindingSource.Current("ProdejMalSDPHc") = 0
        Maloobchod2BindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Reads the row that ProjdiDetail left current. With no CPredmet selection the prices are
    ''' zeroed instead of copied.
    ''' </summary>
    Sub provedZapisPredmetu()
        If nerobit = "ano" Then Exit Sub
        If CPredmet.SelectedIndex = -1 Then
            ZapisVypocet3()

        Else
            If MaloobchodPredmet3BindingSource.Count > 0 Then
                ' The row is copied only when its ProdejMalSPDH is numeric, so rows without a sale
                ' price leave the form fields as they were.
                If IsNumeric(MaloobchodPredmet3BindingSource.Current("ProdejMalSPDH")) Then

                    tP1.Text = MaloobchodPredmet3BindingSource.Current("ProdejMalBezDPH").ToString()
                    tP3.Text = MaloobchodPredmet3BindingSource.Current("ProdejMalSPDH") 'programové obejítí těch čísel z PCL
                    tSkupina.Text = MaloobchodPredmet3BindingSource.Current("Nazev").ToString()
                    If MaloobchodPredmet3BindingSource.Current("Poznamka2Mal") Is DBNull.Value Then

                    Else
                        tEan.Text = MaloobchodPredmet3BindingSource.Current("Poznamka2Mal")
                    End If
                    MaloobchodPredmet3BindingSource.EndEdit()

                    ' ChRabat chooses which calculation follows: VypocetMalNakup when checked,
                    ' VypocetMalProdeje2 when not.
                    If ChRabat.Checked = True Then
                        VypocetMalNakup()
                    End If

                    If ChRabat.Checked = False Then
                        VypocetMalProdeje2()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Focus moves to tPoznamka whether or not ProjdiDetail found a matching row.
    ''' </summary>
    Sub PrejitNaSkupinu()
        ProjdiDetail()
        tPoznamka.Focus()
    End Sub
    ''' <summary>
    ''' zmena set to "ano" lets the next matching tPredmet text change run the lookup;
    ''' tPredmet_KeyDown sets it back to "ne".
    ''' </summary>
    Private Sub CPredmet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CPredmet.GotFocus
        zmena = "ano"

    End Sub

    Private Sub CPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CPredmet.MouseClick
        zmena = "ano"

    End Sub
    ''' <summary>
    ''' Whenever the list loses focus, focus is sent on to tSkupina.
    ''' </summary>
    Private Sub CPredmet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CPredmet.LostFocus

        tSkupina.Focus()

    End Sub

    Private Sub CPredmet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CPredmet.SelectedIndexChanged
        ' Acts only on user changes made in the list itself. The tPredmet handlers change
        ' SelectedIndex while tPredmet has focus, so those changes are ignored here.
        If CPredmet.Focused Then
            tPredmet.Text = CPredmet.SelectedValue
            ProjdiDetail()
            ' If ProjdiDetail found no match, this takes Nazev from the last item row, where the
            ' scan stopped.
            CSkupina.SelectedValue = MaloobchodPredmet3BindingSource.Current("Nazev")

        End If
    End Sub

    Private Sub CPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CPredmet.KeyPress
        If e.KeyChar = Chr(13) Then
            PrejitNaSkupinu()

        End If
    End Sub
    ''' <summary>
    ''' SkupinyZasDetail gets tSkupina.Text even when nothing is selected in CSkupina.
    ''' </summary>
    Sub PotvrditVyberSkupinu()
        If CSkupina.SelectedIndex >= 0 Then tSkupina.Text = CSkupina.Text
        SkupinyZasDetail = tSkupina.Text

    End Sub


    ''' <summary>
    ''' Every key sets zmena to "ne", so the text change that follows only resets the flag and does
    ''' not start a lookup. Up and Down step the list selection within its bounds. With no selection
    ''' (i = -1), Down selects item 0 and Up does nothing.
    ''' </summary>
    Private Sub tPredmet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tPredmet.KeyDown
        Dim i As Integer
        zmena = "ne"
        i = CPredmet.SelectedIndex
        If e.KeyCode = Keys.Up Then
            '--Check to see if you hit the top of the listbox
            If i > 0 Then
                CPredmet.SelectedIndex = i - 1 ' move up an item
                tPredmet.Text = CPredmet.SelectedValue
            End If
        End If
        If e.KeyCode = Keys.Down Then
            If i < CPredmet.Items.Count - 1 Then
                CPredmet.SelectedIndex = i + 1 ' move down an item
                tPredmet.Text = CPredmet.SelectedValue
            End If
        End If
    End Sub

    Private Sub tPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tPredmet.KeyPress
        If CPredmet.Enabled = False Then Exit Sub
        ' On Enter an empty box clears the selection. Otherwise the selected list value replaces
        ' the text and is looked up. CSkupina is dropped down, and when the lookup matched, its
        ' group is preselected. Focus then goes to tSkupina.
        If e.KeyChar = Chr(13) Then

            If tPredmet.Text = "" Then CPredmet.SelectedIndex = -1
            If CPredmet.SelectedValue = Nothing Then
            Else
                tPredmet.Text = CPredmet.SelectedValue
                ProjdiDetail()

                ' If SelectedValue was Nothing, ProjdiDetail did not run, so PredmetZasDetail
                ' still holds the value from an earlier scan.
                If PredmetZasDetail = tPredmet.Text Then
                Else
                    CSkupina.DroppedDown = True ' rozbaleni comboboxu a prepisovani se provadi pomoci comboboxu
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                End If
            End If

            CSkupina.DroppedDown = True
            If PredmetZasDetail = tPredmet.Text Then
                If MaloobchodPredmet3BindingSource.Count > 0 Then
                    If MaloobchodPredmet3BindingSource.Current("Nazev") Is DBNull.Value Then
                    Else
                        CSkupina.SelectedValue = MaloobchodPredmet3BindingSource.Current("Nazev")
                    End If
                End If
            End If
            tSkupina.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Any exception while closing the list is swallowed, so losing focus never fails.
    ''' </summary>
    Private Sub tPredmet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tPredmet.LostFocus
        If CPredmet.Enabled = False Then Exit Sub
        Try
            CPredmet.DroppedDown = False  ' rozbaleni comboboxu a prepisovani se provadi pomoci comboboxu
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' A click while the list is closed clears the selection, opens the list and selects all the
    ''' text, so the next typed key replaces it.
    ''' </summary>
    Private Sub tPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tPredmet.MouseClick
        If CPredmet.Enabled = False Then Exit Sub
        If CPredmet.DroppedDown = True Then Exit Sub
        CPredmet.SelectedIndex = -1
        CPredmet.DroppedDown = True
        tPredmet.Focus()
        tPredmet.SelectionStart = 0
        tPredmet.SelectionLength = tPredmet.Text.Length
    End Sub

    Private Sub tPredmet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tPredmet.TextChanged
        ' Only user edits count, because programmatic Text assignments happen while another
        ' control has focus.
        If tPredmet.Focused = True Then

            Dim delka As Integer
            Dim roz As String
            Dim pos As Integer
            If CPredmet.Enabled = True Then


                ' When the caret is past the start, the typed text is matched against the list: an
                ' exact match first, then the first item that starts with it, otherwise no
                ' selection. For example, with items "abc" and "abd", typing "ab" has no exact
                ' match, and FindString selects "abc".
                If tPredmet.SelectionStart <> 0 Then
                    roz = tPredmet.Text

                    pos = CPredmet.FindStringExact(roz)
                    If pos >= 0 Then
                        CPredmet.SelectedIndex = pos
                    Else
                        pos = CPredmet.FindString(roz)
                        If pos >= 0 Then
                            CPredmet.SelectedIndex = pos
                        Else
                            CPredmet.SelectedItem = Nothing

                        End If
                    End If
                Else

                End If
            End If


            If tPredmet.Text = "" Then
            Else
                ' The lookup runs only when the text equals the selected value and zmena was
                ' already "ano".
                If tPredmet.Text = CPredmet.SelectedValue Then
                    If zmena = "ne" Then
                        zmena = "ano"
                    Else
                        ProjdiDetail()
                        tPredmet.Focus()
                    End If
                End If
            End If

            delka = tPredmet.Text.Length
            If delka > 100 Then
                MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & delka, "Upozornění")
                ' Keeps the first 100 characters. For example, of 130 characters the last 30 are
                ' dropped.
                tPredmet.Text = tPredmet.Text.Substring(0, 100)

            End If

        End If
    End Sub
    ''' <summary>
    ''' Same scan as ProjdiDetail, keyed by Poznamka2Mal against tEan.Text. It runs on every change
    ''' in tEan, so a partly typed barcode that equals another item's full barcode is matched first;
    ''' the focus then stays in tEan, and the full barcode's match replaces it.
    ''' </summary>
    Sub ProjdiDetailEan()
        Dim CisloRadkuPozice, konecSmycky As Integer

        If MaloobchodPredmet3BindingSource.Count.ToString > 0 Then
            MaloobchodPredmet3BindingSource.MoveFirst()
            ' tEan_TextChanged calls this only with non-empty text, so rows with a null or empty
            ' barcode, read here as "", are never matched.
            For CisloRadkuPozice = 1 To MaloobchodPredmet3BindingSource.Count
                If MaloobchodPredmet3BindingSource.Current("Poznamka2Mal") Is DBNull.Value Then
                    EanDetail = ""
                Else
                    If MaloobchodPredmet3BindingSource.Current("Poznamka2Mal") = "" Then
                        EanDetail = ""
                    Else
                        EanDetail = MaloobchodPredmet3BindingSource.Current("Poznamka2Mal")
                    End If
                End If
                If EanDetail = tEan.Text Then
                    provedZapisPredmetuEan()
                    ' While a longer stored barcode starts with the text, its next keys stay in tEan.
                    If Not _MyDatabase_1DataSet.MaloobchodPredmet3.Any(Function(r) r("Poznamka2Mal").ToString.Length > tEan.Text.Length AndAlso r("Poznamka2Mal").ToString.StartsWith(tEan.Text, StringComparison.Ordinal)) Then tPoznamka.Focus()
                    Exit Sub
                End If
                MaloobchodPredmet3BindingSource.MoveNext()
            Next

        Else

        End If
    End Sub

    ''' <summary>
    ''' Zeroes the same Maloobchod2 price columns as ZapisVypocet3 and commits the edit.
    ''' </summary>
    Sub ZapisVypocetEan()
        Maloobchod2BindingSource.Current("NakupMalDPH") = 0
        Maloobchod2BindingSource.Current("NakupMalSDPH") = 0
        Maloobchod2BindingSource.Current("NakupMalBezDPHc") = 0
        Maloobchod2BindingSource.Current("NakupMalDPHc") = 0
        Maloobchod2BindingSource.Current("NakupMalSDPHc") = 0
        '*******************************************************************************************
        '****************************prodejní ceny
        Maloobchod2BindingSource.Current("ProdejMalBezDPH") = 0
        Maloobchod2BindingSource.Current("ProdejMalDPH") = 0


        Maloobchod2BindingSource.Current("ProdejMalSPDH") = 0

        Maloobchod2BindingSource.Current("ProdejMalBezDPHc") = 0
        Maloobchod2BindingSource.Current("ProdejMalDPHc") = 0
        Maloobchod2BindingSource.Current("ProdejMalSDPHc") = 0
        Maloobchod2BindingSource.EndEdit()
    End Sub
''' <summary>
''' Unlike provedZapisPredmetu, this does not check nerobit or the CPredmet selection. It also
''' writes the item name into tPredmet and selects its group in CSkupina. tEan keeps the focus, so
''' the tPredmet text change this causes skips its focused-only logic.
''' </summary>
Sub provedZapisPredmetuEan()
    If MaloobchodPredmet3BindingSource.Count > 0 Then
        If IsNumeric(MaloobchodPredmet3BindingSource.Current("ProdejMalSPDH")) Then

            tP1.Text = MaloobchodPredmet3BindingSource.Current("ProdejMalBezDPH").ToString()
            tP3.Text = MaloobchodPredmet3BindingSource.Current("ProdejMalSPDH") 'programové obejítí těch čísel z PCL
            tSkupina.Text = MaloobchodPredmet3BindingSource.Current("Nazev").ToString()
            tPredmet.Text = MaloobchodPredmet3BindingSource.Current("PredmetMal")
            MaloobchodPredmet3BindingSource.EndEdit()
            CSkupina.SelectedItem = MaloobchodPredmet3BindingSource.Current("Nazev")

            If ChRabat.Checked = True Then
                VypocetMalNakup()

            End If
            If ChRabat.Checked = False Then
                VypocetMalProdeje2()

            End If
        End If
    Else

    End If
End Sub

    Private Sub tEan_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tEan.KeyPress
        ' On Enter with no item name yet, the item list opens cleared and focus goes to tPredmet
        ' for a manual choice. Otherwise focus moves on to tPoznamka.
        If tEan.Enabled = True Then
            If e.KeyChar = Chr(13) Then
                If tPredmet.Text = "" Then
                    CPredmet.DroppedDown = True
                    CPredmet.SelectedIndex = -1
                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    tPredmet.Focus()
                Else
                    tPoznamka.Focus()

                End If
            End If
        End If
    End Sub

    Private Sub tEan_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tEan.TextChanged
        If tEan.Focused = True Then
            Dim delka As Integer


            ' The barcode lookup runs on every keystroke, so a match is found without pressing
            ' Enter.
            If tEan.Text = "" Then
            Else
                ProjdiDetailEan()
            End If
            delka = tEan.Text.Length
            ' Keeps the last 100 characters, unlike tPredmet, which keeps the first 100. For
            ' example, with 130 characters odeber is 30 and the first 30 are dropped. The
            ' assignment raises this handler again while tEan still has focus, so the shortened
            ' text is looked up too.
            If delka > 100 Then
                MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & delka, "Upozornění")
                Dim odeber As Integer = delka - 100
                tEan.Text = tEan.Text.Substring(odeber)

            End If
        End If
    End Sub
    Private Sub tFaktura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tFaktura.KeyPress
        If e.KeyChar = Chr(13) Then
            tEan.Focus()

        End If
    End Sub
    ''' <summary>
    ''' Leaving the invoice box writes its number to all Maloobchod2 rows.
    ''' </summary>
    Private Sub tFaktura_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFaktura.LostFocus
        FaCisloMal()

    End Sub

    Private Sub tFaktura_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tFaktura.TextChanged


    End Sub
    ''' <summary>
    ''' Sets FaCisloMal on every Maloobchod2 row, then restores the original position so the current
    ''' row does not change. An empty invoice number exits before the first write, which leaves
    ''' existing values in place.
    ''' </summary>
    Sub FaCisloMal()

        Dim Faktura As String
        Dim pozice As Integer
        Dim poziceradek As Integer
        Faktura = tFaktura.Text
        pozice = Maloobchod2BindingSource.Position
        Maloobchod2BindingSource.MoveFirst()
        For poziceradek = 1 To Maloobchod2BindingSource.Count
            If Faktura = "" Then Exit For
            Maloobchod2BindingSource.Current("FaCisloMal") = Faktura
            Maloobchod2BindingSource.MoveNext()
        Next
        Maloobchod2BindingSource.Position = pozice

    End Sub


    Private Sub tPoznamka_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tPoznamka.GotFocus


    End Sub
    Private Sub tPoznamka_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tPoznamka.KeyPress

        ' While NactiNahledMaloobchodu is "ano", Enter no longer moves focus.
        If NactiNahledMaloobchodu = "ano" Then Exit Sub
        If e.KeyChar = Chr(13) Then
            tKs.Focus()

        End If
    End Sub
    Private Sub tPoznamka_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tPoznamka.TextChanged

    End Sub


    ''' <summary>
    ''' Enter moves on to tN1. Non-digit keys, Enter included, are passed to ciselnePole after ch,
    ''' pismeno, textboxNeutral and CisloUniversal are set. Control keys then keep their default
    ''' handling, and other keys are suppressed. Digits are inserted by hand at the caret, replacing
    ''' any selection, and marked handled so they are not inserted twice.
    ''' </summary>
    Private Sub tKs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tKs.KeyPress
        If NactiNahledMaloobchodu = "ano" Then Exit Sub
        If tKs.Focused = False Then Exit Sub
        If e.KeyChar = Chr(13) Then

            tN1.Focus()
        End If
        If Char.IsDigit(e.KeyChar) = False Then
            ch = e.KeyChar.ToString
            pismeno = ch
            textboxNeutral = tKs
            CisloUniversal = textboxNeutral.Text
            Call ciselnePole()

            If Char.IsControl(e.KeyChar) Then Exit Sub
            e.Handled = True
        Else
            ch = e.KeyChar.ToString
            pismeno = ch
            textboxNeutral = tKs
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The totals are recomputed on every key release, after the KeyPress handler has changed the
    ''' text.
    ''' </summary>
    Private Sub tKs_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tKs.KeyUp
        SoucetMal()
    End Sub
    ''' <summary>
    ''' A failing VypocetMalNakup2 is ignored here, so leaving the quantity box never raises an
    ''' error.
    ''' </summary>
    Private Sub tKs_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tKs.LostFocus
        Try
            VypocetMalNakup2()
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    Private Sub tKs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tKs.TextChanged

    End Sub
    ''' <summary>
    ''' Uses the same digit handling as tKs. Enter moves to tN2. Key releases and focus loss
    ''' recompute through VypocetMalNakup2, which here is not wrapped in Try.
    ''' </summary>
    Private Sub tN1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tN1.KeyPress
        If tN1.Focused = False Then Exit Sub
        If e.KeyChar = Chr(13) Then
            tN2.Focus()

        End If
        If Char.IsDigit(e.KeyChar) = False Then
            ch = e.KeyChar.ToString
            pismeno = ch
            textboxNeutral = tN1
            CisloUniversal = textboxNeutral.Text
            Call ciselnePole()

            If Char.IsControl(e.KeyChar) Then Exit Sub
            e.Handled = True
        Else
            ch = e.KeyChar.ToString
            pismeno = ch
            textboxNeutral = tN1
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub
    Private Sub tN1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tN1.KeyUp
        VypocetMalNakup2()
    End Sub
    Private Sub tN1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tN1.LostFocus
        VypocetMalNakup2()
    End Sub
    Private Sub tN1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tN1.TextChanged

    End Sub
    Private Sub tN2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tN2.KeyPress
        ' On Enter, focus goes to ChRabat when the current Maloobchod2 row has no ProdejMalSPDH,
        ' otherwise to tP1.
        If tN2.Focused = True Then
            If e.KeyChar = Chr(13) Then
                If Maloobchod2BindingSource.Current("ProdejMalSPDH") Is DBNull.Value Then
                    ChRabat.Focus()
                Else
                    tP1.Focus()
                End If
                ' This filtering sits inside the Enter check, so only Enter reaches ciselnePole.
                ' Any other key goes into the box without passing through this handler's
                ' filtering.
                If Char.IsDigit(e.KeyChar) = False Then
                    ch = e.KeyChar.ToString
                    pismeno = ch
                    textboxNeutral = tN2
                    CisloUniversal = textboxNeutral.Text
                    Call ciselnePole()

                    If Char.IsControl(e.KeyChar) Then Exit Sub
                    e.Handled = True
                Else
                    ch = e.KeyChar.ToString
                    pismeno = ch
                    textboxNeutral = tN2
                    textboxNeutral.SelectedText = ch
                    e.Handled = True
                End If
            End If
        End If

    End Sub


    Private Sub tN2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tN2.LostFocus


    End Sub
    Private Sub tN2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tN2.TextChanged


    End Sub


End Class
