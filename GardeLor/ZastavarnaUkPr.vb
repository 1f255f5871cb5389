' Calculates the fee owed when a pledge contract is ended or extended, and posts the result to the
' cash register. The fee comes from a table of day thresholds, each row holding a standard and a
' VIP percentage. Loading the form, or changing an option the user clicks, reloads the contract
' and reruns AktivovatUkonceni, then AktivovatProdlouzeni, to fill the preview fields. The
' calculation methods pass results to each other only through shared variables, such as
' ProcentUroku, ZPrepocetPoplatku, ZPrepocetVyplaceni and ZCelkemPoplatk, so they must run in the
' order the callers use. tlVraceniZastay_Click repeats the calculation for each item of the
' contract, saves the contract and cash entries, and prints documents.
Imports System.Data.SqlServerCe

Public Class ZastavarnaUkPr
    ''' <summary>
    ''' Makes sure the lost-contract fee is added only once while the items of one contract are
    ''' posted. It is reset to False before posting starts.
    ''' </summary>
    Private ZtrataZapocitana As Boolean = False
    ''' <summary>
    ''' Fills the dataset's DnuZastavy table through a new connection built from conStr1. Any error
    ''' is only shown in a message box, so the form keeps running with whatever the table holds.
    ''' </summary>
    Sub NahrejDny()
        Try
            spojeni.SpojeniCon(spojeni.conStr1)
            DnuZastavyTableAdapter.Connection = New SqlCeConnection(spojeni.conStr1)
            DnuZastavyTableAdapter.Fill(_MyDatabase_1DataSet.DnuZastavy)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Gives control back to HlavniOkno by enabling it again and clearing its TopMost flag.
    ''' </summary>
    Private Sub ZastavarnaUkPr_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        HlavniOkno.TopMost = False
        HlavniOkno.Enabled = True
    End Sub
    ''' <summary>
    ''' ZPromenneSmlouvy runs before ZVip is tested, so the VIP box reflects the loaded contract.
    ''' The contract number is taken from the current row of HlavniOkno's binding source. ZDokoncit
    ''' "ne" puts the fee methods into preview mode.
    ''' </summary>
    Private Sub ZastavarnaUkPr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NahrejDny()
        ZPromenneSmlouvy()
        ' Setting CheckState here raises ChVip_CheckedChanged, but that handler does nothing
        ' because the box has no focus. The rate lookups read this box, so it must be set before
        ' AktivovatUkonceni runs.
        If ZVip = "ano" Then
            ChVip.CheckState = CheckState.Checked
        End If
        ChPPD.CheckState = CheckState.Checked
        ZCisloSmlouvy = HlavniOkno.ZastavarnaBindingSource.Current("SmlouvaZastavarna")
        tCisloSmlouvy.Text = ZCisloSmlouvy
        ZDokoncit = "ne"
        NacistDataSmlouvy()
        AktivovatUkonceni()
    End Sub
    ''' <summary>
    ''' Reloads settings and contract variables, then fills the header fields. Every recalculation
    ''' goes through this method, so each one starts from freshly loaded values.
    ''' </summary>
    Private Sub NacistDataSmlouvy()
        NactiPromenneNastaveni()
        NacteniNastaveni()
        ZPromenneSmlouvy()
        ' After an extension, when automatic extension is off, the issue date shown is the
        ' extension date rather than the original pledge date.
        If ZPocetProdlouzeni > 0 And AutoProdluzovani = "NE" Then
            tVystaveni.Text = ZDatumProdlouzeni
        Else
            tVystaveni.Text = ZDatumZastaveni
        End If
        tProdlouzeni.Text = ZPocetProdlouzeni
        tSplatnost.Text = ZDatumVyplaceni
        tZaplaceno.Text = ZDatumDnesni
        tCenaZastavni.Text = FormatCurrency(ZCastkaZastaveni, , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ChOdpustit.Visible = True
    End Sub

    ''' <summary>
    ''' Builds the total fee, then applies the minimum fee and the lost-contract fee. An overdue
    ''' contract that is not forgiven is charged in two parts: the rate of the largest table row up
    ''' to ZDnu, plus a charge for the overrun ZPrichodPrekrocenODnu. Example with rows 7/5%, 14/8%,
    ''' 30/12%, ZDnu 14, principal 1000 and an overrun of 10 days: 80 for the first part plus 80 for
    ''' the second part (86.4 when compounded), over 28 charged days.
    ''' </summary>
    Private Sub AktivovatUkonceni()
        NacistUrokyADnyPrvni()
        If ZRozdilVeDnech > ZDnu And ChOdpustit.CheckState = CheckState.Unchecked Then
            VyberDenAUrokSplatnosti(ZDnu)
            PrepocitatMezisoucet()
            ZapisSoucet()
            ' An overrun longer than the last table row cannot be looked up, so PrekrocenMaxDnu
            ' extrapolates it in whole blocks of ZMinDnu days.
            If ZMaxDnu < ZPrichodPrekrocenODnu Then
                PrekrocenMaxDnu()
            Else
                VyberDenAUrokPoSplatnosti(ZPrichodPrekrocenODnu)
                PrepocitatMezisoucet2()
            End If
            ZapisSoucet2()
        Else
            ' When the late period is forgiven, only one rate is charged: that of the smallest row
            ' covering ZDnu.
            If ChOdpustit.CheckState = CheckState.Checked And ZRozdilVeDnech > ZDnu Then
                VyberDenAUrokPoSplatnosti(ZDnu)
                PrepocitatMezisoucet()
            Else
                ' The contract is not overdue, so there is nothing to forgive and the box is
                ' hidden.
                ChOdpustit.Visible = False
                ChOdpustit.CheckState = CheckState.Checked
                ' A manual extension is charged for the full ZDnu period. Otherwise the charge
                ' uses the row that covers the days that have actually passed.
                If ChProdlouzeni.CheckState = CheckState.Checked And AutoProdluzovani = "NE" Then
                    VyberDenAUrokPoSplatnosti(ZDnu)
                Else
                    VyberDenAUrokPoSplatnosti(ZRozdilVeDnech)
                End If
                PrepocitatMezisoucet()
            End If
            ZapisSoucet()
        End If
        ' The minimum is applied before the lost-contract fee is added, so the minimum can never
        ' absorb that fee.
        MinimalniPoplatek()
        PripocistZtratuSmlouvy()

        tRozdil.Text = ZDnuUctovanoCelkem
        tRozdilVeDnech.Text = ZRozdilVeDnech - ZDnu
        tCenaPoplatek.Text = FormatCurrency(Math.Round(ZCelkemPoplatk), , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        tCenaCelkem.Text = FormatCurrency(Math.Round(ZCelkemVyplaceni), , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' AktivovatProdlouzeni may overwrite this amount in extension mode.
        tZaplatit.Text = FormatCurrency(Math.Round(ZCelkemVyplaceni), , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
    End Sub

    ''' <summary>
    ''' Reads the whole rate table. The first row sets ZMinDnu, the opening rate and a provisional
    ''' fee. Every row overwrites ZMaxDnu and ZMaxUroku, so after the loop they hold the last row's
    ''' values. The per-day rate for overruns is that row's percentage divided by its days; for
    ''' example, 12% over 30 days gives 0.4 per day. If the table is empty, none of these values are
    ''' touched.
    ''' </summary>
    Private Sub NacistUrokyADnyPrvni()
        Dim NastaveniUroku As Integer = 0
        spojeni.NahrejDny()
        While spojeni.Dny_adapter.Read()
            If NastaveniUroku = 0 Then
                ZMinDnu = spojeni.Dny_adapter("Dnu")
                If ZVip = "ano" And ChVip.CheckState = CheckState.Checked Then
                    ProcentUroku = spojeni.Dny_adapter("ProcentVIP")
                    ZVip = "ano"
                Else
                    ProcentUroku = spojeni.Dny_adapter("Procent")
                    ZVip = "ne"
                End If
                ZPrepocetPoplatku = ZCastkaZastaveni * (ProcentUroku / 100)
                ZPrepocetVyplaceni = ZCastkaZastaveni + ZPrepocetPoplatku
                NastaveniUroku = 1
            End If
            ZMaxDnu = spojeni.Dny_adapter("Dnu")
            If ChVip.CheckState = CheckState.Checked Then
                ZMaxUroku = spojeni.Dny_adapter("ProcentVIP")
                ZVip = "ano"
            Else
                ZMaxUroku = spojeni.Dny_adapter("Procent")
                ZVip = "ne"
            End If
            ZUrokuNaDenPoPrekroceni = ZMaxUroku / ZMaxDnu
        End While
    End Sub
    ''' <summary>
    ''' Takes the last row whose Dnu is at most dnu and stops at the first larger one, which assumes
    ''' rows arrive in ascending order of Dnu. For example, with rows 7, 14 and 30 and dnu 20, it
    ''' ends on row 14. Rows with a null Dnu are skipped. If no row qualifies, ProcentUroku and
    ''' ZDnuUctovano keep their earlier values.
    ''' </summary>
    Private Sub VyberDenAUrokSplatnosti(ByVal dnu As Integer)
        spojeni.NahrejDny()
        While spojeni.Dny_adapter.Read()
            If (spojeni.Dny_adapter("Dnu") Is DBNull.Value) Then
            ElseIf spojeni.Dny_adapter("Dnu") <= dnu Then
                Urok()
                ZDnuUctovano = spojeni.Dny_adapter("Dnu")
            Else
                Return
            End If
        End While
    End Sub
    ''' <summary>
    ''' Overwrites the totals with the first part of the fee. ZapisSoucet2 depends on this having
    ''' run first.
    ''' </summary>
    Private Sub ZapisSoucet()
        ZDnuUctovanoCelkem = ZDnuUctovano
        ZCelkemVyplaceni = ZCastkaZastaveni + ZPrepocetPoplatku
        ZCelkemPoplatk = ZPrepocetPoplatku
    End Sub
    ''' <summary>
    ''' Takes the first row whose Dnu is at least dnu; with rows 7, 14 and 30 and dnu 10, it picks
    ''' row 14. If no row qualifies, the previous rate and charged days stay in place.
    ''' </summary>
    Private Sub VyberDenAUrokPoSplatnosti(ByVal dnu As Integer)
        spojeni.NahrejDny()
        While spojeni.Dny_adapter.Read()
            If (spojeni.Dny_adapter("Dnu") Is DBNull.Value) Then
            ElseIf spojeni.Dny_adapter("Dnu") >= dnu Then
                Urok()
                ZDnuUctovano = spojeni.Dny_adapter("Dnu")
                Return
            End If
        End While
    End Sub
    ''' <summary>
    ''' Example: ZRozdilVeDnech 50, ZDnu 14, ZMinDnu 7 and 0.4 per day. The 36 overrun days round up
    ''' to 6 blocks, each block costs 2.8%, so the charge is 16.8%, held as the fraction 0.168, over
    ''' 42 charged days. Unlike ProcentUroku, ZProcentZaDny is already divided by 100.
    ''' </summary>
    Private Sub PrekrocenMaxDnu()
        Dim ZProcentZaDny As Double
        Dim InMaxDnu As Integer
        Dim dInMaxDnu As Double
        InMaxDnu = Math.Ceiling((ZRozdilVeDnech - ZDnu) / ZMinDnu)
        dInMaxDnu = ZUrokuNaDenPoPrekroceni * ZMinDnu
        ZProcentZaDny = dInMaxDnu * InMaxDnu / 100
        ' When compounding, the charge is taken on ZPrepocetVyplaceni, which still holds principal
        ' plus the first part. For example, 1080 × 0.168 = 181.44, compared with 168 on a
        ' principal of 1000.
        If UrokZUroku = "ANO" Then
            ZPrepocetPoplatku = ZPrepocetVyplaceni * ZProcentZaDny
            ZPrepocetVyplaceni += ZPrepocetPoplatku
            ZDnuUctovano = InMaxDnu * ZMinDnu
        Else
            ZPrepocetPoplatku = ZCastkaZastaveni * ZProcentZaDny
            ZPrepocetVyplaceni = ZCastkaZastaveni + ZPrepocetPoplatku
            ZDnuUctovano = InMaxDnu * ZMinDnu
        End If
    End Sub
    ''' <summary>
    ''' Reads the row the reader is currently on, so it is only valid inside the reader loops.
    ''' </summary>
    Private Sub Urok()
        If ChVip.CheckState = CheckState.Checked Then
            ProcentUroku = spojeni.Dny_adapter("ProcentVIP")
            ZVip = "ano"
        Else
            ProcentUroku = spojeni.Dny_adapter("Procent")
            ZVip = "ne"
        End If
    End Sub
    Private Sub PrepocitatMezisoucet()
        ZPrepocetPoplatku = ZCastkaZastaveni * (ProcentUroku / 100)
        ZPrepocetVyplaceni = ZCastkaZastaveni + ZPrepocetPoplatku
    End Sub
    ''' <summary>
    ''' The compounding option bases the second part on the running subtotal: for example, 1080 × 8%
    ''' = 86.4 instead of 1000 × 8% = 80.
    ''' </summary>
    Private Sub PrepocitatMezisoucet2()
        If UrokZUroku = "ANO" Then
            ZPrepocetPoplatku = ZPrepocetVyplaceni * (ProcentUroku / 100)
            ZPrepocetVyplaceni += ZPrepocetPoplatku
        Else
            ZPrepocetPoplatku = ZCastkaZastaveni * (ProcentUroku / 100)
            ZPrepocetVyplaceni = ZCastkaZastaveni + ZPrepocetPoplatku
        End If
    End Sub
    ''' <summary>
    ''' Adds the second part to the totals written by ZapisSoucet. For example, 1080 + 86.4 gives
    ''' 1166.4, with a fee of 166.4 and 14 + 14 days.
    ''' </summary>
    Private Sub ZapisSoucet2()
        ZDnuUctovanoCelkem += ZDnuUctovano
        ZCelkemVyplaceni += ZPrepocetPoplatku
        ZCelkemPoplatk += ZPrepocetPoplatku
    End Sub

    ''' <summary>
    ''' While posting, the test uses the whole-contract fee parsed from the screen, and the minimum
    ''' is split evenly over ZPocetPolozek items. With a minimum of 100 and 4 items, each item
    ''' carries 25, so the items together still pay 100. In preview, the calculated fee is tested
    ''' instead.
    ''' </summary>
    Private Sub MinimalniPoplatek()
        If ZDokoncit = "ano" Then
            If ZTextPoplatekUkoceni < MinimalniPoplatekZastavy Then
                ZCelkemPoplatk = MinimalniPoplatekZastavy / ZPocetPolozek
                ZCelkemVyplaceni = ZCastkaZastaveni + ZCelkemPoplatk
            End If
        Else
            If ZCelkemPoplatk < MinimalniPoplatekZastavy Then
                ZCelkemPoplatk = MinimalniPoplatekZastavy / ZPocetPolozek
                ZCelkemVyplaceni = ZCastkaZastaveni + ZCelkemPoplatk
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same rule as MinimalniPoplatek, but during posting it tests the displayed extension fee.
    ''' </summary>
    Private Sub MinimalniPoplatekProdlouzeni()
        If ZDokoncit = "ano" Then
            If ZTextPoplatekProdlouzeni < MinimalniPoplatekZastavy Then
                ZCelkemPoplatk = MinimalniPoplatekZastavy / ZPocetPolozek
                ZCelkemVyplaceni = ZCastkaZastaveni + ZCelkemPoplatk
            End If
        Else
            If ZCelkemPoplatk < MinimalniPoplatekZastavy Then
                ZCelkemPoplatk = MinimalniPoplatekZastavy / ZPocetPolozek
                ZCelkemVyplaceni = ZCastkaZastaveni + ZCelkemPoplatk
            End If
        End If
    End Sub
    ''' <summary>
    ''' An empty day box falls back to ZDnu; any other text is converted implicitly to a number.
    ''' Each call raises ZPocetProdlouzeni by one.
    ''' </summary>
    Private Sub AktivovatProdlouzeni()
        If cDnyProdlouzeni.Text = "" Then ZDnuProdlouzeni = ZDnu Else ZDnuProdlouzeni = cDnyProdlouzeni.Text
        ' A paid extension starts today; an unpaid one keeps its start and moves the due date on.
        If chPoplatekZaplacen.CheckState = CheckState.Checked Then
            ZDatumProdlouzeni = ZDatumDnesni
            ZDatumSplatnostProdlouzeni = ZDatumDnesni.AddDays(ZDnuProdlouzeni)
        Else
            ZDatumSplatnostProdlouzeni = ZDatumVyplaceni.AddDays(ZDnuProdlouzeni)
        End If
        ZDatumZastaveniProdlouzeni = ZDatumDnesni
        ZPocetProdlouzeni += 1
        MinimalniPoplatekProdlouzeni()
        ' With automatic extension on, the extension is issued under the new contract number
        ' nCisloZastavniSmlouvy.
        If AutoProdluzovani = "ANO" Then tSmlouvaProdlouzeni.Text = nCisloZastavniSmlouvy Else tSmlouvaProdlouzeni.Text = ZCisloSmlouvy
        tPocetProdlouzeni.Text = ZPocetProdlouzeni
        tDnuProdlouzeni.Text = ZDnuProdlouzeni
        tVystaveniProdlouzeni.Text = ZDatumProdlouzeni
        tSplatnostProdlouzeni.Text = ZDatumSplatnostProdlouzeni
        tZastavenoProdl.Text = FormatCurrency(ZCastkaZastaveni, , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        tPoplatekProdl.Text = FormatCurrency(Math.Round(ZCelkemPoplatk), , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        tVratiProdl.Text = FormatCurrency(Math.Round(ZCastkaZastaveni + ZCelkemPoplatk), , TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
        ' In extension mode, the amount to pay becomes the extension fee alone, or zero when the
        ' fee is not being paid now.
        If ChProdlouzeni.CheckState = CheckState.Checked Then
            If chPoplatekZaplacen.CheckState = CheckState.Checked Then tZaplatit.Text = tPoplatekProdl.Text Else tZaplatit.Text = FormatCurrency(0)
        End If
    End Sub
    Private Sub PripocistZtratuSmlouvy()
        If chZtrataSmlouvy.CheckState = CheckState.Checked And Not (ZDokoncit = "ano" And ZtrataZapocitana) Then
            ' The lost-contract fee raises only the amount to pay, not ZCelkemPoplatk.
            ' When posting, it is added once per contract, not once per item.
            ZCelkemVyplaceni += promenne.ZtrataSmlouvy
            ' Outside posting the flag stays unset, so each preview recalculation adds the fee
            ' again to a total that was just rebuilt.
            If ZDokoncit = "ano" Then
                ZtrataZapocitana = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Setting CheckState in code raises these CheckedChanged events too. The focus test lets only
    ''' a user click trigger work, which stops the handlers from setting each other off. Forcing the
    ''' two boxes makes them behave like a pair of option buttons.
    ''' </summary>
    Private Sub ChUkonceni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChUkonceni.CheckedChanged
        If ChUkonceni.Focused Then
            ZDokoncit = "ne"
            GbProdlouzeni2.Visible = False
            GbProdlouzeni.Enabled = False
            boxUkonceni.Visible = True
            ChUkonceni.CheckState = CheckState.Checked
            ChProdlouzeni.CheckState = CheckState.Unchecked
            ZCisloSmlouvy = tCisloSmlouvy.Text
            ZPromenneSmlouvy()
            AktivovatUkonceni()
        End If
    End Sub
    ''' <summary>
    ''' Switching to extension mode resets the defaults: no lost contract, and the fee is paid now.
    ''' </summary>
    Private Sub ChProdlouzeni_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChProdlouzeni.CheckedChanged
        If ChProdlouzeni.Focused Then
            GbProdlouzeni2.Visible = True
            GbProdlouzeni.Enabled = True
            boxUkonceni.Visible = False
            ChUkonceni.CheckState = CheckState.Unchecked
            ChProdlouzeni.CheckState = CheckState.Checked
            chZtrataSmlouvy.CheckState = CheckState.Unchecked
            chPoplatekZaplacen.CheckState = CheckState.Checked
            Aktivovat()
        End If
    End Sub
    ''' <summary>
    ''' Runs the full recalculation in order: reload the contract, compute the ending totals, then
    ''' the extension figures. The extension step applies its own minimum and may overwrite the
    ''' amount to pay.
    ''' </summary>
    Private Sub Aktivovat()
        ZDokoncit = "ne"
        ZCisloSmlouvy = tCisloSmlouvy.Text
        NacistDataSmlouvy()
        AktivovatUkonceni()
        AktivovatProdlouzeni()
    End Sub
    ''' <summary>
    ''' Like the option handlers below, this one recalculates only when the user changed the
    ''' control.
    ''' </summary>
    Private Sub chZtrataSmlouvy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chZtrataSmlouvy.CheckedChanged
        If chZtrataSmlouvy.Focused Then
            Aktivovat()
        End If
    End Sub

    Private Sub ChOdpustit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChOdpustit.CheckedChanged
        If ChOdpustit.Focused Then
            Aktivovat()
        End If
    End Sub

    Private Sub chPoplatekZaplacen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chPoplatekZaplacen.CheckedChanged
        If chPoplatekZaplacen.Focused Then
            Aktivovat()
        End If
    End Sub

    Private Sub cDnyProdlouzeni_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cDnyProdlouzeni.SelectedIndexChanged
        If cDnyProdlouzeni.Focused Then
            Aktivovat()
        End If
    End Sub

    Private Sub ChVip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChVip.CheckedChanged
        If ChVip.Focused Then
            Aktivovat()
        End If
    End Sub

    Private Sub tlZavri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlZavri.Click
        Close()
    End Sub

    ''' <summary>
    ''' Posts the contract one item row at a time. Cash totals build up across the items and are
    ''' written once after the loop.
    ''' </summary>
    Private Sub tlVraceniZastay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlVraceniZastay.Click
        TopMost = False
        ZCisloSmlouvy = tCisloSmlouvy.Text
        ' The rounded fees shown on screen become the whole-contract fees that the minimum-fee
        ' checks use while posting. Text that does not parse counts as 0.
        Dim parseString As String = tCenaPoplatek.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol, "")
        Dim doubleValue As Double = 383

        If Double.TryParse(parseString, doubleValue) Then
            ZTextPoplatekUkoceni = tCenaPoplatek.Text
        Else
            ZTextPoplatekUkoceni = 0
        End If
        Dim parseStringProdlouzeni As String = tPoplatekProdl.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol, "")
        doubleValue = 383
        If Double.TryParse(parseStringProdlouzeni, doubleValue) Then
            ZTextPoplatekProdlouzeni = tPoplatekProdl.Text
        Else
            ZTextPoplatekProdlouzeni = 0
        End If
        ZCisloSmlouvy = tCisloSmlouvy.Text
        ' Switches MinimalniPoplatek and PripocistZtratuSmlouvy to posting behaviour, and re-arms
        ' the one-time lost-contract fee.
        ZDokoncit = "ano"
        ZtrataZapocitana = False

        ZVyberNaPokladne = 0
        ZVkladNaPokladne = 0

        spojeni.NahrejSmlouvuZastavarny(ZCisloSmlouvy)
        NactiPromenneNastaveni()
        spojeni.NahrejIdZastavarny()
        ' For each item, the amounts are cleared and reloaded by NactiPromennePolozkyZastavarny.
        ' The fee is then recomputed for that item alone, with ZPocetPolozek splitting the
        ' minimum.
        While spojeni.Adapterzastavarny.Read()
            zIdZastavy = spojeni.Adapterzastavarny("ID-Zastavarna")
            ZCastkaZastaveni = 0
            ZCastkaPoplatek = 0
            ZCastkaVraceno = 0
            NactiPromennePolozkyZastavarny()
            ZPocetPolozek = ZPocetPolozekUkonceni
            If ChUkonceni.CheckState = CheckState.Unchecked Then
                AktivovatUkonceni()
                If chPoplatekZaplacen.CheckState = CheckState.Checked Then
                    ' A paid manual extension takes in only the fee and updates the contract in
                    ' place.
                    If AutoProdluzovani = "NE" Then
                        ZVkladNaPokladne += ZCelkemPoplatk
                        ZStav = "Aktivní prodloužené"
                        AktivovatProdlouzeni()
                        spojeni.UlozProdlouzeniSmlouvyZastavarny()
                    Else
                        ZVkladNaPokladne += ZCelkemVyplaceni
                        UkonceniSmlouvy()
                        ZStav = "Aktivní prodloužené"
                        AktivovatProdlouzeni()
                        spojeni.VlozitNovyZaznamZastavarny()
                        Nastaveni.NastaveniBindingSource.Current("ZSmlouvaNastaveni") = nCisloZastavniSmlouvy
                        ZVyberNaPokladne += ZCastkaZastaveni
                    End If
                Else
                    If AutoProdluzovani = "NE" Then
                        ' An unpaid manual extension takes in no cash and turns off the receipt.
                        ZVkladNaPokladne = 0
                        AktivovatProdlouzeni()
                        ZStav = "Aktivní prodloužené"
                        ChPPD.CheckState = CheckState.Unchecked
                        spojeni.UlozProdlouzeniZastavarnyBezPoplatku()
                    Else
                        ZVkladNaPokladne += ZCelkemVyplaceni
                        UkonceniSmlouvy()
                        ZStav = "Aktivní prodloužené"
                        AktivovatProdlouzeni()
                        spojeni.VlozitNovyZaznamZastavarny()
                        Nastaveni.NastaveniBindingSource.Current("ZSmlouvaNastaveni") = nCisloZastavniSmlouvy
                        ZVyberNaPokladne += ZCastkaZastaveni
                    End If
                End If
                If AutoProdluzovani = "ANO" Then
                    If chZtrataSmlouvy.CheckState = CheckState.Checked Then
                        PoznamkaPokladny = "Ukončení smlouvy o zápujčce číslo: " & ZCisloSmlouvy & " + ztráta smlouvy"
                    Else
                        PoznamkaPokladny = "Ukončení smlouvy o zápujčce číslo: " & ZCisloSmlouvy
                    End If
                Else
                    If chZtrataSmlouvy.CheckState = CheckState.Checked Then
                        PoznamkaPokladny = "Prodloužení smlouvy o zápujčce číslo: " & ZCisloSmlouvy & " + ztráta smlouvy"
                    Else
                        PoznamkaPokladny = "Prodloužení smlouvy o zápujčce číslo: " & ZCisloSmlouvy
                    End If
                End If
            Else
                ' Ending the contract takes in principal plus fee for each item.
                AktivovatUkonceni()
                ZVkladNaPokladne += ZCelkemVyplaceni
                UkonceniSmlouvy()
            End If
        End While
        spojeni.connection.Close()
        ' When vVraceniDoZastavarny is "ano", each linked VaP record is given the status "Vrácení
        ' zástavy majiteli".
        If vVraceniDoZastavarny = "ano" Then
            spojeni.NahrejSmlouvuVaPDleZastavy()
            While spojeni.AdapterVaP.Read()
                vIdVaP = spojeni.AdapterVaP("ID-VaP")
                vStav = "Vrácení zástavy majiteli"
                spojeni.UlozSmlouvuVaPDleId()
            End While
            spojeni.connection.Close()
        End If

        ' One deposit entry covers the whole contract. A receipt is printed only when ChPPD is
        ' checked and the amount is positive.
        PohybNaPokladne = ZVkladNaPokladne
        StavPokladny = "Vklad"
        ZaznamNaPokladnu()
        If ChPPD.CheckState = CheckState.Checked And PohybNaPokladne > 0 Then
            eet_class.eet = 3
            DatumVystaveniPd = DnesniDatum
            TiskPD.TiskPd()
        End If
        ' After an automatic extension, the principal paid out under the new contract is recorded
        ' as a separate withdrawal with the next document number, and the new contract is printed.
        If AutoProdluzovani = "ANO" And ChUkonceni.CheckState = CheckState.Unchecked Then
            PohybNaPokladne = ZVyberNaPokladne * -1
            PoznamkaPokladny = "Smlouva o zápujčce č.:" & nCisloZastavniSmlouvy
            ZCisloSmlouvy = nCisloZastavniSmlouvy
            StavPokladny = "Výběr"
            PPD += 1
            ZaznamNaPokladnu()
            TiskZastavniSmlouvy.VytisknoutSmlouvu()
        End If
        Close()
    End Sub
    ''' <summary>
    ''' A zero movement writes nothing. Otherwise the running balance NaPokladne is updated, the
    ''' amounts are rounded to whole units, and the document number and balance are also saved in
    ''' the settings.
    ''' </summary>
    Private Sub ZaznamNaPokladnu()
        If PohybNaPokladne = 0 Then
        Else
            NactiIdPokladny()
            spojeni.NovyZaznamPokl()
            NaPokladne += PohybNaPokladne
            Nastaveni.NastaveniBindingSource.Current("OPrijmovyNastaveni") = PPD
            Pokladna.PokladnaBindingSource.Current("CisloDokladuPokladna") = PPD
            Pokladna.PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne)
            Pokladna.PokladnaBindingSource.Current("ID-Pokladny") = promenne.IdPokladny
            Pokladna.PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(NaPokladne)
            Pokladna.PokladnaBindingSource.Current("TypPlatbyPokladna") = "Zastavárna"
            Pokladna.PokladnaBindingSource.Current("CisloSmluvPokladna") = ZCisloSmlouvy
            Pokladna.PokladnaBindingSource.Current("DatumZaplaceniPokladna") = DnesniDatum
            Pokladna.PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladny
            Pokladna.PokladnaBindingSource.Current("UctovalPokladna") = Prihlasen
            Pokladna.PokladnaBindingSource.Current("StavPokladna") = StavPokladny
            Nastaveni.NastaveniBindingSource.Current("ONaPokladne") = Math.Round(NaPokladne)
            spojeni.UlozitPokladnu()
            spojeni.UlozitNastaveni()
        End If
    End Sub
    ''' <summary>
    ''' Saves the contract with the status "Ukončené". In the automatic extension paths, callers
    ''' then set ZStav back to "Aktivní prodloužené" for the new contract.
    ''' </summary>
    Private Sub UkonceniSmlouvy()
        If chZtrataSmlouvy.CheckState = CheckState.Checked Then
            PoznamkaPokladny = "Ukončení smlouvy o zápujčce číslo: " & ZCisloSmlouvy & " + ztráta smlouvy"
        Else
            PoznamkaPokladny = "Ukončení smlouvy o zápujčce číslo: " & ZCisloSmlouvy
        End If
        ZStav = "Ukončené"
        spojeni.UlozUkonceniSmlouvyZastavarny()
    End Sub

    Private Sub ChPPD_CheckedChanged(sender As Object, e As EventArgs) Handles ChPPD.CheckedChanged

    End Sub
End Class
