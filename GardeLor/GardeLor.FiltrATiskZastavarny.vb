' Filters and prints the pawn-shop records shown on the main form. A chosen period sets the start
' and end dates in the date pickers, and the filter controls re-apply the filter only when the
' user changes them. Date and text changes wait for a Timer3 tick, then filter once. Printing runs
' through SubTiskFiltr: it takes page settings from the page setup dialog, sets the fonts and the
' left-margin column origins, and calls Pozice to lay out the column x positions and widths that
' the line-drawing helpers use. The other helpers copy the current company, totals and contract
' values into form fields for the printed page.
Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These strings hold the date range, state and formatted totals shown on a printed report;
    ''' DatumFiltru and PromenneSouctuZas fill them.
    ''' </summary>
    Public FiltrDatumOdZas$, FiltrDatumDoZas$, StavFiltruZas$, FiltrCelkemZas$, FiltrCelkemZas2$
    Public FiltrPoplatekZas1#, FiltrPoplatekZas2#
    Public FiltrPoplatekZas$
    ''' <summary>
    ''' Scratch values used to build the first day of a month for the period filter.
    ''' </summary>
    Public rok%, mesic%, den%
    ''' <summary>
    ''' Sets DatumZastavarna1 to the period's start and DatumZastavarna2 to now, then shows both in
    ''' the pickers. Calling Focus() moves focus to ZObdobi and returns whether that worked, so the
    ''' start date is only recalculated when it does. An unmatched period text leaves the previous
    ''' start date in place.
    ''' </summary>
    Sub FiltrObdobiZastavarna() 'Filtrování podle obdobý
        If ZObdobi.Focus Then
            Try
                If ZObdobi.Text = "Den" Then
                    DatumZastavarna1 = Today.AddDays(-1)
                End If
                If ZObdobi.Text = "Týden" Then
                    DatumZastavarna1 = Today.AddDays(-7)
                End If
                If ZObdobi.Text = "Měsíc" Then
                    rok = Today.Year
                    Datum = Today
                    mesic = Datum.Month
                    den = 1
                    ' The first day of the current month is built as a day.month.year string from
                    ' den, mesic and rok.
                    DatumZastavarna1 = den & "." & mesic & "." & rok
                End If
                If ZObdobi.Text = "Dva měsíce" Then
                    ' The year comes from the shifted date, so in January, AddMonths(-2) gives
                    ' month 11 of the previous year, and that year is kept.
                    rok = Today.AddMonths(-2).Year
                    Datum = Today.AddMonths(-2)
                    mesic = Datum.Month
                    den = 1
                    DatumZastavarna1 = den & "." & mesic & "." & rok
                End If
                If ZObdobi.Text = "Pololetí" Then
                    rok = Today.Year
                    ' Picks the first month of the current half year, e.g. month 9 gives 7 and
                    ' month 4 gives 1.
                    mesic = If(Today.Month >= 7, 7, 1)
                    den = 1
                    DatumZastavarna1 = den & "." & mesic & "." & rok
                End If
                If ZObdobi.Text = "Rok" Then
                    rok = Today.Year
                    mesic = 1
                    den = 1
                    DatumZastavarna1 = den & "." & mesic & "." & rok
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        DatumZastavarna2 = Now
        ' The pickers show the period; ZObdobi_SelectedIndexChanged reloads the list itself.
        ZDatumOd.Value = DatumZastavarna1
        ZDatumDo.Value = DatumZastavarna2

    End Sub
    Private Sub ZStav_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZStav.SelectedIndexChanged
        ' Checking Focused limits refiltering to user changes; when code sets the selection, no
        ' filter pass runs.
        If ZStav.Focused Then
            PotrditFiltrZastavarny()
        End If
    End Sub
    Private Sub ZUctoval_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZUctoval.SelectedIndexChanged
        If ZUctoval.Focused Then
            PotrditFiltrZastavarny()
        End If
    End Sub
    Private Sub ZSkupina_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZSkupina.SelectedIndexChanged
        If ZSkupina.Focused Then
            PotrditFiltrZastavarny()
        End If
    End Sub
    Private Sub ZVIP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZVIP.SelectedIndexChanged
        If ZVIP.Focused Then
            PotrditFiltrZastavarny()
        End If
    End Sub
    Private Sub ZDatumOd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumOd.LostFocus
    End Sub
    Private Sub ZDatumOd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumOd.ValueChanged
        ' Applying the filter is left to the next Timer3 tick instead of running inside the
        ' picker's event.
        If ZDatumOd.Focused Then Timer3.Start()
    End Sub
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The timer stops after its first tick, so each start produces one filter pass.
        PotrditFiltrZastavarny()
        Timer3.Stop()
    End Sub

    Private Sub ZDatumDo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumDo.LostFocus
    End Sub
    Private Sub ZDatumDo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumDo.ValueChanged
        If ZDatumDo.Focused Then Timer3.Start()
    End Sub
    Private Sub ZSmluva_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZSmluva.KeyPress
    End Sub
    Private Sub ZSmluva_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZSmluva.TextChanged
        If ZSmluva.Focused Then
            ' Searching by contract clears the state filter first. ZStav is not focused, so
            ' clearing it does not run its own handler.
            ZStav.Text = ""
            Timer3.Start()
        End If
    End Sub
    Private Sub ZRC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZRC.KeyPress
    End Sub
    Private Sub ZRC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZRC.TextChanged
        If ZRC.Focused Then
            ' As with the contract search, the state filter is cleared before the delayed
            ' refilter.
            ZStav.Text = ""
            Timer3.Start()
        End If
    End Sub
    Private Sub ZPrijmeni_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZPrijmeni.KeyPress
    End Sub
    Private Sub ZPrijmeni_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZPrijmeni.TextChanged
        If ZPrijmeni.Focused Then
            ZStav.Text = ""
            Timer3.Start()
        End If
    End Sub
    Private Sub ZPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZPredmet.KeyPress
    End Sub
    Private Sub ZPredmet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZPredmet.TextChanged
        If ZPredmet.Focused Then
            ZStav.Text = ""
            Timer3.Start()
        End If
    End Sub

    Private Sub ZasTisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasTisk.Click
        ' Printing needs at least one record, so an empty list does nothing.
        If ZastavarnaBindingSource.Count > 0 Then

            ' New page settings (Mono keeps Nothing as Nothing) give PrintDocument4 fresh defaults. The page setup
            ' dialog then opens on defaults rather than on the last choices.
            PrintDocument4.DefaultPageSettings = New System.Drawing.Printing.PageSettings
            ' The bar stays at 3 while SubTiskFiltr blocks on its modal dialogs, and is cleared
            ' once they close.
            ToolStripProgressBar1.Value = 3
            SubTiskFiltr()
            ToolStripProgressBar1.Value = 0
        End If
    End Sub
    Sub SubTiskFiltr()
        Try

            ' The dialog opens on PrintDocument4's current settings, and orientation cannot be
            ' changed in it.
            PageSetupDialog4.PageSettings = PrintDocument4.DefaultPageSettings
            PageSetupDialog4.AllowOrientation = False
            If PageSetupDialog4.ShowDialog() = DialogResult.OK Then
                ' after page setup has been selected, set values necessary for printing preferences
                PrintDocument4.DefaultPageSettings = PageSetupDialog4.PageSettings
                tableFont = New Font("Arial", 10)
                TitleFont = New Font("Arial", 12, FontStyle.Bold)
                TitleFont02 = New Font("Arial", 12)
                TitleFont03 = New Font("Arial", 16, FontStyle.Bold)
                ' x1 and x1a are reset to the left margin before Pozice adds its offsets. That
                ' keeps the column positions starting from the margin each time. Page settings are
                ' in hundredths of an inch: 827 wide with 100 margins each side gives pageWidth
                ' 627.
                x1 = PrintDocument4.DefaultPageSettings.Margins.Left
                With PrintDocument4.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With
                x1a = PrintDocument4.DefaultPageSettings.Margins.Left
                With PrintDocument4.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With

                ' Pozice must run after x1, x1a and pageWidth are set, because it builds every
                ' column from them.
                Pozice()
                ' Default number of first page to zero
                pageNo = 0

                ' Rewinds to the first record, and pageNo is reset, so the preview starts at the
                ' top.
                ZastavarnaBindingSource.MoveFirst()
                ' show a print preview
                PrintPreviewDialog4.ShowDialog()

            Else ' the user clicked the cancel button on the page setup dialog
            End If
        Catch ex As Exception
            ' Any failure during setup or preview is shown to the user and printing is abandoned.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Turns the two column origins into chains of column positions. With a left margin of 100, x1
    ''' = 119, x2 = 219, x3 = 269 and x4 = 309. The second chain runs from x1a = 120 to x12a = 829,
    ''' i.e. x1a plus 709.
    ''' </summary>
    Sub Pozice()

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

        x1a = x1a + 20
        x2a = x1a + 60
        x3a = x2a + 40
        x4a = x3a + 40
        x5a = x4a + 100
        x6a = x5a + 80
        x7a = x6a + 20
        x8a = x7a + 85
        x9a = x8a + 80
        x10a = x9a + 80
        x11a = x10a + 30
        x12a = x11a + 94

        w0 = w0 + 100
        ' Each width is the gap between neighbouring column starts; w1 through w8 add up to 540.
        w1 = x2 - x1
        w2 = x3 - x2
        w3 = x4 - x3
        w4 = x5 - x4
        w5 = x6 - x5
        w6 = x7 - x6
        w7 = x8 - x7
        w8 = x9 - x8
        ' The last column takes the rest of the printable width: with pageWidth 627 this is 627 -
        ' 540 = 87.
        w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

    End Sub
    ''' <summary>
    ''' Copies each column of the current company record into the Fy fields for the printed header.
    ''' A DBNull column is stored as the literal text "Nothing".
    ''' </summary>
    Sub HlavickaFirmny()
        If InfoFyBindingSource.Current("Nazev") Is DBNull.Value Then
            FyNazev = "Nothing"
        Else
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
        If InfoFyBindingSource.Current("SpisovaZnacka") Is DBNull.Value Then
            FySpisovaZnacka = "Nothing"
        Else
            FySpisovaZnacka = InfoFyBindingSource.Current("SpisovaZnacka")
        End If
        If InfoFyBindingSource.Current("Pobocka") Is DBNull.Value Then
            FyPobocka = "Nothing"
        Else
            FyPobocka = InfoFyBindingSource.Current("Pobocka")
        End If

        If InfoFyBindingSource.Current("UliceP") Is DBNull.Value Then
            FyUliceP = "Nothing"
        Else
            FyUliceP = InfoFyBindingSource.Current("UliceP")
        End If
        If InfoFyBindingSource.Current("MestoP") Is DBNull.Value Then
            FyMestoP = "Nothing"
        Else
            FyMestoP = InfoFyBindingSource.Current("MestoP")
        End If
        If InfoFyBindingSource.Current("PSCP") Is DBNull.Value Then
            FyPSCP = "Nothing"
        Else
            FyPSCP = InfoFyBindingSource.Current("PSCP")
        End If

        If InfoFyBindingSource.Current("ICP") Is DBNull.Value Then
            FyICP = "Nothing"
        Else
            FyICP = InfoFyBindingSource.Current("ICP")
        End If

        If InfoFyBindingSource.Current("Sidlo") Is DBNull.Value Then
            FySidlo = "Nothing"
        Else
            FySidlo = InfoFyBindingSource.Current("Sidlo")

        End If
    End Sub
    ''' <summary>
    ''' Reads the pledged (ZastavenoZa) and returned (VracenoZas) amounts of the current Zastavarna1
    ''' record. Each is kept as currency text and as a number, and the difference is formatted. For
    ''' example, 1000 pledged and 1200 returned give 200 in the current culture's currency format.
    ''' </summary>
    Sub PromenneSouctuZas()
        StavFiltruZas = ZStav.Text

        If Zastavarna1BindingSource.Current("ZastavenoZa") Is DBNull.Value Then
            ' A DBNull amount becomes plain "0" text with no currency format, and counts as 0 in
            ' the difference.
            FiltrCelkemZas = "0"
            FiltrPoplatekZas1 = 0
        Else
            FiltrCelkemZas = FormatCurrency(Zastavarna1BindingSource.Current("ZastavenoZa")).ToString
            FiltrPoplatekZas1 = Zastavarna1BindingSource.Current("ZastavenoZa")
        End If

        If Zastavarna1BindingSource.Current("VracenoZas") Is DBNull.Value Then
            FiltrCelkemZas2 = "0"
            FiltrPoplatekZas2 = 0
        Else
            FiltrCelkemZas2 = FormatCurrency(Zastavarna1BindingSource.Current("VracenoZas")).ToString
            FiltrPoplatekZas2 = Zastavarna1BindingSource.Current("VracenoZas")
        End If
        FiltrPoplatekZas = FormatCurrency(FiltrPoplatekZas2 - FiltrPoplatekZas1).ToString
    End Sub
    Sub DatumFiltru()
        ' Short date strings follow the current culture's date format.
        FiltrDatumOdZas = FormatDateTime(ZDatumOd.Value, DateFormat.ShortDate).ToString
        FiltrDatumDoZas = FormatDateTime(ZDatumDo.Value, DateFormat.ShortDate).ToString
    End Sub
    Sub PrintPageNumber(ByVal G As Graphics)
        Dim x As Integer
        Dim y As Integer
        x = PrintDocument4.DefaultPageSettings.Margins.Left
        ' PaperSize keeps its portrait dimensions in landscape, so the page's vertical extent
        ' comes from Width there.
        If PrintDocument4.DefaultPageSettings.Landscape Then
            y = PrintDocument4.DefaultPageSettings.PaperSize.Width - PrintDocument4.DefaultPageSettings.Margins.Bottom + 10
        Else
            y = PrintDocument4.DefaultPageSettings.PaperSize.Height - PrintDocument4.DefaultPageSettings.Margins.Bottom + 10
        End If

        ' y is 10 below the bottom margin edge, and drawing at y - 20 puts the page number 10
        ' above it. For example, height 1169 with bottom margin 100 gives y = 1079 and text at
        ' 1059.
        G.DrawString("Page " & pageNo, tableFont, Brushes.Black, x, y - 20)

    End Sub
    ''' <summary>
    ''' Draws only the outer left and right borders of the second column layout, at x1a and x12a.
    ''' </summary>
    Sub DrawVerticalLines(ByVal G As Graphics, ByVal Y1 As Integer, ByVal Y2 As Integer)
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)

    End Sub
    ''' <summary>
    ''' Draws the outer borders plus inner separators, each offset a little from its column start so
    ''' it falls between columns.
    ''' </summary>
    Sub DrawVerticalLinesZ(ByVal G As Graphics, ByVal Y1 As Integer, ByVal Y2 As Integer)
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x2a + 15, Y1, x2a + 15, Y2)
        G.DrawLine(Pens.Silver, x4a + 10, Y1, x4a + 10, Y2)
        G.DrawLine(Pens.Silver, x5a - 15, Y1, x5a - 15, Y2)
        G.DrawLine(Pens.Silver, x7a + 40, Y1, x7a + 40, Y2)
        G.DrawLine(Pens.Silver, x9a + 10, Y1, x9a + 10, Y2)
        G.DrawLine(Pens.Silver, x11a - 3, Y1, x11a - 3, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)

    End Sub
    ''' <summary>
    ''' Copies the current record's contract number into SmlouvaZastavarnaForm, or an empty string
    ''' when it is missing. With no records the field keeps its previous value.
    ''' </summary>
    Sub NactiCisloSmlouy()
        If ZastavarnaBindingSource.Count > 0 Then
            ' DBNull is tested first because comparing DBNull with "" under late binding raises an
            ' exception.
            If ZastavarnaBindingSource.Current("SmlouvaZastavarna") Is DBNull.Value Then
                SmlouvaZastavarnaForm = ""
                Exit Sub
            End If
            If ZastavarnaBindingSource.Current("SmlouvaZastavarna") = "" Then
                SmlouvaZastavarnaForm = ""
                Exit Sub
            Else
                SmlouvaZastavarnaForm = ZastavarnaBindingSource.Current("SmlouvaZastavarna")
            End If
        End If

    End Sub
End Class
