' Shows the rows of the Pokladna table filtered by type, voucher number, contract, accountant,
' state and a date range, and prints them either as a paged list or as a single voucher page. A
' filter is applied in a fixed order: vyplnitFiltrPokladny2 turns the filter controls into prefix
' patterns, a date helper sets DatumPokladny and DatumPokladny1, and NahratFiltrPokladnu fills
' both the row table and the sum table with those seven values. Changes the user makes in the
' filter controls start Timer1, and its tick runs that sequence once. Both print paths first store
' fonts and column positions in shared fields, then a PrintPage handler walks
' PokladnaBindingSource. NahrejPokladnu and NahrejNastaveni copy record and settings values into
' eet_class, and the voucher page reads them from there.
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe

Public Class Pokladna

    ''' <summary>
    ''' Shared by every instance and both shared loaders, and replaced with a new connection object
    ''' on each NahrejPokladnu or NahrejNastaveni call, so those two calls must not overlap.
    ''' </summary>
    Public Shared connection As New SQLServerCE.SQLCeConnection
    ''' <summary>
    ''' Short-date strings of the two pickers, set just before the list report prints and drawn in
    ''' its "Od" and "Do" header lines.
    ''' </summary>
    Public DatumPokladny2 As String
    Public DatumPokladny3 As String
    ''' <summary>
    ''' Patterns passed to both table-adapter fills: "%" when the matching control is empty,
    ''' otherwise the control's text followed by "%".
    ''' </summary>
    Public TypPokladny As String
    Public DokladPokladny As String
    Public SmluvaPokladny As String
    Public UctovalPokladny As String
    Public StavPokladny As String
    ''' <summary>
    ''' Lower and upper bounds of the date range, passed to both fills after the five patterns.
    ''' </summary>
    Public DatumPokladny As Date
    Public DatumPokladny1 As Date
    ''' <summary>
    ''' Scratch parts used by FiltrObdobiZastavarna to build the first day of a period as a
    ''' "d.m.yyyy" string.
    ''' </summary>
    Public rok As Integer, mesic As Integer, den As Integer
    Public Datum As Date
    ''' <summary>
    ''' Voucher amount of the current row with its sign, and that amount made positive and rounded
    ''' for the words line and the total line.
    ''' </summary>
    Public CastakSPokladny As Double
    Public CastakSPokladny2 As Double
    ''' <summary>
    ''' Voucher number and payment date of the current row, holding the text "Nothing" when the
    ''' column is null.
    ''' </summary>
    Public PDCislo As String
    Public datumPD As String
    ''' <summary>
    ''' Set by SpojeniCon, and read as the connection string right after each SpojeniCon call.
    ''' </summary>
    Public Shared conStr1 As String
    ''' <summary>
    ''' Copied from the Nastaveni row by NahrejNastaveni and then forwarded to eet_class, which the
    ''' voucher page reads.
    ''' </summary>
    Public Shared eet As Integer
    Public Shared command As SqlCeCommand
    Public Shared read As SqlCeDataReader
    ''' <summary>
    ''' Readers kept in shared fields. Each one is closed at the end of the sub that opened it.
    ''' </summary>
    Public Shared pokladna_adapter, Nastaveni_adapter As SqlCeDataReader
    ''' <summary>
    ''' CisloPoklZ and EetCisloProdejny come from the cisloPoklZ and oznaceniPr columns of
    ''' Nastaveni.
    ''' </summary>
    Public Shared id_pokladny As String, CisloPoklZ As String, EetCisloProdejny As String
    Public Shared platciDph As Integer
    Public Shared rezimUcto As String

    ''' <summary>
    ''' EnableGardeLor is set to "ano" before Close, so FormClosing takes its first branch: it
    ''' resets the flag to "ne" and leaves the main window as it is. PokladnaNova is then opened on
    ''' top.
    ''' </summary>
    Private Sub NovýToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovýToolStripMenuItem.Click
        EnableGardeLor = "ano"
        Me.Close()
        HlavniOkno.TopMost = True
        Dim Pokladna As New PokladnaNova
        Pokladna.Show()
        Pokladna.Enabled = True
        Pokladna.TopMost = True
    End Sub

    Private Sub Pokladna_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub

    ''' <summary>
    ''' The flag decides whether closing hands control back to HlavniOkno. Only a normal close
    ''' re-enables it and drops its TopMost.
    ''' </summary>
    Private Sub Pokladna_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If EnableGardeLor = "ano" Then
            EnableGardeLor = "ne"
        Else
            ' EnablePokladna "ano" together with an enabled, non-topmost HlavniOkno is the state
            ' restored after a plain close.
            EnablePokladna = "ano"
            HlavniOkno.Enabled = True
            HlavniOkno.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Each table adapter gets its own connection to the same database file before it fills. The
    ''' default filter for the last three days is then applied before any automatic voucher print.
    ''' </summary>
    Private Sub Pokladna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OpravneniTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=<password>")
        Me.OpravneniTableAdapter.Fill(Me._MyDatabase_1DataSet.Opravneni)
        Me.InfoFyTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=<password>")
        Me.InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy)
        Me.NastaveniTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=<password>")
        Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)
        ' Clears every pattern and sets the range to the last three days. The automatic print
        ' below therefore looks for its record only among those rows.
        VymazatFiltrPokladny()
        ' The flag is reset before any work is done, so it triggers the print only once.
        If VytisknoutDokladPokladna = "ano" Then
            VytisknoutDokladPokladna = "ne"
            Nahravani.Show()
            Nahravani.pracuji.Value = 30
            ' KontrolaNeodeslanych runs first. Its id_pokladny then selects which record is loaded
            ' into eet_class and which row becomes current.
            eet_class.KontrolaNeodeslanych()
            IDPokladny = eet_class.id_pokladny
            NahrejPokladnu(IDPokladny)
            ' PrintDocument1_PrintPage reads PokladnaBindingSource.Current, so the binding must
            ' sit on the record with this ID before TiskPokladnyPD starts the print.
            PokladnaBindingSource.Position = PokladnaBindingSource.Find("ID-Pokladny", IDPokladny)
            NahrejNastaveni()
            Nahravani.pracuji.Value = 90
            Nahravani.Close()
            ' Opens the page-setup dialog. Printing happens only when the user confirms it.
            TiskPokladnyPD()
        End If
    End Sub

    ''' <summary>
    ''' The conStr argument is not read. The sub always writes the same string into shared conStr1
    ''' and returns it, and callers use conStr1 directly afterwards.
    ''' </summary>
    Private Shared Function SpojeniCon(ByVal conStr As String) As String
        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=<password>;Persist Security Info=True"
        Return conStr1
    End Function

    ''' <summary>
    ''' Reads the Pokladna rows with the given ID and copies their fik, bkp and pkp values into
    ''' eet_class. If several rows match, the last one wins; if none match, eet_class keeps its
    ''' earlier values.
    ''' </summary>
    Public Shared Sub NahrejPokladnu(id_pokladny As Integer)
        SpojeniCon(conStr1)
        connection = New SQLServerCE.SQLCeConnection(conStr1)
        connection.Open()
        command = New SQLServerCE.SQLCeCommand("SELECT * FROM Pokladna Where [ID-Pokladny]=@id", connection)
        ' The ID goes in as a query parameter and is not concatenated into the SQL text.
        command.Parameters.AddWithValue("@id", id_pokladny)
        pokladna_adapter = command.ExecuteReader
        ' ToString on a null column gives an empty string. The voucher page tests these values
        ' against "" to decide whether to print FIK or PKP.
        While pokladna_adapter.Read
            eet_class.fik = pokladna_adapter("fik").ToString
            eet_class.bkp = pokladna_adapter("bkp").ToString
            eet_class.pkp = pokladna_adapter("pkp").ToString
        End While
        pokladna_adapter.Close()
        connection.Close()
    End Sub

    ''' <summary>
    ''' Reads every Nastaveni row, so the values of the last row returned stay in the shared fields
    ''' and in eet_class.
    ''' </summary>
    Public Shared Sub NahrejNastaveni()
        SpojeniCon(conStr1)
        connection = New SQLServerCE.SQLCeConnection(conStr1)
        connection.Open()
        command = New SQLServerCE.SQLCeCommand("SELECT * FROM Nastaveni", connection)
        Nastaveni_adapter = command.ExecuteReader
        While Nastaveni_adapter.Read
            CisloPoklZ = Nastaveni_adapter("cisloPoklZ").ToString
            EetCisloProdejny = Nastaveni_adapter("oznaceniPr").ToString
            ' eet and platciDph are Integers and receive a string here, so these two columns must
            ' hold numbers; an empty string from a null column cannot be converted.
            eet = Nastaveni_adapter("eet").ToString
            platciDph = Nastaveni_adapter("platciDph").ToString
            rezimUcto = Nastaveni_adapter("rezimUcto").ToString
            eet_class.EetCisloProdejny = EetCisloProdejny
            eet_class.CisloPoklZ = CisloPoklZ
            eet_class.rezim = rezimUcto
            eet_class.eet = eet
            eet_class.platciDph = platciDph
        End While
        Nastaveni_adapter.Close()
        connection.Close()
    End Sub


#Region "Filtr Pokladny"
    ''' <summary>
    ''' Resets the filter to match everything within the last three days and reloads. Patterns are
    ''' cleared before the dates are set, and the fill runs last.
    ''' </summary>
    Public Sub VymazatFiltrPokladny()
        vyplnitFiltrPokladny()
        vyplnitFiltrDatumPokladna3()
        NahratFiltrPokladnu()
    End Sub
    ''' <summary>
    ''' The filter controls are cleared while none of them has focus, so their change handlers do
    ''' not start Timer1.
    ''' </summary>
    Public Sub vyplnitFiltrPokladny()
        TypPokladny = "%"
        DokladPokladny = "%"
        SmluvaPokladny = "%"
        UctovalPokladny = "%"
        StavPokladny = "%"
        FiltrSmlouva.Text = ""
        FiltrDoklad.Text = ""
        FiltrTyp.Text = ""
        FiltrStav.Text = ""
        FiltrUctoval.Text = ""
        FiltrObdobi.Text = ""
    End Sub

    ''' <summary>
    ''' Builds prefix patterns from the controls. Example: FiltrDoklad holding "PD12" gives
    ''' DokladPokladny = "PD12%", and an empty FiltrDoklad gives "%".
    ''' </summary>
    Public Sub vyplnitFiltrPokladny2()
        If FiltrSmlouva.Text = "" Then
            SmluvaPokladny = "%"
        Else
            SmluvaPokladny = FiltrSmlouva.Text + "%"
        End If

        If FiltrDoklad.Text = "" Then
            DokladPokladny = "%"
        Else
            DokladPokladny = FiltrDoklad.Text + "%"
        End If

        If FiltrTyp.Text = "" Then
            TypPokladny = "%"
        Else
            TypPokladny = FiltrTyp.Text + "%"
        End If

        If FiltrStav.Text = "" Then
            StavPokladny = "%"
        Else
            StavPokladny = FiltrStav.Text + "%"
        End If
        If FiltrUctoval.Text = "" Then
            UctovalPokladny = "%"
        Else
            UctovalPokladny = FiltrUctoval.Text + "%"
        End If
    End Sub

    ''' <summary>
    ''' The lower bound keeps the current time of day. Run at 10:00, the range starts at 10:00 three
    ''' days earlier and ends now. Both pickers are updated to show it.
    ''' </summary>
    Public Sub vyplnitFiltrDatumPokladna3()
        DatumPokladny = Now.AddDays(-3)
        DatumPokladny1 = Now
        DatetOdPokladna.Value = DatumPokladny
        DatetDoPokladna.Value = DatumPokladny1
    End Sub

    ''' <summary>
    ''' Each fill sits in its own Try, so a failing row fill still lets the sum fill run. Both
    ''' receive the same seven values, so the total matches the listed rows.
    ''' </summary>
    Public Sub NahratFiltrPokladnu()

        Try
            PokladnaTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=<password>")
            ToolStripProgressBar1.Value = 3
            ' Argument order must follow the adapter's Fill parameters: type, voucher, contract,
            ' from, to, accountant, state.
            Me.PokladnaTableAdapter.Fill(Me._MyDatabase_1DataSet.Pokladna, TypPokladny, DokladPokladny, SmluvaPokladny, DatumPokladny, DatumPokladny1, UctovalPokladny, StavPokladny)
            ToolStripProgressBar1.Value = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' The sum table is filled with exactly the same bounds and patterns as the row table
        ' above.
        Try
            PokladnasumTableAdapter.Connection = New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=<password>")
            Me.PokladnasumTableAdapter.Fill(Me._MyDatabase_1DataSet.Pokladnasum, TypPokladny, DokladPokladny, SmluvaPokladny, DatumPokladny, DatumPokladny1, UctovalPokladny, StavPokladny)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every branch calls vyplnitFiltrDatumPokladna, so whichever filter controls are empty, the
    ''' date range is always taken from the two pickers.
    ''' </summary>
    Sub ProveritPrazdne()
        If FiltrSmlouva.Text = "" Then
            If FiltrDoklad.Text = "" Then
                If FiltrTyp.Text = "" Then
                    If FiltrStav.Text = "" Then
                        If FiltrUctoval.Text = "" Then
                            vyplnitFiltrDatumPokladna() ' nasteveni filtru
                        Else
                            vyplnitFiltrDatumPokladna()
                        End If
                    Else : vyplnitFiltrDatumPokladna()
                    End If
                Else : vyplnitFiltrDatumPokladna()
                End If
            Else : vyplnitFiltrDatumPokladna()
            End If
        Else : vyplnitFiltrDatumPokladna()
        End If
    End Sub

    ''' <summary>
    ''' FormatDateTime to a short date string drops the time, and assigning that string back to a
    ''' Date parses it with the current culture, giving midnight of the chosen day.
    ''' </summary>
    Public Sub vyplnitFiltrDatumPokladna()
        DatumPokladny = FormatDateTime(DatetOdPokladna.Value, DateFormat.ShortDate)
        DatumPokladny1 = FormatDateTime(DatetDoPokladna.Value, DateFormat.ShortDate)
        ' The upper bound becomes 23:00 of the chosen "Do" day. Example: any time picked on a day
        ' gives that day at 23:00:00.
        DatumPokladny1 = DatumPokladny1.AddHours(23)
    End Sub
    ''' <summary>
    ''' Sets a range from a hundred years ago until now and shows it in both pickers.
    ''' </summary>
    Public Sub vyplnitFiltrDatumPokladna2()
        DatumPokladny = Now.AddYears(-100)
        DatumPokladny1 = Now
        DatetOdPokladna.Value = DatumPokladny
        DatetDoPokladna.Value = DatumPokladny1
    End Sub

    Private Sub PokladnuFiltrovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PokladnuFiltrovat.Click
        PotrditFiltrPokladny()
    End Sub

    ''' <summary>
    ''' Patterns first, then dates from the pickers, then the reload. The fill reads all seven
    ''' fields, so they must be set before it runs.
    ''' </summary>
    Public Sub PotrditFiltrPokladny()
        vyplnitFiltrPokladny2()
        ProveritPrazdne()
        NahratFiltrPokladnu()
    End Sub

    Private Sub PokladnuVamazFiltr_Click(sender As Object, e As EventArgs) Handles PokladnuVamazFiltr.Click
        VymazatFiltrPokladny()
    End Sub
#End Region

    ''' <summary>
    ''' The Focused test lets only user-driven changes start Timer1. Changes made by code while
    ''' another control has focus are ignored. Changes arriving while the timer already runs are
    ''' picked up by its single tick.
    ''' </summary>
    Private Sub FiltrTyp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FiltrTyp.SelectedIndexChanged
        If FiltrTyp.Focused Then Timer1.Start()
    End Sub

    Private Sub FiltrStav_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FiltrStav.SelectedIndexChanged
        If FiltrStav.Focused Then Timer1.Start()
    End Sub

    Private Sub FiltrUctoval_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FiltrUctoval.SelectedIndexChanged
        If FiltrUctoval.Focused Then Timer1.Start()
    End Sub

    Private Sub FiltrSmlouva_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FiltrSmlouva.KeyPress

    End Sub

    ''' <summary>
    ''' Typing in the contract box restarts nothing when the timer is already running; the next tick
    ''' applies whatever text is there by then.
    ''' </summary>
    Private Sub FiltrSmlouva_TextChanged(sender As Object, e As EventArgs) Handles FiltrSmlouva.TextChanged
        If FiltrSmlouva.Focused Then Timer1.Start()
    End Sub

    Private Sub FiltrDoklad_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FiltrDoklad.KeyPress

    End Sub

    Private Sub FiltrDoklad_TextChanged(sender As Object, e As EventArgs) Handles FiltrDoklad.TextChanged
        If FiltrDoklad.Focused Then Timer1.Start()
    End Sub

    ''' <summary>
    ''' A period choice reloads at once instead of going through Timer1. Patterns are rebuilt first,
    ''' then the period sets the date bounds.
    ''' </summary>
    Private Sub FiltrObdobi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FiltrObdobi.SelectedIndexChanged
        If FiltrObdobi.Focused Then
            vyplnitFiltrPokladny2()
            FiltrObdobiZastavarna()
            NahratFiltrPokladnu()
        End If
    End Sub

    ''' <summary>
    ''' FiltrObdobi.Focus moves focus to the combo box and returns whether that worked, and only
    ''' then is the start date computed. An unlisted period text leaves DatumPokladny at its
    ''' previous value.
    ''' </summary>
    Sub FiltrObdobiZastavarna()
        If FiltrObdobi.Focus Then
            Try
                ' Today has no time part, so "Den" starts at midnight yesterday and "Týden" at
                ' midnight seven days ago.
                If FiltrObdobi.Text = "Den" Then DatumPokladny = Today.AddDays(-1)
                If FiltrObdobi.Text = "Týden" Then DatumPokladny = Today.AddDays(-7)
                If FiltrObdobi.Text = "Měsíc" Then
                    rok = Today.Year
                    Datum = Today
                    mesic = Datum.Month
                    den = 1
                    ' The "1.month.year" string is turned into a Date by culture parsing, so it
                    ' depends on a day-first dotted date format. Example: month 3 gives "1.3."
                    ' plus the current year.
                    DatumPokladny = den & "." & mesic & "." & rok
                End If
                If FiltrObdobi.Text = "Dva měsíce" Then
                    ' The year is taken after subtracting two months. In January this gives the
                    ' first of November of the previous year; in March, the first of January.
                    Datum = Today.AddMonths(-2)
                    rok = Datum.Year
                    mesic = Datum.Month
                    den = 1
                    DatumPokladny = den & "." & mesic & "." & rok
                End If
                ' "Pololetí" starts on 1 July of the current year, or on 1 January while today is
                ' still in the first half.
                If FiltrObdobi.Text = "Pololetí" Then
                    rok = Today.Year
                    mesic = If(Today.Month >= 7, 7, 1)
                    den = 1
                    DatumPokladny = den & "." & mesic & "." & rok
                End If
                ' "Rok" starts on the first of January of the current year.
                If FiltrObdobi.Text = "Rok" Then
                    rok = Today.Year
                    mesic = 1
                    den = 1
                    DatumPokladny = den & "." & mesic & "." & rok
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

        ' The upper bound is the current moment and not the end of the day. The pickers are set
        ' while FiltrObdobi holds focus, so their handlers do not start Timer1.
        DatumPokladny1 = Now
        DatetOdPokladna.Value = DatumPokladny
        DatetDoPokladna.Value = DatumPokladny1
    End Sub

    Private Sub DatetDoPokladna_ValueChanged(sender As Object, e As EventArgs) Handles DatetDoPokladna.ValueChanged
        If DatetDoPokladna.Focused Then Timer1.Start()
    End Sub

    Private Sub DatetOdPokladna_ValueChanged(sender As Object, e As EventArgs) Handles DatetOdPokladna.ValueChanged
        If DatetOdPokladna.Focused Then Timer1.Start()
    End Sub

    ''' <summary>
    ''' Applies the filter once and stops, so a burst of edits costs one reload.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        PotrditFiltrPokladny()
        Timer1.Stop()
    End Sub

    Private Sub PokladnaTISK_Click(sender As Object, e As EventArgs) Handles PokladnaTISK.Click
        SubTiskSklad04()
    End Sub

    ''' <summary>
    ''' Prints the filtered list. Cancelling the page setup prints nothing. Fonts, column offsets
    ''' and widths are stored in shared fields that PrintDocument3_PrintPage and DrawVerticalLines
    ''' read, so they must be set before Print.
    ''' </summary>
    Sub SubTiskSklad04()

        PageSetupDialog3.PageSettings = PrintDocument3.DefaultPageSettings
        PageSetupDialog3.AllowOrientation = False
        ' AllowOrientation is off, so the orientation stored in PrintDocument3's page settings
        ' carries through unchanged.
        If PageSetupDialog3.ShowDialog() = DialogResult.OK Then
            PrintDocument3.DefaultPageSettings = PageSetupDialog3.PageSettings

            tableFont = New Font("Arial", 10)
            TitleFont = New Font("Arial", 12, FontStyle.Bold)
            TitleFont02 = New Font("Arial", 12)
            TitleFont03 = New Font("Arial", 16, FontStyle.Bold)

            ' Column positions are absolute offsets from the left margin. Example: with a margin
            ' of 100, x1 = 119, x2 = 219, x3 = 269 and x4 = 309.
            x1 = PrintDocument3.DefaultPageSettings.Margins.Left
            With PrintDocument3.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            x00 = x00 + 100
            x01 = x01 + 100
            x02 = x02 + 100
            x03 = x03 + 100
            x04 = x04 + 100

            x1 = x1 + 19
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

            x1a = PrintDocument3.DefaultPageSettings.Margins.Left
            With PrintDocument3.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With

            ' Offsets of the list columns. Example: with a left margin of 100, x1a = 120, x2a =
            ' 180, x4a = 320, x8a = 505, x9a = 605, x11a = 715 and x12a = 830.
            x1a = x1a + 20
            x2a = x1a + 60       ' datum
            x3a = x2a + 40
            x4a = x3a + 100
            x5a = x4a + 140
            x6a = x5a + 20
            x7a = x6a + 20
            x8a = x7a + 5
            x9a = x8a + 100
            x10a = x9a + 50
            x11a = x10a + 60
            x12a = x11a + 115

            ' Widths are the gaps between consecutive x columns: w1 = 100, w2 = 50, down to w8 =
            ' 85. w9 takes what is left of pageWidth; with a pageWidth of 627 it is 627 - 540 =
            ' 87.
            w0 = w0 + 100
            w1 = x2 - x1
            w2 = x3 - x2
            w3 = x4 - x3
            w4 = x5 - x4
            w5 = x6 - x5
            w6 = x7 - x6
            w7 = x8 - x7
            w8 = x9 - x8
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

            WP1 = x8a + 20
            ' pageNo restarts so each job numbers its pages from 1.
            pageNo = 0
            Me.TopMost = False
            DatumPokladny2 = FormatDateTime(DatetOdPokladna.Value, DateFormat.ShortDate)
            DatumPokladny3 = FormatDateTime(DatetDoPokladna.Value, DateFormat.ShortDate)
            ' The PrintPage handler walks rows from the current position, so the binding is
            ' rewound to the first row before printing.
            PokladnaBindingSource.MoveFirst()
            PrintDocument3.Print() ' Print
        End If
    End Sub
    ''' <summary>
    ''' Copies the current InfoFy row into the Fy fields and replaces null columns with the literal
    ''' text "Nothing". The voucher tests for "Nothing" or "" to omit DIČ and IČP and to choose the
    ''' branch layout; the list header prints the text as it is.
    ''' </summary>
    Public Sub HlavickaFirmny()
        If InfoFyBindingSource.Current("Nazev") Is DBNull.Value Then : FyNazev = "Nothing"
        Else
            FyNazev = InfoFyBindingSource.Current("Nazev")
        End If
        If InfoFyBindingSource.Current("Ulice") Is DBNull.Value Then : FyUlice = "Nothing"
        Else
            FyUlice = InfoFyBindingSource.Current("Ulice")
        End If
        If InfoFyBindingSource.Current("Mesto") Is DBNull.Value Then : FyMesto = "Nothing"
        Else
            FyMesto = InfoFyBindingSource.Current("Mesto")
        End If
        If InfoFyBindingSource.Current("PSC") Is DBNull.Value Then : FyPsc = "Nothing"
        Else
            FyPsc = InfoFyBindingSource.Current("PSC")
        End If
        If InfoFyBindingSource.Current("ICO") Is DBNull.Value Then : FyIco = "Nothing"
        Else
            FyIco = InfoFyBindingSource.Current("ICO")
        End If
        If InfoFyBindingSource.Current("DIC") Is DBNull.Value Then : FyDic = "Nothing"
        Else
            FyDic = InfoFyBindingSource.Current("DIC")
        End If
        If InfoFyBindingSource.Current("Email") Is DBNull.Value Then : FyEmail = "Nothing"
        Else
            FyEmail = InfoFyBindingSource.Current("Email")
        End If
        If InfoFyBindingSource.Current("Telefon") Is DBNull.Value Then : FyTelefon = "Nothing"
        Else
            FyTelefon = InfoFyBindingSource.Current("Telefon")
        End If
        If InfoFyBindingSource.Current("Web") Is DBNull.Value Then : FyWeb = "Nothing"
        Else
            FyWeb = InfoFyBindingSource.Current("Web")
        End If
        If InfoFyBindingSource.Current("Banka") Is DBNull.Value Then : FyBanka = "Nothing"
        Else
            FyBanka = InfoFyBindingSource.Current("Banka")
        End If
        If InfoFyBindingSource.Current("Ucet") Is DBNull.Value Then : FyUcet = "Nothing"
        Else
            FyUcet = InfoFyBindingSource.Current("Ucet")
        End If
        If InfoFyBindingSource.Current("KodBanky") Is DBNull.Value Then : FyKodBanky = "Nothing"
        Else
            FyKodBanky = InfoFyBindingSource.Current("KodBanky")
        End If
        If InfoFyBindingSource.Current("SpisovaZnacka") Is DBNull.Value Then : FySpisovaZnacka = "Nothing"
        Else
            FySpisovaZnacka = InfoFyBindingSource.Current("SpisovaZnacka")
        End If
        If InfoFyBindingSource.Current("Pobocka") Is DBNull.Value Then : FyPobocka = "Nothing"
        Else
            FyPobocka = InfoFyBindingSource.Current("Pobocka")
        End If
        If InfoFyBindingSource.Current("UliceP") Is DBNull.Value Then : FyUliceP = "Nothing"
        Else
            FyUliceP = InfoFyBindingSource.Current("UliceP")
        End If
        If InfoFyBindingSource.Current("MestoP") Is DBNull.Value Then : FyMestoP = "Nothing"
        Else
            FyMestoP = InfoFyBindingSource.Current("MestoP")
        End If
        If InfoFyBindingSource.Current("PSCP") Is DBNull.Value Then : FyPSCP = "Nothing"
        Else
            FyPSCP = InfoFyBindingSource.Current("PSCP")
        End If
        If InfoFyBindingSource.Current("ICP") Is DBNull.Value Then : FyICP = "Nothing"
        Else
            FyICP = InfoFyBindingSource.Current("ICP")
        End If
        If InfoFyBindingSource.Current("Sidlo") Is DBNull.Value Then : FySidlo = "Nothing"
        Else
            FySidlo = InfoFyBindingSource.Current("Sidlo")
        End If
    End Sub

    ''' <summary>
    ''' Draws one page of the list and is called again as long as HasMorePages is True. Each page
    ''' repeats the header and the column titles. Rows continue from the binding's current position,
    ''' so the position itself carries progress between pages. Any exception ends the job with the
    ''' "Není co tisknout" message.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        Try
            pageNo = pageNo + 1
            PrintPageNumber(e.Graphics)
            HlavickaFirmny()
            y = PrintDocument3.DefaultPageSettings.Margins.Top + 20
            Dim PDFormat As New StringFormat
            PDFormat.Alignment = StringAlignment.Near
            Dim centerFormat As New StringFormat
            centerFormat.Alignment = StringAlignment.Far
            y = y + 30

            ' Company lines go in the left column at x1. Filter labels go at x9, with their values
            ' 65 units further right.
            e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x1, y)
            e.Graphics.DrawString("Filtr : ", tableFont, Brushes.Black, x9, y)
            y = y + 20
            e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x1, y)
            e.Graphics.DrawString("Od : ", tableFont, Brushes.Black, x9, y)
            e.Graphics.DrawString(DatumPokladny2, tableFont, Brushes.Black, (x9 + 65), y, PDFormat)
            y = y + 20
            e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x1, y)
            e.Graphics.DrawString("Do : ", tableFont, Brushes.Black, x9, y)
            e.Graphics.DrawString(DatumPokladny3, tableFont, Brushes.Black, (x9 + 65), y, PDFormat)
            y = y + 20
            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, x4 + 20, y)
            End With
            y = y + 2
            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, x4 + 20, y)
            End With
            y = y + 2
            e.Graphics.DrawString("IČO : " & FyIco & "  " & "DIČ : " & FyDic, tableFont, Brushes.Black, x1, y)

            ' The type and accountant lines appear only when those filters are set. y is pulled
            ' back 4 so the first line sits beside the IČO line.
            y = y - 4
            If FiltrTyp.Text = "" Then
            Else
                e.Graphics.DrawString("Zařazení : ", tableFont, Brushes.Black, x9, y)
                e.Graphics.DrawString(FiltrTyp.Text, tableFont, Brushes.Black, (x9 + 65), y)
            End If

            y = y + 20
            If FiltrUctoval.Text = "" Then
            Else
                e.Graphics.DrawString("Účtoval : ", tableFont, Brushes.Black, x9, y)
                e.Graphics.DrawString(FiltrUctoval.Text, tableFont, Brushes.Black, (x9 + 65), y)
            End If

            y = y + 46
            ' y is reset to the top margin plus 20, so the title and the issue date print above
            ' the company block drawn earlier on the page.
            y = PrintDocument3.DefaultPageSettings.Margins.Top + 20
            e.Graphics.DrawString("Pokladna - výpis", TitleFont02, Brushes.Black, x11, y, centerFormat)
            PDFormat.Alignment = StringAlignment.Near
            TitleFont04 = New Font("Arial", 10, FontStyle.Regular)
            e.Graphics.DrawString("Vystavení :", TitleFont04, Brushes.Black, x1, y, PDFormat)
            Dim Datum As New Date
            Datum = Today.ToString
            e.Graphics.DrawString(Datum, TitleFont04, Brushes.Black, x2a + 8, y, PDFormat)
            y = y + 20


            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            Dim y1 As Integer
            y1 = y
            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x6 + 21, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With

            y = y + 18
            Dim PDFormat01 As New StringFormat
            PDFormat01.Alignment = StringAlignment.Near

            Dim centerFormat01 As New StringFormat
            centerFormat01.Alignment = StringAlignment.Far

            TitleFont04 = New Font("Arial", 10, FontStyle.Bold)

            ' Column titles land at top margin + 158 (20 + 20 + 18 + 100). Their underline is 17
            ' below that, and rows start 20 below.
            y = y + 100
            e.Graphics.DrawString("PD", TitleFont04, Brushes.Black, x1a + 20, y, PDFormat01)
            e.Graphics.DrawString("Datum", TitleFont04, Brushes.Black, x2a + 20, y, PDFormat01)
            e.Graphics.DrawString("Text", TitleFont04, Brushes.Black, x4a + 13, y, PDFormat01)
            e.Graphics.DrawString("Zařazení", TitleFont04, Brushes.Black, x9a + 4, y, PDFormat01)
            e.Graphics.DrawString("Účtoval", TitleFont04, Brushes.Black, x8a + 3, y, PDFormat01)
            e.Graphics.DrawString("Částka", TitleFont04, Brushes.Black, x11a + 4, y, PDFormat01)


            Dim yy As Integer
            yy = y + 17
            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, yy, .PaperSize.Width - .Margins.Right - 20, yy)
            End With

            y = y + 20

6:          Do While PokladnaBindingSource.Position + 1 < PokladnaBindingSource.Count
                ' The loop stops before the last row, leaving it for the block after the loop.
                ' With a single row the loop body does not run.
                With PrintDocument3.DefaultPageSettings
                    e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
                    ' The page breaks before a row is drawn, once y passes 86% of paper height
                    ' minus bottom margin. Example: height 1169 and bottom margin 100 give a limit
                    ' of 919.34. The position does not move, so that row opens the next page.
                    If y > 0.86 * (.PaperSize.Height - .Margins.Bottom) Then e.HasMorePages = True : Exit Sub
                End With
                YLine = y

                ' A null voucher number prints as "Nothing", right-aligned so that it ends just
                ' left of the x2a line.
                If PokladnaBindingSource.Current("CisloDokladuPokladna") Is DBNull.Value Then
                    a = "Nothing"
                Else
                    a = PokladnaBindingSource.Current("CisloDokladuPokladna")
                End If
                e.Graphics.DrawString(a, tableFont, Brushes.Black, x2a + 5, y, centerFormat01)

                If PokladnaBindingSource.Current("DatumZaplaceniPokladna") Is DBNull.Value Then
                    b = "Nothing"
                Else
                    b = PokladnaBindingSource.Current("DatumZaplaceniPokladna")
                End If
                e.Graphics.DrawString(b, tableFont, Brushes.Black, x4a + 5, y, centerFormat01)

                ' The text column joins the contract number and the note with ", ", or shows
                ' whichever one exists. Example: "S1" and "záloha" give "S1, záloha".
                If PokladnaBindingSource.Current("CisloSmluvPokladna") Is DBNull.Value Then
                    f = ""
                Else
                    f = PokladnaBindingSource.Current("CisloSmluvPokladna")
                End If
                If PokladnaBindingSource.Current("PoznamkaPokladna") Is DBNull.Value Then
                    f = f
                Else
                    If f = "" Then
                        f = PokladnaBindingSource.Current("PoznamkaPokladna")
                    Else
                        f = f & ", " & PokladnaBindingSource.Current("PoznamkaPokladna")
                    End If
                End If
                ' Drawing into a 175 by 18 rectangle (w2 = 50 plus 125) clips long text to one row
                ' and stops it running into the next column.
                Dim r1 As New RectangleF(x4a + 15, y, w2 + 125, 18)
                e.Graphics.DrawString(f, tableFont, Brushes.Black, r1)


                If PokladnaBindingSource.Current("UctovalPokladna") Is DBNull.Value Then
                    b = "Nothing"
                Else
                    b = PokladnaBindingSource.Current("UctovalPokladna")
                End If
                Dim r2 As New RectangleF(x8a + 5, y, w2 + 50, 18)
                e.Graphics.DrawString(b, tableFont, Brushes.Black, r2)

                If PokladnaBindingSource.Current("TypPlatbyPokladna") Is DBNull.Value Then
                    d = "Nothing"
                Else
                    d = PokladnaBindingSource.Current("TypPlatbyPokladna")
                End If
                Dim r3 As New RectangleF(x9a + 5, y, w2 + 60, 18)
                e.Graphics.DrawString(d, tableFont, Brushes.Black, r3)

                ' A null amount prints as 0. Any other amount is formatted with FormatCurrency in
                ' the current culture.
                If PokladnaBindingSource.Current("CastkaPokladna") Is DBNull.Value Then
                    c = 0
                Else
                    c = FormatCurrency(PokladnaBindingSource.Current("CastkaPokladna")).ToString
                End If
                e.Graphics.DrawString(c, tableFont, Brushes.Black, x12a - 5, y, centerFormat01)

                Yc = y
                Yc = Yc + tableFont.Height + 3
                y = y + lines * tableFont.Height + 5
                y = Math.Max(y, Yc)
                With PrintDocument3.DefaultPageSettings
                    e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
                    ' Column separators run from the row's top (YLine) to its new bottom.
                    DrawVerticalLines(e.Graphics, YLine, y)
                End With

                y = y + 2
                ' Advancing here is what the loop condition and the next page depend on.
                PokladnaBindingSource.MoveNext()
            Loop

            ' The same page-limit check guards the last row, so it can also move to a following
            ' page.
            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
                If y > 0.86 * (.PaperSize.Height - .Margins.Bottom) Then e.HasMorePages = True : Exit Sub
            End With

            ' poslední řádek v cyklu - nesmí se opakovat, proto diskriminace
            YLine = y

            If PokladnaBindingSource.Current("CisloDokladuPokladna") Is DBNull.Value Then
                a = "Nothing"
            Else
                a = PokladnaBindingSource.Current("CisloDokladuPokladna")
            End If
            e.Graphics.DrawString(a, tableFont, Brushes.Black, x2a + 5, y, centerFormat01)

            If PokladnaBindingSource.Current("DatumZaplaceniPokladna") Is DBNull.Value Then
                b = "Nothing"
            Else
                b = PokladnaBindingSource.Current("DatumZaplaceniPokladna")
            End If
            e.Graphics.DrawString(b, tableFont, Brushes.Black, x4a + 5, y, centerFormat01)

            If PokladnaBindingSource.Current("CisloSmluvPokladna") Is DBNull.Value Then
                f = ""
            Else
                f = PokladnaBindingSource.Current("CisloSmluvPokladna")
            End If
            If PokladnaBindingSource.Current("PoznamkaPokladna") Is DBNull.Value Then
                f = f
            Else
                If f = "" Then
                    f = PokladnaBindingSource.Current("PoznamkaPokladna")
                Else
                    f = f & ", " & PokladnaBindingSource.Current("PoznamkaPokladna")
                End If
            End If
            Dim rr1 As New RectangleF(x4a + 15, y, w2 + 125, 18)
            e.Graphics.DrawString(f, tableFont, Brushes.Black, rr1)


            If PokladnaBindingSource.Current("UctovalPokladna") Is DBNull.Value Then
                b = "Nothing"
            Else
                b = PokladnaBindingSource.Current("UctovalPokladna")
            End If
            Dim rr2 As New RectangleF(x8a + 5, y, w2 + 50, 18)
            e.Graphics.DrawString(b, tableFont, Brushes.Black, rr2)

            If PokladnaBindingSource.Current("TypPlatbyPokladna") Is DBNull.Value Then
                d = "Nothing"
            Else
                d = PokladnaBindingSource.Current("TypPlatbyPokladna")
            End If
            Dim rr3 As New RectangleF(x9a + 5, y, w2 + 60, 18)
            e.Graphics.DrawString(d, tableFont, Brushes.Black, rr3)

            If PokladnaBindingSource.Current("CastkaPokladna") Is DBNull.Value Then
                c = 0
            Else
                c = FormatCurrency(PokladnaBindingSource.Current("CastkaPokladna")).ToString
            End If
            e.Graphics.DrawString(c, tableFont, Brushes.Black, x12a - 5, y, centerFormat01)

            Yc = y
            Yc = Yc + tableFont.Height + 3
            y = y + lines * tableFont.Height + 5
            y = Math.Max(y, Yc)
            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
                DrawVerticalLines(e.Graphics, YLine, y)
            End With

            y = y + 2
            ' Rewinding lets a later print start from the first row again. Invalidate repaints the
            ' form.
            PokladnaBindingSource.MoveFirst()
            Me.Invalidate()

5:          y = y + 5
            ' The total comes from the sum table's current "Sum" value. It is formatted as
            ' currency, read back into a Double, and redrawn with the custom group pattern and "
            ' Kč".
            e.Graphics.DrawString("Celkem", tableFont, Brushes.Black, x9, y, centerFormat01)
            Dim CzK As Double
            CzK = FormatCurrency(PokladnaSumBindingSource.Current("Sum")).ToString
            e.Graphics.DrawString(Format(CDec(CzK), "# ### ### ### ##0.00") & " " & "Kč", tableFont, Brushes.Black, x11, y, centerFormat01)
            y = y + 20

            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x4, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            y = y + 2

            With PrintDocument3.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x4, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            ' No further pages after the total, so the print job ends here.
            e.HasMorePages = False
        Catch ex As Exception
            ' Any exception while drawing, for example Current being empty when there are no rows,
            ' closes the preview dialog and reports that there is nothing to print.
            PrintPreviewDialog3.Close()
            MessageBox.Show("Není co tisknout")
        End Try
    End Sub

    ''' <summary>
    ''' Prints the page number near the bottom-left corner. In landscape the paper width serves as
    ''' the vertical extent. Example: portrait height 1169 and bottom margin 100 put the text at y =
    ''' 1059.
    ''' </summary>
    Sub PrintPageNumber(G As Graphics)
        Dim x As Integer = PrintDocument3.DefaultPageSettings.Margins.Left
        Dim y99 As Integer
        If PrintDocument3.DefaultPageSettings.Landscape Then
            y99 = PrintDocument3.DefaultPageSettings.PaperSize.Width - PrintDocument3.DefaultPageSettings.Margins.Bottom + 10
        Else
            y99 = PrintDocument3.DefaultPageSettings.PaperSize.Height - PrintDocument3.DefaultPageSettings.Margins.Bottom + 10
        End If
        G.DrawString("Page " & pageNo, tableFont, Brushes.Black, x, y99 - 20)
    End Sub

    ''' <summary>
    ''' Draws the list's column separators. Example: with a left margin of 100 they fall at 120,
    ''' 190, 330, 505, 605, 715 and 830.
    ''' </summary>
    Sub DrawVerticalLines(G As Graphics, Y1 As Integer, Y2 As Integer)
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x2a + 10, Y1, x2a + 10, Y2)
        G.DrawLine(Pens.Silver, x4a + 10, Y1, x4a + 10, Y2)

        G.DrawLine(Pens.Silver, x8a, Y1, x8a, Y2)
        G.DrawLine(Pens.Silver, x9a, Y1, x9a, Y2)
        G.DrawLine(Pens.Silver, x11a, Y1, x11a, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)

    End Sub

    Sub DrawVerticalLines1(G As Graphics, Y1 As Integer, Y2 As Integer)
        G.DrawLine(Pens.Silver, x1, Y1, x1, Y2)
        G.DrawLine(Pens.Silver, x11, Y1, x11, Y2)
    End Sub

    Sub DrawVerticalLines2(G As Graphics, Y1 As Integer, Y2 As Integer)
        G.DrawLine(Pens.Silver, x7 + 68, Y1 - 6, x7 + 68, Y2)
        G.DrawLine(Pens.Silver, x9, Y1 - 6, x9, Y2)
        G.DrawLine(Pens.Silver, x11, Y1 - 6, x11, Y2)
    End Sub

    Sub DrawVerticalLines3(G As Graphics, Y1 As Integer, Y2 As Integer)
        G.DrawLine(Pens.Silver, x7, Y1, x7, Y2)
        G.DrawLine(Pens.Silver, x11, Y1, x11, Y2)
    End Sub

    Sub DrawVerticalLines4(G As Graphics, Y1 As Integer, Y2 As Integer)
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x2a, Y1, x2a, Y2)

        G.DrawLine(Pens.Silver, x8a, Y1, x8a, Y2)
        G.DrawLine(Pens.Silver, x9a, Y1, x9a, Y2)
        G.DrawLine(Pens.Silver, x11a, Y1, x11a, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)
    End Sub

    Sub DrawVerticalLines5(G As Graphics, Y1 As Integer, Y2 As Integer)
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x2a, Y1, x2a, Y2)
        G.DrawLine(Pens.Silver, x3a, Y1, x3a, Y2)
        G.DrawLine(Pens.Silver, x4a, Y1, x4a, Y2)
        G.DrawLine(Pens.Silver, x5a, Y1, x5a, Y2)

        G.DrawLine(Pens.Silver, x8a, Y1, x8a, Y2)
        G.DrawLine(Pens.Silver, x9a, Y1, x9a, Y2)
        G.DrawLine(Pens.Silver, x11a, Y1, x11a, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)
    End Sub

#Region "TisknoutPokladnu"

    ''' <summary>
    ''' Prints the voucher for the selected row through promenne and TiskPD, not through
    ''' PrintDocument1. An empty list only shows a message; otherwise the user must confirm.
    ''' </summary>
    Private Sub TiskDokladuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TiskDokladuToolStripMenuItem.Click
        Dim c = PokladnaBindingSource.Count
        ' c.ToString = 0 is a late-bound comparison, so a count of zero is what selects the
        ' message branch.
        If c.ToString = 0 Then
            MessageBox.Show("Není co tisknout!!!!!!!!")
        Else
            If MessageBox.Show("Chcete vytisknout pokladní doklad?", "Dotaz", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Nahravani.Show()
                Nahravani.pracuji.Value = 30
                eet_class.KontrolaNeodeslanych()
                ' A null row ID is passed on as the text "Nothing", and the loaders in promenne
                ' run with that value.
                If PokladnaBindingSource.Current("ID-Pokladny") Is DBNull.Value Then
                    promenne.IdPokladny = "Nothing"
                Else
                    promenne.IdPokladny = PokladnaBindingSource.Current("ID-Pokladny")
                End If
                promenne.NactiPromennePokladny()
                promenne.NactiPromenneNastaveni()
                Nahravani.pracuji.Value = 90
                Nahravani.Close()
                ' The unsent-record check and both promenne loaders run before TiskPd.
                TiskPD.TiskPd()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Voucher print path. The confirmed settings go to PrintDocument1, and the shared column
    ''' offsets are recomputed for the voucher layout, replacing those left by a list print.
    ''' </summary>
    Sub TiskPokladnyPD()
        ' A fresh PageSettings (what Nothing gives under .NET; Mono keeps Nothing) resets
        ' PrintDocument3's page settings to defaults, and those defaults seed the voucher's page
        ' dialog instead of the report's last settings.
        PrintDocument3.DefaultPageSettings = New PageSettings

        PageSetupDialog1.PageSettings = PrintDocument3.DefaultPageSettings
        PageSetupDialog1.AllowOrientation = False
        If PageSetupDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings

            ' Example with a left margin of 100: x1 = 120, x2 = 220, x7 = 490 and x11 = 830. The
            ' company block starts at x7 and the right-aligned total ends at x11.
            x1 = PrintDocument1.DefaultPageSettings.Margins.Left
            With PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            x00 = x00 + 100
            x01 = x01 + 100
            x02 = x02 + 100
            x03 = x03 + 100
            x04 = x04 + 100

            ' The voucher offsets start at margin + 20, while the list report uses margin + 19.
            x1 = x1 + 20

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

            'Pokladna
            x1a = PrintDocument1.DefaultPageSettings.Margins.Left
            With PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            x1a = x1a + 20
            x2a = x1a + 80       ' datum
            x3a = x2a + 80
            x4a = x3a + 40          ' pd číslo
            x5a = x4a + 40
            x6a = x5a + 55
            x7a = x6a + 55
            x8a = x7a + 85
            x9a = x8a + 65
            x10a = x9a + 80
            x11a = x10a + 30
            x12a = x11a + 100

            ' w1 gets its value here, and the PKP branch of the voucher later sets it to 350.
            w0 = w0 + 100
            w1 = x2 - x1
            w2 = x3 - x2
            w3 = x4 - x3
            w4 = x5 - x4
            w5 = x6 - x5
            w6 = x7 - x6
            w7 = x8 - x7
            w8 = x9 - x8
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

            pageNo = 0
            Me.TopMost = False
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws one page holding two identical voucher copies stacked one above the other, both taken
    ''' from the current row of PokladnaBindingSource. HasMorePages is never set, so the job is
    ''' always a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        pageNo = pageNo + 1
        Dim dPDFormat As New StringFormat
        dPDFormat.Alignment = StringAlignment.Far
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Regular)

        Dim PDFormat As New StringFormat
        PDFormat.Alignment = StringAlignment.Near
        Dim centerFormat As New StringFormat
        centerFormat.Alignment = StringAlignment.Far

        Dim fontH2 As Font
        fontH2 = New Font("Arial", 10, FontStyle.Regular)
        Dim fontH3 As Font
        fontH3 = New Font("Arial", 10, FontStyle.Regular)
        Dim fontH4 As Font
        fontH4 = New Font("Arial", 10, FontStyle.Regular)
        Dim fontH5 As Font
        fontH5 = New Font("Arial", 10, FontStyle.Regular)

        Dim PDFormat01 As New StringFormat
        PDFormat01.Alignment = StringAlignment.Near
        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Regular)

        HlavickaFirmny()


        ' A null amount becomes 0, which prints under the income heading and as a zero total.
        If PokladnaBindingSource.Current("CastkaPokladna") Is DBNull.Value Then
            CastakSPokladny = 0
        Else
            CastakSPokladny = PokladnaBindingSource.Current("CastkaPokladna")
        End If
        If PokladnaBindingSource.Current("CisloDokladuPokladna") Is DBNull.Value Then
            PDCislo = "Nothing"
        Else
            PDCislo = PokladnaBindingSource.Current("CisloDokladuPokladna")
        End If
        If PokladnaBindingSource.Current("DatumZaplaceniPokladna") Is DBNull.Value Then
            datumPD = "Nothing"
        Else
            datumPD = PokladnaBindingSource.Current("DatumZaplaceniPokladna")
        End If

        y = 30
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 40
        Dim gf As New StringFormat
        gf.Alignment = StringAlignment.Near

        ' Only a negative amount selects the expense heading; zero or positive selects the income
        ' heading.
        If CastakSPokladny < 0 Then
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & PDCislo, fontH2, Brushes.Black, x1, y, gf)
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & PDCislo, fontH2, Brushes.Black, x1, y, gf)
        End If

        y = y + 19
        Dim center As New StringFormat
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 5
        ' With eet = 1, FIK is printed when present. Otherwise PKP goes into a 350 by 250
        ' rectangle so the long value wraps; nothing is drawn when both are empty.
        If eet_class.eet = 1 Then
            If eet_class.fik = "" Then
                If eet_class.pkp = "" Then
                Else
                    ' w1 is overwritten here, and the value also holds for the second copy and any
                    ' later use.
                    w1 = 350
                    Dim rn2 As New RectangleF(x1, y + 17, w1, 250)
                    e.Graphics.DrawString("PKP", fontH3, Brushes.Black, x1, y)
                    Dim text4 As String = eet_class.pkp
                    e.Graphics.DrawString(text4, fontH3, Brushes.Black, rn2)
                End If
            Else
                e.Graphics.DrawString("FIK", fontH3, Brushes.Black, x1, y)
                e.Graphics.DrawString(eet_class.fik, fontH3, Brushes.Black, x1, y + 17)
            End If
        End If

        Dim fyDicv, fyICPv As String
        fyDicv = ""
        fyICPv = ""
        ' DIČ and IČP are appended only when they are neither empty nor "Nothing", each prefixed
        ' with ", DIČ: " or ", IČP: ".
        If FyDic = "Nothing" Or FyDic = "" Then
        Else
            fyDicv = ", DIČ: " & FyDic
        End If

        If FyICP = "Nothing" Or FyICP = "" Then
        Else
            fyICPv = ", IČP: " & FyICP
        End If

        e.Graphics.DrawString("F I R M A: ", fontH5, Brushes.Black, x7, y) ' odes. firma 
        y = y + 19

        e.Graphics.DrawString(FyNazev, fontH4, Brushes.Black, x7, y)
        y = y + 19

        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, fontH5, Brushes.Black, x7, y)
        y = y + 19

        ' Both layouts move y by the same 76 units: 19 + 19 + 38 without a branch, and four steps
        ' of 19 with one. The lines below therefore start at the same height either way.
        If FyPobocka = "" Or FyPobocka = "Nothing" Then
            e.Graphics.DrawString(FyPsc & " " & FyMesto, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("IČO: " & FyIco & fyDicv, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, fontH5, Brushes.Black, x7, y)
            y = y + 38
        Else
            e.Graphics.DrawString(FyPsc & " " & FyMesto & ", " & "IČO: " & FyIco & fyDicv, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & fyICPv, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, fontH5, Brushes.Black, x7, y)
            y = y + 19
        End If
        ' With eet = 1 the two extra lines add 38; otherwise a gap of 35 keeps the following line
        ' at about the same place.
        If eet_class.eet = 1 Then
            e.Graphics.DrawString("Označení provozovny: " & eet_class.EetCisloProdejny, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Pokladna číslo: " & eet_class.CisloPoklZ & ", Režim: " & eet_class.rezim, fontH5, Brushes.Black, x7, y)
            y = y + 19
        Else
            y = y + 35
        End If


        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 7
        e.Graphics.DrawString("Datum", fontH3, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & datumPD, fontH3, Brushes.Black, (x2 - 5), y)
        y = y + 19
        ' The amount is made positive; zero takes the else branch and stays 0.
        If CastakSPokladny > 0 Then
            CastakSPokladny2 = CastakSPokladny
        Else
            CastakSPokladny2 = CastakSPokladny * (-1)
        End If
        ' FormatCurrency rounds to the culture's currency decimals, and the string is stored back
        ' into the Double. Example: -1234.567 ends up as 1234.57.
        CastakSPokladny2 = FormatCurrency(CastakSPokladny2)

        If eet_class.eet = 1 Then
            e.Graphics.DrawString("BKP", fontH3, Brushes.Black, x1, y)
            e.Graphics.DrawString(": " & eet_class.bkp, fontH3, Brushes.Black, (x2 - 5), y)
            y = y + 19
        Else

        End If

        ' slovy is emptied and cisloCastky set before castkaSlovy runs. The words line then draws
        ' slovy followed by koruny.
        slovy = ""

        cisloCastky = CastakSPokladny2
        castkaSlovy()

        e.Graphics.DrawString("Částka slovy", fontH3, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & slovy & koruny, fontH3, Brushes.Black, (x2 - 5), y, gf)

        y = y + 19

        ' Purpose text: an empty contract string is treated like a null one, and the contract and
        ' note are joined with ", " when both are present.
        If PokladnaBindingSource.Current("CisloSmluvPokladna") Is DBNull.Value Then
            f = ""
        Else
            If PokladnaBindingSource.Current("CisloSmluvPokladna") = "" Then
                f = ""
            Else
                f = PokladnaBindingSource.Current("CisloSmluvPokladna")
            End If
        End If

        If PokladnaBindingSource.Current("PoznamkaPokladna") Is DBNull.Value Then
            f = f
        Else
            If f = "" Then
                f = PokladnaBindingSource.Current("PoznamkaPokladna")
            Else
                f = f & ", " & PokladnaBindingSource.Current("PoznamkaPokladna")
            End If
        End If

        e.Graphics.DrawString("Účel platby", fontH3, Brushes.Black, x1, y, gf)
        e.Graphics.DrawString(": " & f, fontH3, Brushes.Black, (x2 - 5), y, gf)
        y = y + 19
        e.Graphics.DrawString("Účtoval", fontH3, Brushes.Black, x1, y, gf)
        ' The accountant shown is the Uctuje value, not the row's UctovalPokladna column.
        e.Graphics.DrawString(": " & Uctuje, fontH3, Brushes.Black, (x2 - 5), y, gf)

        ' The 130-unit gap leaves space for the signature before the closing line.
        y = y + 130
        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5
        ' The total is right-aligned to end at x11 and uses the positive, rounded amount in
        ' cisloCastky.
        e.Graphics.DrawString("Částka celkem: " & cisloCastky & " Kč", fontH5, Brushes.Black, x11, y, centerFormat)
        e.Graphics.DrawString("Podpis ", fontH5, Brushes.Black, x2, y)

        ' The second copy starts 140 below the first copy's total line. It reuses fyDicv, fyICPv,
        ' slovy and f as computed for the first copy.
        y = y + 140
        If CastakSPokladny < 0 Then
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & PDCislo, fontH2, Brushes.Black, x1, y, gf)
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & PDCislo, fontH2, Brushes.Black, x1, y, gf)
        End If

        y = y + 19
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5
        If eet_class.eet = 1 Then
            If eet_class.fik = "" Then
                If eet_class.pkp = "" Then
                Else
                    w1 = 350
                    Dim rn2 As New RectangleF(x1, y + 17, w1, 250)
                    e.Graphics.DrawString("PKP", fontH3, Brushes.Black, x1, y)
                    Dim text4 As String = eet_class.pkp
                    e.Graphics.DrawString(text4, fontH3, Brushes.Black, rn2)
                End If
            Else
                e.Graphics.DrawString("FIK", fontH3, Brushes.Black, x1, y)
                e.Graphics.DrawString(eet_class.fik, fontH3, Brushes.Black, x1, y + 17)
            End If
        End If


        e.Graphics.DrawString("F I R M A: ", fontH5, Brushes.Black, x7, y) ' odes. firma 
        y = y + 19

        e.Graphics.DrawString(FyNazev, fontH4, Brushes.Black, x7, y)
        y = y + 19

        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, fontH5, Brushes.Black, x7, y)
        y = y + 19

        If FyPobocka = "" Or FyPobocka = "Nothing" Then
            e.Graphics.DrawString(FyPsc & " " & FyMesto, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("IČO: " & FyIco & fyDicv, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, fontH5, Brushes.Black, x7, y)
            y = y + 38
        Else
            e.Graphics.DrawString(FyPsc & " " & FyMesto & ", " & "IČO: " & FyIco & fyDicv, fontH5, Brushes.Black, x7, y)

            y = y + 19
            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & fyICPv, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, fontH5, Brushes.Black, x7, y)
            y = y + 19
        End If

        If eet_class.eet = 1 Then
            e.Graphics.DrawString("Označení provozovny: " & eet_class.EetCisloProdejny, fontH5, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Pokladna číslo: " & eet_class.CisloPoklZ & ", Režim: " & eet_class.rezim, fontH5, Brushes.Black, x7, y)
            y = y + 19
        Else
            y = y + 35
        End If

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 7
        e.Graphics.DrawString("Datum", fontH3, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & datumPD, fontH3, Brushes.Black, (x2 - 5), y)
        y = y + 19
        If eet_class.eet = 1 Then
            e.Graphics.DrawString("BKP", fontH3, Brushes.Black, x1, y)
            e.Graphics.DrawString(": " & eet_class.bkp, fontH3, Brushes.Black, (x2 - 5), y)
            y = y + 19
        Else

        End If

        e.Graphics.DrawString("Částka slovy", fontH3, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & slovy & koruny, fontH3, Brushes.Black, (x2 - 5), y, gf)
        y = y + 19

        e.Graphics.DrawString("Účel platby", fontH3, Brushes.Black, x1, y, gf)
        e.Graphics.DrawString(": " & f, fontH3, Brushes.Black, (x2 - 5), y, gf)

        y = y + 19
        e.Graphics.DrawString("Účtoval", fontH3, Brushes.Black, x1, y, gf)
        e.Graphics.DrawString(": " & Uctuje, fontH3, Brushes.Black, (x2 - 5), y, gf)

        y = y + 130
        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5
        e.Graphics.DrawString("Částka celkem: " & cisloCastky & " Kč", fontH5, Brushes.Black, x11, y, centerFormat)
        e.Graphics.DrawString("Podpis ", fontH5, Brushes.Black, x2, y)
        ' Fonts and string formats created for this page are released at its end. TitleFont04 is a
        ' field, so it is disposed and recreated rather than released here.
        fontH2.Dispose() : fontH3.Dispose() : fontH4.Dispose() : fontH5.Dispose()
        dPDFormat.Dispose() : PDFormat.Dispose() : centerFormat.Dispose() : PDFormat01.Dispose() : gf.Dispose() : center.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' Opens the Free form on top while this form stays open and enabled.
    ''' </summary>
    Private Sub FreeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FreeToolStripMenuItem.Click
        Dim F As New Free
        F.Show()
        F.Enabled = True
        F.TopMost = True
    End Sub
End Class
