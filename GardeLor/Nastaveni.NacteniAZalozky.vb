Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Nastaveni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only tabs 2, 3 and 6 react. The two timer cases return at once, while tab 6 reads the
    ''' database inside this handler before the new tab is shown.
    ''' </summary>
    Private Sub TabForm1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tabs are matched by position, so reordering tabs in the designer changes which loader
        ' runs.
        If TabControl1.SelectedIndex = 3 Then ' Kategorie
            ' The loaders run from timers, so they start after the tab switch event has returned.
            ' Each tick handler stops its own timer, so every switch gives one run.
            Timer6.Start()
        End If

        ' Timer1 is also started by TabControl4's first tab. Both paths end in the same tick
        ' handler, which sets NumericUpDown1 to the current year.
        If TabControl1.SelectedIndex = 2 Then
            Timer1.Start()
        End If
        If TabControl1.SelectedIndex = 6 Then
            Dim Smlouva As String = ""
            ' conStr1 is passed to SpojeniCon and overwritten with what it returns. The same step
            ' comes before each database access in this file.
            conStr1 = SpojeniCon(conStr1)
            ' connection and command are not locals. NactiEET and UlozitEET assign the same names,
            ' so each of these routines replaces what the others left there.
            connection = New SqlCeConnection(conStr1)

            connection.Open()

            ' The query has no WHERE clause, so every row of Nastaveni is read.
            command = New SqlCeCommand("SELECT smlouvaZ FROM Nastaveni", connection)
            Dim reader As SqlCeDataReader

            reader = command.ExecuteReader()

            ' When there are several rows, the last smlouvaZ read wins. An empty table leaves the
            ' box blank.
            While reader.Read
                ' A DBNull value turns into an empty string through ToString, so a null smlouvaZ
                ' clears the box rather than failing.
                Smlouva = reader("smlouvaZ").ToString
            End While
            TextBox23.Text = Smlouva
            ' The reader is closed before its connection, in the usual order for a data reader.
            reader.Close()
            connection.Close()
        End If
    End Sub

    ''' <summary>
    ''' Resets the metal filter to its defaults before loading: from ten years before today, any
    ''' state and any user, both given as "%". The end date DoKovyJe is left as it was, last set at
    ''' form load or by DoZ.
    ''' </summary>
    Private Sub Timer6_Tick(sender As Object, e As System.EventArgs) Handles Timer6.Tick
        ' *************************************************************************
        '
        '       Kategorie
        '
        ' *************************************************************************
        OdKovyJe = Today.AddYears(-10)
        ' OdZ_ValueChanged only reloads when OdZ has focus, so this assignment does not start a
        ' second NahratKovyVse before the call below.
        OdZ.Value = OdKovyJe
        StavKovyJe = "%"
        UctovalKovyJe = "%"
        ' Only the display is cleared here; the filter value itself is the "%" set on the line
        ' above.
        UctovalZ.Text = ""
        NahratKovyVse()
        ' The timer is stopped after the load has finished. Because a Windows Forms tick runs on
        ' the UI thread, the handler normally finishes before another tick is handled.
        Timer6.Stop()
    End Sub

    ''' <summary>
    ''' Each tab of TabControl4 starts its own timer: index 0 to 4 go to Timer1 to Timer5. Any other
    ''' index does nothing.
    ''' </summary>
    Private Sub TabForm4_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl4.SelectedIndexChanged
        If TabControl4.SelectedIndex = 0 Then ' Vat / priznani k dph
            Timer1.Start()
        End If
        If TabControl4.SelectedIndex = 1 Then ' Faktury prijate / vystavene
            Timer2.Start()
        End If

        If TabControl4.SelectedIndex = 2 Then ' Provize
            Timer3.Start()
        End If
        If TabControl4.SelectedIndex = 3 Then ' Mzdy
            Timer4.Start()
        End If
        If TabControl4.SelectedIndex = 4 Then ' Dochadzka
            Timer5.Start()
        End If

    End Sub

    ''' <summary>
    ''' NumericUpDown raises ValueChanged only when the new value differs. Coming back to this tab
    ''' in the same year therefore leaves NumericUpDown1's value, and any handler tied to it,
    ''' untouched.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' *************************************************************************
        '
        '       Dphx
        '
        ' *************************************************************************
        NumericUpDown1.Value = Today.Year

        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' The year is set before the loaders are called, so whatever they read from NumericUpDown3 is
    ''' already the current year. The loaders then run in a fixed order: loadMesiceVaP,
    ''' DatumFiltrVaP, CelkemVaP.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' *************************************************************************
        '
        '       Faktury prijate / vystavene
        '
        ' *************************************************************************
        NumericUpDown3.Value = Today.Year
        ' ProgressBar.Value throws when it is outside Minimum/Maximum, so these bars need a
        ' Maximum of at least 4.
        ProgressBar3.Value = 1

        loadMesiceVaP()
        ' 4 marks the month list as loaded. The bar returns to 0 once the filter and totals are
        ' done.
        ProgressBar3.Value = 4

        DatumFiltrVaP()
        CelkemVaP()

        ProgressBar3.Value = 0
        Timer2.Stop()

    End Sub

    ''' <summary>
    ''' Same sequence as Timer2_Tick, using NumericUpDown5, ProgressBar4 and the Kom loaders in the
    ''' order months, date filter, totals.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' *************************************************************************
        '
        '       Komise
        '
        ' *************************************************************************
        NumericUpDown5.Value = Today.Year
        ProgressBar4.Value = 1
        loadMesiceKom()

        ProgressBar4.Value = 4
        DatumFiltrKom()
        celkemKomise()
        ProgressBar4.Value = 0

        Timer3.Stop()
    End Sub

    ''' <summary>
    ''' Same sequence again, with NumericUpDown6, ProgressBar5 and the Mal loaders.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' *************************************************************************
        '
        '       Mzdy
        '
        ' *************************************************************************
        NumericUpDown6.Value = Today.Year
        ProgressBar5.Value = 1

        loadMesiceMal()

        ProgressBar5.Value = 4
        DatumFiltrMal()
        celkemMal()
        ProgressBar5.Value = 0

        Timer4.Stop()
    End Sub

    ''' <summary>
    ''' Setting NumericUpDown9 runs NumericUpDown9_ValueChanged when the year actually changes. That
    ''' handler recomputes the date range and calls NactiCelkem; in the same year, nothing more is
    ''' loaded.
    ''' </summary>
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        ' *************************************************************************
        '
        '     Docházka
        '
        ' *************************************************************************
        NumericUpDown9.Value = Today.Year

        Timer5.Stop()
    End Sub

    Private Sub tlAno_Click(sender As System.Object, e As System.EventArgs) Handles tlAno.Click
        ' Any text other than "ANO", including empty, switches to "ANO".
        If tz07.Text = "ANO" Then
            tz07.Text = "NE"
        Else
            tz07.Text = "ANO"
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected user for editing without setting NovyZaznamAno. If Zrušit is pressed
    ''' afterwards, tlZrusitOpravneni_Click therefore deletes this user instead of dropping a new
    ''' row.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        enableOpravneniTrue()
    End Sub

    ''' <summary>
    ''' Fills DochOD and DochDo with the whole year chosen in NumericUpDown9 and shows them in
    ''' DateTimePicker7 and DateTimePicker8.
    ''' </summary>
    Public Sub dnuNaZacatekRokuC()
        ' Drok takes the Decimal year as a Double. A whole year still prints without decimals,
        ' e.g. 2024.
        Drok = NumericUpDown9.Value
        Dmesic = 1
        Dden = 1
        ' The date is built as text and converted with the current culture, so this relies on a
        ' day.month.year order. For year 2024 it gives "1.1.2024" here and "31.12.2024" below. A
        ' month-first culture would reject the second value.
        DochOD = Dden & "." & Dmesic & "." & Drok
        Dmesic = 12
        Dden = 31
        DochDo = Dden & "." & Dmesic & "." & Drok
        ' The end is the last second of 31.12, so the whole of that day is included.
        DochDo = DochDo.AddDays(1).AddSeconds(-1)
        DateTimePicker7.Value = DochOD
        DateTimePicker8.Value = DochDo
    End Sub

    Private Sub NumericUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown9.ValueChanged
        ' The combo box is cleared before the new year's range and totals are loaded.
        ComboBox7.Text = ""
        dnuNaZacatekRokuC()
        ' NactiCelkem is called only after dnuNaZacatekRokuC has updated DochOD, DochDo and both
        ' pickers for the new year.
        NactiCelkem()
    End Sub

    ''' <summary>
    ''' The same toggle as tlAno_Click, applied to TextBox31.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        If TextBox31.Text = "ANO" Then
            TextBox31.Text = "NE"
        Else
            TextBox31.Text = "ANO"
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' This runs only when the selected index changes. Text typed into the combo without
        ' picking an item is not copied.
        TextBox32.Text = ComboBox2.Text
    End Sub

    ''' <summary>
    ''' Sets up and opens a print preview. The steps are: page setup, fonts, printable width and
    ''' height, column positions, then the page counter. tableFont and pageNo, set here, are what
    ''' PrintPageNumber draws with.
    ''' </summary>
    Sub SubTiskFiltr()

        ' Any exception from the dialogs or from Pozice is shown as a message box and not passed
        ' on.
        Try

            ' The dialog edits the document's own settings, and OK copies them back below. Cancel
            ' leaves the document untouched.
            PageSetupDialog4.PageSettings = PrintDocument4.DefaultPageSettings
            ' Orientation cannot be changed here, so the column layout keeps its fixed positions.
            PageSetupDialog4.AllowOrientation = False
            ' On Cancel nothing below runs. The fonts, positions and pageNo keep their previous
            ' values, and no preview opens.
            If PageSetupDialog4.ShowDialog() = DialogResult.OK Then

                PrintDocument4.DefaultPageSettings = PageSetupDialog4.PageSettings


                ' The fonts are created again on every confirmed setup. tableFont is also the font
                ' used for the page number.
                tableFont = New Font("Arial", 10)
                TitleFont = New Font("Arial", 12, FontStyle.Bold)
                TitleFont02 = New Font("Arial", 12)
                TitleFont03 = New Font("Arial", 16, FontStyle.Bold)


                x1 = PrintDocument4.DefaultPageSettings.Margins.Left
                With PrintDocument4.DefaultPageSettings
                    ' PageSettings sizes are in hundredths of an inch, the same units as the fixed
                    ' column positions.
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With

                x1a = PrintDocument4.DefaultPageSettings.Margins.Left
                With PrintDocument4.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With

                Pozice()

                ' The counter restarts before every preview.
                pageNo = 0

                ' ShowDialog is modal, so this routine returns only after the preview window is
                ' closed.
                PrintPreviewDialog4.ShowDialog()

            Else

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Computes two sets of fixed column positions in hundredths of an inch: x1 to x11 for one
    ''' table and x1a to x12a for another. It also derives the column widths w1 to w9 from the first
    ''' set.
    ''' </summary>
    Sub Pozice()

        ' These offsets add up across calls. Each print setup shifts them by another 100, e.g.
        ' +200 after two runs.
        x00 = x00 + 100
        x01 = x01 + 100
        x02 = x02 + 100
        x03 = x03 + 100
        x04 = x04 + 100


        ' These columns start at 58 and end at 768 (x11). This overwrites the margin value stored
        ' in x1 before the call.
        x1 = 58
        ' The first set runs 58, 158, 208, 248, 308, 368, 428, 513, 598, 678, 768.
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

        ' This overwrites the margin value stored in x1a; the series ends at x12a = 1268.
        x1a = 59
        ' The second set runs 59, 199, 339, 479, 619, 759, 899, 984, 1064, 1144, 1174, 1268.
        x2a = x1a + 140
        x3a = x2a + 140
        x4a = x3a + 140
        x5a = x4a + 140
        x6a = x5a + 140
        x7a = x6a + 140
        x8a = x7a + 85
        x9a = x8a + 80
        x10a = x9a + 80
        x11a = x10a + 30
        x12a = x11a + 94


        ' w0 is a fixed 200 and does not follow from any position.
        w0 = 200
        ' Each width is the gap between neighbouring positions. For example, w7 = 513 - 428 = 85.
        ' The gaps after x9 are not turned into widths.
        w1 = x2 - x1
        w2 = x3 - x2
        w3 = x4 - x3
        w4 = x5 - x4
        w5 = x6 - x5
        w6 = x7 - x6
        w7 = x8 - x7
        w8 = x9 - x8
        ' w1 to w8 add up to 540, so w9 is the width left on the page. With Letter width 850 and
        ' 100 margins, pageWidth is 650 and w9 is 110. pageWidth must be set before this runs.
        w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

    End Sub

    ''' <summary>
    ''' Copies twelve columns of the current InfoFy row into the Fy fields used for the company
    ''' header. The columns run from Nazev to KodBanky.
    ''' </summary>
    Sub HlavickaFirmny()

        ' DBNull is replaced by the literal text "Nothing", which ends up in the printed header.
        ' This needs a current row, because Current is read without a check.
        If InfoFyBindingSource.Current("Nazev") Is DBNull.Value Then
            FyNazev = "Nothing"
        Else
            ' Current is typed Object, so the column lookup and the conversion into the field
            ' happen by late binding at run time.
            FyNazev = InfoFyBindingSource.Current("Nazev")
        End If

        If InfoFyBindingSource.Current("Ulice") Is DBNull.Value Then
            FyUlice = "Nothing"
        Else
            FyUlice = InfoFyBindingSource.Current("Ulice")
        End If

        If InfoFyBindingSource.Current("Mesto") Is DBNull.Value Then
            FyMesto = "Nothing"
        Else
            FyMesto = InfoFyBindingSource.Current("Mesto")
        End If

        If InfoFyBindingSource.Current("PSC") Is DBNull.Value Then
            FyPsc = "Nothing"
        Else
            FyPsc = InfoFyBindingSource.Current("PSC")
        End If

        If InfoFyBindingSource.Current("ICO") Is DBNull.Value Then
            FyIco = "Nothing"
        Else
            FyIco = InfoFyBindingSource.Current("ICO")
        End If

        If InfoFyBindingSource.Current("DIC") Is DBNull.Value Then
            FyDic = "Nothing"
        Else
            FyDic = InfoFyBindingSource.Current("DIC")
        End If

        If InfoFyBindingSource.Current("Email") Is DBNull.Value Then
            FyEmail = "Nothing"
        Else
            FyEmail = InfoFyBindingSource.Current("Email")
        End If

        If InfoFyBindingSource.Current("Telefon") Is DBNull.Value Then
            FyTelefon = "Nothing"
        Else
            FyTelefon = InfoFyBindingSource.Current("Telefon")
        End If

        If InfoFyBindingSource.Current("Web") Is DBNull.Value Then
            FyWeb = "Nothing"
        Else
            FyWeb = InfoFyBindingSource.Current("Web")
        End If

        If InfoFyBindingSource.Current("Banka") Is DBNull.Value Then
            FyBanka = "Nothing"
        Else
            FyBanka = InfoFyBindingSource.Current("Banka")
        End If

        If InfoFyBindingSource.Current("Ucet") Is DBNull.Value Then
            FyUcet = "Nothing"
        Else
            FyUcet = InfoFyBindingSource.Current("Ucet")
        End If

        If InfoFyBindingSource.Current("KodBanky") Is DBNull.Value Then
            FyKodBanky = "Nothing"
        Else
            FyKodBanky = InfoFyBindingSource.Current("KodBanky")
        End If

    End Sub

    ''' <summary>
    ''' Draws "Page " followed by pageNo as it stands. tableFont must already be set, as
    ''' SubTiskFiltr does, or DrawString has no font to use.
    ''' </summary>
    Sub PrintPageNumber(ByVal G As Graphics)

        Dim xpos, ypos As Integer

        ' The number sits at the left margin in both orientations; only the vertical position
        ' depends on orientation.
        xpos = PrintDocument4.DefaultPageSettings.Margins.Left
        ' PaperSize keeps its portrait dimensions in landscape, so the bottom edge is measured
        ' from Width instead.
        If PrintDocument4.DefaultPageSettings.Landscape Then
            ' page is landscape
            ypos = PrintDocument4.DefaultPageSettings.PaperSize.Width - PrintDocument4.DefaultPageSettings.Margins.Bottom + 10
        Else
            ' page is portrait
            ypos = PrintDocument4.DefaultPageSettings.PaperSize.Height - PrintDocument4.DefaultPageSettings.Margins.Bottom + 10
        End If

        ' The number is drawn 10 units above the bottom margin line. With height 1100 and bottom
        ' margin 100, that puts it at 990.
        G.DrawString("Page " & pageNo, tableFont, Brushes.Black, xpos, ypos - 20)
    End Sub

    ''' <summary>
    ''' Each table adapter gets its own new SqlCeConnection from conStr1. A TableAdapter's Fill
    ''' opens a closed connection and closes it again, so none is opened here.
    ''' </summary>
    Private Sub Nastaveni_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        conStr1 = SpojeniCon(conStr1)
        ' If this changes the year, it raises NumericUpDown2_ValueChanged. NahrejDochazku then
        ' returns at once while ComboBox1 has no text.
        NumericUpDown2.Value = Today.Year
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)
            InfoFyTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy)
            HodnoceniTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.HodnoceniTableAdapter.Fill(Me._MyDatabase_1DataSet.Hodnoceni)
            DnuZastavyTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.DnuZastavyTableAdapter.Fill(Me._MyDatabase_1DataSet.DnuZastavy)
            ' Mono's grid with a new-row line adds an empty row while the table is still empty and
            ' shows none of the filled rows until bound again.
            DnuZastavyBindingSource.CancelEdit()
            DnuZastavyDataGridView.DataSource = Nothing
            DnuZastavyDataGridView.DataSource = DnuZastavyBindingSource
            SkupinyTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.SkupinyTableAdapter.Fill(Me._MyDatabase_1DataSet.Skupiny)
            DochazkaTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.DochazkaTableAdapter.Fill(Me._MyDatabase_1DataSet.Dochazka)
            ' These two calls are inside the Try, so a failed fill above also skips loading the
            ' users and the EET values.
            NahrejOpravneni()
            NactiEET()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' These two lines sit outside the Try, so they run even when loading failed.
        NacteniPromenneGrafu()
        ' Only the end date of the metal filter is taken at load. The start date is set by Timer6
        ' when the Kategorie tab opens.
        DoKovyJe = DoZ.Value
    End Sub

    ''' <summary>
    ''' Saves the bound settings, the company, the grids and the EET values when the window closes.
    ''' </summary>
    Private Sub Nastaveni_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Validate commits the focused control's pending value to its binding before anything is
        ' saved.
        Me.Validate()
        conStr1 = SpojeniCon(conStr1)
        ' This call runs before the Try, so an exception from it is not caught by this handler.
        spojeni.UlozitNastaveni()
        Try
            ' EndEdit moves the pending edit of the current row into the DataTable. Update then
            ' writes only rows whose state shows a change.
            InfoFyBindingSource.EndEdit()
            InfoFyTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.InfoFyTableAdapter.Update(Me._MyDatabase_1DataSet.InfoFy)
            HodnoceniBindingSource.EndEdit()
            HodnoceniTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.HodnoceniTableAdapter.Update(Me._MyDatabase_1DataSet.Hodnoceni)
            DnuZastavyBindingSource.EndEdit()
            DnuZastavyTableAdapter.Connection = New SqlCeConnection(conStr1)
            Me.DnuZastavyTableAdapter.Update(Me._MyDatabase_1DataSet.DnuZastavy)
            ' UlozitEET runs last, so an exception in any earlier Update skips it. The closing
            ' itself is never cancelled here, whatever fails.
            UlozitEET()
        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub

    ''' <summary>
    ''' Called from Nastaveni_Load and again after each saved user, so the user grid shows the rows
    ''' as stored.
    ''' </summary>
    Public Sub NahrejOpravneni()
        OpravneniTableAdapter.Connection = New SqlCeConnection(SpojeniCon(conStr1))
        Me.OpravneniTableAdapter.Fill(Me._MyDatabase_1DataSet.Opravneni)
    End Sub

    ''' <summary>
    ''' The EET columns are not in the Nastaveni DataTable, so they are read and written by SQL.
    ''' </summary>
    Public Sub NactiEET()
        ' All rows of Nastaveni are read and the last one wins. This is the same pattern as the
        ' smlouvaZ read in TabForm1_SelectedIndexChanged.
        connection = New SqlCeConnection(SpojeniCon(conStr1))
        connection.Open()
        command = New SqlCeCommand("SELECT cestaCrt, hesloCrt, oznaceniPr, eet, platciDph FROM Nastaveni", connection)
        read = command.ExecuteReader()
        While read.Read
            tCestaEet.Text = read("cestaCrt").ToString
            tHesloCrt.Text = read("hesloCrt").ToString
            tEetCisloPr.Text = read("oznaceniPr").ToString
            ' Val returns 0 for empty or non-numeric text, so a null eet or platciDph becomes 0.
            eet = Val(read("eet").ToString)
            platci_dph = Val(read("platciDph").ToString)
        End While
        read.Close()
        connection.Close()
        ' In each pair exactly one option is checked. Any value other than 1, including 0 from an
        ' empty column, selects the NE option.
        eet_ano.Checked = (eet = 1)
        eet_ne.Checked = (eet <> 1)
        dph_ano.Checked = (platci_dph = 1)
        dph_ne.Checked = (platci_dph <> 1)
    End Sub

    ''' <summary>
    ''' Writes to the row with ID-Nastaveni 1 only. If that row does not exist, ExecuteNonQuery
    ''' changes nothing and raises no error.
    ''' </summary>
    Public Sub UlozitEET()
        connection = New SqlCeConnection(SpojeniCon(conStr1))
        connection.Open()
        command = New SqlCeCommand("UPDATE Nastaveni SET cestaCrt=@cesta, hesloCrt=@heslo, oznaceniPr=@oznaceni, eet=@eet, platciDph=@dph WHERE [ID-Nastaveni]=1", connection)
        command.Parameters.AddWithValue("@cesta", tCestaEet.Text)
        command.Parameters.AddWithValue("@heslo", tHesloCrt.Text)
        command.Parameters.AddWithValue("@oznaceni", tEetCisloPr.Text)
        ' The stored values are the eet and platci_dph fields, not the radio buttons. A click on
        ' eet_ano or dph_ano is only saved once other code has copied it into these fields. CStr
        ' gives, for example, "1".
        command.Parameters.AddWithValue("@eet", CStr(eet))
        command.Parameters.AddWithValue("@dph", CStr(platci_dph))
        command.ExecuteNonQuery()
        connection.Close()
    End Sub

    Public Sub KontrolaProdlouzeni()
        ' The pawn extension reads AutoProdluzovani; only "NE" shows the interest from extensions.
        AutoProdluzovani = NastaveniBindingSource.Current("ZOstatniNastaveni").ToString
        txUrokSPrSmluv.Visible = (AutoProdluzovani = "NE")
        lUrP.Visible = (AutoProdluzovani = "NE")
    End Sub

#Region "Uživatelé"

    ''' <summary>
    ''' The grid is disabled while editing, so the current row cannot move to another user before
    ''' saving or cancelling.
    ''' </summary>
    Public Sub enableOpravneniTrue()
        tPass2.ReadOnly = False
        tPass3.ReadOnly = False
        tlUlozitOpravneni.Visible = True
        tlZrusitOpravneni.Visible = True
        OpravneniDataGridView.Enabled = False
        tPass2.Focus()
    End Sub

    ''' <summary>
    ''' Clearing NovyZaznamAno means a later Zrušit without a new row deletes the current user.
    ''' </summary>
    Public Sub enableOpravneniFalse()
        tPass2.ReadOnly = True
        tPass3.ReadOnly = True
        tlUlozitOpravneni.Visible = False
        tlZrusitOpravneni.Visible = False
        OpravneniDataGridView.Enabled = True
        NovyZaznamAno = ""
    End Sub

    ''' <summary>
    ''' prava is written into the Opravneni column of the new row. NovyZaznamAno is set last, after
    ''' the edit controls are opened.
    ''' </summary>
    Private Sub NovyUzivatel(ByVal prava As String)
        OpravneniBindingSource.AddNew()
        ' Mono leaves Position on the old row after AddNew; the new row is the last.
        OpravneniBindingSource.MoveLast()
        OpravneniBindingSource.Current("Opravneni") = prava
        ' Today has no time part, so Aktivace gets midnight of the current date.
        OpravneniBindingSource.Current("Aktivace") = Today
        enableOpravneniTrue()
        NovyZaznamAno = "ano"
    End Sub

    ''' <summary>
    ''' tlU1 and tlU2 differ only in the right they pass: "Admin" or "Uživatel".
    ''' </summary>
    Private Sub tlU1_Click(sender As Object, e As EventArgs) Handles tlU1.Click
        NovyUzivatel("Admin")
    End Sub

    Private Sub tlU2_Click(sender As Object, e As EventArgs) Handles tlU2.Click
        NovyUzivatel("Uživatel")
    End Sub

    Private Sub tlUlozitOpravneni_Click(sender As Object, e As EventArgs) Handles tlUlozitOpravneni.Click
        ' This uses the same trimmed test that tPass2_TextChanged applies to enable the button, so
        ' text made only of spaces counts as missing.
        If tPass2.Text.Trim = "" Or tPass3.Text.Trim = "" Then
            MessageBox.Show("Zadejte jméno a heslo.", "Upozornění")
            Exit Sub
        End If
        Try
            OpravneniBindingSource.EndEdit()
            OpravneniTableAdapter.Connection = New SqlCeConnection(SpojeniCon(conStr1))
            Me.OpravneniTableAdapter.Update(Me._MyDatabase_1DataSet.Opravneni)
            ' Edit mode ends below whether or not the update succeeded.
            NahrejOpravneni()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        enableOpravneniFalse()
    End Sub

    ''' <summary>
    ''' "Zrušit oprávnění": a new row is dropped, an existing user (opened by Upravit) is deleted.
    ''' </summary>
    Private Sub tlZrusitOpravneni_Click(sender As Object, e As EventArgs) Handles tlZrusitOpravneni.Click
        ' The Count > 0 test keeps RemoveCurrent away from an empty list, where there is no
        ' current item to remove. For a new row, the Else branch drops the pending AddNew row
        ' instead.
        If NovyZaznamAno <> "ano" And OpravneniBindingSource.Count > 0 Then
            ' RemoveCurrent marks the row Deleted, and Update then sends the DELETE to the
            ' database.
            OpravneniBindingSource.RemoveCurrent()
            Try
                OpravneniTableAdapter.Connection = New SqlCeConnection(SpojeniCon(conStr1))
                Me.OpravneniTableAdapter.Update(Me._MyDatabase_1DataSet.Opravneni)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            OpravneniBindingSource.CancelEdit()
        End If
        enableOpravneniFalse()
    End Sub

    Private Sub tPass2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tPass2.KeyPress
        ' Enter moves the focus from name to password, then from password to the save button.
        ' Setting Handled keeps the key from being processed further by the text box.
        If e.KeyChar = ChrW(Keys.Return) Then
            tPass3.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub tPass3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tPass3.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            tlUlozitOpravneni.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub tPass2_TextChanged(sender As Object, e As EventArgs) Handles tPass2.TextChanged, tPass3.TextChanged
        ' Saving needs both the name and the password.
        tlUlozitOpravneni.Enabled = (tPass2.Text.Trim <> "" And tPass3.Text.Trim <> "")
    End Sub

#End Region

#Region "Skupiny"

    ''' <summary>
    ''' The new ID is one more than the largest ID-Skupin among rows not marked Deleted. IDs 1, 2
    ''' and 5 give 6, and an empty table gives 1. Deleted rows are skipped because reading a column
    ''' of a deleted row throws.
    ''' </summary>
    Private Sub Novy_Click(sender As Object, e As EventArgs) Handles Novy.Click
        Dim ID As Integer = 0
        For Each radek As DataRow In Me._MyDatabase_1DataSet.Skupiny.Rows
            If radek.RowState <> DataRowState.Deleted AndAlso radek("ID-Skupin") > ID Then ID = radek("ID-Skupin")
        Next
        ' As in NovyUzivatel, MoveLast puts Current on the row just added, and that row receives
        ' the computed ID.
        SkupinyBindingSource.AddNew()
        SkupinyBindingSource.MoveLast()
        SkupinyBindingSource.Current("ID-Skupin") = ID + 1
        NovyZaznamAno = "ano"
        A3.ReadOnly = False
        Z3.Visible = True
        Zrusit.Visible = True
        ' Novy and the grid stay disabled until save or cancel, so only one new group can be
        ' pending at a time.
        Novy.Enabled = False
        AdresarDataGridView.Enabled = False
        A3.Focus()
    End Sub

    Private Sub Z3_Click(sender As Object, e As EventArgs) Handles Z3.Click
        ' A blank name leaves the row open for editing. After an attempted save, SkupinyKonecUprav
        ' runs even if the update failed.
        If A3.Text.Trim = "" Then
            MessageBox.Show("Nezadali jste název skupiny.", "Upozornění")
            Exit Sub
        End If
        Try
            SkupinyBindingSource.EndEdit()
            SkupinyTableAdapter.Connection = New SqlCeConnection(SpojeniCon(conStr1))
            Me.SkupinyTableAdapter.Update(Me._MyDatabase_1DataSet.Skupiny)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        SkupinyKonecUprav()
    End Sub

    Private Sub Zrusit_Click(sender As Object, e As EventArgs) Handles Zrusit.Click
        ' CancelEdit removes the row that AddNew added, so the computed ID is not kept.
        SkupinyBindingSource.CancelEdit()
        SkupinyKonecUprav()
    End Sub

    ''' <summary>
    ''' Save and cancel both end here, which puts the controls back in their read-only state.
    ''' </summary>
    Private Sub SkupinyKonecUprav()
        A3.ReadOnly = True
        Z3.Visible = False
        Zrusit.Visible = False
        Novy.Enabled = True
        AdresarDataGridView.Enabled = True
        NovyZaznamAno = ""
    End Sub

    Private Sub A3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles A3.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            Z3.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub A3_TextChanged(sender As Object, e As EventArgs) Handles A3.TextChanged
        Z3.Enabled = (A3.Text.Trim <> "")
    End Sub

#End Region

#Region "Docházka"

    ''' <summary>
    ''' A change of person and a change of year both reload the same attendance view.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        NahrejDochazku()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        NahrejDochazku()
    End Sub

    ''' <summary>
    ''' The person's attendance in the year of NumericUpDown2 and the hours of each month.
    ''' </summary>
    Public Sub NahrejDochazku()
        ' Or evaluates both sides. The routine stops when no person is chosen or the year is below
        ' 1.
        If ComboBox1.Text = "" Or NumericUpDown2.Value < 1 Then Exit Sub
        DochJmeno = ComboBox1.Text
        Drok = NumericUpDown2.Value
        ' For 2024 this gives 1.1.2024, and DochDo becomes 31.12.2024 23:59:59.
        DochOD = "1.1." & Drok
        DochDo = DochOD.AddYears(1).AddSeconds(-1)
        Try
            Dochazka2TableAdapter.Connection = New SqlCeConnection(SpojeniCon(conStr1))
            Me.Dochazka2TableAdapter.Fill(Me._MyDatabase_1DataSet.Dochazka2, DochOD, DochDo, DochJmeno)
            Dochazka1TableAdapter.Connection = New SqlCeConnection(SpojeniCon(conStr1))
            DochHodinCelkem = 0
            Dim mesic As Integer = 0
            ' The boxes are listed in calendar order. The loop counter turns each position into
            ' month 1 to 12, so reordering the array would put hours into the wrong month.
            For Each t As TextBox In New TextBox() {mesicL, mesicU, mesicB, mesicD, mesicK, mesicC, mesicC1, mesicS, mesicZ, mesicR, mesicL1, mesicP}
                mesic += 1
                odZacatkuRoku = "1." & mesic & "." & Drok
                ' Each pass refills Dochazka1 with one month only. Month 2 of 2024 covers 1.2.2024
                ' 00:00:00 to 29.2.2024 23:59:59. After the loop, Dochazka1 holds December.
                Me.Dochazka1TableAdapter.Fill(Me._MyDatabase_1DataSet.Dochazka1, odZacatkuRoku, odZacatkuRoku.AddMonths(1).AddSeconds(-1), DochJmeno)
                DochHodin = Soucet(Dochazka1BindingSource, "Hodin1")
                DochHodinCelkem += DochHodin
                ' Only the display is rounded; the total adds the unrounded values. Two months of
                ' 1.004 hours show 1 each, while the total shows 2.01.
                t.Text = Math.Round(DochHodin, 2)
            Next
            TextBox71.Text = Math.Round(DochHodinCelkem, 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Drahé kovy"

    ''' <summary>
    ''' Grams and amounts of the four metal groups in Zastavárna, VaP and Komise for the filter
    ''' (stav, účtoval, od, do), and their totals.
    ''' </summary>
    Public Sub NahratKovyVse()
        ' One connection is shared by all twelve adapters, and each Fill opens and closes it in
        ' turn.
        Dim con As New SqlCeConnection(SpojeniCon(conStr1))
        ' The group index 0 to 3 matches the adapter suffixes none, 1, 2 and 3, and the CelkemKovu
        ' calls below.
        Dim skupiny() As String = {"Zlato", "Zlato zlomky", "Stříbro", "Stříbro zlomky"}
        Try
            ZastavarnaKovyTableAdapter.Connection = con
            ZastavarnaKovy1TableAdapter.Connection = con
            ZastavarnaKovy2TableAdapter.Connection = con
            ZastavarnaKovy3TableAdapter.Connection = con
            VaPKovyTableAdapter.Connection = con
            VaPKovy1TableAdapter.Connection = con
            VaPKovy2TableAdapter.Connection = con
            VaPKovy3TableAdapter.Connection = con
            KomiseKovyTableAdapter.Connection = con
            KomiseKovy1TableAdapter.Connection = con
            KomiseKovy2TableAdapter.Connection = con
            KomiseKovy3TableAdapter.Connection = con
            ' The Zastavarna adapters take user, state, from, to, group. The VaP and Komise
            ' adapters take from, to, state, user, group. Each order must match its own query's
            ' parameters.
            Me.ZastavarnaKovyTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaKovy, UctovalKovyJe, StavKovyJe, OdKovyJe, DoKovyJe, skupiny(0))
            Me.ZastavarnaKovy1TableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaKovy1, UctovalKovyJe, StavKovyJe, OdKovyJe, DoKovyJe, skupiny(1))
            Me.ZastavarnaKovy2TableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaKovy2, UctovalKovyJe, StavKovyJe, OdKovyJe, DoKovyJe, skupiny(2))
            Me.ZastavarnaKovy3TableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaKovy3, UctovalKovyJe, StavKovyJe, OdKovyJe, DoKovyJe, skupiny(3))
            Me.VaPKovyTableAdapter.Fill(Me._MyDatabase_1DataSet.VaPKovy, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(0))
            Me.VaPKovy1TableAdapter.Fill(Me._MyDatabase_1DataSet.VaPKovy1, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(1))
            Me.VaPKovy2TableAdapter.Fill(Me._MyDatabase_1DataSet.VaPKovy2, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(2))
            Me.VaPKovy3TableAdapter.Fill(Me._MyDatabase_1DataSet.VaPKovy3, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(3))
            Me.KomiseKovyTableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseKovy, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(0))
            Me.KomiseKovy1TableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseKovy1, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(1))
            Me.KomiseKovy2TableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseKovy2, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(2))
            Me.KomiseKovy3TableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseKovy3, OdKovyJe, DoKovyJe, StavKovyJe, UctovalKovyJe, skupiny(3))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        CelkemKovu(ZastavarnaKovyBindingSource, VaPKovyBindingSource, KomiseKovyBindingSource, ZlatoCelkemG, ZlatoCelkemZ, ZlatoCelkemP, tZ1, tZ2, tZ3)
        CelkemKovu(ZastavarnaKovy1BindingSource, VaPKovy1BindingSource, KomiseKovy1BindingSource, ZlatoZCelkemG, ZlatoZCelkemZ, ZlatoZCelkemP, tZZ1, tZZ2, tZZ3)
        CelkemKovu(ZastavarnaKovy2BindingSource, VaPKovy2BindingSource, KomiseKovy2BindingSource, StribroCelkemG, StribroCelkemZ, StribroCelkemP, tS1, tS2, tS3)
        CelkemKovu(ZastavarnaKovy3BindingSource, VaPKovy3BindingSource, KomiseKovy3BindingSource, StribroZCelkemG, StribroZCelkemZ, StribroZCelkemP, tSS1, tSS2, tSS3)
    End Sub

    ''' <summary>
    ''' Adds grams, purchase amounts and sale amounts across the three sources of one metal group.
    ''' It stores the three sums in the ByRef fields and shows them in the three boxes.
    ''' </summary>
    Private Sub CelkemKovu(ByVal zas As BindingSource, ByVal vap As BindingSource, ByVal kom As BindingSource, ByRef g As Double, ByRef z As Double, ByRef p As Double, ByVal tg As TextBox, ByVal tz As TextBox, ByVal tp As TextBox)
        g = Soucet(zas, "GramuZastavarna1") + Soucet(vap, "GramuVaP1") + Soucet(kom, "GramuKomise1")
        z = Soucet(zas, "ZastavenoZaZastavarna2") + Soucet(vap, "NakupVaP2") + Soucet(kom, "NakupKomise2")
        p = Soucet(zas, "ProdejZastavarna3") + Soucet(vap, "ProdejVaP3") + Soucet(kom, "ProdejKomise3")
        ' The grams are converted with the current culture and no rounding. The amounts are
        ' formatted as currency with 0 decimals, so 1234.4 shows as 1234 with the culture's
        ' grouping and currency symbol.
        tg.Text = g
        tz.Text = FormatCurrency(z, 0)
        tp.Text = FormatCurrency(p, 0)
    End Sub

    ''' <summary>
    ''' Button2 clears only the user filter and Button3 only the state filter. Both then reload all
    ''' tables.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        UctovalZ.Text = ""
        UctovalKovyJe = "%"
        NahratKovyVse()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        StavZlata.Text = ""
        StavKovyJe = "%"
        NahratKovyVse()
    End Sub

    Private Sub StavZlata_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StavZlata.SelectedIndexChanged
        ' The same focus check as the other filter controls, so only a choice made in StavZlata
        ' itself filters.
        If StavZlata.Focused Then
            StavKovyJe = StavZlata.Text
            NahratKovyVse()
        End If
    End Sub

    Private Sub UctovalZ_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UctovalZ.SelectedIndexChanged
        ' UctovalZ shares OpravneniBindingSource, so only a choice made in it filters.
        If UctovalZ.Focused Then
            UctovalKovyJe = UctovalZ.Text
            NahratKovyVse()
        End If
    End Sub

    ''' <summary>
    ''' Each focused change of the date reloads all twelve tables. Values set from code, as in
    ''' Timer6_Tick, do not reload.
    ''' </summary>
    Private Sub OdZ_ValueChanged(sender As Object, e As EventArgs) Handles OdZ.ValueChanged
        If OdZ.Focused Then
            OdKovyJe = OdZ.Value
            NahratKovyVse()
        End If
    End Sub

    Private Sub DoZ_ValueChanged(sender As Object, e As EventArgs) Handles DoZ.ValueChanged
        If DoZ.Focused Then
            DoKovyJe = DoZ.Value
            NahratKovyVse()
        End If
    End Sub

#End Region

End Class
