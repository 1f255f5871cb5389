Imports System.Data.SqlServerCe

Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settings are loaded and checked first, then the contract, sum, day, company and customer
    ''' tables. The fills read SmlouvaZastavarnaForm and RCZastavarnaForm, so those must be set
    ''' above. If the main window has no rows, both keep whatever values they held before.
    ''' </summary>
    Private Sub Vraceni2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The contract comes from the row selected in the main window, as in ZastavarnaUkPr.
        If HlavniOkno.ZastavarnaBindingSource.Count > 0 Then
            SmlouvaZastavarnaForm = HlavniOkno.ZastavarnaBindingSource.Current("SmlouvaZastavarna")
            RCZastavarnaForm = HlavniOkno.ZastavarnaBindingSource.Current("RCAdresar")
        End If
        ' NacteniNastaveni reads the current Nastaveni row, so this fill must come first. Its Exit
        ' Sub only leaves NacteniNastaveni, so the loads below still run after a failed check.
        NahrejNastaveni()
        NacteniNastaveni()
        NahratSmlouvu()
        NahrejSoucet()
        NahrejDny()
        NahratInfoFy()
        NahrejAdresar()
        NacistPromenneZastavy()
        ' ZapisPromenne2a measures days up to DatumProdlouzeniJe, so this must be set before the
        ' picker change triggers a recalculation.
        DatumProdlouzeniJe = Today
        ' DateTimePicker1_ValueChanged loads the contract and computes the term and fee up to today.
        DateTimePicker1.Value = Today
        ChUkonceni.CheckState = CheckState.Checked
        ProvestPrepocetZaplaceni()
    End Sub

    ''' <summary>
    ''' Every close, including the Me.Close calls in the checks, passes through here and gives
    ''' control back to the main window.
    ''' </summary>
    Private Sub Vraceni2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        HlavniOkno.TopMost = False
        HlavniOkno.Enabled = True
    End Sub

    Private Sub tlNovaZastava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlNovaZastava.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The fee is the pledged total times a percentage. ProcentaPo is added only when days past due
    ''' were charged, so VypocetDnuC must run first. For example, 10000 pledged at 20 % plus 5 %
    ''' gives 2500. A minimum fee of 3000 raises that to 3000, so 13000 is to be returned.
    ''' Math.Round here rounds halves to the even number.
    ''' </summary>
    Public Sub ProvedPrepocetSmlouvy()
        ' The Count test comes first because an empty source has no Current row to index. OrElse
        ' skips the lookup in that case.
        If ZastavarnaSoucetBindingSource.Count = 0 OrElse ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then
            CelkemZastaveno = 0
        Else
            CelkemZastaveno = ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1")
        End If
        If UctovanoDnuPo > 0 Then
            CelkemPolplatek = Math.Round(CelkemZastaveno * ((ProcentaDo + ProcentaPo) / 100))
        Else
            CelkemPolplatek = Math.Round(CelkemZastaveno * (ProcentaDo / 100))
        End If
        ' The minimum fee from settings is a floor for the computed fee.
        If NastaveniMinimalniPoplatek > CelkemPolplatek Then
            CelkemPolplatek = NastaveniMinimalniPoplatek
        End If
        CelkemVratit = CelkemZastaveno + CelkemPolplatek
    End Sub

    Public Sub ZapisCelkemNaSmlouve()
        tCenaZastavni.Text = FormatCurrency(CelkemZastaveno)
        tCenaPoplatek.Text = FormatCurrency(CelkemPolplatek)
        tCenaCelkem.Text = FormatCurrency(CelkemVratit)
    End Sub

    ''' <summary>
    ''' Unlike SubTiskSklad02, the columns x1 to x11 are rebuilt from the left margin each time, so
    ''' repeated calls give the same positions.
    ''' </summary>
    Sub SubTiskSklad03()
        ' PrintDocument2 (the cash voucher) twin of SubTiskSklad02.
        PrintDocument2.DefaultPageSettings = New Printing.PageSettings
        PageSetupDialog2.PageSettings = PrintDocument2.DefaultPageSettings
        PageSetupDialog2.AllowOrientation = False
        If PageSetupDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument2.DefaultPageSettings = PageSetupDialog2.PageSettings
            tableFont = New Font("Arial", 9)
            TitleFont = New Font("Arial", 9, FontStyle.Bold)
            TitleFont01 = New Font("Arial", 8)
            TitleFont02 = New Font("Arial", 10)
            TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
            x1 = PrintDocument2.DefaultPageSettings.Margins.Left + 20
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
            pageNo = 0
            PrintDocument2.Print()
        End If
    End Sub

    ''' <summary>
    ''' The balance and the last voucher number are read from settings, the new cash row is filled,
    ''' and both values are written back. Rows change only in the dataset until UlozitPokladnu and
    ''' UlozitNastaveni run.
    ''' </summary>
    Public Sub PokladnaZauctovaniMinus()
        ' Payout of the new contract: a negative "Výběr" record under the next expense voucher number.
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            Me.Close()
            Exit Sub
        End If
        CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        ' A missing last number counts as 0, so the first voucher gets number 1.
        If NastaveniBindingSource.Current("OVydajovyNastaveni") Is DBNull.Value Then CisloPDPokladna = 0 Else CisloPDPokladna = NastaveniBindingSource.Current("OVydajovyNastaveni")
        ' The highest cash ID is refilled just before use, so the new ID is that value plus one.
        NahrejIDPokladny()
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        ' The shared amount is negated in place, so callers pass a positive payout. For example,
        ' 8000 out of a balance of 50000 leaves -8000 and 42000.
        PohybNaPokladne = PohybNaPokladne * -1
        CastkaNaPokladne = CastkaNaPokladne + PohybNaPokladne
        StavPokladna = "Výběr"
        PoznamkaPokladna = "Smlouva o zápujčce č.:" & SmlouvaCisloZasDetail
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Zastavárna"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = SmlouvaCisloZasDetail
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = Now
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna
        ' If the operator is missing, only a message is shown, and Uctuje keeps its earlier value.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then MessageBox.Show("Znova se přihlašte do programu.") Else Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna
        PokladnaBindingSource.EndEdit()
        ' Storing the new balance and voucher number lets the next call continue from them.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OVydajovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
    End Sub

    Public Sub UlozitSmlouvuZastavarny()
        ' When validation of the active control fails, nothing is committed or written.
        If Validate() Then
            Try
                Zastavarna2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                Zastavarna2BindingSource.EndEdit()
                Zastavarna2TableAdapter.Update(Me._MyDatabase_1DataSet.Zastavarna2)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    Public Sub NovyZaznam()
        ' EndEdit commits the pending row before AddNew. MoveLast keeps Current on the new row, so
        ' the callers' Current(...) writes land there.
        Zastavarna2BindingSource.EndEdit()
        Zastavarna2BindingSource.AddNew()
        Zastavarna2BindingSource.MoveLast()
    End Sub

    Public Sub NovyZaznamPokl()
        PokladnaBindingSource.EndEdit()
        PokladnaBindingSource.AddNew()
        PokladnaBindingSource.MoveLast()
    End Sub

    Public Sub UlozitPokladnu()
        Try
            PokladnaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            PokladnaBindingSource.EndEdit()
            PokladnaTableAdapter.Update(Me._MyDatabase_1DataSet.Pokladna)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení pokladny.")
        End Try
    End Sub

    Public Sub NahratVaP()
        Try
            VaP3TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            VaP3TableAdapter.Fill(Me._MyDatabase_1DataSet.VaP3, SmlouvaVaPForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub UlozitSmlouvuVaP()
        Try
            VaP3TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            VaP3BindingSource.EndEdit()
            VaP3TableAdapter.Update(Me._MyDatabase_1DataSet.VaP3)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A null column yields the literal text "Nothing", not an empty string, so that text appears
    ''' in the header fields.
    ''' </summary>
    Private Function UdajFy(ByVal sloupec As String) As String
        If InfoFyBindingSource.Current(sloupec) Is DBNull.Value Then Return "Nothing"
        Return InfoFyBindingSource.Current(sloupec)
    End Function

    ''' <summary>
    ''' InfoFy must already be filled with a current row, as Vraceni2_Load does through
    ''' NahratInfoFy.
    ''' </summary>
    Public Sub HlavickaFirmny()
        FyNazev = UdajFy("Nazev") : FyUlice = UdajFy("Ulice") : FyMesto = UdajFy("Mesto") : FyPsc = UdajFy("PSC")
        FyIco = UdajFy("ICO") : FyDic = UdajFy("DIC") : FyEmail = UdajFy("Email") : FyTelefon = UdajFy("Telefon")
        FyWeb = UdajFy("Web") : FyBanka = UdajFy("Banka") : FyUcet = UdajFy("Ucet") : FyKodBanky = UdajFy("KodBanky")
        FySpisovaZnacka = UdajFy("SpisovaZnacka") : FyPobocka = UdajFy("Pobocka") : FyUliceP = UdajFy("UliceP")
        FyMestoP = UdajFy("MestoP") : FyPSCP = UdajFy("PSCP") : FyICP = UdajFy("ICP") : FySidlo = UdajFy("Sidlo")
    End Sub

    ''' <summary>
    ''' With no matching customer, the name and address fields keep their earlier values. The name
    ''' is built as surname then first name, and adr2 as "city, postcode".
    ''' </summary>
    Public Sub ZakaznikAdresar()
        ' Form-local: the customer comes from this form's AdresarBindingSource.
        If AdresarBindingSource.Count = 0 Then Exit Sub
        Jm = AdresarBindingSource.Current("PrijmeniAdresar").ToString & " " & AdresarBindingSource.Current("JmenoAdresar").ToString
        cOP = AdresarBindingSource.Current("OPAdresar").ToString
        OPV = AdresarBindingSource.Current("OPVydalAdresar").ToString
        adr = AdresarBindingSource.Current("UliceAdresar").ToString
        adr2 = AdresarBindingSource.Current("MestoAdresar").ToString & ", " & AdresarBindingSource.Current("PSCAdresar").ToString
    End Sub

    Public Sub PokladnaZauctovani2()
        NacisNastaveniPokladny()
        ' The setting fields are not written when the flag set by the read above reports missing
        ' cash settings.
        If PokladnaNastaveniChybi Then Exit Sub
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveni()
    End Sub
    ''' <summary>
    ''' Like the other saves, this uses a new connection and reports failure only with a message.
    ''' </summary>
    Public Sub UlozitNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            NastaveniBindingSource.EndEdit()
            NastaveniTableAdapter.Update(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub
End Class
