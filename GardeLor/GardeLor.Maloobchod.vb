Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    '###################################################
    '### MALOOBCHOD - NAHRANI
    '###################################################
    Private Sub HlavniOkno_LoadMal(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs the retail till of the main window. It loads the goods groups, the goods in stock
        ' and the basket, and adds goods to the basket only within the stock count. A sale writes
        ' the stock, cash-desk and settings changes, then prints a receipt and empties the basket.
        ' Goods and basket rows live in the shared _MyDatabase_1DataSet tables. ZaplatitMal, the
        ' basket total, is refreshed by NahrejKosikMal and read by the change buttons, the
        ' cash-desk record and the receipt. Every database step builds its own SqlCe connection to
        ' Data.sdf.
        Try
            Me.MaloobchodSkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodSkupinyTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodSkupiny)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Clearing the group text leaves SkupinaM as "%%" in NahrejZboziMal, so the first goods
        ' list is not limited to a group. If the text actually changes, the shared TextChanged
        ' handler already reloads the goods once before the explicit call below.
        cSkupinaMal.SelectedIndex = -1
        cSkupinaMal.Text = ""
        NahrejZboziMal()
        NahrejKosikMal()
    End Sub

    ''' <summary>
    ''' MaloobchodSoupis sets ZavritMaloobchdSoupis when it closes; its changes show up in the till.
    ''' </summary>
    Private Sub HlavniOkno_EnabledChangedMal(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' The flag is reset before reloading, so a later enabling of the window does not reload
        ' the goods again.
        If Me.Enabled And ZavritMaloobchdSoupis = "ano" Then
            ZavritMaloobchdSoupis = "ne"
            NahrejZboziMal()
        End If
    End Sub

    ''' <summary>
    ''' Goods in stock, grouped by item and price, filtered by EAN, name and group.
    ''' </summary>
    Public Sub NahrejZboziMal()
        StavM = "Skladem"
        ' Each box's text is wrapped in % on both sides, so typing 12 gives "%12%" and an empty
        ' box gives "%%". StavM keeps the list to rows in state Skladem. Fill takes the values in
        ' the order state, group, name, EAN, not the order they are built here.
        EanM = "%" & tEanMal.Text & "%"
        ZboziM = "%" & tNazevMal.Text & "%"
        SkupinaM = "%" & cSkupinaMal.Text & "%"
        Try
            Me.MaloobchodTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodTableAdapter.Fill(Me._MyDatabase_1DataSet.Maloobchod, StavM, SkupinaM, ZboziM, EanM)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the basket rows and MaloobchodKosik1, whose current row supplies ZaplatitMal; an
    ''' empty result or a null total gives 0. Both fills share one Try, so if the first fails the
    ''' second is skipped and ZaplatitMal comes from what MaloobchodKosik1 held before.
    ''' </summary>
    Public Sub NahrejKosikMal()
        Try
            Me.MaloobchodKosikTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodKosikTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodKosik)
            Me.MaloobchodKosik1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodKosik1TableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodKosik1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If MaloobchodKosik1BindingSource.Count > 0 AndAlso Not MaloobchodKosik1BindingSource.Current("CelkemKosik1") Is DBNull.Value Then
            ZaplatitMal = MaloobchodKosik1BindingSource.Current("CelkemKosik1")
        Else
            ZaplatitMal = 0
        End If
    End Sub

    ''' <summary>
    ''' The three filter controls share this handler, so every keystroke or group change runs a new
    ''' query against the file.
    ''' </summary>
    Private Sub tEanMal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tEanMal.TextChanged, tNazevMal.TextChanged, cSkupinaMal.TextChanged
        NahrejZboziMal()
    End Sub

    '###################################################
    '### MALOOBCHOD - KOSIK
    '###################################################
    Private Sub tlOkMal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlOkMal.Click
        ' A goods row must be selected; with an empty list nothing is added.
        If MaloobchodBindingSource.Count = 0 Then Exit Sub
        PredmetFiltrMal = MaloobchodBindingSource.Current("PredmetMal").ToString
        If MaloobchodBindingSource.Current("ProdejMalSPDH") Is DBNull.Value Then ProdejM = 0 Else ProdejM = MaloobchodBindingSource.Current("ProdejMalSPDH")
        If MaloobchodBindingSource.Current("KusuMal1") Is DBNull.Value Then KusuSklademMal = 0 Else KusuSklademMal = MaloobchodBindingSource.Current("KusuMal1")
        ' A piece count that is not numeric falls back to 1.
        If IsNumeric(tKs.Text) Then KusuM = tKs.Text Else KusuM = 1
        KusuFiltrMal = KusuM
        ' KusuFiltrMal is the requested count plus the pieces of the same name already in the
        ' basket. With 5 in stock, 3 in the basket and 3 requested, 6 exceeds 5 and the add is
        ' refused. A count of 0 or less is refused the same way.
        For Each radek As DataRow In Me._MyDatabase_1DataSet.MaloobchodKosik.Rows
            If radek("NazevKosik").ToString = PredmetFiltrMal Then KusuFiltrMal = KusuFiltrMal + radek("KsKosik")
        Next
        If KusuM <= 0 Or KusuFiltrMal > KusuSklademMal Then
            MessageBox.Show("Skladem je " & KusuSklademMal & " ks zboží " & PredmetFiltrMal & ".", "Upozornění")
            Exit Sub
        End If
        Try
            ' MoveLast makes sure Current is the new row before its fields are written. The line
            ' total is price times pieces, so 3 pieces at 120 give 360.
            MaloobchodKosikBindingSource.AddNew()
            MaloobchodKosikBindingSource.MoveLast()
            MaloobchodKosikBindingSource.Current("NazevKosik") = PredmetFiltrMal
            MaloobchodKosikBindingSource.Current("KsKosik") = KusuM
            MaloobchodKosikBindingSource.Current("ZaKsKosik") = ProdejM
            MaloobchodKosikBindingSource.Current("CelkemKosik") = ProdejM * KusuM
            Me.MaloobchodPredmetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' The stock rows of this name are loaded only to find an EAN. Among rows whose price
            ' equals the basket price, the last one met supplies EANKosik; with no match the field
            ' stays unset.
            Me.MaloobchodPredmetTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodPredmet, PredmetFiltrMal, "Skladem")
            For Each radek As DataRow In Me._MyDatabase_1DataSet.MaloobchodPredmet.Rows
                If radek("ProdejMalSPDH") = ProdejM Then MaloobchodKosikBindingSource.Current("EANKosik") = radek("EanMal")
            Next
            ' EndEdit commits the new row into the table so that Update writes it to the file.
            MaloobchodKosikBindingSource.EndEdit()
            Me.MaloobchodKosikTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodKosikTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodKosik)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Reloading the basket refreshes ZaplatitMal. The change shown in tVratit is cleared
        ' because it was computed from the old total.
        NahrejKosikMal()
        tKs.Text = "1"
        tVratit.Text = ""
    End Sub

    Sub VysypatKosikMal()
        ' Select() returns an array of the rows, so deleting them does not alter the collection
        ' being looped over. Update then sends the deletions, and the reload recomputes
        ' ZaplatitMal from the emptied basket.
        For Each radek As DataRow In Me._MyDatabase_1DataSet.MaloobchodKosik.Select()
            radek.Delete()
        Next
        Try
            Me.MaloobchodKosikTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.MaloobchodKosikTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodKosik)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        NahrejKosikMal()
        tVratit.Text = ""
    End Sub

    Private Sub tlZrusit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlZrusit.Click
        VysypatKosikMal()
    End Sub

    ''' <summary>
    ''' The button's caption is the note handed over; "0" means paid exactly.
    ''' </summary>
    Private Sub tl50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles t0.Click, tl50.Click, tl100.Click, tl200.Click, tl500.Click, tl1000.Click, t2000.Click
        ' sender is an Object, so Text is resolved at run time; Val reads the number in the
        ' caption. With 380 due, the 500 button shows 120 change; a note below the total gives a
        ' negative value.
        BankovkaMal = Val(sender.Text)
        If BankovkaMal = 0 Then VratitMal = 0 Else VratitMal = BankovkaMal - ZaplatitMal
        tVratit.Text = FormatCurrency(VratitMal)
    End Sub

    '###################################################
    '### MALOOBCHOD - PRODEJ
    '###################################################
    Private Sub ProdatMal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProdatMal.Click
        ' The basket is reloaded from the file so the sale uses the stored rows and a fresh
        ' ZaplatitMal.
        NahrejKosikMal()
        If MaloobchodKosikBindingSource.Count = 0 Then Exit Sub
        ' Settings are reread so the balance and counters are the stored values. A null balance
        ' stops the sale before anything is written.
        NahrejNastaveni()
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Exit Sub
        End If
        CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        If NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then CisloPDPokladna = 0 Else CisloPDPokladna = NastaveniBindingSource.Current("OPrijmovyNastaveni")
        If NastaveniBindingSource.Current("MDokladNastaveni") Is DBNull.Value Then DokladMalNastaveni = 0 Else DokladMalNastaveni = NastaveniBindingSource.Current("MDokladNastaveni")
        ' With no operator stored, the message appears but the sale continues with whatever Uctuje
        ' held before.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        ' Both counters are raised here but stored only in ZapsatPokladnuMal. A stored 41 gives 42
        ' for this sale, and a null counter starts at 1.
        CisloPDPokladna = CisloPDPokladna + 1
        DokladMalNastaveni = DokladMalNastaveni + 1
        ' One timestamp is shared by the sold stock rows, the cash-desk row and the receipt.
        PokladnaDatum = Now

        ' The cash-desk step sets the EET values that MainEET then uses, and the receipt printed
        ' after it can show the EET codes.
        ZapsatProdejMal()
        ZapsatPokladnuMal()
        eet_class.MainEET("Maloobchod")

        ' Print raises the PrintPage handler during this call, before VysypatKosikMal deletes the
        ' basket rows the receipt reads.
        If ChDokladMal.Checked Then
            pageNo = 0
            PrintDocument2.Print()
        End If
        VysypatKosikMal()
        NahrejZboziMal()
    End Sub

    ''' <summary>
    ''' Each basket line sells its pieces from the oldest stock rows of the item; a row with more
    ''' pieces than needed is split, the sold part gets a new ID-Mal.
    ''' </summary>
    Sub ZapsatProdejMal()
        ' The stored IDMal1 value is taken as the last used ID, and new rows continue from it;
        ' null makes the first new ID 1. IDMaloobchodu keeps rising across all basket lines, so
        ' IDs created in one sale do not repeat.
        Me.IDMal1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDMal1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDMal1)
        If IDMal1BindingSource.Current("IDMal1") Is DBNull.Value Then IDMaloobchodu = 0 Else IDMaloobchodu = IDMal1BindingSource.Current("IDMal1")
        Me.MaloobchodPredmetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        For Each kosik As DataRow In Me._MyDatabase_1DataSet.MaloobchodKosik.Rows
            PocetKusu = kosik("KsKosik")
            Me.MaloobchodPredmetTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodPredmet, kosik("NazevKosik").ToString, "Skladem")
            ' Select() gives a snapshot, so rows added inside the loop are not visited. Rows at
            ' another price are skipped, so only stock at the basket price is sold.
            For Each radek As DataRow In Me._MyDatabase_1DataSet.MaloobchodPredmet.Select()
                If PocetKusu <= 0 Then Exit For
                If radek("ProdejMalSPDH") <> kosik("ZaKsKosik") Then Continue For
                KusuProdejMal = radek("KusuMal")
                ' Example: a row of 10 pieces with 3 needed keeps 7 in stock, and a copy with a
                ' new ID and 3 pieces is marked sold, leaving PocetKusu at 0. A row with no more
                ' pieces than needed is marked sold whole, and PocetKusu drops by its count.
                If KusuProdejMal > PocetKusu Then
                    KusuSklademMal = KusuProdejMal - PocetKusu
                    PrepocitatRadekMal(radek, KusuSklademMal)
                    Dim prodano As DataRow = Me._MyDatabase_1DataSet.MaloobchodPredmet.NewRow()
                    ' ItemArray copies every value, including the original ID-Mal, which is
                    ' replaced before the copy is added to the table.
                    prodano.ItemArray = radek.ItemArray
                    IDMaloobchodu = IDMaloobchodu + 1
                    prodano("ID-Mal") = IDMaloobchodu
                    PrepocitatRadekMal(prodano, PocetKusu)
                    Me._MyDatabase_1DataSet.MaloobchodPredmet.Rows.Add(prodano)
                    radek = prodano
                    KusuProdejMal = PocetKusu
                End If
                radek("StavMal") = "Prodáno"
                radek("DatumProdejeMal") = PokladnaDatum
                radek("DokladMal") = DokladMalNastaveni.ToString
                radek("UctovalMal") = Uctuje
                PocetKusu = PocetKusu - KusuProdejMal
            Next
            ' Each line's changes are written before the next line's Fill reloads
            ' MaloobchodPredmet.
            Me.MaloobchodPredmetTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodPredmet)
        Next
    End Sub

    ''' <summary>
    ''' Per-piece values are multiplied by the new count; purchase and VAT totals are rounded to 2
    ''' decimals and the sale total with VAT to whole units. Math.Round rounds halves to even, so
    ''' 49.5 times 3, which is 148.5, becomes 148.
    ''' </summary>
    Sub PrepocitatRadekMal(ByVal radek As DataRow, ByVal kusu As Integer)
        radek("KusuMal") = kusu
        radek("NakupMalBezDPHc") = Math.Round(radek("NakupMalBezDPH") * kusu, 2)
        radek("NakupMalDPHc") = Math.Round(radek("NakupMalDPH") * kusu, 2)
        radek("NakupMalSDPHc") = Math.Round(radek("NakupMalSDPH") * kusu, 2)
        radek("ProdejMalBezDPHc") = Math.Round(radek("ProdejMalBezDPH") * kusu, 2)
        radek("ProdejMalDPHc") = Math.Round(radek("ProdejMalDPH") * kusu, 2)
        radek("ProdejMalSDPHc") = Math.Round(radek("ProdejMalSPDH") * kusu)
    End Sub

    ''' <summary>
    ''' The income of the sale (receipt number OPrijmovyNastaveni + 1), the new till balance and
    ''' the EET values of the sale.
    ''' </summary>
    Sub ZapsatPokladnuMal()
        ' The cash-desk ID follows the same last-ID-plus-one rule as the stock IDs.
        Me.IDPokladny1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDPokladny1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDPokladny1)
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then IDPokladny = 0 Else IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        IDPokladny = IDPokladny + 1
        ' The till balance grows by the basket total, for example 10000 plus 380 gives 10380.
        CastkaNaPokladne = CastkaNaPokladne + ZaplatitMal
        StavPokladna = "Vklad"

        Me.Pokladna1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.Pokladna1TableAdapter.Fill(Me._MyDatabase_1DataSet.Pokladna1)
        Pokladna1BindingSource.AddNew()
        Pokladna1BindingSource.MoveLast()
        Pokladna1BindingSource.Current("ID-Pokladny") = IDPokladny
        ' The amount and the balance are stored rounded to whole units.
        Pokladna1BindingSource.Current("CastkaPokladna") = Math.Round(ZaplatitMal)
        Pokladna1BindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        Pokladna1BindingSource.Current("TypPlatbyPokladna") = "Maloobchod"
        Pokladna1BindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        Pokladna1BindingSource.Current("CisloSmluvPokladna") = DokladMalNastaveni.ToString
        Pokladna1BindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        Pokladna1BindingSource.Current("PoznamkaPokladna") = "Prodej zboží"
        Pokladna1BindingSource.Current("UctovalPokladna") = Uctuje
        Pokladna1BindingSource.Current("StavPokladna") = StavPokladna
        Pokladna1BindingSource.EndEdit()
        Me.Pokladna1TableAdapter.Update(Me._MyDatabase_1DataSet.Pokladna1)

        ' The settings row receives the new balance and both raised counters, so the next sale
        ' continues from them.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.Current("MDokladNastaveni") = DokladMalNastaveni
        NastaveniBindingSource.EndEdit()
        Me.NastaveniTableAdapter.Update(Me._MyDatabase_1DataSet.Nastaveni)
        VyplnitPokladnu()

        ' Every other EET amount is reset to 0 so values from a previous sale cannot carry over.
        ' The whole rounded total goes into both celkova_castka and PDPH1.
        eet_class.ZDPH0 = 0 : eet_class.ZDPH1Public = 0 : eet_class.DPH1 = 0 : eet_class.ZDPH2 = 0 : eet_class.DPH2 = 0
        eet_class.ZDPH3 = 0 : eet_class.DPH3 = 0 : eet_class.PDPH2 = 0 : eet_class.PDPH3 = 0 : eet_class.CDPH = 0
        eet_class.urceno_cerpani = 0 : eet_class.cerpani_zauctovani = 0 : eet_class.prvni_zaslani = 1
        eet_class.celkova_castka = Math.Round(ZaplatitMal)
        eet_class.PDPH1 = Math.Round(ZaplatitMal)
        eet_class.CisloPoklD = CisloPDPokladna
        eet_class.id_pokladny = IDPokladny
        eet_class.datum_odelsani_off = ""
        eet_class.datum_odpovedi_off = ""
    End Sub

    ''' <summary>
    ''' Receipt of the goods sale; the services receipt shares PrintDocument2 (TiskSluzeb).
    ''' </summary>
    Private Sub PrintDocument2_TiskMal(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument2.PrintPage
        If TiskSluzeb = "ano" Then Exit Sub
        ' Company fields are read again for every printed page.
        HlavickaFirmny()
        Dim pismo As New Font("Arial", 9)
        Dim tucne As New Font("Arial", 9, FontStyle.Bold)
        ' Lines are placed 18 units apart down from the top margin, with 30-unit gaps between
        ' blocks.
        Dim x As Integer = PrintDocument2.DefaultPageSettings.Margins.Left
        Dim y As Integer = PrintDocument2.DefaultPageSettings.Margins.Top
        e.Graphics.DrawString(FyNazev, tucne, Brushes.Black, x, y)
        y = y + 18
        e.Graphics.DrawString(FyUlice & ", " & FyPsc & " " & FyMesto, pismo, Brushes.Black, x, y)
        y = y + 18
        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, pismo, Brushes.Black, x, y)
        y = y + 30
        e.Graphics.DrawString("Prodejní doklad číslo :  " & DokladMalNastaveni & "   (PPD " & CisloPDPokladna & ")", tucne, Brushes.Black, x, y)
        y = y + 18
        e.Graphics.DrawString("Datum : " & PokladnaDatum, pismo, Brushes.Black, x, y)
        y = y + 30
        ' Each basket row gets one line, such as 3 ks at 120 giving 360, with amounts in the
        ' current culture's currency format.
        For Each radek As DataRow In Me._MyDatabase_1DataSet.MaloobchodKosik.Rows
            e.Graphics.DrawString(radek("NazevKosik").ToString & "   " & radek("KsKosik").ToString & " ks x " & FormatCurrency(radek("ZaKsKosik")) & " = " & FormatCurrency(radek("CelkemKosik")), pismo, Brushes.Black, x, y)
            y = y + 18
        Next
        y = y + 12
        e.Graphics.DrawString("Celkem : " & FormatCurrency(ZaplatitMal), tucne, Brushes.Black, x, y)
        y = y + 30
        ' With EET on and no FIK, the PKP is drawn in a 350 by 250 rectangle so the long code
        ' wraps. Otherwise FIK and BKP go on two lines.
        If eet_class.eet = 1 Then
            If eet_class.fik = "" Then
                e.Graphics.DrawString("PKP : " & eet_class.pkp, pismo, Brushes.Black, New RectangleF(x, y, 350, 250))
            Else
                e.Graphics.DrawString("FIK : " & eet_class.fik, pismo, Brushes.Black, x, y)
                y = y + 18
                e.Graphics.DrawString("BKP : " & eet_class.bkp, pismo, Brushes.Black, x, y)
            End If
        End If
        ' The receipt always ends after this one page.
        e.HasMorePages = False
    End Sub

    Private Sub tlNahledMal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNahledMal.Click
        ' Disabling the window blocks the till while the list is open; enabling it again raises
        ' EnabledChanged, which reloads the goods when the flag is set.
        MaloobchodSoupis.Show()
        Me.Enabled = False
    End Sub

End Class
