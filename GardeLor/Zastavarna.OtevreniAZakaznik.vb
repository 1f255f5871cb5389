Imports System.Data.SqlServerCe

Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form

#Region "Nahrání dat"
    ''' <summary>
    ''' Loads the pawn contract form's data from the local SQL Server Compact database and drives
    ''' the form through a new, a stored or a copied contract. Each loader gives its table adapter a
    ''' new connection and shows any error in a message box instead of passing it on. On load,
    ''' settings and lookup tables come first, because later steps read their current rows. Then a
    ''' new contract is numbered, a stored one is loaded with its customer, or its first item is
    ''' copied into a fresh contract. Customer lookup, cancellation, notes and printing all act on
    ''' the item rows of Zastavarna2BindingSource.
    ''' </summary>
    Public Sub NahrejNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            NastaveniTableAdapter.Fill(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejInfoFy()
        Try
            InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            InfoFyTableAdapter.Fill(_MyDatabase_1DataSet.InfoFy)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejHodnoceni()
        Try
            HodnoceniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            HodnoceniTableAdapter.Fill(_MyDatabase_1DataSet.Hodnoceni)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejSkupiny()
        Try
            SkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            SkupinyTableAdapter.Fill(_MyDatabase_1DataSet.Skupiny)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills two term tables. DnuZastavyBindingSource reads DnuZastavy, and NovaPolozka takes the
    ''' default term from its first row.
    ''' </summary>
    Public Sub NahrejDny()
        Try
            DnuZastavyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            DnuZastavyTableAdapter.Fill(_MyDatabase_1DataSet.DnuZastavy)
            DnuZastavy1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            DnuZastavy1TableAdapter.Fill(_MyDatabase_1DataSet.DnuZastavy1)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' RC and Prijmeni are the filters; the item hints are loaded for the same RC.
    ''' </summary>
    Public Sub NahrejAdresar()
        Try
            AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            AdresarTableAdapter.Fill(_MyDatabase_1DataSet.Adresar, RC, Prijmeni)
            ZastavarnaPredmetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' The item and detail hints are filtered by RC alone, so they follow the customer and
            ' not the surname filter.
            ZastavarnaPredmetTableAdapter.Fill(_MyDatabase_1DataSet.ZastavarnaPredmet, RC)
            ZastavarnaDetailTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ZastavarnaDetailTableAdapter.Fill(_MyDatabase_1DataSet.ZastavarnaDetail, RC)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NacteniNastaveni()
        ' Each missing fee setting becomes 0, so a NULL column never reaches the arithmetic.
        ' OOstatniNastaveni is the one exception: a NULL shows a message and leaves Uctuje as it
        ' was. Uctuje is written into UctovalZastavrna of every new item row.
        If NastaveniBindingSource.Current("ZPoplatekNastaveni") Is DBNull.Value Then NastaveniMinimalniPoplatek = 0 Else NastaveniMinimalniPoplatek = NastaveniBindingSource.Current("ZPoplatekNastaveni")
        If NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") Is DBNull.Value Then NastaveniZlatoZlomky = 0 Else NastaveniZlatoZlomky = NastaveniBindingSource.Current("ZZlatoZlokyNastaveni")
        If NastaveniBindingSource.Current("ZZlatoMaxNastaveni") Is DBNull.Value Then NastaveniMaxZaZlato = 0 Else NastaveniMaxZaZlato = NastaveniBindingSource.Current("ZZlatoMaxNastaveni")
        If NastaveniBindingSource.Current("ZStribroNastaveni") Is DBNull.Value Then NastaveniZaStribro = 0 Else NastaveniZaStribro = NastaveniBindingSource.Current("ZStribroNastaveni")
        If NastaveniBindingSource.Current("ZZlatoNastaveni") Is DBNull.Value Then NastaveniZaZlato = 0 Else NastaveniZaZlato = NastaveniBindingSource.Current("ZZlatoNastaveni")
        If NastaveniBindingSource.Current("VZlatoProdejNastaveni") Is DBNull.Value Then NastaveniZlatoProdej = 0 Else NastaveniZlatoProdej = NastaveniBindingSource.Current("VZlatoProdejNastaveni")
        If NastaveniBindingSource.Current("VStribroProdejNastaveni") Is DBNull.Value Then NastaveniStribroVaP = 0 Else NastaveniStribroVaP = NastaveniBindingSource.Current("VStribroProdejNastaveni")
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
    End Sub
#End Region

#Region "Otevření a zavření"
    Private Sub Zastavarna_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters. NacteniNastaveni and NovaSmlouva read the current Nastaveni row, and
        ' NovaPolozka reads the first DnuZastavy row, so those tables must be filled before them.
        NahrejNastaveni()
        NacteniNastaveni()
        NahrejInfoFy()
        NahrejHodnoceni()
        NahrejSkupiny()
        NahrejDny()
        PromenneHodnoceni()
        If NovaZastava = "ano" Then
            ' With RC empty, the customer table starts filtered on an empty RC until one is typed
            ' into A3.
            RC = ""
            Prijmeni = "%"
            NahrejAdresar()
            NovaSmlouva()
        Else
            ' SmlouvaZastavarnaForm must already hold the contract number, because both loads
            ' filter on it.
            NahratZastavu()
            NahrejSoucet()
            ' The guard skips the customer load for a number with no stored items, where Current
            ' would have no row.
            If Zastavarna2BindingSource.Count > 0 Then
                NahrejZakaznikaSmlouvy(Zastavarna2BindingSource.Current("KodAdresareZastavarna"))
                SumHodnoceni()
            End If
            If KopieZastavy = "ano" Then
                ' The copy reads the first item into the Kopie fields, then clears the loaded rows
                ' from the in-memory table only. NovaSmlouva then adds a row under a new number,
                ' and ZapisKopii fills that row. The customer found above stays current, so the
                ' copy keeps the same customer.
                NactiKopii()
                _MyDatabase_1DataSet.Zastavarna2.Clear()
                NovaSmlouva()
                NahrejSoucet()
                ZapisKopii()
                ' Nothing of the copy is stored yet, so its totals are those of its one item.
                _MyDatabase_1DataSet.ZastavarnaSoucet.AddZastavarnaSoucetRow(ZastavenoZaZasVypocet, PoplatekZasVypocet, VracenoZasVypocet, SmlouvaZastavarnaForm)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The customer of a stored contract: all customers are loaded and the one with the contract's
    ''' KodAdresareZastavarna becomes current.
    ''' </summary>
    Public Sub NahrejZakaznikaSmlouvy(ByVal KodAdresare As Object)
        ' Both filters are set to "%" before the load, and Find then picks the contract's customer
        ' by ID.
        RC = "%"
        Prijmeni = "%"
        NahrejAdresar()
        AdresarBindingSource.Position = AdresarBindingSource.Find("ID-Adresar", KodAdresare)
        ' A NULL RC becomes an empty string. The two refills below reuse the connections that
        ' NahrejAdresar has just set.
        If AdresarBindingSource.Current("RCAdresar") Is DBNull.Value Then RC = "" Else RC = AdresarBindingSource.Current("RCAdresar")
        ZastavarnaPredmetTableAdapter.Fill(_MyDatabase_1DataSet.ZastavarnaPredmet, RC)
        ZastavarnaDetailTableAdapter.Fill(_MyDatabase_1DataSet.ZastavarnaDetail, RC)
    End Sub

    Public Sub NovaSmlouva()
        ' The new number is the stored ZSmlouvaNastaveni plus one, so 120 gives 121; NULL counts
        ' as 0 and gives 1. The value is held in both number fields and is not written back to the
        ' settings here.
        If NastaveniBindingSource.Current("ZSmlouvaNastaveni") Is DBNull.Value Then SmlouvaCisloZasDetail = 0 Else SmlouvaCisloZasDetail = NastaveniBindingSource.Current("ZSmlouvaNastaveni")
        SmlouvaCisloZasDetail = SmlouvaCisloZasDetail + 1
        SmlouvaZastavarnaForm = SmlouvaCisloZasDetail
        NahrejIDZastavarny()
        ' IDZastavarny starts from the value in IDZastavarna1. NovaPolozka adds one before each
        ' row, so a stored 57 gives the first new row ID 58.
        If IDZastavarna1BindingSource.Current("IDZastavarna1") Is DBNull.Value Then IDZastavarny = 0 Else IDZastavarny = IDZastavarna1BindingSource.Current("IDZastavarna1")
        DatumZastavyJe = Today
        ' With no customer loaded, IDAdresare is 0 until NajdiZakaznika sets it.
        If AdresarBindingSource.Count > 0 Then IDAdresare = AdresarBindingSource.Current("ID-Adresar") Else IDAdresare = 0
        NovaPolozka()
        A3.ReadOnly = False
        ' These boxes are unlocked together so the new contract's customer and item data can be
        ' typed.
        For Each t As TextBox In New TextBox() {A4, A5, A6, A7, A71, A72, A8, A9, A10, A12, txPredmet, txSkupina, txVyrobniCislo, txPrislusenstvi, txPoznamka, txPujceno, txDoporucenyProdej, txDny}
            t.ReadOnly = False
        Next
        LbPredmet.Enabled = True
        LbSkupina.Enabled = True
        LbDnyZastavy.Enabled = True
        TabControl1.Enabled = True
        ChVip.Enabled = True
        tlUlozit.Visible = True
        tlVymazatPolozku.Visible = True
        A3.Focus()
    End Sub

    ''' <summary>
    ''' A new item row of the open contract, with the header values and the shortest term.
    ''' </summary>
    Public Sub NovaPolozka()
        ' Pending edits on the previous row are committed first, so AddNew does not discard or mix
        ' them.
        Zastavarna2BindingSource.EndEdit()
        Dim r As DataRowView = Zastavarna2BindingSource.AddNew()
        ' Each call advances the shared counter, so the rows added in one session get 58, 59, 60
        ' and so on.
        IDZastavarny = IDZastavarny + 1
        r("ID-Zastavarna") = IDZastavarny
        r("SmlouvaZastavarna") = SmlouvaCisloZasDetail
        r("DatumZastavyZastavarna") = DatumZastavyJe
        r("StavZastavarna") = "Aktivní"
        r("UctovalZastavrna") = Uctuje
        r("ProdlouzeniZastavarna") = 0
        ' The VIP mark defaults to "ne" and is overwritten only by a non-NULL VIPAdresar of the
        ' current customer.
        r("VIPZastavarna") = "ne"
        If AdresarBindingSource.Count > 0 Then
            r("KodAdresareZastavarna") = AdresarBindingSource.Current("ID-Adresar")
            If AdresarBindingSource.Current("VIPAdresar") IsNot DBNull.Value Then r("VIPZastavarna") = AdresarBindingSource.Current("VIPAdresar")
        End If
        ' The term always comes from the first term row, whatever row is current. With no term
        ' rows the column stays NULL.
        If DnuZastavyBindingSource.Count > 0 Then r("DnuZastavarna") = CType(DnuZastavyBindingSource.Item(0), DataRowView)("Dnu")
        ' Val of the text form of NULL is 0, so a missing term makes the payout date equal the
        ' pawn date. A term of 30 days from today gives today plus 30.
        r("DatumVyplaceniZastavarna") = DatumZastavyJe.AddDays(Val(r("DnuZastavarna").ToString))
        Zastavarna2BindingSource.EndEdit()
        ' The new row is at the end, so moving there makes it the row the bound boxes edit.
        Zastavarna2BindingSource.Position = Zastavarna2BindingSource.Count - 1
        txSkupina.Text = ""
    End Sub

    Public Sub NactiKopii()
        Zastavarna2BindingSource.MoveFirst()
        ' Only the first item is copied. With no row, the Kopie fields keep whatever they held
        ' before.
        Dim r As DataRowView = Zastavarna2BindingSource.Current
        If r Is Nothing Then Exit Sub
        KopiePredmet = r("PredmetZastavarna").ToString
        KopieSeriove = r("SerioveCisloZastavarna").ToString
        KopiePrislusenstvi = r("PrislusenstviZastavarna").ToString
        KopiePoznamka = r("PoznamkaZastavarna").ToString
        KopieRyzost = r("RyzostZastavarna").ToString
        ' Val turns an empty or NULL numeric column into 0.
        KopieGramu = Val(r("GramuZastavarna").ToString)
        KopieKcZaG = Val(r("KcZaGramZastavarna").ToString)
        KopieZastavenoZa = Val(r("ZastavenoZaZastavarna").ToString)
        KopieProdej = Val(r("ProdejZastavarna").ToString)
        KopieKodSkupiny = Val(r("KodSkupinyZastavarna").ToString)
        KopieDnu = Val(r("DnuZastavarna").ToString)
        KopiePocetKovu = Val(r("PocetKovuZastavarna").ToString)
    End Sub

    Public Sub ZapisKopii()
        ' The copy is written onto the current row, which after NovaSmlouva is the newly added
        ' item.
        Zastavarna2BindingSource.Current("PredmetZastavarna") = KopiePredmet
        Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = KopieSeriove
        Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = KopiePrislusenstvi
        Zastavarna2BindingSource.Current("PoznamkaZastavarna") = KopiePoznamka
        Zastavarna2BindingSource.Current("RyzostZastavarna") = KopieRyzost
        Zastavarna2BindingSource.Current("GramuZastavarna") = KopieGramu
        Zastavarna2BindingSource.Current("KcZaGramZastavarna") = KopieKcZaG
        Zastavarna2BindingSource.Current("ZastavenoZaZastavarna") = KopieZastavenoZa
        Zastavarna2BindingSource.Current("ProdejZastavarna") = KopieProdej
        Zastavarna2BindingSource.Current("KodSkupinyZastavarna") = KopieKodSkupiny
        Zastavarna2BindingSource.Current("DnuZastavarna") = KopieDnu
        Zastavarna2BindingSource.Current("PocetKovuZastavarna") = KopiePocetKovu
        ' Committing and resetting the bindings makes the bound boxes show the copied values
        ' before the fee is recomputed.
        Zastavarna2BindingSource.EndEdit()
        Zastavarna2BindingSource.ResetBindings(False)
        ZmenaPoziceZastavarny = ""
        ObnovitPolozku()
        VypocetPoplatku()
    End Sub

    Private Sub Zastavarna_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Applies the reason chosen in Zruseni (MaloobchodSoupis does the same).
        If ProvestZruseni = "ano" Then
            ' The flag is cleared first, so a later activation does not cancel the contract again.
            ProvestZruseni = "ne"
            For i As Integer = 0 To Zastavarna2BindingSource.Count - 1
                ' ZapsatPoznamku works on the current row, so each row is made current before it
                ' is marked cancelled and noted. The contract is saved once, after all rows are
                ' done.
                Zastavarna2BindingSource.Position = i
                Zastavarna2BindingSource.Current("StavZastavarna") = "Zrušeno"
                Zastavarna2BindingSource.Current("DatumZruseniZastavarna") = Now
                ZapsatPoznamku(ZruseniZbozi)
            Next
            UlozitSmlouvuZastavarny()
        End If
    End Sub

    Private Sub Zastavarna_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono validates every bound box on close; an empty number box would keep the window open.
        e.Cancel = False
        ' The close resets the flags that choose the load path, so the next opening starts from
        ' their "ne" values.
        Timer1.Stop()
        HlavniOkno.TopMost = False
        HlavniOkno.Enabled = True
        NovaZastava = "ne"
        NahledZastavy = "ne"
        KopieZastavy = "ne"
        ZavriZastavarnu = "ano"
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
    End Sub
#End Region

#Region "Zákazník"
    Private Sub A3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.GotFocus
        ' Selecting the whole RC on focus lets a new number replace the old one as it is typed.
        A3.SelectionStart = 0
        A3.SelectionLength = A3.Text.Length
    End Sub

    Private Sub A3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A3.KeyPress
        ' Enter starts the lookup only while the box is editable. Handled stops the key from
        ' reaching the box.
        If e.KeyChar = ChrW(Keys.Return) And A3.ReadOnly = False Then
            NajdiZakaznika()
            e.Handled = True
        End If
    End Sub

    Private Sub A3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.LostFocus
        ' The lookup runs on leaving only when the text differs from the RC already loaded, so
        ' leaving after Enter does not search again.
        If A3.ReadOnly = False And A3.Text.Trim <> "" And A3.Text.Trim <> RC Then NajdiZakaznika()
    End Sub

    Private Sub A3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.TextChanged
    End Sub

    ''' <summary>
    ''' Finds the customer by the typed RC; an unknown RC starts a new Adresar row. An empty RC is
    ''' refused.
    ''' </summary>
    Public Sub NajdiZakaznika()
        Dim rcText As String = A3.Text.Trim
        If rcText = "" Then
            MessageBox.Show("Není rodné číslo")
            A3.Focus()
            Exit Sub
        End If
        Zastavarna2BindingSource.EndEdit()
        RC = rcText
        Prijmeni = "%"
        NahrejAdresar()
        ' An unknown RC gets a new customer row. Its ID is the stored IDAdresar1 plus one (NULL
        ' counts as 0), and the new row is made current.
        If AdresarBindingSource.Count = 0 Then
            Dim r As DataRowView = AdresarBindingSource.AddNew()
            NahrejIDAdresare()
            If IDAdresar1BindingSource.Current("IDAdresar1") Is DBNull.Value Then IDAdresare = 0 Else IDAdresare = IDAdresar1BindingSource.Current("IDAdresar1")
            IDAdresare = IDAdresare + 1
            r("ID-Adresar") = IDAdresare
            r("RCAdresar") = rcText
            r("DatumAdresar") = Now
            r("VIPAdresar") = "ne"
            r("PocetSmluvAdresar") = 0
            If NastaveniBindingSource.Current("OOPVydalNastaveni") IsNot DBNull.Value Then r("OPVydalAdresar") = NastaveniBindingSource.Current("OOPVydalNastaveni")
            AdresarBindingSource.EndEdit()
            AdresarBindingSource.Position = 0
        Else
            IDAdresare = AdresarBindingSource.Current("ID-Adresar")
            ' A customer already on file has their rating summed.
            SumHodnoceni()
        End If
        NacteniPromenneVIP()
        ' Every item of the contract gets the customer's ID and VIP mark. The loop leaves the last
        ' item current.
        For i As Integer = 0 To Zastavarna2BindingSource.Count - 1
            Zastavarna2BindingSource.Position = i
            Zastavarna2BindingSource.Current("KodAdresareZastavarna") = IDAdresare
            Zastavarna2BindingSource.Current("VIPZastavarna") = AdresarBindingSource.Current("VIPAdresar")
        Next
        Zastavarna2BindingSource.EndEdit()
        A4.Focus()
    End Sub

    Private Sub ChVip_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChVip.SelectedIndexChanged
        ' Focused limits this to changes made by the user. A change made through data binding does
        ' not write back or recompute the fee.
        If ChVip.Focused And AdresarBindingSource.Count > 0 And Zastavarna2BindingSource.Count > 0 Then
            AdresarBindingSource.Current("VIPAdresar") = ChVip.Text
            AdresarBindingSource.EndEdit()
            Zastavarna2BindingSource.Current("VIPZastavarna") = ChVip.Text
            VypocetPoplatku()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Blinks the rating panel of TrackBar1's value, as in Adresar.
        Timer1.Interval = 200
        ' The blinking stops after 50 ticks of 200 ms, about ten seconds. Each tick switches the
        ' panel between a dark and a bright red.
        If bod = 50 Then
            Timer1.Stop()
        Else
            bod = bod + 1
            If bodAno = "ano" Then bodAno = "ne" Else bodAno = "ano"
            Dim panely() As Panel = {P1, P2, P3, P4, P5, P6, P7}
            ' A TrackBar value outside the seven panels is skipped instead of indexing past the
            ' array.
            If TrackBar1.Value >= 0 And TrackBar1.Value < panely.Length Then
                If bodAno = "ano" Then panely(TrackBar1.Value).BackColor = Color.FromArgb(40, 0, 0) Else panely(TrackBar1.Value).BackColor = Color.FromArgb(161, 0, 0)
            End If
        End If
    End Sub
#End Region

#Region "Poznámka, zrušení, hledání"
    ''' <summary>
    ''' Puts the text in front of the stored second note and keeps the first 500 characters.
    ''' </summary>
    Public Sub ZapsatPoznamku(ByVal text As String)
        Dim puvodni As String = Zastavarna2BindingSource.Current("Poznamka2Zastavarna").ToString
        ' A new note goes in front of the old one, so "B" added to "A" gives "B, A". Past 500
        ' characters the oldest text is cut off.
        If puvodni <> "" Then text = text & ", " & puvodni
        If text.Length > 500 Then text = text.Substring(0, 500)
        Zastavarna2BindingSource.Current("Poznamka2Zastavarna") = text
        Zastavarna2BindingSource.EndEdit()
    End Sub

    Private Sub tlVlozitPozn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlVlozitPozn.Click
        If Zastavarna2BindingSource.Count = 0 Then Exit Sub
        tPoznamka2.ReadOnly = False
        tUlozit.Visible = True
        tPoznamka2.Focus()
    End Sub

    Private Sub tUlozit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUlozit.Click
        Dim text As String = tPoznamka2.Text
        ' Unlike ZapsatPoznamku, this overwrites the note on every item with the same text, then
        ' restores the row the user was on before saving.
        If text.Length > 500 Then text = text.Substring(0, 500)
        Dim pozice As Integer = Zastavarna2BindingSource.Position
        For i As Integer = 0 To Zastavarna2BindingSource.Count - 1
            Zastavarna2BindingSource.Position = i
            Zastavarna2BindingSource.Current("Poznamka2Zastavarna") = text
        Next
        Zastavarna2BindingSource.Position = pozice
        UlozitSmlouvuZastavarny()
        tPoznamka2.ReadOnly = True
        tUlozit.Visible = False
    End Sub

    Private Sub tlZrusitSml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlZrusitSml.Click
        If Zastavarna2BindingSource.Count = 0 Then Exit Sub
        Dim stavSml As String = Zastavarna2BindingSource.Current("StavZastavarna").ToString
        ' A cancelled or ended contract cannot be cancelled again. Zastavarna_Activated cancels
        ' only if ProvestZruseni is "ano" when this form is next activated.
        If stavSml = "Zrušeno" Or stavSml.StartsWith("Ukončené") Then
            MessageBox.Show("Smlouvu nelze zrušit.", "Upozornění")
            Exit Sub
        End If
        ProvestZruseni = "ne"
        Dim f As New Zruseni
        f.Show()
    End Sub

    Private Sub webSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webSearch.Click
        ' The settings text is joined directly with the item name and started through the shell. A
        ' failure only shows its message.
        If NastaveniBindingSource.Current("OInternet1") Is DBNull.Value Then Exit Sub
        Try
            Process.Start(NastaveniBindingSource.Current("OInternet1") & txPredmet.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Tisk"
    Private Sub tlTiskSmlouvy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlTiskSmlouvy.Click
        SubTiskSklad02()
    End Sub

    ''' <summary>
    ''' Page setup, column positions and fonts, then the contract twice, as in Vraceni's SubTiskSklad02.
    ''' </summary>
    Sub SubTiskSklad02()
        ' A fresh PageSettings each time keeps earlier choices from carrying over. Cancelling the
        ' dialog prints nothing.
        PrintDocument1.DefaultPageSettings = New Printing.PageSettings
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
        PageSetupDialog1.AllowOrientation = False
        If PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            NastavitSloupce(PrintDocument1)
            ' pageNo is reset because each PrintPage call adds one to it. Two Print calls give two
            ' copies of the contract.
            pageNo = 0
            Zastavarna2BindingSource.MoveFirst()
            PrintDocument1.Print()
            PrintDocument1.Print()
        End If
    End Sub

    Sub SubTiskSklad03()
        PrintDocument2.DefaultPageSettings = New Printing.PageSettings
        PageSetupDialog2.PageSettings = PrintDocument2.DefaultPageSettings
        PageSetupDialog2.AllowOrientation = False
        If PageSetupDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument2.DefaultPageSettings = PageSetupDialog2.PageSettings
            NastavitSloupce(PrintDocument2)
            pageNo = 0
            PrintDocument2.Print()
        End If
    End Sub

    Sub NastavitSloupce(ByVal doc As System.Drawing.Printing.PrintDocument)
        tableFont = New Font("Arial", 9)
        TitleFont = New Font("Arial", 9, FontStyle.Bold)
        TitleFont01 = New Font("Arial", 8)
        TitleFont02 = New Font("Arial", 10)
        TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
        With doc.DefaultPageSettings
            ' The page units are hundredths of an inch. Each column offset is added to the one
            ' before, so a left margin of 100 gives x1 120, x2 220, x3 270, x7 490, x8 575 and x11
            ' 830.
            pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
            pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            x1 = .Margins.Left + 20
        End With
        x2 = x1 + 100
        x3 = x2 + 50
        x4 = x3 + 40
        x5 = x4 + 60
        x6 = x5 + 60
        x7 = x6 + 60
        x8 = x7 + 85
        x9 = x8 + 85
        x10 = x9 + 80
        x11 = x10 + 90
    End Sub

    ''' <summary>
    ''' Expense voucher for the loan paid out (one copy; the layout of Vraceni's voucher).
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        pageNo = pageNo + 1
        HlavickaFirmny()
        ZakaznikAdresar()
        ' Drawing starts 40 units below the top margin, and each line moves y down by a fixed
        ' step.
        y = PrintDocument2.DefaultPageSettings.Margins.Top + 40
        ' HlavickaFirmny and ZakaznikAdresar run before any drawing. The firm and client fields
        ' used below are read after them.
        e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y)
        y = y + 45
        e.Graphics.DrawString("K L I E N T: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("V Ě Ř I T E L: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        y = y + 25
        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(adr & ", " & adr2, tableFont, Brushes.Black, x1 + 65, y)
        e.Graphics.DrawString(FyUlice & ", " & FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)
        y = y + 25
        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)
        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x7, y)
        y = y + 40
        e.Graphics.DrawString("Datum : " & Now, tableFont, Brushes.Black, x7, y)
        y = y + 30
        ' slovy is emptied before castkaSlovy runs and is read right after it. The amount is
        ' rounded to whole crowns first. Math.Round rounds halves to even, so 1250.5 gives 1250
        ' and 1251.5 gives 1252.
        slovy = ""
        cisloCastky = Math.Round(PohybNaPokladne).ToString
        castkaSlovy()
        e.Graphics.DrawString("Částka slovy: " & slovy & koruny, TitleFont01, Brushes.Black, x1, y)
        y = y + 17
        e.Graphics.DrawString("Účel platby: Smlouva o zápujčce číslo  " & CisloSmlouvyPokladna, TitleFont01, Brushes.Black, x1, y)
        y = y + 30
        e.Graphics.DrawString("Částka celkem: " & FormatCurrency(PohybNaPokladne), TitleFont, Brushes.Black, x8, y)
        y = y + 80
        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x2, y)
        ' The voucher always fits one page.
        e.HasMorePages = False
    End Sub
#End Region

End Class
