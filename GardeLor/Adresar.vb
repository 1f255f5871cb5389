''' <summary>
''' Loads the Adresar rows into a bound grid and edit boxes, lets the user add or edit a row, checks
''' required columns and writes changes back through AdresarTableAdapter. Whenever the current row
''' changes, the form fetches per-state sums for that row's RCAdresar from ZakaznikSoucty and
''' combines them into a percentage. It compares that percentage with six thresholds from the
''' Hodnoceni table to set TrackBar1, then blinks one of P1 to P7 on a timer. The NepocitatAdr and
''' NovyZaznamAno flags tie AddNew to the recalculation and to re-enabling the toolbar after a new
''' row is saved. Load fills Hodnoceni and Nastaveni before the address list because filling the
''' list already triggers the rating.
''' </summary>
Public Class Adresar
    ''' <summary>
    ''' Holds "ano" from just before AddNew until the next CurrentChanged, which then skips the
    ''' rating once and sets the flag back to "ne".
    ''' </summary>
    Dim NepocitatAdr As String
    ''' <summary>
    ''' Holds "ano" while a row created by NovyZaznam is unsaved, so OveritAdresar knows to
    ''' re-enable Novy, Upravit and FillToolStrip after it validates.
    ''' </summary>
    Dim NovyZaznamAno As String
    ''' <summary>
    ''' These hold the per-state sums from SumHodnoceni and the intermediate values of
    ''' VypocetHodnoceni; p, u, up, ub and vap are the five sums that enter the formula.
    ''' </summary>
    Public suma, doplusu, dominusu, tick, vap, p, u, up, ub, summarum, a1, aP, aBP As Double
    ''' <summary>
    ''' stav is the state name passed as the first parameter when NahrajZastavaruSoucet fills
    ''' ZakaznikSoucty.
    ''' </summary>
    Public ZastavenoAdresar, VyplacenoAdresar, stav As String
    ''' <summary>
    ''' This is the current row's RCAdresar with % appended, used as the second filter when
    ''' ZakaznikSoucty is filled.
    ''' </summary>
    Public RodneCisloVyhodnoceni As String
    ''' <summary>
    ''' NovyZaznam calls this right before reading IDAdresar1, so the next ID is computed from fresh
    ''' data and not from an earlier fill.
    ''' </summary>
    Sub NahrejIDAdresare()
        Me.IDAdresar1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDAdresar1)
    End Sub
    ''' <summary>
    ''' A lone % in both parameters serves as a match-all pattern, so this loads every row and also
    ''' resets the search state that NahratAdresar reuses.
    ''' </summary>
    Sub nahrejAdresar()
        RC = "%"
        Prijmeni = "%"
        Try
            AdresarTableAdapter.Fill(Me._MyDatabase_1DataSet.Adresar, RC, Prijmeni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reloads with whatever patterns RC and Prijmeni already hold; both toolbar buttons set them
    ''' first.
    ''' </summary>
    Sub NahratAdresar()
        Try
            AdresarTableAdapter.Fill(Me._MyDatabase_1DataSet.Adresar, RC, Prijmeni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The opener disables HlavniOkno while this form is shown; any close path, including the one
    ''' in Ulozit after a failed save, enables it again here.
    ''' </summary>
    Private Sub Adresar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        HlavniOkno.Enabled = True
    End Sub

    Private Sub Adresar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each adapter gets its own SqlCeConnection to the same database file in the data
        ' directory; the first four are opened here and stay open for the life of the form.
        Me.NastaveniTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.NastaveniTableAdapter.Connection.Open()
        Me.AdresarTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.AdresarTableAdapter.Connection.Open()
        Me.IDAdresar1TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDAdresar1TableAdapter.Connection.Open()
        Me.ZakaznikSouctyTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.ZakaznikSouctyTableAdapter.Connection.Open()
        Me.HodnoceniTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        ' Hodnoceni and Nastaveni must be filled before nahrejAdresar, because filling Adresar
        ' moves the current row, which runs SumHodnoceni and reads the Hodnoceni thresholds;
        ' NovyZaznam also reads Nastaveni.
        Me.HodnoceniTableAdapter.Fill(Me._MyDatabase_1DataSet.Hodnoceni)
        Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)

        ' Mono sizes tool strip text boxes to zero width; their text boxes get the designed width.
        Param1ToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)
        Param2ToolStripTextBox.TextBox.MinimumSize = New Size(100, 0)
        ' This fill runs the first rating for whichever row becomes current.
        nahrejAdresar()
        A3.Select()
    End Sub

    ''' <summary>
    ''' Each box's text gets % appended, so for example typing Nov in the second box keeps only rows
    ''' whose surname pattern starts with Nov, and an empty box becomes %, which matches everything.
    ''' </summary>
    Private Sub FillToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillToolStripButton.Click
        RC = Param1ToolStripTextBox.Text & "%"
        Prijmeni = Param2ToolStripTextBox.Text & "%"
        NahratAdresar()
    End Sub

    ''' <summary>
    ''' The boxes are cleared as well so that the next search does not reapply the old text.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        RC = "%"
        Prijmeni = "%"
        Param1ToolStripTextBox.Text = ""
        Param2ToolStripTextBox.Text = ""
        NahratAdresar()
    End Sub

    Private Sub NovýZáznamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Novy.Click
        NovyZaznam()
    End Sub

    ''' <summary>
    ''' Adds a row, gives it the next ID and default values, unlocks the input boxes and locks
    ''' navigation until the row is saved or cancelled.
    ''' </summary>
    Sub NovyZaznam()

        Try
            ' AddNew raises CurrentChanged; this flag makes that handler skip the rating, since
            ' the new row has no RCAdresar yet.
            NepocitatAdr = "ano"
            ' EndEdit commits any pending edit on the previous row before AddNew moves away from
            ' it.
            Me.AdresarBindingSource.EndEdit()
            AdresarBindingSource.AddNew()
            ' Mono leaves Position on the old row after AddNew; the new row is the last.
            AdresarBindingSource.MoveLast()
            ' The new ID is the value read from IDAdresar1 plus one; if it reads 41, the new row
            ' gets 42.
            NahrejIDAdresare()
            ' A DBNull result, as with an empty table, counts as 0, so the first row gets ID 1.
            If IDAdresar1BindingSource.Current("IDAdresar1") Is DBNull.Value Then
                IDAdresare = 0
            Else
                IDAdresare = IDAdresar1BindingSource.Current("IDAdresar1")
            End If
            IDAdresare = IDAdresare + 1
            AdresarBindingSource.Current("ID-Adresar") = IDAdresare
            ' When the setting has no value, OPVydal becomes an empty string, and OveritAdresar
            ' then refuses to save until the user fills in A7.
            If NastaveniBindingSource1.Current("OOPVydalNastaveni") Is DBNull.Value Then
                OPVydal = ""
            Else
                OPVydal = NastaveniBindingSource1.Current("OOPVydalNastaveni")
            End If
            A7.Text = OPVydal
            ' Index 1 picks the second list item as the default; the next lines store it in the
            ' row because the binding does not.
            ChVip.SelectedIndex = 1
            A51.Text = 0
            ' Mono writes a bound box back only when it is validated, so the values set above go into the row too.
            AdresarBindingSource.Current("OPVydalAdresar") = OPVydal
            AdresarBindingSource.Current("VIPAdresar") = ChVip.Text
            AdresarBindingSource.Current("PocetSmluvAdresar") = 0
            NovyZaznamAno = "ano"
            ' Marking the row as new must happen before the controls are unlocked; Novy, Upravit,
            ' FillToolStrip and the grid stay disabled until OveritAdresar or Zrusit enables them
            ' again.
            readAdrFalse()
            Z3.Visible = True
            Zrusit.Visible = True
            ChVip.Enabled = True
            AdresarDataGridView.Enabled = False
            Novy.Enabled = False
            Upravit.Enabled = False
            FillToolStrip.Enabled = False
            A3.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks A3 to A11 for typing; readAdrTrue is its mirror image and lists the same boxes.
    ''' </summary>
    Sub readAdrFalse()
        A3.ReadOnly = False
        A4.ReadOnly = False
        A5.ReadOnly = False
        A6.ReadOnly = False
        A7.ReadOnly = False
        A71.ReadOnly = False
        A72.ReadOnly = False
        A8.ReadOnly = False
        A9.ReadOnly = False
        A10.ReadOnly = False
        A11.ReadOnly = False

    End Sub

    ''' <summary>
    ''' Saves the Adresar table and returns the form to view mode; it is only called from
    ''' OveritAdresar after the required columns are checked.
    ''' </summary>
    Sub Ulozit()
        ' Validate raises validation on the focused box, so its text reaches the row before
        ' EndEdit and Update run.
        If Me.Validate() Then
            Try
                Me.AdresarBindingSource.EndEdit()
                Me.AdresarTableAdapter.Update(Me._MyDatabase_1DataSet.Adresar)
                readAdrTrue()
                Z3.Visible = False
                Zrusit.Visible = False
                AdresarDataGridView.Enabled = True
            Catch ex As Exception
                ' On any failure to write, the form closes without reloading; FormClosing then
                ' enables HlavniOkno again.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Locks A3 to A11 again after a save or a cancel.
    ''' </summary>
    Sub readAdrTrue()
        A3.ReadOnly = True
        A4.ReadOnly = True
        A5.ReadOnly = True
        A6.ReadOnly = True
        A7.ReadOnly = True
        A71.ReadOnly = True
        A72.ReadOnly = True
        A8.ReadOnly = True
        A9.ReadOnly = True
        A10.ReadOnly = True
        A11.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Saves the current row only if all eight required columns are filled; otherwise it shows a
    ''' warning and focuses the box for the first missing column in the order RC, surname, first
    ''' name, OP, OPVydal, street, city, PSC.
    ''' </summary>
    Sub OveritAdresar()
        ' ChVip's SelectedValue binding writes Nothing back, so the chosen text goes into the row, as in NovyZaznam.
        AdresarBindingSource.Current("VIPAdresar") = ChVip.Text
        Me.AdresarBindingSource.EndEdit()

        ' Every column is tested for DBNull first, so the empty-string tests further down run only
        ' once all eight hold values.
        If AdresarBindingSource.Current("RCAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A3.Focus()
        ElseIf AdresarBindingSource.Current("PrijmeniAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A4.Focus()
        ElseIf AdresarBindingSource.Current("JmenoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A5.Focus()
        ElseIf AdresarBindingSource.Current("OPAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A6.Focus()
        ElseIf AdresarBindingSource.Current("OPVydalAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A7.Focus()
        ElseIf AdresarBindingSource.Current("UliceAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A8.Focus()
        ElseIf AdresarBindingSource.Current("MestoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A9.Focus()
        ElseIf AdresarBindingSource.Current("PSCAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A10.Focus()
        ElseIf AdresarBindingSource.Current("RCAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A3.Focus()
        ElseIf AdresarBindingSource.Current("PrijmeniAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A4.Focus()
        ElseIf AdresarBindingSource.Current("JmenoAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A5.Focus()
        ElseIf AdresarBindingSource.Current("OPAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A6.Focus()
        ElseIf AdresarBindingSource.Current("OPVydalAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A7.Focus()
        ElseIf AdresarBindingSource.Current("UliceAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A8.Focus()
        ElseIf AdresarBindingSource.Current("MestoAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A9.Focus()
        ElseIf AdresarBindingSource.Current("PSCAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A10.Focus()
        Else
            ' The flags and buttons are reset before Ulozit runs, so they stay reset even when the
            ' save fails and the form closes.
            If NovyZaznamAno = "ano" Then
                NovyZaznamAno = "ne"
                Novy.Enabled = True
                Upravit.Enabled = True
                ChVip.Enabled = False
                FillToolStrip.Enabled = True
            End If
            Ulozit()
        End If

    End Sub

    Private Sub Z3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Z3.Click
        OveritAdresar()
    End Sub

    ''' <summary>
    ''' Edit mode unlocks the same boxes as a new row but leaves Novy, Upravit and the toolbar
    ''' enabled; it does nothing when the list is empty.
    ''' </summary>
    Private Sub UpravitZáznamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Upravit.Click
        If AdresarBindingSource.Count > 0 Then
            readAdrFalse()
            ' A3, the box focused when RCAdresar is missing, stays read-only when editing, so the
            ' value that SumHodnoceni uses to look up the sums cannot be changed here.
            A3.ReadOnly = True
            ChVip.Enabled = True
            Z3.Visible = True
            AdresarDataGridView.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Every change of the current row recomputes the rating, except for the one change right after
    ''' NovyZaznam sets NepocitatAdr.
    ''' </summary>
    Private Sub AdresarBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdresarBindingSource.CurrentChanged
        If NepocitatAdr = "ano" Then
            NepocitatAdr = "ne"
        Else
            ' Errors from the rating are swallowed here, so navigation continues even when the
            ' sums cannot be loaded.
            Try
                SumHodnoceni()
            Catch ex As Exception
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Zeroes the sums before each rating; a state with no rows then contributes 0 and not the
    ''' previous row's amount.
    ''' </summary>
    Sub SumNull()

        a = 0
        u = 0
        p = 0
        ub = 0
        up = 0
        vap = 0
    End Sub
    ''' <summary>
    ''' Copies ProcentHodnoceni from the first six Hodnoceni rows, in binding order, into Hodnoceni1
    ''' to Hodnoceni6.
    ''' </summary>
    Sub PromenneHodnoceni()
        ' Position is clamped to the last row, so with fewer than six rows the remaining
        ' thresholds repeat the last row's value; with four rows, Hodnoceni5 and Hodnoceni6 equal
        ' Hodnoceni4.
        HodnoceniBindingSource.MoveFirst()

        ' With no rows the thresholds keep their earlier values.
        If HodnoceniBindingSource.Count > 0 Then

            Dim Pro As String
            Pro = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni1 = Pro
            HodnoceniBindingSource.MoveNext()
            Pro = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni2 = Pro
            HodnoceniBindingSource.MoveNext()
            Pro = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni3 = Pro
            HodnoceniBindingSource.MoveNext()
            Pro = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni4 = Pro
            HodnoceniBindingSource.MoveNext()
            Pro = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni5 = Pro
            HodnoceniBindingSource.MoveNext()
            Pro = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni6 = Pro
            HodnoceniBindingSource.MoveNext()

        End If

    End Sub
    ''' <summary>
    ''' Computes tick as dominusu divided by suma, in percent, and maps it to a TrackBar1 level from
    ''' 0 to 6 using the six thresholds.
    ''' </summary>
    Sub VypocetHodnoceni()
        PromenneHodnoceni()
        ' Both sums weight the ended-prolonged amount up and the ended-without-fee amount ub; for
        ' example p=1000, vap=0, u=5000, up=2000, ub=1000 gives suma=1000+0+5140+70=6210 and
        ' dominusu=20+0+1000=1020.
        suma = p + vap + (u + (up / 100 * 7)) + (ub / 100 * 7)
        doplusu = u + (up / 100 * 8)
        dominusu = (ub / 100 * 2) + vap + p
        ' With the numbers above, tick=1020/6210*100, which is about 16.4; when all sums are 0,
        ' 0/0 is NaN, every comparison below is false and the final Else sets level 0.
        tick = (dominusu / suma) * 100
        ' The first threshold that tick stays below decides the level, so the chain only makes
        ' sense if the thresholds rise; with thresholds 10, 20, 30, 40, 50, 60, a tick of 16.4
        ' gives level 1.
        If tick < Hodnoceni1 Then
            TrackBar1.Value = 0
        ElseIf tick < Hodnoceni2 Then
            TrackBar1.Value = 1
        ElseIf tick < Hodnoceni3 Then
            TrackBar1.Value = 2
        ElseIf tick < Hodnoceni4 Then
            TrackBar1.Value = 3
        ElseIf tick < Hodnoceni5 Then
            TrackBar1.Value = 4
        ElseIf tick < Hodnoceni6 Then
            TrackBar1.Value = 5
        ElseIf tick >= Hodnoceni6 Then
            TrackBar1.Value = 6
        Else
            TrackBar1.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' For the current row, refills ZakaznikSoucty once for each of eight state names and takes the
    ''' first row's ZastavenoZaZastavarnaSum as that state's sum, shows it in a box, and then runs
    ''' the rating and starts the blink.
    ''' </summary>
    Sub SumHodnoceni()

        If AdresarBindingSource.Count > 0 Then
            ' The sums are reset only when there is a row to rate; an empty list leaves TrackBar1
            ' and the boxes unchanged.
            SumNull()

            Try
                ' Appending % turns the current RCAdresar into the same kind of pattern the search
                ' uses.
                RodneCisloVyhodnoceni = AdresarBindingSource.Current("RCAdresar") & "%"
                stav = "Aktivní"
                ' Each Fill replaces the contents of ZakaznikSoucty, so the sum has to be read
                ' right after its own fill and before the next state is loaded.
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    ' If the column holds DBNull, converting it to Double throws, and this block's
                    ' Catch shows its label, while the other states still run.
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tAktivni1.Text = summarum
                    a1 = summarum
                Else
                    tAktivni1.Text = 0
                End If
            Catch
                MessageBox.Show("tAktivni")
            End Try
            ' Each state has its own Try, so one failure does not stop the remaining sums; the
            ' states map to aP, aBP, u, p, ub, up and vap in turn.
            Try
                stav = "Aktivní prodloužené"
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tAktivni2.Text = summarum
                    aP = summarum
                Else
                    tAktivni2.Text = 0
                End If
            Catch
                MessageBox.Show("tAktivniP")
            End Try
            Try
                stav = "Aktivní bez poplatku"
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tAktivni3.Text = summarum
                    aBP = summarum
                Else
                    tAktivni3.Text = 0
                End If
            Catch
                MessageBox.Show("tAktivniBP")
            End Try
            Try
                stav = "Ukončené"
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tUkoncene1.Text = summarum
                    u = summarum
                Else
                    tUkoncene1.Text = 0
                End If
            Catch
                MessageBox.Show("tUkoncene")
            End Try
            Try
                stav = "Aktivní propadlé"
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tPropadle.Text = summarum
                    p = summarum
                Else
                    tPropadle.Text = 0
                End If
            Catch
                MessageBox.Show("tPropadle")
            End Try
            Try
                stav = "Ukončené bez poplatku"
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tUkoncene2.Text = summarum
                    ub = summarum
                Else
                    tUkoncene2.Text = 0
                End If
            Catch
                MessageBox.Show("tUkonceneB")
            End Try
            Try
                stav = "Ukončené prodloužené"
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tUkoncene3.Text = summarum
                    up = summarum
                Else
                    tUkoncene3.Text = 0
                End If
            Catch
                MessageBox.Show("tUkonceneP")
            End Try

            Try
                stav = "Převedené do VaP"
                NahrajZastavaruSoucet()
                Dim Aspon As Integer
                Aspon = ZakaznikSouctyBindingSource.Count
                If Aspon.ToString > 0 Then
                    summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                    tPrevedeneVaP.Text = summarum
                    vap = summarum
                Else
                    tPrevedeneVaP.Text = 0
                End If
            Catch
                MessageBox.Show("tPrevedeneVaP")
            End Try

            ' The rating runs only after all eight fills, because it reads p, u, up, ub and vap
            ' together.
            VypocetHodnoceni()
            ' Setting bod back to 1 restarts the blink count, even if an earlier blink is still
            ' running.
            bod = 1
            Timer1.Start()
        End If

    End Sub
    ''' <summary>
    ''' Each tick swaps the colour of the one box among P1 to P7 that matches TrackBar1.Value (level
    ''' 0 is P1) between two shades of red, until bod reaches 50.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The interval is set inside the tick, so the first tick uses the designer interval and
        ' every later one comes 200 ms apart.
        Timer1.Interval = 200
        ' Starting from bod=1, there are 49 colour changes, about ten seconds, and the 50th tick
        ' stops the timer.
        If bod = 50 Then
            Timer1.Stop()
        Else
            bod = bod + 1
            If bodAno = "ano" Then
                bodAno = "ne"
            Else
                bodAno = "ano"
            End If
            ' Only the box for the current level changes, so boxes lit for a previous row keep
            ' whatever colour they had.
            If TrackBar1.Value = 0 Then
                If bodAno = "ano" Then
                    P1.BackColor = Color.FromArgb(40, 0, 0)
                Else
                    P1.BackColor = Color.FromArgb(161, 0, 0)
                End If
            ElseIf TrackBar1.Value = 1 Then
                If bodAno = "ano" Then
                    P2.BackColor = Color.FromArgb(40, 0, 0)
                Else
                    P2.BackColor = Color.FromArgb(161, 0, 0)
                End If
            ElseIf TrackBar1.Value = 2 Then
                If bodAno = "ano" Then
                    P3.BackColor = Color.FromArgb(40, 0, 0)
                Else
                    P3.BackColor = Color.FromArgb(161, 0, 0)
                End If
            ElseIf TrackBar1.Value = 3 Then
                If bodAno = "ano" Then
                    P4.BackColor = Color.FromArgb(40, 0, 0)
                Else
                    P4.BackColor = Color.FromArgb(161, 0, 0)
                End If
            ElseIf TrackBar1.Value = 4 Then
                If bodAno = "ano" Then
                    P5.BackColor = Color.FromArgb(40, 0, 0)
                Else
                    P5.BackColor = Color.FromArgb(161, 0, 0)
                End If
            ElseIf TrackBar1.Value = 5 Then
                If bodAno = "ano" Then
                    P6.BackColor = Color.FromArgb(40, 0, 0)
                Else
                    P6.BackColor = Color.FromArgb(161, 0, 0)
                End If
            ElseIf TrackBar1.Value >= 6 Then
                If bodAno = "ano" Then
                    P7.BackColor = Color.FromArgb(40, 0, 0)
                Else
                    P7.BackColor = Color.FromArgb(161, 0, 0)
                End If
            Else
            End If

        End If

    End Sub

    Sub NahrajZastavaruSoucet()

        Try
            ZakaznikSouctyTableAdapter.Fill(Me._MyDatabase_1DataSet.ZakaznikSoucty, stav, RodneCisloVyhodnoceni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Return moves focus to the next box in the order A3, A4, A5, A6, A7, A71, A72, A8, A9, A10,
    ''' A11, A51 and finally Z3; Handled stops the key from reaching the box.
    ''' </summary>
    Private Sub A3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A3.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A4.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.TextChanged

    End Sub

    Private Sub A4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A4.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A5.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.TextChanged

    End Sub

    Private Sub A5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A6.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.TextChanged

    End Sub

    Private Sub A6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A6.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A7.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.TextChanged

    End Sub

    Private Sub A7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A7.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A71.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.TextChanged

    End Sub

    ''' <summary>
    ''' While A71 is editable, digits are inserted by hand, other printable keys are handed to
    ''' DesetinnaCarka2 and then discarded, and control keys go through to the box; when it is
    ''' read-only, the box handles every key itself.
    ''' </summary>
    Private Sub A71_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A71.KeyPress

        If A71.ReadOnly = False Then
            ' Return moves focus but is not marked handled; as a non-digit it also passes through
            ' DesetinnaCarka2 below and then leaves early as a control character.
            If e.KeyChar = ChrW(Keys.Return) Then
                A72.Focus()
            End If

            ' DesetinnaCarka2 gets the key through pismeno and the box's current text through
            ' CisloUniversal, with textboxNeutral pointing at A71.
            If Char.IsDigit(e.KeyChar) = False Then
                ch = CChar(e.KeyChar).ToString
                pismeno = ch
                textboxNeutral = A71
                CisloUniversal = textboxNeutral.Text
                DesetinnaCarka2()
                ' Control keys such as Backspace leave without Handled set, so the box still
                ' processes them.
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                ' The digit replaces the selection or is inserted at the caret, and Handled keeps
                ' the box from inserting it a second time.
                ch = CChar(e.KeyChar).ToString
                pismeno = ch
                textboxNeutral = A71
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If

        End If
    End Sub

    Private Sub A71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A71.TextChanged

    End Sub

    Private Sub A72_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A72.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A8.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A72.TextChanged

    End Sub

    Private Sub A8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A8.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A9.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A8.TextChanged

    End Sub

    Private Sub A9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A9.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A10.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.TextChanged

    End Sub

    Private Sub A10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A10.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A11.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.TextChanged

    End Sub

    Private Sub A11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A11.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A51.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A11.TextChanged

    End Sub

    ''' <summary>
    ''' Return in A51 moves focus to Z3, the control whose click runs OveritAdresar.
    ''' </summary>
    Private Sub A51_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A51.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            Z3.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A51_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A51.TextChanged

    End Sub

    ''' <summary>
    ''' Discards the uncommitted edits of the current row and returns to view mode with the toolbar
    ''' and grid enabled again.
    ''' </summary>
    Private Sub Zrusit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zrusit.Click
        ' CancelEdit affects only changes not yet committed by EndEdit; anything committed
        ' earlier, or already written by Ulozit, stays.
        Me.AdresarBindingSource.CancelEdit()
        readAdrTrue()
        Zrusit.Visible = False
        Novy.Enabled = True
        Upravit.Enabled = True
        FillToolStrip.Enabled = True
        AdresarDataGridView.Enabled = True
        Z3.Visible = False
    End Sub

    Private Sub AdresarDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AdresarDataGridView.CellContentClick

    End Sub
End Class
