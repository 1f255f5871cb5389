Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class VaP
    Inherits System.Windows.Forms.Form

#Region "Nahrání"
    ''' <summary>
    ''' Sets the shared conStr1 field to a fixed connection string and returns it. Only the assigned
    ''' text decides the result. VaP_Load calls it so conStr1 is filled before any connection is
    ''' built from it.
    ''' </summary>
    Public Function SpojeniCon(ByVal conStr As String) As String
        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD;Persist Security Info=True"
        Return conStr1
    End Function

    ''' <summary>
    ''' Opens the shared connection and returns a reader over the Nastaveni table. The connection
    ''' stays open after return, so the caller owns the reader. The caller must read and close it.
    ''' With no As clause the declared return type is Object.
    ''' </summary>
    Public Function NahrejNastaveni_02()
        Dim dr As SqlCeDataReader
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)
        dr = command.ExecuteReader()
        Return dr
    End Function

    Public Sub NahrejIDVaP()
        ' Each loader gives its adapter a new connection to the same database file before Fill, so
        ' every table is read from that file whatever the designer connection held.
        IDVaP1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
        IDVaP1TableAdapter.Fill(_MyDatabase_1DataSet.IDVaP1)
        ' Reads whatever row is current after Fill. A DBNull there becomes 0, so IDVaP is always
        ' numeric afterwards.
        If IDVaP1BindingSource.Current("IDVaP1") Is DBNull.Value Then IDVaP = 0 Else IDVaP = IDVaP1BindingSource.Current("IDVaP1")
    End Sub

    Public Sub NahrejIDPokladny()
        IDPokladny1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
        IDPokladny1TableAdapter.Fill(_MyDatabase_1DataSet.IDPokladny1)
    End Sub

    Public Sub NahrejIDAdresare()
        IDAdresar1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
        IDAdresar1TableAdapter.Fill(_MyDatabase_1DataSet.IDAdresar1)
    End Sub

    Public Sub NahratVaP()
        Try
            VaP2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            ' SmlouvaVaPForm and DokladVaPForm are passed as the query parameters of Fill. An
            ' error is only shown, so the caller carries on with whatever the table holds.
            VaP2TableAdapter.Fill(_MyDatabase_1DataSet.VaP2, SmlouvaVaPForm, DokladVaPForm)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejSoucet()
        Try
            VaPSoucetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            VaPSoucetTableAdapter.Fill(_MyDatabase_1DataSet.VaPSoucet, SmlouvaVaPForm, DokladVaPForm)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub PromenneAdresare()
        ' Must run before NahrejAdresar, NahrejPredmet and NahrejPredmetDetail. Those pass RC, and
        ' NahrejAdresar also passes Prijmeni, as query parameters. VaP_Load and A3_LostFocus both
        ' keep this order.
        RC = RCVaPForm
        Prijmeni = "%"
    End Sub

    Public Sub NahrejAdresar()
        Try
            AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            AdresarTableAdapter.Fill(_MyDatabase_1DataSet.Adresar, RC, Prijmeni)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejPredmet()
        Try
            VaPPredmetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            VaPPredmetTableAdapter.Fill(_MyDatabase_1DataSet.VaPPredmet, RC)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejPredmetDetail()
        Try
            VaPDetailTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            VaPDetailTableAdapter.Fill(_MyDatabase_1DataSet.VaPDetail, RC)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejSkupiny()
        Try
            SkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            SkupinyTableAdapter.Fill(_MyDatabase_1DataSet.Skupiny)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            NastaveniTableAdapter.Fill(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejInfoFy()
        Try
            InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            InfoFyTableAdapter.Fill(_MyDatabase_1DataSet.InfoFy)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NacteniNastaveni()
        ' Needs NahrejNastaveni to have filled the table first. A null column leaves its shared
        ' field at the value it already had.
        Dim n = NastaveniBindingSource.Current
        If Not n("ZZlatoNastaveni") Is DBNull.Value Then NastaveniZaZlato = n("ZZlatoNastaveni")
        If Not n("ZZlatoMaxNastaveni") Is DBNull.Value Then NastaveniMaxZaZlato = n("ZZlatoMaxNastaveni")
        If Not n("ZZlatoZlokyNastaveni") Is DBNull.Value Then NastaveniZlatoZlomky = n("ZZlatoZlokyNastaveni")
        If Not n("ZStribroNastaveni") Is DBNull.Value Then NastaveniZaStribro = n("ZStribroNastaveni")
        If Not n("VZlatoProdejNastaveni") Is DBNull.Value Then NastaveniZlatoProdej = n("VZlatoProdejNastaveni")
        If Not n("VZlatoVykupNastaveni") Is DBNull.Value Then NastaveniZlatoVaP = n("VZlatoVykupNastaveni")
        If Not n("VStribroProdejNastaveni") Is DBNull.Value Then NastaveniStribroVaP = n("VStribroProdejNastaveni")
        ' The next contract number is the stored one plus one, e.g. stored 41 gives 42. A null
        ' gives 1, so the first contract is number 1.
        If n("VSmlouvaNastaveni") Is DBNull.Value Then SmlouvaCisloVaPDetail = 1 Else SmlouvaCisloVaPDetail = n("VSmlouvaNastaveni") + 1
        ' The document number is taken as stored, without adding one, and a null gives 0.
        If n("VDokladNastaveni") Is DBNull.Value Then DokladCisloVaPDetail = 0 Else DokladCisloVaPDetail = n("VDokladNastaveni")
    End Sub
#End Region

#Region "Uložení"
    Public Sub UlozitSmlouvuVaP()
        ' Validate runs first so the focused control's pending value reaches its binding before
        ' EndEdit commits the row. Update then writes the added, changed and deleted rows of VaP2.
        If Validate() Then
            Try
                VaP2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
                VaP2BindingSource.EndEdit()
                VaP2TableAdapter.Update(Me._MyDatabase_1DataSet.VaP2)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                ' On any save error the user is told and the form closes, so no half-saved state
                ' stays on screen.
                Me.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike the contract and address saves, a failure here only shows a message, so
    ''' PokladnaZauctovaniPD goes on to save the cash row and print.
    ''' </summary>
    Public Sub UlozitNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            NastaveniBindingSource.EndEdit()
            NastaveniTableAdapter.Update(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub

    Public Sub UlozitAdresar()
        If Validate() Then
            Try
                AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
                AdresarBindingSource.EndEdit()
                AdresarTableAdapter.Update(Me._MyDatabase_1DataSet.Adresar)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    Public Sub UlozitPokladnu()
        Try
            PokladnaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            PokladnaBindingSource.EndEdit()
            PokladnaTableAdapter.Update(Me._MyDatabase_1DataSet.Pokladna)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení pokladny.")
        End Try
    End Sub

    Sub NovyZaznam()
        Try
            ' EndEdit commits the row being edited before AddNew. MoveLast then makes the new row
            ' current, so later writes through Current land on it.
            VaP2BindingSource.EndEdit()
            VaP2BindingSource.AddNew()
            VaP2BindingSource.MoveLast()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub NovyZaznamPokl()
        Try
            ' Same sequence as NovyZaznam for the cash table. PokladnaZauctovaniPD relies on
            ' Current being the fresh row right after this call.
            Me.PokladnaBindingSource.EndEdit()
            Me.PokladnaBindingSource.AddNew()
            Me.PokladnaBindingSource.MoveLast()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub VyplnitNullPromenne()
        ' Zeroes or empties every shared calculation and detail field, so values from a previous
        ' item cannot carry into the next one.
        GramuVaPVypocet = 0 : KcZaGramVaPVypocet = 0 : NakupVaPVypocet = 0 : RabatVaPVypocet = 0
        ProdejVaPVypocet = 0 : DoporucenyVaPVypocet = 0 : PocetKsKovuVaPVypocet = 0
        PredmetVaPDetail = "" : SerioveCisloVaPDetail = "" : PrislusenstviVaPDetail = "" : PoznamkaVaPDetail = ""
        Poznamka2VaPDetail = "" : SkupinyVaPDetail = "" : RyzostVaPDetail = "" : KodSkupinyVaPDetail = 0
        GramuVaPDetail = 0 : KcZaGramVaPDetail = 0 : NakupVaPDetail = 0 : PoplatekVaPDetail = 0
        ProdejVaPDetail = 0 : DoporucenyVaPDetail = 0 : PocetKsKovuVaPDetail = 0
    End Sub

    Sub VyplnitNull()
        ' Expects Current to be a freshly added VaP2 row. It stamps the contract number, date and
        ' state from the shared fields, sets the listed numeric columns to 0 and sets the text
        ' columns to "".
        Dim r = VaP2BindingSource.Current
        r("SmlouvaVaP") = SmlouvaCisloVaPDetail
        r("DatumVykupuVaP") = DatumZastavyJe
        r("StavVaP") = StavVaPDetail
        For Each sl As String In {"NakupVaP", "RabatVaP", "ProdejVaP", "DoporucenyVaP", "GramuVaP", "KcZaGramVaP", "PocetKovuVaP"}
            r(sl) = 0
        Next
        For Each sl As String In {"PredmetVaP", "PoznamkaVaP", "Poznamka2VaP", "PrislusenstviVaP", "SerioveCisloVaP"}
            r(sl) = ""
        Next
    End Sub

    Public Sub databaze()
        ' dPr is a running counter shared across calls, and each call numbers the current row with
        ' its next value.
        dPr = dPr + 1
        pPr = CStr(dPr)
        Dim r = VaP2BindingSource.Current
        ' The item name is always appended, with " ; " only between entries. For example, "prsten"
        ' then "řetízek" gives "1. prsten ; 2. řetízek".
        PrZastPre = PrZastPre & If(PrZastPre = "", "", " ; ") & pPr & ". " & r("PredmetVaP").ToString
        ' The accessory, serial-number and note lists take an entry only when that column is
        ' non-empty. Their numbers can therefore skip: a serial only on item 2 gives "2. X".
        If r("PrislusenstviVaP").ToString <> "" Then PrPrisPre = PrPrisPre & If(PrPrisPre = "", "", " ; ") & pPr & ". " & r("PrislusenstviVaP").ToString
        If r("SerioveCisloVaP").ToString <> "" Then PrSerCPre = PrSerCPre & If(PrSerCPre = "", "", " ; ") & pPr & ". " & r("SerioveCisloVaP").ToString
        If r("PoznamkaVaP").ToString <> "" Then PrPozn = PrPozn & If(PrPozn = "", "", " ; ") & pPr & ". " & r("PoznamkaVaP").ToString
    End Sub
#End Region

#Region "Pokladna - příjem z prodeje"
    Public Sub PokladnaZauctovaniPD()
        ' Posting stops before any change when the cash balance setting was never entered.
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Exit Sub
        End If
        ' The current balance, the last receipt number and the sale total are read from settings
        ' and from VaPSoucet. Callers must refresh VaPSoucet with NahrejSoucet beforehand, as
        ' tlProdat_Click does.
        CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        If NastaveniBindingSource.Current("OPrijmovyNastaveni") Is DBNull.Value Then CisloPDPokladna = 0 Else CisloPDPokladna = NastaveniBindingSource.Current("OPrijmovyNastaveni")
        If VaPSoucetBindingSource.Current("ProdejVaP3") Is DBNull.Value Then PohybNaPokladne = 0 Else PohybNaPokladne = VaPSoucetBindingSource.Current("ProdejVaP3")
        SmlouvaCisloVaPDetail = VaP2BindingSource.Current("SmlouvaVaP")

        NahrejIDPokladny()
        ' The new cash ID is the current value plus one. A DBNull gives 0, so the first record
        ' gets ID 1.
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then IDPokladny = 0 Else IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        ' Worked case: balance 10000 and sale total 2500.4 give 12500.4. This is stored further
        ' down as Math.Round, i.e. 12500. Math.Round rounds halves to even, so 2500.5 becomes
        ' 2500.
        CastkaNaPokladne = CastkaNaPokladne + PohybNaPokladne
        CisloSmlouvyPokladna = SmlouvaCisloVaPDetail
        StavPokladna = "Vklad"
        ' When the user setting is null, only a message appears. Posting continues with whatever
        ' Uctuje already held.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")

        ' NovyZaznamPokl makes the new row current, so every Current assignment below fills that
        ' row. EndEdit then commits it before the save.
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "VaP"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = CisloSmlouvyPokladna
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = Now
        PokladnaBindingSource.Current("PoznamkaPokladna") = ""
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna
        PokladnaBindingSource.EndEdit()

        ' Every eet_class field used here is reset on each call, so totals from an earlier posting
        ' cannot carry over. Only the amount, the receipt number and the cash ID are then set.
        eet_class.ZDPH0 = 0 : eet_class.ZDPH1Public = 0 : eet_class.DPH1 = 0 : eet_class.ZDPH2 = 0 : eet_class.DPH2 = 0
        eet_class.ZDPH3 = 0 : eet_class.DPH3 = 0 : eet_class.PDPH2 = 0 : eet_class.PDPH3 = 0 : eet_class.CDPH = 0
        eet_class.urceno_cerpani = 0 : eet_class.cerpani_zauctovani = 0 : eet_class.prvni_zaslani = 1
        eet_class.celkova_castka = Math.Round(PohybNaPokladne)
        eet_class.PDPH1 = Math.Round(PohybNaPokladne)
        eet_class.CisloPoklD = CisloPDPokladna
        eet_class.id_pokladny = IDPokladny
        eet_class.datum_odelsani_off = ""
        eet_class.datum_odpovedi_off = ""

        ' The new balance and receipt number go back to the settings row. Then settings are saved,
        ' the cash row is saved, MainEET runs and the receipt prints, in that order. Each save
        ' catches its own error, so one failing does not stop the next.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
        UlozitNastaveni()
        UlozitPokladnu()
        eet_class.MainEET("VaP")
        TiskDokladu(PrintDocument2, PageSetupDialog2)
    End Sub

    Sub TiskDokladu(ByVal dokument As PrintDocument, ByVal nastaveni As PageSetupDialog)
        ' The dialog starts from the document's current page settings, and orientation cannot be
        ' changed.
        nastaveni.PageSettings = dokument.DefaultPageSettings
        nastaveni.AllowOrientation = False
        ' Nothing is printed when the dialog is cancelled.
        If nastaveni.ShowDialog() = DialogResult.OK Then
            dokument.DefaultPageSettings = nastaveni.PageSettings
            ' Old fonts are disposed before new ones are made, so repeated printing does not keep
            ' earlier font handles alive.
            If tableFont IsNot Nothing Then tableFont.Dispose()
            If TitleFont IsNot Nothing Then TitleFont.Dispose()
            If TitleFont01 IsNot Nothing Then TitleFont01.Dispose()
            If TitleFont02 IsNot Nothing Then TitleFont02.Dispose()
            If TitleFont03 IsNot Nothing Then TitleFont03.Dispose()
            tableFont = New Font("Arial", 9)
            TitleFont = New Font("Arial", 9, FontStyle.Bold)
            TitleFont01 = New Font("Arial", 8)
            TitleFont02 = New Font("Arial", 10)
            TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
            With dokument.DefaultPageSettings
                ' Column positions are cumulative from the left margin. With a left margin of 100:
                ' x1=120, x2=220, x3=270, x4=310, x5=370, x6=430, x7=490, x8=575, x9=660, x10=740,
                ' x11=830.
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                x1 = .Margins.Left + 20
            End With
            x2 = x1 + 100 : x3 = x2 + 50 : x4 = x3 + 40 : x5 = x4 + 60 : x6 = x5 + 60
            x7 = x6 + 60 : x8 = x7 + 85 : x9 = x8 + 85 : x10 = x9 + 80 : x11 = x10 + 90
            ' pageNo is reset so each print run starts counting pages from zero. Print then raises
            ' the document's PrintPage events, which draw with these fonts and positions.
            pageNo = 0
            dokument.Print()
        End If
    End Sub
#End Region

#Region "Otevření a zavření"
    ''' <summary>Mono writes a bound box back to its row only on Validating, not on EndEdit as .NET does; the item boxes are set from code (calculation, new item), so their bindings write at once.</summary>
    Sub VazbyIhned(ByVal c As Control)
        ' Only bindings to VaP2BindingSource are changed. Address fields keep their default update
        ' mode. VaP_Load calls this once for the whole form, so each binding gets one Parse
        ' handler.
        For Each b As Binding In c.DataBindings
            If b.DataSource Is VaP2BindingSource Then
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                AddHandler b.Parse, AddressOf PrazdnyText
            End If
        Next
        ' Recursion reaches boxes nested inside tab pages and panels, not only those placed
        ' directly on the form.
        For Each d As Control In c.Controls
            VazbyIhned(d)
        Next
    End Sub

    ''' <summary>An empty box gives DBNull to a number or date column (as .NET does with formatting on).</summary>
    Sub PrazdnyText(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' For example, "" typed into a box bound to a decimal or date column becomes DBNull. ""
        ' into a string column stays "".
        If TypeOf e.Value Is String AndAlso e.Value = "" AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    Private Sub VaP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Binding modes are set first, before any data loads. Settings are loaded before
        ' NacteniNastaveni reads them.
        VazbyIhned(Me)
        SpojeniCon(conStr1)
        NahrejNastaveni()
        NacteniNastaveni()
        NahrejSkupiny()
        NahrejInfoFy()
        NahrejIDVaP()
        NahrejIDPokladny()
        PromenneAdresare()
        ' A new contract and a sale without purchase both start with an empty customer, state
        ' Skladem, the current date and one new item.
        If NovaVaP = "ano" Or ProdejVaPBezN = "ano" Then
            RCVaPForm = ""
            StavVaPDetail = "Skladem"
            DatumZastavyJe = Now
            IDAdresare = 0
            PridatPolozkuNaSmlouvu()
            For Each t As TextBox In {txPredmet, txSkupina, txVykup, txVratit, txPrislusenstvi, txPoznamka, txVyrobniCislo}
                t.ReadOnly = False
            Next
            LbPredmet.Enabled = True
            LbSkupina.Enabled = True
            TabControl1.Enabled = True
            tlVymazatPolozku.Visible = True
            ' For a sale without purchase only its own button appears, and the customer boxes stay
            ' read-only. A normal new contract unlocks them and starts in A3.
            If ProdejVaPBezN = "ano" Then
                tlProdetBezNakupu.Visible = True
            Else
                For Each t As TextBox In {A3, A4, A5, A6, A7, A71, A72, A8, A9, A10, A11, A12}
                    t.ReadOnly = False
                Next
                tlUlozit.Visible = True
                A3.Focus()
            End If
        Else
            ' An existing contract is loaded with its rows, its totals and its customer. Then the
            ' first row is selected.
            NahratVaP()
            NahrejSoucet()
            NahrejAdresar()
            VaP2BindingSource.MoveFirst()
            VaP2DataGridView.Enabled = True
            If ProdejVaP = "ano" Then
                txVratit.ReadOnly = False
                tlProdat.Visible = True
                tlPrecenit.Visible = True
            End If
            If ReklamaceVaP = "ano" Then tlReklamace.Visible = True
            ' Called directly so the group text, detail and fineness reflect the first row even
            ' when no position change event is raised.
            VaP2BindingSource_PositionChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub VaP_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The flag is cleared first, so a later activation does not cancel the rows again.
        If ProvestZruseni = "ano" Then
            ProvestZruseni = "ne"
            Dim prodano As Boolean = False
            For Each r As DataRowView In VaP2BindingSource.List
                ' Whether any row was sold is recorded before its state is overwritten. This
                ' decides the cash reversal below.
                If r("StavVaP").ToString.StartsWith("Prodáno") Then prodano = True
                ' A state ending in "ze zastavárny" keeps that suffix in its cancelled form. Any
                ' other state becomes "Zrušeno".
                r("StavVaP") = If(r("StavVaP").ToString.EndsWith("ze zastavárny"), "Zrušeno ze zastavárny", "Zrušeno")
                r("DatumZruseniVaP") = Now
                ' ZruseniZbozi is put before any existing note. For example, "A" with existing "B"
                ' gives "A, B", cut to at most 500 characters.
                PridanaPoznakaVaP2 = (ZruseniZbozi & If(r("Poznamka2VaP").ToString = "", "", ", " & r("Poznamka2VaP").ToString))
                If PridanaPoznakaVaP2.Length > 500 Then PridanaPoznakaVaP2 = PridanaPoznakaVaP2.Substring(0, 500)
                r("Poznamka2VaP") = PridanaPoznakaVaP2
                r.EndEdit()
            Next
            UlozitSmlouvuVaP()
            ' The cash reversal runs only when a sold row was cancelled and eet_class.zrusenyVaP
            ' is 1. NahrejSoucet first refreshes the totals it reads.
            If prodano And eet_class.zrusenyVaP = 1 Then
                NahrejSoucet()
                PokladnaZauctovaniVD()
            End If
        End If
    End Sub

    Private Sub VaP_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every mode flag is reset, so the next opening of the form starts in a clean mode. The
        ' main window is then re-enabled.
        NovaVaP = "ne"
        NahledVaP = "ne"
        ProdejVaP = "ne"
        ProdejVaPBezN = "ne"
        ReklamaceVaP = "ne"
        ZavriVaP = "ano"
        ProvestZruseni = "ne"
        HlavniOkno.TopMost = False
        HlavniOkno.Enabled = True
    End Sub
#End Region

#Region "Zákazník"
    Private Sub A3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.GotFocus
        If A3.ReadOnly = False Then A3.SelectAll()
    End Sub

    Private Sub A3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A3.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A4.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.LostFocus
        ' Leaves when the box is read-only, empty or unchanged, so the lookup runs once per new
        ' value rather than on every focus change.
        If A3.ReadOnly Or A3.Text = "" Or A3.Text = RCVaPForm Then Exit Sub
        RCVaPForm = A3.Text
        PromenneAdresare()
        NahrejAdresar()
        ' A known customer supplies their ID and past items. Otherwise a new address row is added
        ' with the next ID, e.g. 57 becomes 58, and the entered value and the current date.
        If AdresarBindingSource.Count > 0 Then
            IDAdresare = AdresarBindingSource.Current("ID-Adresar")
            NahrejPredmet()
            NahrejPredmetDetail()
        Else
            AdresarBindingSource.AddNew()
            NahrejIDAdresare()
            If IDAdresar1BindingSource.Current("IDAdresar1") Is DBNull.Value Then IDAdresare = 0 Else IDAdresare = IDAdresar1BindingSource.Current("IDAdresar1")
            IDAdresare = IDAdresare + 1
            AdresarBindingSource.Current("ID-Adresar") = IDAdresare
            AdresarBindingSource.Current("RCAdresar") = RCVaPForm
            AdresarBindingSource.Current("DatumAdresar") = Now
            AdresarBindingSource.EndEdit()
        End If
        ' Links the current item row to the found or new customer.
        VaP2BindingSource.Current("KodAdresareVaP") = IDAdresare
    End Sub

    Private Sub A3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A3.TextChanged
    End Sub
#End Region

#Region "Položky"
    Private Sub CheckedListBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckedListBox5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPrislusenstvi.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub CheckedListBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBox5.SelectedIndexChanged
    End Sub

    Private Sub VaP2BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VaP2BindingSource.CurrentChanged
    End Sub

    Private Sub VaP2BindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VaP2BindingSource.PositionChanged
        ' Leaves on an empty list or a null group code, so Current is never read from nothing.
        If VaP2BindingSource.Count = 0 Then Exit Sub
        If VaP2BindingSource.Current("KodSkupinyVaP") Is DBNull.Value Then Exit Sub
        Dim skupina As String = ""
        ' Codes are compared as text across the whole group list. If codes repeat, the last match
        ' wins; no match leaves the box empty.
        For Each s As DataRowView In SkupinyBindingSource.List
            If s("ID-Skupin").ToString = VaP2BindingSource.Current("KodSkupinyVaP").ToString Then skupina = s("Skupiny")
        Next
        txSkupina.Text = skupina
        SkupinyVaPDetail = skupina
        OtevriDetailZastavrny()
        ' A null fineness clears the selection with index -1 instead of keeping the previous row's
        ' choice.
        If VaP2BindingSource.Current("RyzostVaP") Is DBNull.Value Then RyzostZlato.SelectedIndex = -1 Else RyzostZlato.SelectedItem = VaP2BindingSource.Current("RyzostVaP")
    End Sub

    Private Sub tlVymazatPolozku_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVymazatPolozku.Click
        If VaP2BindingSource.Count = 0 Then Exit Sub
        If MessageBox.Show("Přejete si vymazat položku?", "Upozornění", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            VaP2BindingSource.RemoveCurrent()
            ' Removing the last item adds a fresh one, so the contract always keeps at least one
            ' row before it is recalculated.
            If VaP2BindingSource.Count = 0 Then PridatPolozkuNaSmlouvu()
            PrepocetSmlouvy()
        End If
    End Sub

    Private Sub webSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles webSearch.Click
        If NastaveniBindingSource.Current("OInternet1") Is DBNull.Value Then Exit Sub
        ' The setting is used as a prefix with the item text appended directly. The result is
        ' handed to the shell to open.
        Process.Start(NastaveniBindingSource.Current("OInternet1") & txPredmet.Text)
    End Sub
#End Region

#Region "Poznámka a zrušení"
    Private Sub tlVlozitPozn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVlozitPozn.Click
        tPoznamka2.ReadOnly = False
        tUlozit.Visible = True
        tPoznamka2.Focus()
    End Sub

    Private Sub tUlozit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tUlozit.Click
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        ' Replaces the whole second note with the typed text plus the user and date. It does not
        ' append to the old note, and it is cut to 500 characters.
        PridanaPoznakaVaP2 = tPoznamka2.Text.Trim & " (" & Uctuje & " " & Now.ToShortDateString & ")"
        If PridanaPoznakaVaP2.Length > 500 Then PridanaPoznakaVaP2 = PridanaPoznakaVaP2.Substring(0, 500)
        VaP2BindingSource.Current("Poznamka2VaP") = PridanaPoznakaVaP2
        VaP2BindingSource.EndEdit()
        UlozitSmlouvuVaP()
        tPoznamka2.ReadOnly = True
        tUlozit.Visible = False
    End Sub

    Private Sub tlZrusitSml_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlZrusitSml.Click
        If VaP2BindingSource.Count = 0 Then Exit Sub
        ' An already cancelled contract only gets a warning. Otherwise the cancelling form opens
        ' on top.
        If VaP2BindingSource.Current("StavVaP").ToString.StartsWith("Zrušeno") Then
            MessageBox.Show("Smlouva již je zrušená.", "Upozornění")
        Else
            Dim SB As New Zruseni
            SB.Show()
            SB.Enabled = True
            SB.TopMost = True
        End If
    End Sub
#End Region

#Region "Prodej a reklamace"
    Private Sub tlProdat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlProdat.Click
        ' EndEdit first, so a price just typed is checked. Every row must be in stock with a
        ' positive price, and the first failure stops before anything changes.
        VaP2BindingSource.EndEdit()
        For Each r As DataRowView In VaP2BindingSource.List
            If Not r("StavVaP").ToString.StartsWith("Skladem") Then
                MessageBox.Show("Zboží není skladem.", "Upozornění")
                Exit Sub
            End If
            If r("ProdejVaP") Is DBNull.Value OrElse r("ProdejVaP") <= 0 Then
                MessageBox.Show("Nezadali jste prodejní cenu.", "Upozornění")
                txVratit.Focus()
                Exit Sub
            End If
        Next
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        For Each r As DataRowView In VaP2BindingSource.List
            ' The states keep the "ze zastavárny" suffix, as on cancellation. After saving, the
            ' totals are reloaded so PokladnaZauctovaniPD posts the saved sale.
            r("StavVaP") = If(r("StavVaP").ToString.EndsWith("ze zastavárny"), "Prodáno ze zastavárny", "Prodáno")
            r("DatumProdejeVaP") = Now
            r("UctovalVaP") = Uctuje
            r.EndEdit()
        Next
        UlozitSmlouvuVaP()
        NahrejSoucet()
        NahrejInfoFy()
        PokladnaZauctovaniPD()
        Close()
    End Sub

    Private Sub tlPrecenit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlPrecenit.Click
        If VaP2BindingSource.Count = 0 Then Exit Sub
        ' InputBox starts with the old price. Cancel returns "", which Val turns into 0, so the
        ' repricing stops there as for a non-positive or unchanged price.
        StaraCena = Val(VaP2BindingSource.Current("ProdejVaP").ToString)
        NovaCena = Val(InputBox("Zadejte novou prodejní částku.", "Přecenění", StaraCena))
        If NovaCena <= 0 Or NovaCena = StaraCena Then Exit Sub
        ' For example, 1500 changed to 1200 writes "Přeceněno z 1500 na 1200 (date)" before any
        ' existing note, cut to 500 characters.
        PoznZmenaCeny = "Přeceněno z " & StaraCena & " na " & NovaCena & " (" & Now.ToShortDateString & ")" & If(VaP2BindingSource.Current("Poznamka2VaP").ToString = "", "", ", " & VaP2BindingSource.Current("Poznamka2VaP").ToString)
        If PoznZmenaCeny.Length > 500 Then PoznZmenaCeny = PoznZmenaCeny.Substring(0, 500)
        VaP2BindingSource.Current("ProdejVaP") = NovaCena
        VaP2BindingSource.Current("Poznamka2VaP") = PoznZmenaCeny
        VaP2BindingSource.EndEdit()
        UlozitSmlouvuVaP()
        NahrejSoucet()
    End Sub

    Private Sub tlReklamace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlReklamace.Click
        ' A complaint needs every row sold. The first row that is not sold stops it before any
        ' question is asked.
        For Each r As DataRowView In VaP2BindingSource.List
            If Not r("StavVaP").ToString.StartsWith("Prodáno") Then
                MessageBox.Show("Reklamovat lze jen prodané zboží.", "Upozornění")
                Exit Sub
            End If
        Next
        ' Answers go into shared fields, and a cancelled box gives "".
        JmenoRekl = InputBox("Jméno a příjmení reklamujícího:", "Reklamace")
        AdresaRekl = InputBox("Adresa reklamujícího:", "Reklamace")
        TelefonRekl = InputBox("Telefon reklamujícího:", "Reklamace")
        PoznamkaRekl = InputBox("Důvod reklamace:", "Reklamace")
        For Each r As DataRowView In VaP2BindingSource.List
            r("StavVaP") = If(r("StavVaP").ToString.EndsWith("ze zastavárny"), "V reklamační lhůtě ze zastavárny", "V reklamační lhůtě")
            r("DatumReklamaceVaP") = Now
            r.EndEdit()
        Next
        UlozitSmlouvuVaP()
        My.Forms.Nahravani.Show()
        My.Forms.Nahravani.pracuji.Value = 50
        ' The cash reversal runs before the two documents are printed. Each document gets its own
        ' page setup dialog, then the form closes.
        PokladnaZauctovaniVD()
        TiskDokladu(PrintDocument3, PageSetupDialog3)
        TiskDokladu(PrintDocument2, PageSetupDialog2)
        Close()
    End Sub
#End Region

End Class
