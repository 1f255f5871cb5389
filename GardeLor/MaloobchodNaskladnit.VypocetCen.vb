' Recomputes purchase and retail prices with and without VAT for the current row of
' Maloobchod2BindingSource as the user types, then refreshes the running totals. The KeyPress
' handlers insert digits themselves and pass other characters to helper routines through the
' form-level fields ch, pismeno, textboxNeutral and CisloUniversal. VypocetMalNakup,
' VypocetMalNakup2, VypocetMalNakup3 and VypocetMalProdeje each run the same order: read text
' boxes into shared form fields, compute the KopyMal fields, write them into the current row with
' EndEdit, and, except VypocetMalNakup, call SoucetMal. The variants differ in which box supplies
' the price and whether it is taken as net or gross.
Imports System.Data.SqlClient
Partial Public Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    Private Sub tp1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tP1.KeyPress
        ' In this mode e.Handled stays False, so the text box processes every key normally.
        If NactiNahledMaloobchodu = "ano" Then Exit Sub
        If tP1.Focused = True Then
            ' Enter goes to ChRabat while the row has no ProdejMalSPDH yet, otherwise on to tP3.
            ' Enter is a control character, so the branch below still runs and lets it through.
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                If Maloobchod2BindingSource.Current("ProdejMalSPDH") Is System.DBNull.Value Then
                    ChRabat.Focus()
                Else
                    tP3.Focus()
                End If
            End If
            If Char.IsDigit(e.KeyChar) = False Then
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = tP1
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                ' Control keys such as Backspace stay unhandled so the text box applies them;
                ' every other non-digit is swallowed once ciselnePole has seen it.
                If Char.IsControl(e.KeyChar) Then Exit Sub Else e.Handled = True
            Else
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = tP1
                ' Writing to SelectedText replaces any selection at the caret; e.Handled then
                ' stops the text box from inserting the same digit a second time.
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub tP1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tP1.KeyUp
        ' Any exception is discarded, so a non-numeric or failed entry leaves the row and totals
        ' as the last successful run left them, including columns written before the failure.
        Try : VypocetMalProdeje() : Catch ex As Exception : End Try
    End Sub

    Private Sub tP1_LostFocus(sender As Object, e As System.EventArgs) Handles tP1.LostFocus
        Try : VypocetMalProdeje() : Catch ex As Exception : End Try
    End Sub
    Private Sub tp1_TextChanged(sender As Object, e As System.EventArgs) Handles tP1.TextChanged

    End Sub
    Private Sub tP3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tP3.KeyPress
        ' Same filtering as tp1_KeyPress, but Enter always moves on to tlNaskladnit.
        If NactiNahledMaloobchodu = "ano" Then Exit Sub
        If tP3.Focused = True Then
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                tlNaskladnit.Focus()
            End If
            If Char.IsDigit(e.KeyChar) = False Then
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = tP3
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                If Char.IsControl(e.KeyChar) Then Exit Sub Else e.Handled = True
            Else
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = tP3
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub tP3_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tP3.KeyUp
        ' tP3 feeds a different calculation from tP1; exceptions are discarded in the same way.
        Try : VypocetMalProdeje2() : Catch ex As Exception : End Try
    End Sub

    Private Sub tP3_LostFocus(sender As Object, e As System.EventArgs) Handles tP3.LostFocus
        Try : VypocetMalProdeje2() : Catch ex As Exception : End Try
    End Sub
    Private Sub tP3_TextChanged(sender As Object, e As System.EventArgs) Handles tP3.TextChanged
    End Sub
    Private Sub tNakupDatum_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tNakupDatum.KeyPress
        ' A read-only box ignores the handler, so the key falls through to the default behaviour.
        If tNakupDatum.ReadOnly = True Then
        Else
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                tDodavatel.Focus()
            End If
            If Char.IsDigit(e.KeyChar) = False Then
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = tNakupDatum
                CisloUniversal = textboxNeutral.Text
                ' Same digit handling as the price boxes, but non-digits go to DesetinnaCarka2
                ' instead of ciselnePole.
                DesetinnaCarka2()
                If Char.IsControl(e.KeyChar) Then Exit Sub Else e.Handled = True
            Else
                ch = e.KeyChar
                pismeno = ch.ToString
                textboxNeutral = tNakupDatum
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub tNakupDatum_TextChanged(sender As Object, e As System.EventArgs) Handles tNakupDatum.TextChanged

    End Sub
    ''' <summary>
    ''' Unlike the other entry points this one does not call SoucetMal, so the totals boxes are not
    ''' refreshed.
    ''' </summary>
    Sub VypocetMalNakup()
        NacteniVstupnichHodnot()
        VypocetNakupu()
        ZapisVypocet()
    End Sub
    Sub NacteniVstupnichHodnot()
        ' A blank or non-numeric quantity counts as 1 and a non-numeric purchase price as 0; the
        ' string is converted implicitly to the numeric field.
        If IsNumeric(tKs.Text) Then VypocetKusu = tKs.Text Else VypocetKusu = 1
        If IsNumeric(tN1.Text) Then VypocetNakup = tN1.Text Else VypocetNakup = 0
        If ChRabat.Checked = True Then
        Else
            If MaloobchodPredmet3BindingSource.Count > 0 Then
                ' With the markup off, a numeric ProdejMalBezDPH on the current item replaces
                ' whatever was typed in tP1.
                If IsNumeric(MaloobchodPredmet3BindingSource.Current("ProdejMalBezDPH")) Then tP1.Text = MaloobchodPredmet3BindingSource.Current("ProdejMalBezDPH")
            End If
        End If
        ' Read after the possible overwrite above, so VypocetProdej gets the item's stored price,
        ' not the typed one.
        If IsNumeric(tP1.Text) Then VypocetProdej = tP1.Text Else VypocetProdej = 0
    End Sub
    ''' <summary>
    ''' Treats VypocetNakup as a net price. Example with VypocetDPHMensi 15, VypocetNakup 100 and 3
    ''' pieces: VAT 15, gross 115, line totals 300 net, 45 VAT, 345 gross.
    ''' </summary>
    Sub VypocetNakupu()
        NakupMalBezDPHKopyMal = VypocetNakup
        NakupMalDPHKopyMal = Math.Round(NakupMalBezDPHKopyMal * (VypocetDPHMensi / 100), 2)
        NakupMalSDPHKopyMal = Math.Round(NakupMalDPHKopyMal + NakupMalBezDPHKopyMal, 2)
        NakupMalBezDPHcKopyMal = Math.Round(NakupMalBezDPHKopyMal * VypocetKusu, 2)
        NakupMalDPHcKopyMal = Math.Round(NakupMalDPHKopyMal * VypocetKusu, 2)
        NakupMalSDPHcKopyMal = NakupMalBezDPHcKopyMal + NakupMalDPHcKopyMal
        If ChRabat.Checked = True Then
            ' The markup is applied to the gross purchase price and rounded to a whole amount:
            ' with VypocetProvize 20, 20% of 115 gives 23, so the gross sale price is 138.
            RabatMal = Math.Round(((VypocetProvize / 100) * NakupMalSDPHKopyMal))
            ProdejMalSPDHKopyMal = NakupMalSDPHKopyMal + RabatMal
            ' The VAT share of a gross price is rate/(100+rate), rounded to 4 places: 15/115 gives
            ' 0.1304, so 138 splits into VAT round(17.9952, 2) = 18.00 and net 120.00.
            KoeficientDPH = Math.Round((VypocetDPHMensi / (VypocetDPHMensi + 100)), 4)
            ProdejMalDPHKopyMal = Math.Round(ProdejMalSPDHKopyMal * KoeficientDPH, 2)
            ProdejMalBezDPHKopyMal = Math.Round(ProdejMalSPDHKopyMal - ProdejMalDPHKopyMal, 2)
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 2)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 2)
            ' Math.Round with no digit count rounds to a whole number using banker's rounding, so
            ' line gross totals are whole amounts.
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        Else
            ' Without the markup the sale price is taken as net and VAT is added on top; the unit
            ' gross price is also rounded to a whole number.
            ProdejMalBezDPHKopyMal = VypocetProdej
            ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 2)
            ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 2)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 2)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        End If
    End Sub
    Sub ZapisVypocet()
        ' NakupMalBezDPH is not written here; the unit net purchase price stays as it is in the
        ' row.
        Maloobchod2BindingSource.Current("NakupMalDPH") = NakupMalDPHKopyMal
        Maloobchod2BindingSource.Current("NakupMalSDPH") = NakupMalSDPHKopyMal
        Maloobchod2BindingSource.Current("NakupMalBezDPHc") = NakupMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("NakupMalDPHc") = NakupMalDPHcKopyMal
        Maloobchod2BindingSource.Current("NakupMalSDPHc") = NakupMalSDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalBezDPH") = ProdejMalBezDPHKopyMal
        Maloobchod2BindingSource.Current("ProdejMalDPH") = ProdejMalDPHKopyMal
        Maloobchod2BindingSource.Current("ProdejMalSPDH") = ProdejMalSPDHKopyMal
        Maloobchod2BindingSource.Current("ProdejMalBezDPHc") = ProdejMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalDPHc") = ProdejMalDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalSDPHc") = ProdejMalSDPHcKopyMal
        Maloobchod2BindingSource.EndEdit()
    End Sub
    Sub VypocetMalNakup2()
        NacteniVstupnichHodnot2()
        VypocetNakupu2()
        ZapisVypocet2()
        SoucetMal()
    End Sub
    Sub NacteniVstupnichHodnot2()
        ' EndEdit first pushes pending edits from bound controls into the current row before the
        ' text boxes are read.
        Maloobchod2BindingSource.EndEdit()
        If IsNumeric(tKs.Text) Then VypocetKusu = tKs.Text Else VypocetKusu = 1
        If IsNumeric(tN1.Text) Then VypocetNakup = tN1.Text Else VypocetNakup = 0
        If IsNumeric(tP3.Text) Then VypocetProdej = tP3.Text Else VypocetProdej = 0
    End Sub
    Sub VypocetNakupu2()
        NakupMalBezDPHKopyMal = VypocetNakup
        NakupMalDPHKopyMal = Math.Round(NakupMalBezDPHKopyMal * (VypocetDPHMensi / 100), 2)
        NakupMalSDPHKopyMal = Math.Round(NakupMalDPHKopyMal + NakupMalBezDPHKopyMal, 2)
        NakupMalBezDPHcKopyMal = Math.Round(NakupMalBezDPHKopyMal * VypocetKusu, 2)
        NakupMalDPHcKopyMal = Math.Round(NakupMalDPHKopyMal * VypocetKusu, 2)
        NakupMalSDPHcKopyMal = NakupMalBezDPHcKopyMal + NakupMalDPHcKopyMal
        If ChRabat.Checked = True Then
            ' Here the markup applies to the net purchase price at 4 places: 20% of 100 gives 20,
            ' net sale 120, VAT 18, gross 138.
            RabatMal = Math.Round(((VypocetProvize / 100) * NakupMalBezDPHKopyMal), 4)
            ProdejMalBezDPHKopyMal = RabatMal + NakupMalBezDPHKopyMal
            ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 4)
            ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 4)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        Else
            ' Without the markup the tP3 value is taken as gross and split with the unrounded
            ' coefficient: 138 times 15/115 gives VAT 18 and net 120.
            KoeficientDPH = (VypocetDPHMensi / (VypocetDPHMensi + 100))
            ProdejMalDPHKopyMal = Math.Round(VypocetProdej * KoeficientDPH, 4)
            ProdejMalBezDPHKopyMal = Math.Round(VypocetProdej - ProdejMalDPHKopyMal, 4)
            ProdejMalSPDHKopyMal = ProdejMalBezDPHKopyMal + ProdejMalDPHKopyMal
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 4)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        End If
    End Sub
    ''' <summary>
    ''' Only the purchase columns and the per-quantity sale columns are written; the unit sale
    ''' columns in the row keep their earlier values.
    ''' </summary>
    Sub ZapisVypocet2()
        Maloobchod2BindingSource.Current("NakupMalDPH") = NakupMalDPHKopyMal
        Maloobchod2BindingSource.Current("NakupMalSDPH") = NakupMalSDPHKopyMal
        Maloobchod2BindingSource.Current("NakupMalBezDPHc") = NakupMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("NakupMalDPHc") = NakupMalDPHcKopyMal
        Maloobchod2BindingSource.Current("NakupMalSDPHc") = NakupMalSDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalBezDPHc") = ProdejMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalDPHc") = ProdejMalDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalSDPHc") = ProdejMalSDPHcKopyMal
        Maloobchod2BindingSource.EndEdit()
    End Sub
    Sub SoucetMal()
        ' The C boxes hold running totals; a value that does not parse under the current culture
        ' counts as 0.
        If Double.TryParse(tNakupC.Text, CelkemNakup) Then Else CelkemNakup = 0
        If Double.TryParse(tProdejC.Text, CelkemProdej) Then Else CelkemProdej = 0
        If Double.TryParse(tKsC.Text, CelkemKs) Then Else CelkemKs = 0
        If Double.TryParse(tN2.Text, Nakup) Then Else Nakup = 0
        If Double.TryParse(tP3.Text, Prodej) Then Else Prodej = 0
        ' As in the loaders, a non-numeric quantity counts as 1.
        If Double.TryParse(tKs.Text, ks) Then Else ks = 1
        ' The current row adds price times quantity to each total: 500 plus 115 times 3 gives 845,
        ' shown in the current culture's currency format.
        CelkemPujceno.Text = FormatCurrency(CelkemNakup + Nakup * ks)
        ' Both operands are Double, so this is numeric addition; the sum is then converted to
        ' text.
        tKusuCel.Text = CelkemKs + ks
        CelkemVraceno.Text = FormatCurrency(CelkemProdej + Prodej * ks)
    End Sub

    Sub VypocetMalNakup3()
        NacteniVstupnichHodnot3a()
        VypocetNakupu3a()
        ZapisVypocet3a()
        SoucetMal()
    End Sub
    Sub NacteniVstupnichHodnot3a()
        Maloobchod2BindingSource.EndEdit()
        If IsNumeric(tKs.Text) Then VypocetKusu = tKs.Text Else VypocetKusu = 1
        If IsNumeric(tN2.Text) Then VypocetNakup = tN2.Text Else VypocetNakup = 0
        If IsNumeric(tP3.Text) Then VypocetProdej = tP3.Text Else VypocetProdej = 0
    End Sub
    ''' <summary>
    ''' The tN2 value is taken as a gross purchase price: 115 with a 15% rate gives VAT round(115
    ''' times 0.1304, 2) = 15.00 and net 100.00.
    ''' </summary>
    Sub VypocetNakupu3a()
        KoeficientDPH = Math.Round((VypocetDPHMensi / (VypocetDPHMensi + 100)), 4)
        NakupMalDPHKopyMal = Math.Round(VypocetNakup * KoeficientDPH, 2)
        NakupMalBezDPHKopyMal = Math.Round(VypocetNakup - NakupMalDPHKopyMal, 2)

        NakupMalBezDPHcKopyMal = Math.Round(NakupMalBezDPHKopyMal * VypocetKusu, 2)
        NakupMalDPHcKopyMal = Math.Round(NakupMalDPHKopyMal * VypocetKusu, 2)
        ' NakupMalSDPHKopyMal is not recomputed in this variant, and ZapisVypocet3a does not write
        ' NakupMalSDPH.
        NakupMalSDPHcKopyMal = NakupMalBezDPHcKopyMal + NakupMalDPHcKopyMal
        If ChRabat.Checked = True Then
            ' The markup is on net purchase, rounded to 2 places, so for these inputs the sale
            ' figures match VypocetNakupu2.
            RabatMal = Math.Round(((VypocetProvize / 100) * NakupMalBezDPHKopyMal), 2)
            ProdejMalBezDPHKopyMal = RabatMal + NakupMalBezDPHKopyMal
            ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 2)
            ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 2)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 2)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        Else
            KoeficientDPH = Math.Round((VypocetDPHMensi / (VypocetDPHMensi + 100)), 4)
            ' The tP3 value is again taken as gross, split with the coefficient rounded to 4
            ' places.
            ProdejMalDPHKopyMal = Math.Round(VypocetProdej * KoeficientDPH, 2)
            ProdejMalBezDPHKopyMal = Math.Round(VypocetProdej - ProdejMalDPHKopyMal, 2)
            ProdejMalSPDHKopyMal = ProdejMalBezDPHKopyMal + ProdejMalDPHKopyMal
            ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 2)
            ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 2)
            ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
        End If
    End Sub
    Sub ZapisVypocet3a()
        ' Unlike the other write steps this one stores NakupMalBezDPH, since the net purchase
        ' price is derived here rather than typed.
        Maloobchod2BindingSource.Current("NakupMalBezDPH") = NakupMalBezDPHKopyMal
        Maloobchod2BindingSource.Current("NakupMalDPH") = NakupMalDPHKopyMal
        Maloobchod2BindingSource.Current("NakupMalBezDPHc") = NakupMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("NakupMalDPHc") = NakupMalDPHcKopyMal
        Maloobchod2BindingSource.Current("NakupMalSDPHc") = NakupMalSDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalBezDPHc") = ProdejMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalDPHc") = ProdejMalDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalSDPHc") = ProdejMalSDPHcKopyMal
        Maloobchod2BindingSource.EndEdit()
    End Sub
    Sub VypocetMalProdeje()
        NacteniVstupnichHodnotProdeje()
        VypocetProdeje()
        ZapisVypocetProdeje()
        SoucetMal()
    End Sub
    Sub NacteniVstupnichHodnotProdeje()
        Maloobchod2BindingSource.EndEdit()
        If IsNumeric(tKs.Text) Then VypocetKusu = tKs.Text Else VypocetKusu = 1
        If IsNumeric(tN1.Text) Then VypocetNakup = tN1.Text Else VypocetNakup = 0
        If IsNumeric(tP1.Text) Then VypocetProdej = tP1.Text Else VypocetProdej = 0
    End Sub
    ''' <summary>
    ''' The tP1 value is net; VAT is added at 4 places and the unit gross price rounds to a whole
    ''' number: 119.99 with 15% gives VAT 17.9985 and gross 138.
    ''' </summary>
    Sub VypocetProdeje()
        ProdejMalBezDPHKopyMal = VypocetProdej
        ProdejMalDPHKopyMal = Math.Round(ProdejMalBezDPHKopyMal * (VypocetDPHMensi / 100), 4)
        ProdejMalSPDHKopyMal = Math.Round(ProdejMalDPHKopyMal + ProdejMalBezDPHKopyMal)
        ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 4)
        ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 4)
        ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
    End Sub
    Sub ZapisVypocetProdeje()
        ' ProdejMalBezDPH is not written; the row keeps its own unit net sale price, and no
        ' purchase columns are touched.
        Maloobchod2BindingSource.Current("ProdejMalDPH") = ProdejMalDPHKopyMal
        Maloobchod2BindingSource.Current("ProdejMalSPDH") = ProdejMalSPDHKopyMal
        Maloobchod2BindingSource.Current("ProdejMalBezDPHc") = ProdejMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalDPHc") = ProdejMalDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalSDPHc") = ProdejMalSDPHcKopyMal
        Maloobchod2BindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Like VypocetMalProdeje, this calls SoucetMal, so the totals are refreshed.
    ''' </summary>
    Sub VypocetMalProdeje2()
        NacteniVstupnichHodnotProdeje2()
        VypocetProdeje2()
        ZapisVypocetProdeje2()
        SoucetMal()
    End Sub
End Class
