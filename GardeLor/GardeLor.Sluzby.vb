Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    '###################################################
    '### SLUZBY - NAHRANI
    '###################################################
    Private Sub HlavniOkno_LoadSluzby(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NahrejSluzby()
    End Sub

    ''' <summary>
    ''' ProdejSluzeb (and the SluzbySklad opened from it) may have changed the service list.
    ''' </summary>
    Private Sub HlavniOkno_EnabledChangedSluzby(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Reloads only when the window comes back enabled and ZavritSluzby is "ano". The flag is
        ' cleared first, so later enable toggles do not reload again until something sets it once
        ' more.
        If Me.Enabled And ZavritSluzby = "ano" Then
            ZavritSluzby = "ne"
            NahrejSluzby()
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. The service list must be filled first because NahrejProduktySluzby reads
    ''' SluzbySoupis1BindingSource.Current. A failed fill only shows a message, and the products and
    ''' basket are still loaded afterwards.
    ''' </summary>
    Public Sub NahrejSluzby()
        Try
            ' Each table adapter gets a fresh SqlCeConnection to the same Data.sdf file before
            ' every Fill or Update in this class.
            Me.SluzbySoupis1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.SluzbySoupis1TableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbySoupis1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        NahrejProduktySluzby()
        NahrejKosikSluzeb()
    End Sub

    Public Sub NahrejProduktySluzby()
        ' With no service in the list, the product query runs with an empty name parameter.
        If SluzbySoupis1BindingSource.Count > 0 Then
            SluzbyNazev = SluzbySoupis1BindingSource.Current("Nazev").ToString
        Else
            SluzbyNazev = ""
        End If
        Try
            Me.SluzbySoupisTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' SluzbyNazev is passed as the query parameter, so SluzbySoupis holds only the
            ' products of the current service.
            Me.SluzbySoupisTableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbySoupis, SluzbyNazev)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejKosikSluzeb()
        Try
            Me.SluzbyKosikTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' SluzbyKosik holds the basket lines. SluzbyKosik1 is read below only for its
            ' CenaCelkem1 column, which is the basket total.
            Me.SluzbyKosikTableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbyKosik)
            Me.SluzbyKosik1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.SluzbyKosik1TableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbyKosik1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Basket total; an empty basket sums to NULL, which counts as 0.
        If SluzbyKosik1BindingSource.Count > 0 AndAlso Not SluzbyKosik1BindingSource.Current("CenaCelkem1") Is DBNull.Value Then
            ' ProdejSCelkem feeds the change calculation, the cash-book entry, the EET amounts and
            ' the printed total.
            ProdejSCelkem = SluzbyKosik1BindingSource.Current("CenaCelkem1")
        Else
            ProdejSCelkem = 0
        End If
    End Sub

    ''' <summary>
    ''' The service picked in ComboBox2 moves this binding source, so its products are loaded here.
    ''' </summary>
    Private Sub SluzbySoupis1BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SluzbySoupis1BindingSource.CurrentChanged
        NahrejProduktySluzby()
    End Sub

    '###################################################
    '### SLUZBY - KOSIK
    '###################################################
    Private Sub tlPridatDoKoseS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlPridatDoKoseS.Click
        ' Does nothing when the selected service has no products.
        If SluzbySoupisBindingSource.Count = 0 Then Exit Sub
        ZboziS = SluzbySoupisBindingSource.Current("Nazev").ToString
        PopisS = SluzbySoupisBindingSource.Current("Produkt").ToString
        ' A product without a price goes into the basket at 0.
        If SluzbySoupisBindingSource.Current("Cena za ks") Is DBNull.Value Then
            ProdejS = 0
        Else
            ProdejS = SluzbySoupisBindingSource.Current("Cena za ks")
        End If
        ' Every click adds a new line of one piece. Adding the same product twice gives two lines
        ' rather than one line of two.
        PocetKusu2 = 1
        Try
            SluzbyKosikBindingSource.AddNew()
            ' Mono leaves Position on the old row after AddNew; the new row is the last.
            SluzbyKosikBindingSource.MoveLast()
            SluzbyKosikBindingSource.Current("Nazev") = ZboziS
            SluzbyKosikBindingSource.Current("Popis") = PopisS
            SluzbyKosikBindingSource.Current("Kusu") = PocetKusu2
            SluzbyKosikBindingSource.Current("CenaZaks") = ProdejS
            SluzbyKosikBindingSource.Current("CenaCelkem") = ProdejS * PocetKusu2
            ' EndEdit commits the new row to the DataTable, and only then does Update insert it
            ' into the database.
            SluzbyKosikBindingSource.EndEdit()
            Me.SluzbyKosikTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.SluzbyKosikTableAdapter.Update(Me._MyDatabase_1DataSet.SluzbyKosik)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Reloading recomputes ProdejSCelkem. Any change amount shown before is now stale, so it
        ' is cleared.
        NahrejKosikSluzeb()
        tVratiSluzby.Text = ""
    End Sub

    Sub VysypatKosikSluzeb()
        ' Select() returns an array of the rows, so deleting them inside the loop does not disturb
        ' the iteration.
        For Each radek As DataRow In Me._MyDatabase_1DataSet.SluzbyKosik.Select()
            radek.Delete()
        Next
        Try
            Me.SluzbyKosikTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' Update sends a DELETE for each row marked deleted above, which leaves the stored
            ' basket empty.
            Me.SluzbyKosikTableAdapter.Update(Me._MyDatabase_1DataSet.SluzbyKosik)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        NahrejKosikSluzeb()
        tVratiSluzby.Text = ""
    End Sub

    Private Sub tlZrustSluzby_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlZrustSluzby.Click
        VysypatKosikSluzeb()
    End Sub

    ''' <summary>
    ''' The button's caption is the note handed over; "0" means paid exactly.
    ''' </summary>
    Private Sub tl50S_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles t0S.Click, tl50S.Click, tl100S.Click, tl200S.Click, tl500S.Click, tl1000S.Click, tl2000S.Click
        ' Val reads the number at the start of the late-bound button caption. Example: with a
        ' total of 320, the "500" button shows 180 and the "200" button shows -120. The "0" button
        ' always shows zero change.
        Dim bankovka As Double = Val(sender.Text)
        If bankovka = 0 Then
            tVratiSluzby.Text = FormatCurrency(0)
        Else
            tVratiSluzby.Text = FormatCurrency(bankovka - ProdejSCelkem)
        End If
    End Sub

    '###################################################
    '### SLUZBY - PRODEJ
    '###################################################
    Private Sub tlProdatSluzbu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlProdatSluzbu.Click
        ' Reloads the basket first, so the empty check and ProdejSCelkem reflect the stored basket
        ' and not stale form data.
        NahrejKosikSluzeb()
        If SluzbyKosikBindingSource.Count = 0 Then Exit Sub
        NahrejNastaveni()
        ' A sale is refused until the till balance exists in the settings row.
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Exit Sub
        End If
        CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        ' The last receipt number defaults to 0 and is incremented below. Example: a stored 41
        ' makes this sale 42, used for the Sluzby rows, the cash entry and the printout, and
        ' written back by ZapsatPokladnuSluzby.
        If NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then CisloPDPokladna = 0 Else CisloPDPokladna = NastaveniBindingSource.Current("OPrijmovyNastaveni")
        ' Without a stored clerk name, only a message is shown; the sale continues with whatever
        ' Uctuje already holds.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        CisloPDPokladna = CisloPDPokladna + 1
        DokladSl = CisloPDPokladna
        ' One timestamp is shared by all service rows, the cash entry and the receipt.
        KopieSDatumP = Now

        ' Order matters. ZapsatPokladnuSluzby sets the eet_class fields before MainEET is called,
        ' and printing comes after MainEET so the receipt can show its FIK or PKP.
        ZapsatSluzby()
        ZapsatPokladnuSluzby()
        eet_class.MainEET("Sluzby")

        If ChDokladSluzby.Checked Then
            ' PrintDocument2 is shared with another receipt, so this flag selects the services
            ' page in the PrintPage handler. It is reset right after Print returns.
            TiskSluzeb = "ano"
            pageNo = 0
            PrintDocument2.Print()
            TiskSluzeb = "ne"
        End If
        ' The basket is emptied only after writing and printing, because both read SluzbyKosik.
        VysypatKosikSluzeb()
    End Sub

    ''' <summary>
    ''' One Sluzby row per basket line, numbered after the highest stored ID-Sluzby.
    ''' </summary>
    Sub ZapsatSluzby()
        Me.Sluzby1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.Sluzby1TableAdapter.Fill(Me._MyDatabase_1DataSet.Sluzby1)
        ' MAX over the freshly filled table gives DBNull when there are no rows, so numbering
        ' starts at 1. Example: max 17 with three basket lines gives IDs 18, 19 and 20.
        Dim posledni As Object = Me._MyDatabase_1DataSet.Sluzby1.Compute("MAX([ID-Sluzby])", "")
        If posledni Is DBNull.Value Then IDSluzby = 0 Else IDSluzby = posledni
        For Each radek As DataRow In Me._MyDatabase_1DataSet.SluzbyKosik.Rows
            KopieSNazev = radek("Nazev").ToString
            KopieSPopis = radek("Popis").ToString
            KopieSKusu = radek("Kusu")
            KopieSCenaZaKs = radek("CenaZaks")
            KopieSCelkem = radek("CenaCelkem")
            IDSluzby = IDSluzby + 1
            Sluzby1BindingSource.AddNew()
            ' The new row is taken to be the last one before the current row's fields are filled.
            Sluzby1BindingSource.MoveLast()
            Sluzby1BindingSource.Current("ID-Sluzby") = IDSluzby
            Sluzby1BindingSource.Current("Nazev") = KopieSNazev
            Sluzby1BindingSource.Current("Produkt") = KopieSPopis
            Sluzby1BindingSource.Current("Datum prodeje") = KopieSDatumP
            Sluzby1BindingSource.Current("Kusu") = KopieSKusu
            Sluzby1BindingSource.Current("Cena za ks") = KopieSCenaZaKs
            Sluzby1BindingSource.Current("Cena celkem") = KopieSCelkem
            Sluzby1BindingSource.Current("Poznamka") = ""
            Sluzby1BindingSource.Current("DokladSluzby") = DokladSl
            Sluzby1BindingSource.EndEdit()
        Next
        ' A single Update inserts all rows added in the loop.
        Me.Sluzby1TableAdapter.Update(Me._MyDatabase_1DataSet.Sluzby1)
    End Sub

    ''' <summary>
    ''' The income of the sale (receipt number OPrijmovyNastaveni + 1), the new till balance and
    ''' the EET values of the sale.
    ''' </summary>
    Sub ZapsatPokladnuSluzby()
        Me.IDPokladny1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDPokladny1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDPokladny1)
        ' A DBNull value starts the cash-book IDs at 0, so the new entry gets ID 1.
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then IDPokladny = 0 Else IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        IDPokladny = IDPokladny + 1
        ' The running balance adds the unrounded total and is rounded only when stored. Example:
        ' 1000 + 249.6 is stored as 1250. Math.Round rounds halves to even, so 2.5 becomes 2.
        CastkaNaPokladne = CastkaNaPokladne + ProdejSCelkem
        StavPokladna = "Vklad"

        Me.Pokladna1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.Pokladna1TableAdapter.Fill(Me._MyDatabase_1DataSet.Pokladna1)
        Pokladna1BindingSource.AddNew()
        Pokladna1BindingSource.MoveLast()
        Pokladna1BindingSource.Current("ID-Pokladny") = IDPokladny
        Pokladna1BindingSource.Current("CastkaPokladna") = Math.Round(ProdejSCelkem)
        Pokladna1BindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        Pokladna1BindingSource.Current("TypPlatbyPokladna") = "Ostatní"
        Pokladna1BindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        Pokladna1BindingSource.Current("CisloSmluvPokladna") = ""
        Pokladna1BindingSource.Current("DatumZaplaceniPokladna") = KopieSDatumP
        Pokladna1BindingSource.Current("PoznamkaPokladna") = "Prodej služeb"
        Pokladna1BindingSource.Current("UctovalPokladna") = Uctuje
        Pokladna1BindingSource.Current("StavPokladna") = StavPokladna
        Pokladna1BindingSource.EndEdit()
        Me.Pokladna1TableAdapter.Update(Me._MyDatabase_1DataSet.Pokladna1)

        ' Storing the new balance and receipt number in the settings row is what lets the next
        ' sale continue from them.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
        Me.NastaveniTableAdapter.Update(Me._MyDatabase_1DataSet.Nastaveni)
        VyplnitPokladnu()

        ' Every EET tax field except PDPH1 is zeroed, so the whole rounded sale total is reported
        ' in PDPH1 and celkova_castka.
        eet_class.ZDPH0 = 0 : eet_class.ZDPH1Public = 0 : eet_class.DPH1 = 0 : eet_class.ZDPH2 = 0 : eet_class.DPH2 = 0
        eet_class.ZDPH3 = 0 : eet_class.DPH3 = 0 : eet_class.PDPH2 = 0 : eet_class.PDPH3 = 0 : eet_class.CDPH = 0
        eet_class.urceno_cerpani = 0 : eet_class.cerpani_zauctovani = 0 : eet_class.prvni_zaslani = 1
        eet_class.celkova_castka = Math.Round(ProdejSCelkem)
        eet_class.PDPH1 = Math.Round(ProdejSCelkem)
        eet_class.CisloPoklD = CisloPDPokladna
        eet_class.id_pokladny = IDPokladny
        ' Both offline date strings are set to empty.
        eet_class.datum_odelsani_off = ""
        eet_class.datum_odpovedi_off = ""
    End Sub

    ''' <summary>
    ''' Receipt of the services sale; PrintDocument2 prints the Maloobchod receipt otherwise.
    ''' </summary>
    Private Sub PrintDocument2_TiskSluzeb(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' PrintDocument2 also prints another receipt, so this handler draws nothing unless
        ' TiskSluzeb is "ano".
        If TiskSluzeb <> "ano" Then Exit Sub
        ' HlavickaFirmny runs before the Fy* company fields are drawn.
        HlavickaFirmny()
        Dim pismo As New Font("Arial", 9)
        Dim tucne As New Font("Arial", 9, FontStyle.Bold)
        ' Text starts at the page margins. y advances 18 per line and 30 after each block.
        Dim x As Integer = PrintDocument2.DefaultPageSettings.Margins.Left
        Dim y As Integer = PrintDocument2.DefaultPageSettings.Margins.Top
        e.Graphics.DrawString(FyNazev, tucne, Brushes.Black, x, y)
        y = y + 18
        e.Graphics.DrawString(FyUlice & ", " & FyPsc & " " & FyMesto, pismo, Brushes.Black, x, y)
        y = y + 18
        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, pismo, Brushes.Black, x, y)
        y = y + 30
        e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & DokladSl, tucne, Brushes.Black, x, y)
        y = y + 18
        e.Graphics.DrawString("Datum : " & KopieSDatumP, pismo, Brushes.Black, x, y)
        y = y + 30
        ' The basket is still full here, because tlProdatSluzbu_Click empties it only after
        ' printing.
        For Each radek As DataRow In Me._MyDatabase_1DataSet.SluzbyKosik.Rows
            e.Graphics.DrawString(radek("Nazev").ToString & " - " & radek("Popis").ToString & "   " & radek("Kusu").ToString & " ks x " & FormatCurrency(radek("CenaZaks")) & " = " & FormatCurrency(radek("CenaCelkem")), pismo, Brushes.Black, x, y)
            y = y + 18
        Next
        y = y + 12
        e.Graphics.DrawString("Celkem : " & FormatCurrency(ProdejSCelkem), tucne, Brushes.Black, x, y)
        y = y + 30
        If eet_class.eet = 1 Then
            ' With no FIK, the PKP is drawn inside a 350×250 rectangle so the long code wraps.
            ' Otherwise FIK and BKP go on two lines.
            If eet_class.fik = "" Then
                e.Graphics.DrawString("PKP : " & eet_class.pkp, pismo, Brushes.Black, New RectangleF(x, y, 350, 250))
            Else
                e.Graphics.DrawString("FIK : " & eet_class.fik, pismo, Brushes.Black, x, y)
                y = y + 18
                e.Graphics.DrawString("BKP : " & eet_class.bkp, pismo, Brushes.Black, x, y)
            End If
        End If
        ' The receipt is always a single page.
        e.HasMorePages = False
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        ProdejSluzeb.Show()
        ' The main window stays disabled while ProdejSluzeb is open. Re-enabling it fires
        ' EnabledChanged, which reloads services if ZavritSluzby is "ano".
        Me.Enabled = False
    End Sub

End Class
