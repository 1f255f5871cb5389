Imports System.Data.SqlServerCe

Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    Private Sub HlavniOkno_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Settings load first because login writes the clerk name into the current settings row.
        ' Permissions load before the login dialog. The pawn checks, filter resets and EET timer
        ' run only after login returns.
        NahrejNastaveni()
        NahrejInfoFy()
        NahrejSkupiny()
        NahrejOpravneni()
        ToolStripDatum.Text = FormatDateTime(Now, DateFormat.ShortDate)
        PrihlaseniUzivatele()
        PropadZastav()
        PrevodPropadlychDoVaP()
        ' The filter-reset click handlers are called directly with Nothing arguments to set the
        ' initial views.
        ZasVamazFiltr_Click(Nothing, Nothing)
        VaPVamazFiltr_Click(Nothing, Nothing)
        KomiseVamazFiltr_Click(Nothing, Nothing)
        TimerEET.Start()
    End Sub

    ''' <summary>
    ''' Login dialog; three wrong attempts leave the window locked until the program is restarted.
    ''' </summary>
    Public Sub PrihlaseniUzivatele()
        For pokus As Integer = 1 To 3
            Dim f As New Prihlaseni
            ' Cancelling the dialog ends the loop at once, and a successful login ends it too.
            If f.ShowDialog() <> DialogResult.OK Then Exit Sub
            If Prihlasit(f.tJmeno.Text, f.tHeslo.Text) Then Exit Sub
            MessageBox.Show("Špatné jméno nebo heslo.")
        Next
    End Sub

    Public Function Prihlasit(ByVal jmeno As String, ByVal heslo As String) As Boolean
        ' Permissions are reloaded on every attempt. The first row whose name and password both
        ' match wins.
        NahrejOpravneni()
        For Each radek As DataRow In Me._MyDatabase_1DataSet.Opravneni.Rows
            If radek("Jmeno").ToString = jmeno And radek("Heslo").ToString = heslo Then
                ' Any open attendance is closed while Uctuje still holds the previous clerk, so
                ' that clerk's row gets the end time.
                If PocatekDochazkyJe <> Nothing Then UkoncitDochazku()
                Opravneni = radek("Opravneni").ToString
                Uctuje = jmeno
                ' Stored in the settings row because a services sale reads the clerk from
                ' OOstatniNastaveni.
                NastaveniBindingSource.Current("OOstatniNastaveni") = jmeno
                NastaveniBindingSource.EndEdit()
                Me.NastaveniTableAdapter.Update(Me._MyDatabase_1DataSet.Nastaveni)
                ToolStripJmeno.Text = jmeno
                Menu1.Enabled = True
                MenuAdresar.Enabled = True
                MenuPokladna.Enabled = True
                TabForm.Enabled = True
                ' Only the "Admin" permission enables the settings menu.
                MenuNastaveni.Enabled = (Opravneni = "Admin")
                ' Called after Uctuje is set, so the new attendance row carries the new clerk's
                ' name.
                ZahajitDochazku()
                Return True
            End If
        Next
        Return False
    End Function

    Public Sub ZahajitDochazku()
        Me.DochazkaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.DochazkaTableAdapter.Fill(Me._MyDatabase_1DataSet.Dochazka)
        PocatekDochazkyJe = Now
        Dim radek As DataRow = Me._MyDatabase_1DataSet.Dochazka.NewRow
        radek("Jmeno") = Uctuje
        ' Konec is left empty, and that empty Konec is how UkoncitDochazku finds the open row.
        radek("Zacatek") = PocatekDochazkyJe
        Me._MyDatabase_1DataSet.Dochazka.Rows.Add(radek)
        Me.DochazkaTableAdapter.Update(Me._MyDatabase_1DataSet.Dochazka)
    End Sub

    ''' <summary>
    ''' Ends the clerk's open attendance row (the last one without Konec).
    ''' </summary>
    Public Sub UkoncitDochazku()
        Me.DochazkaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.DochazkaTableAdapter.Fill(Me._MyDatabase_1DataSet.Dochazka)
        KonecDochazkyJe = Now
        ' Hours are rounded to two decimals. Example: 8 h 20 min gives 8.33.
        HodinDochazkyJe = Math.Round((KonecDochazkyJe - PocatekDochazkyJe).TotalHours, 2)
        ' Searches from the end, so only the newest open row of this clerk is closed.
        For i As Integer = Me._MyDatabase_1DataSet.Dochazka.Rows.Count - 1 To 0 Step -1
            Dim radek As DataRow = Me._MyDatabase_1DataSet.Dochazka.Rows(i)
            If radek("Jmeno").ToString = Uctuje And radek("Konec") Is DBNull.Value Then
                radek("Konec") = KonecDochazkyJe
                radek("Hodin") = HodinDochazkyJe
                Exit For
            End If
        Next
        Me.DochazkaTableAdapter.Update(Me._MyDatabase_1DataSet.Dochazka)
        ' Resetting the start time stops FormClosing or the next login from closing the same
        ' attendance again.
        PocatekDochazkyJe = Nothing
    End Sub

    Private Sub HlavniOkno_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The EET timer stops first. A failure while closing attendance is only shown, so the
        ' window still closes.
        TimerEET.Stop()
        Try
            If PocatekDochazkyJe <> Nothing Then UkoncitDochazku()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NacteniNastaveniPropadu()
        PropadZastavDnu = NastaveniBindingSource.Current("ZPropadnutiNastaveni")
        PrevodDoVaPZastavDnu = NastaveniBindingSource.Current("ZPrevodDoVaPNastaveni")
        VlozitVaPSmlouva = NastaveniBindingSource.Current("VSmlouvaNastaveni")
        VlozitVaPDoklad = NastaveniBindingSource.Current("VDokladNastaveni")
        ' denPropadnuti is the reference day for the later transfer comparison in
        ' PrevodPropadlychDoVaP.
        denPropadnuti = Today
        Me.IDVaP1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDVaP1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDVaP1)
        If IDVaP1BindingSource.Current("IDVaP1") Is DBNull.Value Then
            IDVaP = 0
        Else
            IDVaP = IDVaP1BindingSource.Current("IDVaP1")
        End If
        Me.ZastavarnaPropadTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        ' "Aktivní%" is a pattern parameter, so every state starting with "Aktivní" is loaded.
        Me.ZastavarnaPropadTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaPropad, "Aktivní%")
    End Sub

    Public Sub UlozitPropadZastavarny()
        ZastavarnaPropadBindingSource.EndEdit()
        Me.ZastavarnaPropadTableAdapter.Update(Me._MyDatabase_1DataSet.ZastavarnaPropad)
    End Sub

    ''' <summary>
    ''' Forfeited pawns PrevodDoVaPZastavDnu days after their forfeit are copied into VaP
    ''' ("Skladem ze zastavárny") and marked "Převedené do VaP".
    ''' </summary>
    Public Sub PrevodPropadlychDoVaP()
        Me.ZastavarnaPrevodVaPTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.ZastavarnaPrevodVaPTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaPrevodVaP, "Aktivní propadlé")
        ' VaP2 is emptied first, so its Update below sends only the rows created in this pass.
        Me._MyDatabase_1DataSet.VaP2.Clear()
        ZastavarnaPrevodVaPBindingSource.MoveFirst()
        ' The loop walks by position, moving to the next record once per iteration, so all Count
        ' rows are visited.
        For i As Integer = 1 To ZastavarnaPrevodVaPBindingSource.Count
            DatumVyplaceni = ZastavarnaPrevodVaPBindingSource.Current("DatumVyplaceniZastavarna")
            ' Example: with PropadZastavDnu 30 and PrevodDoVaPZastavDnu 10, a pawn moves only when
            ' its payout date plus 40 days is earlier than denPropadnuti.
            If DatumVyplaceni.AddDays(PropadZastavDnu + PrevodDoVaPZastavDnu) < denPropadnuti Then
                KopiePropadlychZastav()
                NovyZaznamVaP()
                VlozitDataDoVaP()
                ZastavarnaPrevodVaPBindingSource.Current("StavZastavarna") = "Převedené do VaP"
                ZastavarnaPrevodVaPBindingSource.Current("DatumPrevedeniZastavarna") = Now
                ZastavarnaPrevodVaPBindingSource.EndEdit()
            End If
            ZastavarnaPrevodVaPBindingSource.MoveNext()
        Next
        ' Nothing is saved when no pawn was transferred. Otherwise the VaP rows are written first,
        ' then the pawn states, then the settings.
        If Me._MyDatabase_1DataSet.VaP2.Rows.Count > 0 Then
            Me.VaP2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.VaP2TableAdapter.Update(Me._MyDatabase_1DataSet.VaP2)
            Me.ZastavarnaPrevodVaPTableAdapter.Update(Me._MyDatabase_1DataSet.ZastavarnaPrevodVaP)
            ZapsatPromenneNastaveniVaP()
            Me.NastaveniTableAdapter.Update(Me._MyDatabase_1DataSet.Nastaveni)
        End If
    End Sub

    Private Sub TimerEET_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerEET.Tick
        ' Every tick calls eet_class.KontrolaNeodeslanych. The timer runs from the end of Load
        ' until FormClosing stops it.
        eet_class.KontrolaNeodeslanych()
    End Sub

End Class
