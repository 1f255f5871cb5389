Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty box matches anything, otherwise its text as a prefix (as vyplnitFiltrZastavarny2).
    ''' </summary>
    Function VzorFiltru(ByVal text As String) As String
        ' Empty text becomes the lone "%", so the pattern matches every value; any other text is
        ' used as a prefix, e.g. "12" gives "12%", which matches "12", "120" and "1299".
        If text = "" Then Return "%"
        Return text & "%"
    End Function

    '----------------------------------------------- Výkup a prodej -----------------------------------------------

    Public Sub PotrditFiltrVaP()
        ' Each box becomes a pattern stored in a form-level field; NahratVaP reads these fields
        ' rather than the boxes, so they must all be set before it is called.
        SmlouvaVaP = VzorFiltru(VSmluva.Text)
        RCVaP = VzorFiltru(VRC.Text)
        PrijmeniVaP = VzorFiltru(VPrijmeni.Text)
        PredmetVaP = VzorFiltru(VPredmet.Text)
        StavVaP = VzorFiltru(VStav.Text)
        UctujeVaP = VzorFiltru(VUctoval.Text)
        VIPVaP = VzorFiltru(VVIP.Text)
        SkupinyVaP = VzorFiltru(VSkupina.Text)
        ' A filled search box searches the whole history, as in Zastavárna.
        If VSmluva.Text & VRC.Text & VPrijmeni.Text & VPredmet.Text = "" Then
            DatumVaP1 = VDatumOd.Value.Date
            ' Both bounds drop the time of day, and the upper one gets 23 hours added, so rows
            ' stamped during the end day fall inside; e.g. an end date of 5 March gives 5 March
            ' 23:00.
            DatumVaP2 = VDatumDo.Value.Date.AddHours(23)
        Else
            ' A range from a hundred years back up to now stands for the whole history, so the
            ' date pickers have no effect while any search box holds text.
            DatumVaP1 = Now.AddYears(-100)
            DatumVaP2 = Now
        End If
        NahratVaP()
    End Sub

    ''' <summary>
    ''' The state picks the date the period filters: purchase, sale, claim, cancel or transfer date.
    ''' </summary>
    Function DotazVaP() As Integer
        ' The prefix tests run in this order and the first hit wins; the number chosen here
        ' selects the FillBy variant in NahratVaP, and any other state, including an empty one,
        ' returns 0 and gets the plain Fill.
        If VStav.Text.StartsWith("Prodáno") Then Return 1
        If VStav.Text.StartsWith("V reklamační") Then Return 4
        If VStav.Text.StartsWith("Zrušeno") Then Return 2
        ' This test needs the whole text to match exactly, unlike the prefix tests above.
        If VStav.Text = "Vrácení zástavy majiteli" Then Return 3
        Return 0
    End Function

    Public Sub NahratVaP()
        Try
            ' Each load gives both adapters a new connection to the same database file. VaP and
            ' VaP1 are filled from the same pattern and date fields, so the listed rows and the
            ' totals read below use one filter.
            Me.VaPTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.VaP1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' Both adapters take the same branch; if one variant is changed, its twin in the other
            ' adapter has to follow, or the totals will not match the list.
            Select Case DotazVaP()
                Case 1
                    Me.VaPTableAdapter.FillBy(Me._MyDatabase_1DataSet.VaP, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                    Me.VaP1TableAdapter.FillBy(Me._MyDatabase_1DataSet.VaP1, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                Case 2
                    Me.VaPTableAdapter.FillBy1(Me._MyDatabase_1DataSet.VaP, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                    Me.VaP1TableAdapter.FillBy1(Me._MyDatabase_1DataSet.VaP1, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                Case 3
                    Me.VaPTableAdapter.FillBy3(Me._MyDatabase_1DataSet.VaP, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                    Me.VaP1TableAdapter.FillBy3(Me._MyDatabase_1DataSet.VaP1, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                Case 4
                    Me.VaPTableAdapter.FillBy2(Me._MyDatabase_1DataSet.VaP, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                    Me.VaP1TableAdapter.FillBy2(Me._MyDatabase_1DataSet.VaP1, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, SkupinyVaP, DatumVaP1, DatumVaP2)
                Case Else
                    ' The plain Fill takes the two dates before the group pattern, an argument
                    ' order unlike the FillBy variants above.
                    Me.VaPTableAdapter.Fill(Me._MyDatabase_1DataSet.VaP, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, DatumVaP1, DatumVaP2, SkupinyVaP)
                    Me.VaP1TableAdapter.Fill(Me._MyDatabase_1DataSet.VaP1, SmlouvaVaP, PredmetVaP, StavVaP, VIPVaP, UctujeVaP, PrijmeniVaP, RCVaP, DatumVaP1, DatumVaP2, SkupinyVaP)
            End Select
        Catch ex As Exception
            ' A failed load only shows the message; the code below still runs and computes totals
            ' from whatever VaP1 holds at that point.
            MessageBox.Show(ex.Message)
        End Try
        ' Totals reset to zero first, so an empty result or a DBNull sum shows 0 and not the
        ' previous filter's figures.
        FiltrCelkemVaP = 0
        FiltrCelkemVaP2 = 0
        If VaP1BindingSource.Count > 0 Then
            ' The sums come from the current row of VaP1; each is copied only when it is not
            ' DBNull, otherwise it keeps the zero set above.
            If Not VaP1BindingSource.Current("NakupVaP1") Is DBNull.Value Then FiltrCelkemVaP = VaP1BindingSource.Current("NakupVaP1")
            If Not VaP1BindingSource.Current("ProdejVaP3") Is DBNull.Value Then FiltrCelkemVaP2 = VaP1BindingSource.Current("ProdejVaP3")
        End If
        ' FormatCurrency follows the current culture, e.g. 1500 shows as "1 500,00 Kč" under Czech
        ' settings.
        VtSum.Text = FormatCurrency(FiltrCelkemVaP)
        VtSum2.Text = FormatCurrency(FiltrCelkemVaP2)
    End Sub

    Private Sub VaPFiltrovat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VaPFiltrovat.Click
        ' A contract number clears the state box, so that contract is found whatever state it is
        ' in ("" turns into "%").
        If VSmluva.Text <> "" Then VStav.Text = ""
        PotrditFiltrVaP()
    End Sub

    Private Sub VaPVamazFiltr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VaPVamazFiltr.Click
        ' Setting these texts from code raises TextChanged, but the handlers do nothing because
        ' the box is not focused. So the only reload is the one at the end of this method.
        VSmluva.Text = ""
        VRC.Text = ""
        VPrijmeni.Text = ""
        VPredmet.Text = ""
        VUctoval.Text = ""
        VSkupina.Text = ""
        VVIP.Text = ""
        VObdobi.Text = ""
        ' The reset view lists items in stock ("Skladem") for the last ten years.
        VStav.Text = "Skladem"
        VDatumOd.Value = Now.AddYears(-10)
        VDatumDo.Value = Today
        ' Stopping the timer drops a reload still pending from earlier typing, which would
        ' otherwise run a second time after this one.
        Timer6.Stop()
        PotrditFiltrVaP()
    End Sub

    Private Sub VObdobi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VObdobi.SelectedIndexChanged
        ' The Focused test ignores changes made from code, such as the reset clearing VObdobi, so
        ' only a user's pick reloads.
        If VObdobi.Focused Then
            ' The period runs from the start worked out by ZacatekObdobi up to today.
            VDatumOd.Value = ZacatekObdobi(VObdobi.Text)
            VDatumDo.Value = Today
            PotrditFiltrVaP()
        End If
    End Sub

    Private Sub VStav_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VStav.SelectedIndexChanged, VUctoval.SelectedIndexChanged, VSkupina.SelectedIndexChanged, VVIP.SelectedIndexChanged
        ' One handler serves four combos; sender is typed Object, so Focused is resolved late at
        ' run time, which needs Option Strict to be off.
        If sender.Focused Then PotrditFiltrVaP()
    End Sub

    Private Sub VSmluva_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VSmluva.TextChanged, VRC.TextChanged, VPrijmeni.TextChanged, VPredmet.TextChanged, VDatumOd.ValueChanged, VDatumDo.ValueChanged
        If sender.Focused Then
            ' Typing in a text box clears the state as a contract search does; date pickers leave
            ' it. The reload itself happens later in Timer6_Tick.
            If TypeOf sender Is TextBox Then VStav.Text = ""
            Timer6.Start()
        End If
    End Sub

    '----------------------------------------------- Komise -----------------------------------------------

    Public Sub PotrditFiltrKomise()
        ' The Komise twin of PotrditFiltrVaP: the same prefix patterns, read later by
        ' NahratKomisi.
        SmlouvaKomise = VzorFiltru(KSmluva.Text)
        RCKomise = VzorFiltru(KRC.Text)
        PrijmeniKomise = VzorFiltru(KPrijmeni.Text)
        PredmetKomise = VzorFiltru(KPredmet.Text)
        StavKomise = VzorFiltru(KStav.Text)
        UctujeKomise = VzorFiltru(KUctoval.Text)
        VIPKomise = VzorFiltru(KVIP.Text)
        SkupinyKomise = VzorFiltru(KSkupina.Text)
        ' Any text in the four search boxes replaces the picked period with the hundred-year range
        ' below.
        If KSmluva.Text & KRC.Text & KPrijmeni.Text & KPredmet.Text = "" Then
            DatumKomise1 = KDatumOd.Value.Date
            DatumKomise2 = KDatumDo.Value.Date.AddHours(23)
        Else
            DatumKomise1 = Now.AddYears(-100)
            DatumKomise2 = Now
        End If
        NahratKomisi()
    End Sub

    ''' <summary>
    ''' The state picks the date the period filters: intake, sale, claim, cancel or return date.
    ''' </summary>
    Function DotazKomise() As Integer
        ' The numbers map to other adapter methods than in VaP: 1 to FillBy, 2 to FillBy2, 3 to
        ' FillBy1 and 4 to FillBy4.
        If KStav.Text.StartsWith("Prodáno") Then Return 1
        If KStav.Text.StartsWith("V reklamační") Then Return 4
        If KStav.Text.StartsWith("Zrušeno") Then Return 2
        If KStav.Text = "Vrácení zboží" Then Return 3
        Return 0
    End Function

    Public Sub NahratKomisi()
        Try
            ' The Komise and Komise1 tables are filled with the same values, so the list and its
            ' totals use one filter.
            Me.KomiseTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.Komise1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Select Case DotazKomise()
                Case 1
                    Me.KomiseTableAdapter.FillBy(Me._MyDatabase_1DataSet.Komise, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                    Me.Komise1TableAdapter.FillBy(Me._MyDatabase_1DataSet.Komise1, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                Case 2
                    Me.KomiseTableAdapter.FillBy2(Me._MyDatabase_1DataSet.Komise, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                    Me.Komise1TableAdapter.FillBy2(Me._MyDatabase_1DataSet.Komise1, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                Case 3
                    Me.KomiseTableAdapter.FillBy1(Me._MyDatabase_1DataSet.Komise, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                    Me.Komise1TableAdapter.FillBy1(Me._MyDatabase_1DataSet.Komise1, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                Case 4
                    Me.KomiseTableAdapter.FillBy4(Me._MyDatabase_1DataSet.Komise, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                    Me.Komise1TableAdapter.FillBy4(Me._MyDatabase_1DataSet.Komise1, SmlouvaKomise, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise, DatumKomise1, DatumKomise2)
                Case Else
                    ' Here the plain Fill takes the dates right after the contract pattern,
                    ' another order than the FillBy variants and than VaP's Fill.
                    Me.KomiseTableAdapter.Fill(Me._MyDatabase_1DataSet.Komise, SmlouvaKomise, DatumKomise1, DatumKomise2, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise)
                    Me.Komise1TableAdapter.Fill(Me._MyDatabase_1DataSet.Komise1, SmlouvaKomise, DatumKomise1, DatumKomise2, PredmetKomise, StavKomise, UctujeKomise, VIPKomise, PrijmeniKomise, RCKomise, SkupinyKomise)
            End Select
        Catch ex As Exception
            ' After a failed load the totals are still recomputed from whatever Komise1 holds.
            MessageBox.Show(ex.Message)
        End Try
        ' The reset to zero covers an empty result and DBNull sums, as in NahratVaP.
        FiltrCelkemKomise = 0
        FiltrCelkemKomise2 = 0
        If Komise1BindingSource.Count > 0 Then
            If Not Komise1BindingSource.Current("NakupKomise1") Is DBNull.Value Then FiltrCelkemKomise = Komise1BindingSource.Current("NakupKomise1")
            If Not Komise1BindingSource.Current("ProdejKomise3") Is DBNull.Value Then FiltrCelkemKomise2 = Komise1BindingSource.Current("ProdejKomise3")
        End If
        KtSum.Text = FormatCurrency(FiltrCelkemKomise)
        KtSum2.Text = FormatCurrency(FiltrCelkemKomise2)
    End Sub

    Private Sub KomiseFiltrovat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KomiseFiltrovat.Click
        ' A contract search ignores the state box.
        If KSmluva.Text <> "" Then KStav.Text = ""
        PotrditFiltrKomise()
    End Sub

    Private Sub KomiseVamazFiltr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KomiseVamazFiltr.Click
        ' As in the VaP reset, the focus tests keep these assignments from starting their own
        ' reloads.
        KSmluva.Text = ""
        KRC.Text = ""
        KPrijmeni.Text = ""
        KPredmet.Text = ""
        KUctoval.Text = ""
        KSkupina.Text = ""
        KVIP.Text = ""
        KObdobi.Text = ""
        KStav.Text = "Skladem"
        KDatumOd.Value = Now.AddYears(-10)
        KDatumDo.Value = Today
        ' Timer6 is shared by both tabs, so this also drops a pending VaP reload.
        Timer6.Stop()
        PotrditFiltrKomise()
    End Sub

    Private Sub KObdobi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KObdobi.SelectedIndexChanged
        ' Only a user's pick reloads; changes made from code are ignored.
        If KObdobi.Focused Then
            KDatumOd.Value = ZacatekObdobi(KObdobi.Text)
            KDatumDo.Value = Today
            PotrditFiltrKomise()
        End If
    End Sub

    Private Sub KStav_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KStav.SelectedIndexChanged, KUctoval.SelectedIndexChanged, KSkupina.SelectedIndexChanged, KVIP.SelectedIndexChanged
        ' The same late-bound Focused test as in the VaP handler.
        If sender.Focused Then PotrditFiltrKomise()
    End Sub

    Private Sub KSmluva_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KSmluva.TextChanged, KRC.TextChanged, KPrijmeni.TextChanged, KPredmet.TextChanged, KDatumOd.ValueChanged, KDatumDo.ValueChanged
        If sender.Focused Then
            ' Text boxes clear the state; the reload waits for Timer6_Tick.
            If TypeOf sender Is TextBox Then KStav.Text = ""
            Timer6.Start()
        End If
    End Sub

    ''' <summary>
    ''' Debounce for the VaP and Komise boxes (Timer3's twin): filters the tab in view.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Stopping the timer first makes each tick run one reload; without it the filter would
        ' rerun at every interval.
        Timer6.Stop()
        ' Any tab other than TabK, including tabs unrelated to either list, reloads the VaP list.
        If TabForm.SelectedTab Is TabK Then
            PotrditFiltrKomise()
        Else
            PotrditFiltrVaP()
        End If
    End Sub

    ''' <summary>
    ''' First day of the period chosen in an Období combo (as FiltrObdobiZastavarna).
    ''' </summary>
    Function ZacatekObdobi(ByVal obdobi As String) As Date
        Select Case obdobi
            ' "Den" gives yesterday and "Týden" seven days back; both use today's date with no
            ' time of day.
            Case "Den" : Return Today.AddDays(-1)
            Case "Týden" : Return Today.AddDays(-7)
            Case "Měsíc" : Return New Date(Today.Year, Today.Month, 1)
            ' AddMonths keeps the year right across January, e.g. on 15 February it gives 1
            ' December of the previous year.
            Case "Dva měsíce" : Return New Date(Today.AddMonths(-2).Year, Today.AddMonths(-2).Month, 1)
            ' The half-year starts on 1 July from July on and on 1 January before it, e.g. 10
            ' September gives 1 July.
            Case "Pololetí" : Return New Date(Today.Year, If(Today.Month >= 7, 7, 1), 1)
            Case "Rok" : Return New Date(Today.Year, 1, 1)
        End Select
        ' Any other text, including an empty one, gives today.
        Return Today
    End Function

    '----------------------------------------------- Tlačítka VaP a Komise -----------------------------------------------

    Sub OtevriVaP(ByVal rezim As String)
        ' All mode flags go back to "ne" before one is set to "ano", so a flag from an earlier
        ' opening never carries over; a rezim that is not listed leaves all of them at "ne".
        NovaVaP = "ne"
        ProdejVaP = "ne"
        ProdejVaPBezN = "ne"
        NahledVaP = "ne"
        ReklamaceVaP = "ne"
        Select Case rezim
            Case "nova" : NovaVaP = "ano"
            Case "prodej" : ProdejVaP = "ano"
            Case "bez" : ProdejVaPBezN = "ano"
            Case "nahled" : NahledVaP = "ano"
            Case "reklamace" : ReklamaceVaP = "ano"
        End Select
        ' RCVaPForm is cleared on every call, so a new purchase does not start with the previous
        ' person's number.
        RCVaPForm = ""
        If rezim = "prodej" Or rezim = "nahled" Or rezim = "reklamace" Then
            ' The modes that work on an existing contract need a current row; with an empty list
            ' nothing opens, though the flags above have already changed.
            If VaPBindingSource.Count = 0 Then Exit Sub
            SmlouvaVaPForm = CStr(VaPBindingSource.Current("SmlouvaVaP"))
            ' IIf evaluates both arguments, so the document column is read even in preview, where
            ' "%" is passed instead of it.
            DokladVaPForm = IIf(rezim = "nahled", "%", CStr(VaPBindingSource.Current("DokladVaP")))
            RCVaPForm = VaPBindingSource.Current("RCAdresar").ToString
        End If
        ' A new VaP form is shown modeless, so this method returns at once; the main window is
        ' disabled after it opens, so only the new form takes input.
        Dim f As New VaP
        f.Show()
        Me.Enabled = False
    End Sub

    Private Sub tlNovaVaP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNovaVaP.Click
        OtevriVaP("nova")
    End Sub

    Private Sub tlProdejVaP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlProdejVaP.Click
        OtevriVaP("prodej")
    End Sub

    Private Sub tlProdejVaPBez_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlProdejVaPBez.Click
        OtevriVaP("bez")
    End Sub

    Private Sub tlNahledVaP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNahledVaP.Click, DataGridView1.DoubleClick
        OtevriVaP("nahled")
    End Sub

    Private Sub tlReklamovatVaP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlReklamovatVaP.Click
        OtevriVaP("reklamace")
    End Sub

    ''' <summary>
    ''' A forfeited item goes back to its owner through the end of its pawn contract
    ''' (ZastavarnaUkPr on the Zastavárna row of SmlouvaPrevodVaP).
    ''' </summary>
    Private Sub tlVraceniVaP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVraceniVaP.Click
        ' All three guards must pass: there is a row, it names a pawn contract, and its state is
        ' exactly "Skladem ze zastavárny".
        If VaPBindingSource.Count = 0 Then Exit Sub
        If VaPBindingSource.Current("SmlouvaPrevodVaP").ToString = "" Then Exit Sub
        If VaPBindingSource.Current("StavVaP").ToString <> "Skladem ze zastavárny" Then Exit Sub
        ' The pawn list is reloaded for that one contract, and the state box is cleared so it does
        ' not narrow the search.
        ZSmluva.Text = VaPBindingSource.Current("SmlouvaPrevodVaP").ToString
        ZStav.Text = ""
        PotrditFiltrZastavarny()
        ' If the contract is not in the pawn list, nothing opens.
        If ZastavarnaBindingSource.Count = 0 Then Exit Sub
        ' These flags tell the shared ZastavarnaUkPr form to handle a return started from VaP; the
        ' pawn tab sets vVraceniDoZastavarny to "ne".
        vVraceniDoZastavarny = "ano"
        ZavriVaP = "ano"
        ZastavarnaUkPr.Show()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' All six flags reset to "ne", and no rezim sets VyplaceniKomise, so this method always leaves
    ''' it at "ne".
    ''' </summary>
    Sub OtevriKomisi(ByVal rezim As String)
        NovaKomise = "ne"
        ProdejKomise = "ne"
        NahledKomise = "ne"
        ReklamaceKomise = "ne"
        VraceniMajiteliKomise = "ne"
        VyplaceniKomise = "ne"
        Select Case rezim
            Case "nova" : NovaKomise = "ano"
            Case "prodej" : ProdejKomise = "ano"
            Case "nahled" : NahledKomise = "ano"
            Case "reklamace" : ReklamaceKomise = "ano"
            Case "vraceni" : VraceniMajiteliKomise = "ano"
        End Select
        ' Every mode except "nova" works on the current row and needs one; with an empty list
        ' nothing opens.
        If rezim <> "nova" Then
            If KomiseBindingSource.Count = 0 Then Exit Sub
            SmlouvaKomiseForm = CStr(KomiseBindingSource.Current("SmlouvaKomise"))
            ' IIf evaluates both arguments, so DokladKomise is read even in preview.
            DokladKomiseForm = IIf(rezim = "nahled", "%", CStr(KomiseBindingSource.Current("DokladKomise")))
            RCKomiseForm = KomiseBindingSource.Current("RCAdresar").ToString
        End If
        Dim f As New Komise
        f.Show()
        Me.Enabled = False
    End Sub

    Private Sub tlNovaKomise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNovaKomise.Click
        OtevriKomisi("nova")
    End Sub

    Private Sub tlProdejKomise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlProdejKomise.Click
        OtevriKomisi("prodej")
    End Sub

    Private Sub tlNahledKomise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNahledKomise.Click, DataGridView2.DoubleClick
        OtevriKomisi("nahled")
    End Sub

    Private Sub tlReklamovatKomise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlReklamovatKomise.Click
        OtevriKomisi("reklamace")
    End Sub

    Private Sub tlVraceniKomise_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVraceniKomise.Click
        OtevriKomisi("vraceni")
    End Sub

    '----------------------------------------------- Tisk seznamů -----------------------------------------------

    Private Sub VaPTisk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VaPTisk.Click
        ' With an empty list there is nothing to print, so no dialog appears.
        If VaPBindingSource.Count = 0 Then Exit Sub
        ' The page dialog starts from the document's settings; on OK they are stored back, so the
        ' next print reuses them. Cancel leaves them unchanged.
        PageDialogVaP1.PageSettings = PrintVaP1.DefaultPageSettings
        If PageDialogVaP1.ShowDialog() = DialogResult.OK Then
            PrintVaP1.DefaultPageSettings = PageDialogVaP1.PageSettings
            ' The preview drives BeginPrint and PrintPage to draw the pages.
            PreviewVaP1.ShowDialog()
        End If
    End Sub

    Private Sub KomiseTisk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KomiseTisk.Click
        If KomiseBindingSource.Count = 0 Then Exit Sub
        PageDialogKomise1.PageSettings = PrintKomise1.DefaultPageSettings
        If PageDialogKomise1.ShowDialog() = DialogResult.OK Then
            PrintKomise1.DefaultPageSettings = PageDialogKomise1.PageSettings
            PreviewKomise1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Every print run (preview or printer) starts at the first row and page 1.
    ''' </summary>
    Private Sub PrintSeznam_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument4.BeginPrint, PrintVaP1.BeginPrint, PrintKomise1.BeginPrint
        ' BeginPrint runs again when the user prints from the preview, so the page count and row
        ' position restart and the second run is not empty.
        pageNo = 0
        tableFont = New Font("Arial", 10)
        TitleFont = New Font("Arial", 12, FontStyle.Bold)
        TitleFont02 = New Font("Arial", 12)
        ' Moving to the first row changes the binding source's current row; after a run it stays
        ' on the last printed row, which the buttons then act on.
        If sender Is PrintDocument4 Then ZastavarnaBindingSource.MoveFirst()
        If sender Is PrintVaP1 Then VaPBindingSource.MoveFirst()
        If sender Is PrintKomise1 Then KomiseBindingSource.MoveFirst()
    End Sub

    Private Sub PrintVaP1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintVaP1.PrintPage
        pageNo = pageNo + 1
        HlavickaFirmny()
        ' x1a and x9a are shared fields read by HlavickaSeznamu: the left column sits at the
        ' margin and the right one 450 hundredths of an inch further on.
        x1a = PrintVaP1.DefaultPageSettings.Margins.Left
        x9a = x1a + 450
        ' The header shows the dates in the pickers and the text of the state box.
        Dim y As Integer = HlavickaSeznamu(e.Graphics, PrintVaP1, "Výkup a prodej - výpis", FormatDateTime(VDatumOd.Value, DateFormat.ShortDate), FormatDateTime(VDatumDo.Value, DateFormat.ShortDate), VStav.Text)
        ' Headings and column names pair by index, and both arrays hold nine entries; TiskRadku
        ' divides the width by the number of columns.
        Dim hlavicka() As String = {"Smlouva", "Doklad", "Stav", "Příjmení", "Výkup", "Prodej", "Předmět", "Nákup", "Prodej"}
        Dim sloupce() As String = {"SmlouvaVaP", "DokladVaP", "StavVaP", "PrijmeniAdresar", "DatumVykupuVaP", "DatumProdejeVaP", "PredmetVaP", "NakupVaP", "ProdejVaP"}
        ' The totals line is drawn only on the last page, 10 units below the last row, using the y
        ' that TiskRadku hands back ByRef.
        If TiskRadku(e, PrintVaP1, VaPBindingSource, hlavicka, sloupce, y) Then
            e.Graphics.DrawString("Nákup : " & VtSum.Text & "   Prodej : " & VtSum2.Text, TitleFont02, Brushes.Black, x1a, y + 10)
        End If
        ' The page number sits 10 units below the bottom margin, inside the space TiskRadku keeps
        ' free.
        e.Graphics.DrawString("Page " & pageNo, tableFont, Brushes.Black, x1a, PrintVaP1.DefaultPageSettings.PaperSize.Height - PrintVaP1.DefaultPageSettings.Margins.Bottom + 10)
    End Sub

    Private Sub PrintKomise1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintKomise1.PrintPage
        pageNo = pageNo + 1
        HlavickaFirmny()
        x1a = PrintKomise1.DefaultPageSettings.Margins.Left
        x9a = x1a + 450
        Dim y As Integer = HlavickaSeznamu(e.Graphics, PrintKomise1, "Komise - výpis", FormatDateTime(KDatumOd.Value, DateFormat.ShortDate), FormatDateTime(KDatumDo.Value, DateFormat.ShortDate), KStav.Text)
        Dim hlavicka() As String = {"Smlouva", "Doklad", "Stav", "Příjmení", "Příjem", "Prodej", "Předmět", "Nákup", "Prodej"}
        Dim sloupce() As String = {"SmlouvaKomise", "DokladKomise", "StavKomise", "PrijmeniAdresar", "DatumKomise", "DatumProdejeKomise", "PredmetKomise", "NakupKomise", "ProdejKomise"}
        If TiskRadku(e, PrintKomise1, KomiseBindingSource, hlavicka, sloupce, y) Then
            e.Graphics.DrawString("Nákup : " & KtSum.Text & "   Prodej : " & KtSum2.Text, TitleFont02, Brushes.Black, x1a, y + 10)
        End If
        e.Graphics.DrawString("Page " & pageNo, tableFont, Brushes.Black, x1a, PrintKomise1.DefaultPageSettings.PaperSize.Height - PrintKomise1.DefaultPageSettings.Margins.Bottom + 10)
    End Sub

End Class
