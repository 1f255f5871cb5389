Imports System.Data.SqlServerCe
Partial Public Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by NacisNastaveniPokladny and read by PokladnaZauctovani, which stops posting when it is
    ''' False; it is reset to False at the start of every settings check, so a stale True from an
    ''' earlier posting cannot carry over.
    ''' </summary>
    Private PokladnaNastavena As Boolean

    ''' <summary>
    ''' Loads the lookup and settings data first, because every later step reads the Current row of
    ''' those binding sources. It then opens one new Maloobchod2 row, fills its header fields,
    ''' unlocks the input controls and puts the caret in the supplier box.
    ''' </summary>
    Private Sub MaloobchodNaskladnit_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        NahrejNastaveni()
        NahrejSkupiny()
        nahrejSkupiny1()
        NahrejDodavatele()
        nahrejDodavatele1()
        NahrejPredmet2()
        NahrejPredmet3()
        NahrejInfoFy()
        NahrejIDMal()
        ' A missing setting gets a fixed fallback of 20 and a warning rather than stopping the
        ' form. The commission below falls back to 20 silently.
        If NastaveniBindingSource.Current("ODPHVetsiNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení určené DPH.", "Upozornění")
            VypocetDPHMensi = 20
        Else
            VypocetDPHMensi = NastaveniBindingSource.Current("ODPHVetsiNastaveni")
        End If
        If NastaveniBindingSource.Current("MProvizeProdej") Is DBNull.Value Then
            VypocetProvize = 20
        Else
            VypocetProvize = NastaveniBindingSource.Current("MProvizeProdej")
        End If
        ' A null from IDMal1BindingSource (for example an empty table) is treated as 0, so the
        ' first row created gets ID 1.
        If IDMal1BindingSource.Current("IDMal1") Is DBNull.Value Then
            IDMaloobchodu = 0
        Else
            IDMaloobchodu = IDMal1BindingSource.Current("IDMal1")
        End If
        VypocetVystaveni = Today
        VypocetStav = "Skladem"
        ProdejniDokladC = ""
        FilterStavMal = "%"
        ' The receipt number is derived before IDMaloobchodu is incremented, so it matches the new
        ' row's ID: with IDMal1 = 41 both CisloFakturyDod and ID-Mal become 42.
        CisloFakturyDod = (IDMaloobchodu + 1).ToString
        CisloFakturyDodJe = CisloFakturyDod

        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        ' NovyZaznamMal must run before the field writes below, because they all target
        ' Maloobchod2BindingSource.Current, which it leaves on the new row.
        NovyZaznamMal()
        IDMaloobchodu = IDMaloobchodu + 1
        Maloobchod2BindingSource.Current("ID-Mal") = IDMaloobchodu
        Maloobchod2BindingSource.Current("DokladMal") = ProdejniDokladC
        Maloobchod2BindingSource.Current("DatumNakupuMal") = VypocetVystaveni
        Maloobchod2BindingSource.Current("StavMal") = VypocetStav
        Maloobchod2BindingSource.Current("UctovalMal") = Uctuje
        ' Commits the header values into the new DataRow so later EndEdit or CancelEdit calls
        ' start from a row that already holds them.
        Maloobchod2BindingSource.EndEdit()

        tDodavatel.ReadOnly = False
        CDodavatel.Enabled = True
        tFaktura.ReadOnly = False
        tSkupina.ReadOnly = False
        CSkupina.Enabled = True
        tPredmet.ReadOnly = False
        CPredmet.Enabled = True
        tPoznamka.ReadOnly = False
        tKs.ReadOnly = False
        tN1.ReadOnly = False
        tP1.ReadOnly = False
        tP3.ReadOnly = False
        ChRabat.Enabled = True
        DateTimePicker1.Enabled = True
        tlNaskladnit.Visible = True
        tlVymazatPolozku.Visible = True
        ' The handler is attached only after AddNew and MoveLast have run, so the position change
        ' caused by creating the row does not trigger the supplier and group detail loads.
        AddHandler Maloobchod2BindingSource.PositionChanged, AddressOf Maloobchod2BindingSource_PositionChanged
        ' tN2 (read-only) only shows NakupMalSDPH: under Mono its text stays empty after the calculation and cannot be parsed, so it is not written back.
        tN2.DataBindings(0).DataSourceUpdateMode = DataSourceUpdateMode.Never
        tDodavatel.Select()
    End Sub

    ''' <summary>
    ''' Reloads the supplier and group details each time the current Maloobchod2 row changes.
    ''' </summary>
    Private Sub Maloobchod2BindingSource_PositionChanged(sender As Object, e As System.EventArgs)
        NacistDetailDodavatele()
        NacistDetailSkupiny()
    End Sub

    ''' <summary>
    ''' CancelEdit discards only uncommitted edits on the current row; rows already ended with
    ''' EndEdit stay in the DataSet until it is refilled.
    ''' </summary>
    Private Sub MaloobchodNaskladnit_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Maloobchod2BindingSource.CancelEdit()
        NactiNahledMaloobchodu = "ne"
        NactiNahledMaloobchodu2 = "ne"
        fillMal = "ano"
    End Sub

    Private Sub tlUlozMal_Click(sender As System.Object, e As System.EventArgs) Handles tlUlozMal.Click
        UlozitMal()
        fillMal = "ano"
    End Sub

#Region "Uložení a pokladna"
    ''' <summary>
    ''' Validate returns False when a control's validation is cancelled, and nothing is saved in
    ''' that case. Otherwise the pending edit is committed and the adapter writes all added, changed
    ''' and deleted Maloobchod2 rows; any error is only shown to the user.
    ''' </summary>
    Sub UlozitMal()
        If Me.Validate() Then
            Try
                ' A fresh connection is assigned to the adapter before each save, so the update
                ' does not depend on whatever connection the adapter held before.
                Maloobchod2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                Me.Maloobchod2BindingSource.EndEdit()
                Me.Maloobchod2TableAdapter.Update(Me._MyDatabase_1DataSet.Maloobchod2)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' EndEdit first commits the row being edited, so AddNew does not discard it. MoveLast then
    ''' makes the new row Current for the callers that write into it; an exception is shown and the
    ''' position stays where it was.
    ''' </summary>
    Sub NovyZaznamMal()
        Try
            Me.Maloobchod2BindingSource.EndEdit()
            Me.Maloobchod2BindingSource.AddNew()
            Me.Maloobchod2BindingSource.MoveLast()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as NovyZaznamMal, applied to the cash register rows.
    ''' </summary>
    Sub NovyZaznamPokl()
        Try
            Me.PokladnaBindingSource.EndEdit()
            Me.PokladnaBindingSource.AddNew()
            Me.PokladnaBindingSource.MoveLast()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Posts the receipt total as a cash withdrawal. The order matters: the filters and supplier
    ''' code are set before NahratMalSum, the settings check can abort everything, and the total is
    ''' read before the cash row and the settings are written. Nothing here saves to the database;
    ''' UlozitNastaveni and UlozitPokladnu do that.
    ''' </summary>
    Sub PokladnaZauctovani()
        FilterStavMal = "%"
        NovyPredmetMal = "%"
        NovyFakturaMal = "%"
        ' The supplier of the current receipt row becomes the filter value, while the other
        ' filters are set to the "%" wildcard.
        IDDOdavateleFiltr = Maloobchod2BindingSource.Current("KodDodavateleMal")
        NahratMalSum()
        NacisNastaveniPokladny()
        ' Without a starting balance and a document number there is nothing consistent to post, so
        ' no cash row is created and the settings are left unchanged.
        If Not PokladnaNastavena Then Exit Sub
        NacteniPromenneSouctu()
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveni()
    End Sub

    ''' <summary>
    ''' Reads the cash balance and the last cash document number from the settings row. On any
    ''' missing value it warns and closes the form, leaving PokladnaNastavena False so the caller
    ''' stops.
    ''' </summary>
    Sub NacisNastaveniPokladny()
        PokladnaNastavena = False
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat stav pokladny.", "Upozornění")
            ' Exit Sub is needed here: without it the document number check below would still run
            ' on a form that is already closing.
            Me.Close()
            Exit Sub
        Else
            CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        End If
        ' OrElse short-circuits, so the <= comparison never runs on DBNull. A zero or negative
        ' number is refused in the same way as a missing one.
        If NastaveniBindingSource.Current("OVydajovyNastaveni") Is DBNull.Value OrElse NastaveniBindingSource.Current("OVydajovyNastaveni") <= 0 Then
            MessageBox.Show("Nejprve v nastavení musí admin zadat číslo pokladního dokladu.", "Upozornění")
            Me.Close()
        Else
            CisloPDPokladna = NastaveniBindingSource.Current("OVydajovyNastaveni")
            PokladnaNastavena = True
        End If
    End Sub

    ''' <summary>
    ''' A null, zero or negative total gives no cash movement (0), so an empty receipt posts a zero
    ''' withdrawal instead of failing. Otherwise the total goes through FormatCurrency before it is
    ''' stored.
    ''' </summary>
    Sub NacteniPromenneSouctu()
        If MaloobchodNovySumBindingSource.Current("NakupMalSDPHc6") Is DBNull.Value OrElse MaloobchodNovySumBindingSource.Current("NakupMalSDPHc6") <= 0 Then
            PohybNaPokladne = 0
        Else
            PohybNaPokladne = FormatCurrency(MaloobchodNovySumBindingSource.Current("NakupMalSDPHc6"))
        End If
    End Sub

    ''' <summary>
    ''' Builds one withdrawal row in the cash table from the values gathered earlier and updates
    ''' CastkaNaPokladne so ZapsatPromenneNastaveni can store the new balance.
    ''' </summary>
    Sub ZapsatPromenePokladna()
        NahrejIDPokladny()
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        ' Next ID is the value from IDPokladny1BindingSource plus one, with 0 used when that value
        ' is null; the document number also advances by one. For example, 57 and 120 become 58 and
        ' 121.
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        PokladnaDatum = DateAndTime.Now
        StavPokladna = "Výběr"
        ' Example: a balance of 5000 and a purchase total of 1200 leave 3800. The cash row stores
        ' -1200 as the amount and 3800 as the balance after the movement.
        CastkaNaPokladne = CastkaNaPokladne - PohybNaPokladne
        CisloSmlouvyPokladna = CisloFakturyDod

        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        ' Math.Round without digits rounds to a whole number with midpoints going to the even
        ' value (2.5 becomes 2). The amount is negated because money leaves the register.
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne * -1)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Maloobchod"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = CisloSmlouvyPokladna
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = Module1.PoznamkaPokladna
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna
        PokladnaBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Writes the new balance and the document number just used back into the settings row, so the
    ''' next posting continues from them; it takes effect in the database only after
    ''' UlozitNastaveni.
    ''' </summary>
    Sub ZapsatPromenneNastaveni()
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OVydajovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Saves the settings first and then the cash rows, the two tables changed by
    ''' PokladnaZauctovani.
    ''' </summary>
    Sub UlozitVse()
        UlozitNastaveni()
        UlozitPokladnu()
    End Sub

    ''' <summary>
    ''' A failure shows only a generic message; the exception text is dropped and the changes stay
    ''' pending in the DataSet.
    ''' </summary>
    Sub UlozitNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            NastaveniBindingSource.EndEdit()
            NastaveniTableAdapter.Update(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub
#End Region

#Region "Dodavatel"
    ''' <summary>
    ''' Copies the selected supplier's ID into the current receipt row. It does nothing when the
    ''' supplier list is empty, and uses 1 when the selected ID is null.
    ''' </summary>
    Sub IDDodavatele()
        If MaloobchodDodavateleBindingSource.Count > 0 Then
            If MaloobchodDodavateleBindingSource.Current("ID-Dod") Is DBNull.Value Then
                Maloobchod2BindingSource.Current("KodDodavateleMal") = 1
            Else
                Maloobchod2BindingSource.Current("KodDodavateleMal") = MaloobchodDodavateleBindingSource.Current("ID-Dod")
            End If
            Maloobchod2BindingSource.EndEdit()
        End If
    End Sub
    ''' <summary>
    ''' The zmena flag is set when the user works with the supplier list itself and cleared by arrow
    ''' keys in tDodavatel.
    ''' </summary>
    Private Sub CDodavatel_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CDodavatel.MouseClick
        zmena = "ano"
    End Sub
    Private Sub CDodavatel_GotFocus(sender As Object, e As System.EventArgs) Handles CDodavatel.GotFocus
        zmena = "ano"
    End Sub
    Private Sub CDodavatel_LostFocus(sender As Object, e As System.EventArgs) Handles CDodavatel.LostFocus
        tFaktura.Focus()
    End Sub
    Private Sub CDodavatel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CDodavatel.KeyPress
        If e.KeyChar = Chr(13) Then tFaktura.Focus()
    End Sub
    ''' <summary>
    ''' Checking Focused limits this to the user's own picks in the list. Index changes made by the
    ''' tDodavatel handlers happen while the text box has focus, so they do not overwrite its text
    ''' here.
    ''' </summary>
    Private Sub CDodavatel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CDodavatel.SelectedIndexChanged
        If CDodavatel.Focused Then
            tDodavatel.Text = CDodavatel.SelectedValue
            IDDodavatele()
        End If
    End Sub
    ''' <summary>
    ''' Up and Down step through the supplier list without leaving the text box; the bounds checks
    ''' keep the index within 0 and Items.Count - 1.
    ''' </summary>
    Private Sub tDodavatel_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tDodavatel.KeyDown
        zmena = "ne"
        Dim idx As Integer = CDodavatel.SelectedIndex
        If e.KeyCode = Keys.Up AndAlso idx > 0 Then
            CDodavatel.SelectedIndex = idx - 1
            tDodavatel.Text = CDodavatel.SelectedValue
        End If
        If e.KeyCode = Keys.Down AndAlso idx < CDodavatel.Items.Count - 1 Then
            CDodavatel.SelectedIndex = idx + 1
            tDodavatel.Text = CDodavatel.SelectedValue
        End If
    End Sub
    Private Sub tDodavatel_LostFocus(sender As Object, e As System.EventArgs) Handles tDodavatel.LostFocus
        If CDodavatel.Enabled Then
            Try
                CDodavatel.DroppedDown = False
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Clearing the selection and opening the list lets the user start typing a new supplier;
    ''' selecting the whole text means the first key typed replaces it.
    ''' </summary>
    Private Sub tDodavatel_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tDodavatel.MouseClick
        If CDodavatel.Enabled = False OrElse CDodavatel.DroppedDown Then Exit Sub
        CDodavatel.SelectedIndex = -1
        CDodavatel.DroppedDown = True
        tDodavatel.Focus()
        tDodavatel.SelectionStart = 0
        tDodavatel.SelectionLength = tDodavatel.Text.Length
    End Sub
    ''' <summary>
    ''' Enter with an empty box clears the selection; otherwise the text is replaced by the selected
    ''' supplier name and focus moves to the invoice box.
    ''' </summary>
    Private Sub tDodavatel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tDodavatel.KeyPress
        If CDodavatel.Enabled AndAlso e.KeyChar = Chr(13) Then
            If tDodavatel.Text = "" Then CDodavatel.SelectedIndex = -1
            ' In VB a Nothing value compares equal to vbNullString, so with no selection this test
            ' is False and the typed text is kept.
            If CDodavatel.SelectedValue <> vbNullString Then tDodavatel.Text = CDodavatel.SelectedValue
            tFaktura.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Gives type-ahead search in the supplier list, assigns the supplier code once the text
    ''' matches a supplier exactly, and limits the length to 100 characters.
    ''' </summary>
    Private Sub tDodavatel_TextChanged(sender As Object, e As System.EventArgs) Handles tDodavatel.TextChanged
        Dim nL As Integer
        ' Text set from code leaves SelectionStart at 0, so only typing, which moves the caret
        ' forward, starts a new search.
        If CDodavatel.Enabled AndAlso tDodavatel.SelectionStart <> 0 Then
            nL = CDodavatel.FindStringExact(tDodavatel.Text)
            ' An exact match wins; otherwise the first item starting with the typed text is used.
            ' For example, "Ab" finds "Abc". With no match the selection is cleared.
            If nL < 0 Then nL = CDodavatel.FindString(tDodavatel.Text)
            If nL >= 0 Then CDodavatel.SelectedIndex = nL Else CDodavatel.SelectedItem = Nothing
        End If
        ' The code is written only when the text equals the selected supplier exactly, so a
        ' partial entry never changes KodDodavateleMal.
        If tDodavatel.Text <> "" AndAlso tDodavatel.Text = CDodavatel.SelectedValue Then
            If zmena = "ne" Then zmena = "ano"
            IDDodavatele()
        End If
        ' Substring keeps the last 100 characters: a 105-character text loses its first 5.
        If tDodavatel.Text.Length > 100 Then
            MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & tDodavatel.Text.Length, "Upozornění")
            tDodavatel.Text = tDodavatel.Text.Substring(tDodavatel.Text.Length - 100)
        End If
    End Sub
#End Region

#Region "Skupina"
    ''' <summary>
    ''' Same rule as IDDodavatele for the goods group: an empty list writes nothing and a null ID
    ''' becomes code 1.
    ''' </summary>
    Sub IDSkupiny()
        If MaloobchodSkupinyBindingSource.Count > 0 Then
            If MaloobchodSkupinyBindingSource.Current("ID-Skupiny") Is DBNull.Value Then
                Maloobchod2BindingSource.Current("KodSkupinyMal") = 1
            Else
                Maloobchod2BindingSource.Current("KodSkupinyMal") = MaloobchodSkupinyBindingSource.Current("ID-Skupiny")
            End If
            Maloobchod2BindingSource.EndEdit()
        End If
    End Sub
    Private Sub CSkupina_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CSkupina.MouseClick
        zmena = "ano"
    End Sub
    Private Sub CSkupina_GotFocus(sender As Object, e As System.EventArgs) Handles CSkupina.GotFocus
        zmena = "ano"
    End Sub
    Private Sub CSkupina_LostFocus(sender As Object, e As System.EventArgs) Handles CSkupina.LostFocus
        tPoznamka.Focus()
    End Sub
    ''' <summary>
    ''' Enter confirms the group through PotvrditVyberSkupinu before focus moves to the note box.
    ''' </summary>
    Private Sub CSkupina_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CSkupina.KeyPress
        If e.KeyChar = Chr(13) Then
            PotvrditVyberSkupinu()
            tPoznamka.Focus()
        End If
    End Sub
    ''' <summary>
    ''' As with the supplier list, only a change made while the list itself has focus writes the
    ''' text and the group code.
    ''' </summary>
    Private Sub CSkupina_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CSkupina.SelectedIndexChanged
        If CSkupina.Focused Then
            tSkupina.Text = CSkupina.SelectedValue
            IDSkupiny()
        End If
    End Sub
    ''' <summary>
    ''' Selecting all text on entry means typing replaces the previous group name.
    ''' </summary>
    Private Sub tSkupina_GotFocus(sender As Object, e As System.EventArgs) Handles tSkupina.GotFocus
        zmena = "ano"
        tSkupina.SelectAll()
    End Sub
    Private Sub tSkupina_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tSkupina.KeyDown
        zmena = "ne"
        Dim idx As Integer = CSkupina.SelectedIndex
        If e.KeyCode = Keys.Up AndAlso idx > 0 Then
            CSkupina.SelectedIndex = idx - 1
            tSkupina.Text = CSkupina.SelectedValue
        End If
        If e.KeyCode = Keys.Down AndAlso idx < CSkupina.Items.Count - 1 Then
            CSkupina.SelectedIndex = idx + 1
            tSkupina.Text = CSkupina.SelectedValue
        End If
    End Sub
    Private Sub tSkupina_LostFocus(sender As Object, e As System.EventArgs) Handles tSkupina.LostFocus
        If CSkupina.Enabled Then
            Try
                CSkupina.DroppedDown = False
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub tSkupina_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tSkupina.MouseClick
        If CSkupina.Enabled = False OrElse CSkupina.DroppedDown Then Exit Sub
        CSkupina.SelectedIndex = -1
        CSkupina.DroppedDown = True
        tSkupina.Focus()
        tSkupina.SelectionStart = 0
        tSkupina.SelectionLength = tSkupina.Text.Length
    End Sub
    Private Sub tSkupina_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tSkupina.KeyPress
        If CSkupina.Enabled AndAlso e.KeyChar = Chr(13) Then
            If tSkupina.Text = "" Then CSkupina.SelectedIndex = -1
            If CSkupina.SelectedValue <> vbNullString Then tSkupina.Text = CSkupina.SelectedValue
            tPoznamka.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Same type-ahead, exact-match and 100-character rules as tDodavatel_TextChanged, applied to
    ''' the goods group and KodSkupinyMal.
    ''' </summary>
    Private Sub tSkupina_TextChanged(sender As Object, e As System.EventArgs) Handles tSkupina.TextChanged
        Dim nL As Integer
        If CSkupina.Enabled AndAlso tSkupina.SelectionStart <> 0 Then
            nL = CSkupina.FindStringExact(tSkupina.Text)
            If nL < 0 Then nL = CSkupina.FindString(tSkupina.Text)
            If nL >= 0 Then CSkupina.SelectedIndex = nL Else CSkupina.SelectedItem = Nothing
        End If
        If tSkupina.Text <> "" AndAlso tSkupina.Text = CSkupina.SelectedValue Then
            If zmena = "ne" Then zmena = "ano"
            IDSkupiny()
        End If
        If tSkupina.Text.Length > 100 Then
            MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & tSkupina.Text.Length, "Upozornění")
            tSkupina.Text = tSkupina.Text.Substring(tSkupina.Text.Length - 100)
        End If
    End Sub
#End Region

#Region "Příjemka"
    ''' <summary>
    ''' Draws the goods receipt on a single page: the company header, the supplier and invoice line,
    ''' one line per item row of this receipt, then the totals.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim f As New Font("Arial", 10)
        Dim fb As New Font("Arial", 12, FontStyle.Bold)
        Dim vpravo As New StringFormat With {.Alignment = StringAlignment.Far}
        Dim l As Integer = e.MarginBounds.Left
        Dim r As Integer = e.MarginBounds.Right
        Dim yy As Integer = e.MarginBounds.Top
        HlavickaFirmny()
        e.Graphics.DrawString(FyNazev, fb, Brushes.Black, l, yy)
        ' Text drawn with the right-aligned format at x = r ends at the right margin, so the
        ' header number and date line up with the last column.
        e.Graphics.DrawString("Příjemka zboží č. " & CisloFakturyDod, fb, Brushes.Black, r, yy, vpravo)
        yy += 20
        e.Graphics.DrawString(FyUlice & ", " & FyPsc & " " & FyMesto, f, Brushes.Black, l, yy)
        e.Graphics.DrawString(FormatDateTime(Today, DateFormat.ShortDate), f, Brushes.Black, r, yy, vpravo)
        yy += 20
        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, f, Brushes.Black, l, yy)
        yy += 30
        e.Graphics.DrawString("Dodavatel : " & tDodavatel.Text & "    Faktura : " & CisloFaktury, f, Brushes.Black, l, yy)
        yy += 25
        e.Graphics.DrawString("Předmět", f, Brushes.Black, l, yy)
        ' Numeric columns are right-aligned at fixed offsets from the left margin (380 and 520)
        ' and at the right margin, so headings and values share a right edge.
        e.Graphics.DrawString("Ks", f, Brushes.Black, l + 380, yy, vpravo)
        e.Graphics.DrawString("Nákup s DPH", f, Brushes.Black, l + 520, yy, vpravo)
        e.Graphics.DrawString("Prodej s DPH", f, Brushes.Black, r, yy, vpravo)
        yy += 18
        e.Graphics.DrawLine(Pens.Silver, l, yy, r, yy)
        For Each radek As DataRow In _MyDatabase_1DataSet.Maloobchod2.Rows
            ' Deleted rows are skipped because reading their fields raises an exception. Only rows
            ' whose DokladMalNakup equals the current receipt number are printed.
            If radek.RowState <> DataRowState.Deleted AndAlso radek("DokladMalNakup").ToString = CisloFakturyDod Then
                yy += 3
                e.Graphics.DrawString(radek("PredmetMal").ToString, f, Brushes.Black, l, yy)
                e.Graphics.DrawString(radek("KusuMal").ToString, f, Brushes.Black, l + 380, yy, vpravo)
                e.Graphics.DrawString(FormatCurrency(radek("NakupMalSDPHc")), f, Brushes.Black, l + 520, yy, vpravo)
                e.Graphics.DrawString(FormatCurrency(radek("ProdejMalSDPHc")), f, Brushes.Black, r, yy, vpravo)
                yy += 18
            End If
        Next
        e.Graphics.DrawLine(Pens.Silver, l, yy, r, yy)
        yy += 5
        ' The totals row is drawn only when the sum source has a row; otherwise the print ends at
        ' the separator line.
        If MaloobchodNovySumBindingSource.Count > 0 Then
            e.Graphics.DrawString("Celkem v Kč: ", f, Brushes.Black, l + 300, yy, vpravo)
            e.Graphics.DrawString(MaloobchodNovySumBindingSource.Current("KusuMal7").ToString, f, Brushes.Black, l + 380, yy, vpravo)
            e.Graphics.DrawString(FormatCurrency(MaloobchodNovySumBindingSource.Current("NakupMalSDPHc6")), f, Brushes.Black, l + 520, yy, vpravo)
            e.Graphics.DrawString(FormatCurrency(MaloobchodNovySumBindingSource.Current("ProdejMalSDPHc13")), f, Brushes.Black, r, yy, vpravo)
        End If
        ' Printing stops after this page, whatever the number of item rows.
        e.HasMorePages = False
    End Sub
#End Region

End Class
