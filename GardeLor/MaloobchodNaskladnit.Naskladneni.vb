' Handles stocking retail goods item by item on this form. Text boxes are read into numeric
' fields, the retail sale price is split into net and VAT parts per unit and per line, and the
' results are written to the current Maloobchod2BindingSource row. The stock button copies the
' text fields to that row and asks whether to add another item. Either answer first runs
' KontrolaPolozek. Only when KontrolaJe is "ano" does it go on: either it adds to the totals and
' starts a new row, or it saves, posts, previews and closes. Form-level counters and flags such as
' CelkemKsMal, IDMaloobchodu and ZrusitAkciMal carry state between these calls.
Partial Public Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads quantity and prices from the text boxes. A non-numeric quantity becomes 1 and a
    ''' non-numeric price becomes 0, so the later calculation still gets numbers from blank input.
    ''' EndEdit first commits any pending bound-control edits to the row.
    ''' </summary>
    Public Sub NacteniVstupnichHodnotProdeje2()

        Maloobchod2BindingSource.EndEdit()

        If IsNumeric(tKs.Text) = True Then
            VypocetKusu = tKs.Text
        Else
            VypocetKusu = 1
        End If
        If IsNumeric(tN1.Text) = True Then
            VypocetNakup = tN1.Text
        Else
            VypocetNakup = 0
        End If
        If IsNumeric(tP3.Text) = True Then
            VypocetProdej2 = tP3.Text
        Else
            VypocetProdej2 = 0
        End If

    End Sub

    Public Sub VypocetProdeje2()
        ' VypocetDPHMensi is used as a percentage and turned into the VAT share of a gross price,
        ' rounded to four places; for 20 this is 20/120 = 0.1667.
        KoeficientDPH = Math.Round(VypocetDPHMensi / (VypocetDPHMensi + 100), 4)
        ' Splits the gross unit price: with 120 and 0.1667 the VAT is 20.004, rounded to 20.00,
        ' and the next line gives a net price of 100.00.
        ProdejMalDPHKopyMal = Math.Round(VypocetProdej2 * KoeficientDPH, 2)
        ProdejMalBezDPHKopyMal = Math.Round(VypocetProdej2 - ProdejMalDPHKopyMal, 2)
        ' The gross unit value is rebuilt from the two rounded parts rather than copied from the
        ' input.
        ProdejMalSPDHKopyMal = ProdejMalBezDPHKopyMal + ProdejMalDPHKopyMal
        ' Line totals multiply each rounded unit part by the quantity; with 3 pieces this gives
        ' 300.00 net and 60.00 VAT.
        ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalBezDPHKopyMal * VypocetKusu, 2)
        ProdejMalDPHcKopyMal = Math.Round(ProdejMalDPHKopyMal * VypocetKusu, 2)
        ' Math.Round without a digit count rounds the line total to whole units, so 300.00 + 60.00
        ' gives 360, and 10.25 + 2.05 = 12.30 would give 12.
        ProdejMalSDPHcKopyMal = Math.Round(ProdejMalBezDPHcKopyMal + ProdejMalDPHcKopyMal)
    End Sub

    ''' <summary>
    ''' Writes the results of VypocetProdeje2 into the current row, so it must run after that
    ''' method; EndEdit then commits them.
    ''' </summary>
    Public Sub ZapisVypocetProdeje2()

        Maloobchod2BindingSource.Current("ProdejMalBezDPH") = ProdejMalBezDPHKopyMal
        Maloobchod2BindingSource.Current("ProdejMalDPH") = ProdejMalDPHKopyMal
        Maloobchod2BindingSource.Current("ProdejMalBezDPHc") = ProdejMalBezDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalDPHc") = ProdejMalDPHcKopyMal
        Maloobchod2BindingSource.Current("ProdejMalSDPHc") = ProdejMalSDPHcKopyMal
        Maloobchod2BindingSource.EndEdit()

    End Sub

    ''' <summary>
    ''' Shows the supplier name for the current row's KodDodavateleMal by walking the whole supplier
    ''' list from its first record and comparing ID-Dod. If several records match, the last one's
    ''' name stays in tDodavatel, and the list is left on its last record. Nothing changes when
    ''' there is no row or the code is null.
    ''' </summary>
    Public Sub NacistDetailDodavatele()

        If Maloobchod2BindingSource.Count > 0 Then
            If Maloobchod2BindingSource.Current("KodDodavateleMal") Is DBNull.Value Then Exit Sub
            Me.MaloobchodDodavateleBindingSource.MoveFirst()
            Me.Dod = Maloobchod2BindingSource.Current("KodDodavateleMal")
            For i2 As Integer = 1 To MaloobchodDodavateleBindingSource.Count
                Me.Dod2 = MaloobchodDodavateleBindingSource.Current("ID-Dod")
                If Dod = Dod2 Then
                    tDodavatel.Text = MaloobchodDodavateleBindingSource.Current("NazevDod")
                End If
                MaloobchodDodavateleBindingSource.MoveNext()
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same lookup as NacistDetailDodavatele, for the group: KodSkupinyMal is matched against
    ''' ID-Skupiny and the name goes to tSkupina. It reuses the Dod and Dod2 fields, so after this
    ''' call they hold the group values.
    ''' </summary>
    Public Sub NacistDetailSkupiny()

        If Maloobchod2BindingSource.Count > 0 Then
            If Maloobchod2BindingSource.Current("KodSkupinyMal") Is DBNull.Value Then Exit Sub
            Me.MaloobchodSkupinyBindingSource.MoveFirst()
            Me.Dod = Maloobchod2BindingSource.Current("KodSkupinyMal")
            For i2 As Integer = 1 To MaloobchodSkupinyBindingSource.Count
                Me.Dod2 = Me.MaloobchodSkupinyBindingSource.Current("ID-Skupiny")
                If Dod = Dod2 Then
                    tSkupina.Text = Me.MaloobchodSkupinyBindingSource.Current("Nazev").ToString()
                End If
                Me.MaloobchodSkupinyBindingSource.MoveNext()
            Next
        End If

    End Sub

    ''' <summary>
    ''' Colours mark focus on the checkbox: maroon while focused, green after it loses focus.
    ''' </summary>
    Private Sub ChRabat_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChRabat.GotFocus
        ChRabat.ForeColor = Color.Maroon
    End Sub

    Private Sub ChRabat_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChRabat.LostFocus
        ChRabat.ForeColor = Color.Green
    End Sub

    Private Sub ChRabat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChRabat.CheckedChanged


        ' ZapisNoveUdaje2 sets this flag just before unchecking the box, so the change it causes
        ' skips recalculation once; the flag is reset here.
        If ZrusitAkciMal = "ano" Then
            ZrusitAkciMal = "ne"
            Exit Sub
        End If

        If ChRabat.Checked = True Then
            VypocetMalNakup()

            SoucetMal()

        End If

        ' When the box is unchecked, the gross sale price is restored from the current
        ' MaloobchodPredmet3 row and the sale is recalculated. A missing or non-numeric value
        ' leaves the fields as they are.
        If ChRabat.Checked = False Then
            If MaloobchodPredmet3BindingSource.Count > 0 Then
                If IsNumeric(MaloobchodPredmet3BindingSource.Current("ProdejMalSPDH")) = False Then
                Else
                    tP3.Text = FormatCurrency(MaloobchodPredmet3BindingSource.Current("ProdejMalSPDH"))
                    VypocetMalProdeje2()
                    SoucetMal()
                End If
            End If
        End If

    End Sub

    Private Sub ChRabat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ChRabat.KeyPress
        ' Enter moves on to tP1, the box that KontrolaPolozek ties to ProdejMalBezDPH.
        If e.KeyChar = Chr(Keys.Enter) Then
            tP1.Focus()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' The date is stored as a short-date string in the current culture's format and committed
        ' at once.
        Maloobchod2BindingSource.Current("DatumNakupuMal") = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)
        Maloobchod2BindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' IDDodavatele and IDSkupiny run first. The text boxes are then copied to the current row and
    ''' committed, so KontrolaPolozek checks the latest values.
    ''' </summary>
    Private Sub tlNaskladnit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNaskladnit.Click

        IDDodavatele()

        IDSkupiny()

        CisloFaktury = tFaktura.Text

        Maloobchod2BindingSource.Current("PredmetMal") = tPredmet.Text
        Maloobchod2BindingSource.Current("EanMal") = tEan.Text
        Maloobchod2BindingSource.Current("PoznamkaMal") = tPoznamka.Text
        Maloobchod2BindingSource.Current("FaCisloMal") = CisloFaktury

        Maloobchod2BindingSource.Current("DokladMalNakup") = CisloFakturyDod

        Maloobchod2BindingSource.EndEdit()
        Dim zprava2 As String
        Dim title2 As String
        Dim resp2 As DialogResult
        zprava2 = "Přejete si přidat novou položku?"
        title2 = "Upozornění"
        resp2 = MessageBox.Show(zprava2, title2, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        ' Yes: after validation, the item's totals are added to the running sums and a new row is
        ' started for the next item.
        If resp2 = Windows.Forms.DialogResult.Yes Then
            KontrolaPolozek()
            If KontrolaJe = "ano" Then
                SoucetPolozekMal()
                PridatPolozku()
            End If

        ElseIf resp2 = Windows.Forms.DialogResult.No Then
            ' No: after validation, the data is saved, posted and previewed, and fillMal is set to
            ' "ano" before the form closes. If validation fails in either branch, the form stays
            ' open with focus on the first bad field.
            KontrolaPolozek()
            If KontrolaJe = "ano" Then
                UlozitMal()
                PokladnaZauctovani()
                UlozitVse()
                PrintPreviewDialog2.ShowDialog()
                fillMal = "ano"
                Me.Close()
            End If

        ElseIf resp2 = Windows.Forms.DialogResult.Cancel Then
        End If

    End Sub  '--------  Konec

    ''' <summary>
    ''' Adds the current row's line totals to the running sums and shows them in the totals boxes.
    ''' </summary>
    Public Sub SoucetPolozekMal()

        ' The single-item variable holds the previous item. A zero previous quantity restarts the
        ' sum from this item. The "2" variable is the running sum, for example 100 then 50 gives 150.
        If CelkemKsMal = 0 Then
            CelkemSDPHProdej = Maloobchod2BindingSource.Current("ProdejMalSDPHc")
            CelkemSDPHProdej2 = CelkemSDPHProdej
        Else
            CelkemSDPHProdej = Maloobchod2BindingSource.Current("ProdejMalSDPHc")
            CelkemSDPHProdej2 = CelkemSDPHProdej + CelkemSDPHProdej2
        End If

        If CelkemKsMal = 0 Then
            CelkemSDPHNakup = Maloobchod2BindingSource.Current("NakupMalSDPHc")
            CelkemSDPHNakup2 = CelkemSDPHNakup
        Else
            CelkemSDPHNakup = Maloobchod2BindingSource.Current("NakupMalSDPHc")
            CelkemSDPHNakup2 = CelkemSDPHNakup + CelkemSDPHNakup2
        End If

        ' This block must stay last because it overwrites CelkemKsMal, which the two blocks above
        ' read as its value from before this call.
        If CelkemKsMal = 0 Then
            CelkemKsMal = Maloobchod2BindingSource.Current("KusuMal")
            CelkemKsMal2 = CelkemKsMal
        Else
            CelkemKsMal = Maloobchod2BindingSource.Current("KusuMal")
            CelkemKsMal2 = CelkemKsMal + CelkemKsMal2
        End If


        ' Totals appear twice: formatted as currency or number in the visible boxes, and as raw
        ' values in tNakupC, tProdejC and tKsC.
        CelkemPujceno.Text = FormatCurrency(CelkemSDPHNakup2)
        CelkemVraceno.Text = FormatCurrency(CelkemSDPHProdej2)
        tKusuCel.Text = FormatNumber(CelkemKsMal2)
        tNakupC.Text = CelkemSDPHNakup2
        tProdejC.Text = CelkemSDPHProdej2
        tKsC.Text = CelkemKsMal2

    End Sub

    ''' <summary>
    ''' Checks the current row field by field in a fixed order. The first failing field shows a
    ''' message and gets focus, and KontrolaJe stays "ne"; it becomes "ano" only when every check
    ''' passes.
    ''' </summary>
    Public Sub KontrolaPolozek()

        KontrolaJe = "ne"
        Maloobchod2BindingSource.EndEdit()

        ' The goods name and the invoice number are rejected when null or empty.
        If Maloobchod2BindingSource.Current("PredmetMal") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněný název zboží.", "Upozornění")
            tPredmet.Focus()
        ElseIf Maloobchod2BindingSource.Current("PredmetMal") = "" Then
            MessageBox.Show("Nemáte vyplněný název zboží.", "Upozornění")
            tPredmet.Focus()
        ElseIf Maloobchod2BindingSource.Current("KodSkupinyMal") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou skupinu. Pokud chcete vytvořit novou, proveďte tak na formuláři skladu tlačítkem seznamy - skupiny.", "Upozornění")
            tSkupina.Focus()
        ElseIf Maloobchod2BindingSource.Current("KodDodavateleMal") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněného dodavatele. Pokud chcete přidat nového, proveďte tak na formuláři skladu tlačítkem seznamy - dodavatelé.", "Upozornění")
            tDodavatel.Focus()
        ElseIf Maloobchod2BindingSource.Current("KusuMal") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněný počet kusů.", "Upozornění")
            tKs.Focus()
        ElseIf Maloobchod2BindingSource.Current("KusuMal") <= 0 Then
            MessageBox.Show("Nemáte vyplněný počet kusů.", "Upozornění")
            tKs.Focus()
        ElseIf Maloobchod2BindingSource.Current("NakupMalBezDPH") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou nákupní cenu.", "Upozornění")
            tN1.Focus()
        ElseIf Maloobchod2BindingSource.Current("NakupMalBezDPH") < 0 Then
            MessageBox.Show("Nemáte vyplněnou nákupní cenu.", "Upozornění")
            tN1.Focus()
        ElseIf Maloobchod2BindingSource.Current("ProdejMalSPDH") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP3.Focus()
        ElseIf Maloobchod2BindingSource.Current("ProdejMalSPDH") < 0 Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP3.Focus()
        ElseIf Maloobchod2BindingSource.Current("ProdejMalDPH") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP2.Focus()
        ElseIf Maloobchod2BindingSource.Current("ProdejMalDPH") < 0 Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP2.Focus()
        ElseIf Maloobchod2BindingSource.Current("ProdejMalBezDPH") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP1.Focus()
        ElseIf Maloobchod2BindingSource.Current("ProdejMalBezDPH") < 0 Then
            MessageBox.Show("Nemáte vyplněnou prodejní cenu.", "Upozornění")
            tP1.Focus()
        ElseIf Maloobchod2BindingSource.Current("FaCisloMal") Is DBNull.Value Then
            MessageBox.Show("Nemáte vyplněné číslo dodavatelské faktury.", "Upozornění")
            tFaktura.Focus()
        ElseIf Maloobchod2BindingSource.Current("FaCisloMal") = "" Then
            MessageBox.Show("Nemáte vyplněné číslo dodavatelské faktury.", "Upozornění")
            tFaktura.Focus()
        Else
            KontrolaJe = "ano"
        End If

    End Sub

    ''' <summary>
    ''' Order matters: NacisUdajeMal reads supplier, group and date from the current row before
    ''' NovyZaznamMal is called, and ZapisNoveUdaje2 then writes them onto the row that is current
    ''' afterwards.
    ''' </summary>
    Public Sub PridatPolozku()

        NacisUdajeMal()

        NovyZaznamMal()

        ZapisNoveUdaje2()

        tEan.Select()

    End Sub

    Public Sub NacisUdajeMal()
        IDDadavateleMal = Maloobchod2BindingSource.Current("KodDodavateleMal")
        IDSkupinyMal = Maloobchod2BindingSource.Current("KodSkupinyMal")
        VypocetVystaveni = Maloobchod2BindingSource.Current("DatumNakupuMal")
    End Sub

    ''' <summary>
    ''' Fills the row that is current after NovyZaznamMal with the next ID and the values kept from
    ''' the previous item, then clears the per-item text boxes.
    ''' </summary>
    Public Sub ZapisNoveUdaje2()

        ' IDMaloobchodu is a form-level counter, and each call takes the next number; for example,
        ' 41 becomes 42.
        IDMaloobchodu = IDMaloobchodu + 1
        Maloobchod2BindingSource.Current("ID-Mal") = IDMaloobchodu
        Maloobchod2BindingSource.Current("KodDodavateleMal") = IDDadavateleMal
        Maloobchod2BindingSource.Current("KodSkupinyMal") = IDSkupinyMal
        Maloobchod2BindingSource.Current("DokladMal") = ProdejniDokladC

        Maloobchod2BindingSource.Current("DatumNakupuMal") = VypocetVystaveni
        Maloobchod2BindingSource.Current("StavMal") = VypocetStav
        Maloobchod2BindingSource.Current("FaCisloMal") = CisloFaktury

        ' When the setting is null, only a message is shown, and Uctuje keeps whatever value it
        ' already had for the write below.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If

        Maloobchod2BindingSource.Current("UctovalMal") = Uctuje

        Maloobchod2BindingSource.EndEdit()

        tEan.Text = ""
        tPoznamka.Text = ""
        tSkupina.Text = ""
        tPredmet.Text = ""
        ' The flag is set only when the box is checked. Unchecking an already unchecked box raises
        ' no CheckedChanged, so the flag would otherwise stay set and swallow the next real
        ' change.
        If ChRabat.Checked Then ZrusitAkciMal = "ano"
        ChRabat.CheckState = CheckState.Unchecked
    End Sub

    Private Sub tlVymazatPolozku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVymazatPolozku.Click
        ' CancelEdit drops only pending, uncommitted edits on the current row; values already
        ' committed by earlier EndEdit calls stay.
        Maloobchod2BindingSource.CancelEdit()
        Me.Close()
    End Sub

End Class
