' Prints the retail stock listing through the PrintPage event of PrintDocument1. Each page repeats
' the company block, the title with today's date and the column headings, then draws one row per
' record of MaloobchodSkladBindingSource, starting at its current record and moving on with
' MoveNext. When a row would cross the page limit, the handler asks for another page and returns,
' so the binding source position is the only resume point between calls. After the last record it
' prints the purchase and sale totals from MaloobchodNahledSumBindingSource and their difference,
' then ends the job. DrawVerticalLinesZ2 draws each row's column borders from the same shared
' x-coordinate fields that place the text.
Imports System.Drawing.Printing
Imports JADU
Imports System.Data.SqlClient
Imports System.Drawing

Partial Public Class MaloobchodSoupis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per printed page, and every page is drawn from the top, so all page state has to
    ''' come from the form fields and the binding source position.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim i, j, y2, y3, radek2 As Integer
        ' pageNo is a form field that keeps counting across calls of this handler and is not reset
        ' here.
        pageNo += 1
        PrintPageNumberVaP(e.Graphics)
        ' Copies the filter state from ZStav before the header helpers run, and the company fields
        ' drawn below are read only after those calls.
        StavFiltruVaP = ZStav.Text
        HlavickaFirmny()
        DatumFiltruVaP()
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 20
        y += 30
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Filtr : ", tableFont, Brushes.Black, x9 - 10, y)
        y += 20
        e.Graphics.DrawString("Stav : ", tableFont, Brushes.Black, x9 - 10, y)
        e.Graphics.DrawString("Skladem", tableFont, Brushes.Black, x9 + 30, y)
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x1, y)
        y += 20
        e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x1, y)
        y += 20
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, x4 + 20, y)
        y += 2
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, x4 + 20, y)
        y += 2
        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x1, y)
        y -= 4
        y += 66
        ' Sends y back to the top band so that the right-aligned title and the issue date share
        ' the band above the company name, which was drawn 30 points lower.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 20
        Dim AlignFormat1 As New StringFormat
        AlignFormat1.Alignment = StringAlignment.Far
        e.Graphics.DrawString("Maloobchod - výpis", TitleFont02, Brushes.Black, x11, y, AlignFormat1)
        Dim AlignFormat2 As New StringFormat
        AlignFormat2.Alignment = StringAlignment.Near
        ' TitleFont04 is a shared field that is replaced twice on every page, so the old font is
        ' disposed before each new one is created instead of piling up one per page.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)
        e.Graphics.DrawString("Vystavení :", TitleFont04, Brushes.Black, x1, y, AlignFormat2)
        Dim DatumVystaveni As Date
        ' The date printed is the current date at print time, not a date taken from the data.
        DatumVystaveni = Today.ToString
        e.Graphics.DrawString(DatumVystaveni, TitleFont04, Brushes.Black, x2a + 11, y, AlignFormat2)
        y += 20
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
        radek2 = y
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + x6 + 21, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
        y += 18
        Dim AlignFormatL As New StringFormat
        AlignFormatL.Alignment = StringAlignment.Near
        Dim AlignFormatP As New StringFormat
        AlignFormatP.Alignment = StringAlignment.Far
        y2 = y
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
        ' Pushes the column headings 100 points below the date rule, which leaves room for the
        ' company block drawn above.
        y += 100
        ' Headings are left-aligned at x1a, x3a… while the values below are right-aligned at x4a,
        ' x5a…, so each value ends at the left edge of the next column; the quantity under "Ks"
        ' ends at x4a.
        e.Graphics.DrawString("Předmět", TitleFont04, Brushes.Black, x1a, y, AlignFormatL)
        e.Graphics.DrawString("Ks", TitleFont04, Brushes.Black, x3a, y, AlignFormatL)
        e.Graphics.DrawString("Nákup za m.j.", TitleFont04, Brushes.Black, x4a, y, AlignFormatL)
        e.Graphics.DrawString("Bez DPH", TitleFont04, Brushes.Black, x5a, y, AlignFormatL)
        e.Graphics.DrawString("S DPH", TitleFont04, Brushes.Black, x6a, y, AlignFormatL)
        e.Graphics.DrawString("Prodej s DPH", TitleFont04, Brushes.Black, x7a, y, AlignFormatL)
        Dim RadekPolozky As Integer
        RadekPolozky = y + 17
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, RadekPolozky, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, RadekPolozky)
        y += 20
        ' The counter only bounds the loop. Rows are always read from Current, and the loop ends
        ' through a page break or the Exit For at the last record.
        For j = 1 To MaloobchodSkladBindingSource.Count
            e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
            ' Page break limit: 0.86 × (page height − bottom margin); in landscape the page height
            ' is the paper width. For example, with a height of 1169 and a bottom margin of 100,
            ' rows stop once y passes 0.86 × 1069 ≈ 919.
            If y > (0.86 * (If(PrintDocument1.DefaultPageSettings.Landscape, PrintDocument1.DefaultPageSettings.PaperSize.Width, PrintDocument1.DefaultPageSettings.PaperSize.Height) - PrintDocument1.DefaultPageSettings.Margins.Bottom)) Then
                ' Returning here leaves the binding source on the record that hasn't been printed
                ' yet, so the next call redraws the header and continues from it.
                e.HasMorePages = True
                Return
            Else
                y2 = y
                ' A missing description prints as the literal text "Nothing".
                If IsDBNull(MaloobchodSkladBindingSource.Current.Item("PredmetMal")) Then Skupina = "Nothing" Else Skupina = MaloobchodSkladBindingSource.Current.Item("PredmetMal").ToString
                w1 = x1a + 120
                ' Clips the description to one 18-point-high line whose width is w1 + 30, that is
                ' x1a + 150.
                Dim drawRect As New RectangleF(x1a + 5, y, w1 + 30, 18)
                e.Graphics.DrawString(Skupina, tableFont, Brushes.Black, drawRect)
                Dim Mnozstvi As Double
                ' A missing quantity or a missing purchase price prints as 1, not as zero or
                ' blank.
                If IsDBNull(MaloobchodSkladBindingSource.Current.Item("KusuMal1")) Then Mnozstvi = 1 Else Mnozstvi = MaloobchodSkladBindingSource.Current.Item("KusuMal1")
                e.Graphics.DrawString(Mnozstvi, tableFont, Brushes.Black, x4a, y, AlignFormatP)
                Dim NakupBezDPH As Double
                If IsDBNull(MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPH1")) Then NakupBezDPH = 1 Else NakupBezDPH = MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPH1")
                e.Graphics.DrawString(FormatCurrency(NakupBezDPH), tableFont, Brushes.Black, x5a, y, AlignFormatP)
                If IsDBNull(MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPHc1")) Then NakupBezDPHc = "Nothing" Else NakupBezDPHc = MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPHc1")
                e.Graphics.DrawString(FormatCurrency(NakupBezDPHc), tableFont, Brushes.Black, x6a, y, AlignFormatP)
                If IsDBNull(MaloobchodSkladBindingSource.Current.Item("NakupMalSDPHc1")) Then NakupSDPH = "Nothing" Else NakupSDPH = MaloobchodSkladBindingSource.Current.Item("NakupMalSDPHc1")
                e.Graphics.DrawString(FormatCurrency(NakupSDPH), tableFont, Brushes.Black, x7a, y, AlignFormatP)
                If IsDBNull(MaloobchodSkladBindingSource.Current.Item("ProdejMalSPDH1")) Then ProdejSDPH = "Nothing" Else ProdejSDPH = FormatCurrency(MaloobchodSkladBindingSource.Current.Item("ProdejMalSPDH1"))
                e.Graphics.DrawString(ProdejSDPH, tableFont, Brushes.Black, x8a, y, AlignFormatP)
                y3 = y
                ' i is never assigned in this method, so the next line adds only 5, and Math.Max
                ' picks y3. With a font height of 15, rows are 18 points apart.
                y3 = y3 + tableFont.Height + 3
                y = y + (i * tableFont.Height + 5)
                y = Math.Max(y, y3)
                e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
                ' Draws the column borders for this row only, from its top y2 to its bottom y, so
                ' the grid is built one cell strip at a time.
                DrawVerticalLinesZ2(e.Graphics, y2, y)
                MaloobchodSkladBindingSource.MoveNext()
                ' BindingSource.MoveNext does not move past the last record, so once Current is
                ' the last record the nested branch prints it once and leaves the loop; otherwise
                ' the loop would keep reprinting that row.
                If MaloobchodSkladBindingSource.Position + 1 = MaloobchodSkladBindingSource.Count Then
                    e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
                    ' The last row has to pass the same page limit; if it fails, the next page
                    ' begins with it.
                    If y > (0.86 * (If(PrintDocument1.DefaultPageSettings.Landscape, PrintDocument1.DefaultPageSettings.PaperSize.Width, PrintDocument1.DefaultPageSettings.PaperSize.Height) - PrintDocument1.DefaultPageSettings.Margins.Bottom)) Then
                        e.HasMorePages = True
                        Return
                    Else
                        y2 = y
                        If IsDBNull(MaloobchodSkladBindingSource.Current.Item("PredmetMal")) Then Skupina = "Nothing" Else Skupina = MaloobchodSkladBindingSource.Current.Item("PredmetMal").ToString
                        w1 = x1a + 120
                        ' This copy uses width w1 without the extra 30 used for the other rows.
                        Dim drawRect2 As New RectangleF(x1a + 5, y, w1, 18)
                        e.Graphics.DrawString(Skupina, tableFont, Brushes.Black, drawRect2)
                        If IsDBNull(MaloobchodSkladBindingSource.Current.Item("KusuMal1")) Then Mnozstvi = 1 Else Mnozstvi = MaloobchodSkladBindingSource.Current.Item("KusuMal1")
                        e.Graphics.DrawString(Mnozstvi, tableFont, Brushes.Black, x4a, y, AlignFormatP)
                        If IsDBNull(MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPH1")) Then NakupBezDPH = 1 Else NakupBezDPH = MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPH1")
                        e.Graphics.DrawString(FormatCurrency(NakupBezDPH), tableFont, Brushes.Black, x5a, y, AlignFormatP)
                        If IsDBNull(MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPHc1")) Then NakupBezDPHc = "Nothing" Else NakupBezDPHc = MaloobchodSkladBindingSource.Current.Item("NakupMalBezDPHc1")
                        e.Graphics.DrawString(FormatCurrency(NakupBezDPHc), tableFont, Brushes.Black, x6a, y, AlignFormatP)
                        If IsDBNull(MaloobchodSkladBindingSource.Current.Item("NakupMalSDPHc1")) Then NakupSDPH = "Nothing" Else NakupSDPH = MaloobchodSkladBindingSource.Current.Item("NakupMalSDPHc1")
                        e.Graphics.DrawString(FormatCurrency(NakupSDPH), tableFont, Brushes.Black, x7a, y, AlignFormatP)
                        If IsDBNull(MaloobchodSkladBindingSource.Current.Item("ProdejMalSPDH1")) Then ProdejSDPH = "Nothing" Else ProdejSDPH = FormatCurrency(MaloobchodSkladBindingSource.Current.Item("ProdejMalSPDH1"))
                        e.Graphics.DrawString(ProdejSDPH, tableFont, Brushes.Black, x8a, y, AlignFormatP)
                        y3 = y
                        y3 = y3 + tableFont.Height + 3
                        y = y + (i * tableFont.Height + 5)
                        y = Math.Max(y, y3)
                        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
                        ' Same row grid as above, done before Exit For ends the loop.
                        DrawVerticalLinesZ2(e.Graphics, y2, y)
                        Exit For
                    End If
                End If
            End If
        Next
        Invalidate()
        y += 5
        ' Totals come from the current row of the summary source, and a missing value becomes 0.
        If IsDBNull(MaloobchodNahledSumBindingSource.Current.Item("NakupMalSDPHc3")) Then FiltrCelkemVaP = 0 Else FiltrCelkemVaP = FormatCurrency(MaloobchodNahledSumBindingSource.Current.Item("NakupMalSDPHc3"))
        If IsDBNull(MaloobchodNahledSumBindingSource.Current.Item("ProdejMalSDPHc7")) Then FiltrCelkemVaP2 = 0 Else FiltrCelkemVaP2 = FormatCurrency(MaloobchodNahledSumBindingSource.Current.Item("ProdejMalSDPHc7"))
        ' The difference is the sale total minus the purchase total, printed under "Rozdíl".
        FiltrPoplatekVaP = FormatCurrency(FiltrCelkemVaP2 - FiltrCelkemVaP)

        ' The label is right-aligned to end at x9 - 60, and the two totals end at x10 - 25 and x11
        ' - 5, under the purchase and sale columns.
        e.Graphics.DrawString("Celkem v Kč: ", tableFont, Brushes.Black, x9 - 60, y, AlignFormatP)
        e.Graphics.DrawString(FormatCurrency(FiltrCelkemVaP), tableFont, Brushes.Black, x10 - 25, y, AlignFormatP)
        e.Graphics.DrawString(FormatCurrency(FiltrCelkemVaP2), tableFont, Brushes.Black, x11 - 5, y, AlignFormatP)

        y += 20
        ' A single rule separates the totals line from the difference line.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
        y += 5
        e.Graphics.DrawString("Rozdíl: ", tableFont, Brushes.Black, x9 - 60, y, AlignFormatP)
        e.Graphics.DrawString(FormatCurrency(FiltrPoplatekVaP), tableFont, Brushes.Black, x11 - 5, y, AlignFormatP)
        y += 20
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + x7 + 61, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)

        ' Two rules 2 points apart form the double underline that closes the report.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
        y += 2
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
        ' Reached only after the last record has been printed, which ends the print job.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Draws the eight vertical column borders x1a, x3a through x8a and x12a between Y1 and Y2.
    ''' Moving a column means changing these fields together with the matching DrawString positions.
    ''' </summary>
    Public Sub DrawVerticalLinesZ2(ByVal G As Graphics, ByVal Y1 As Integer, ByVal Y2 As Integer)
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x3a, Y1, x3a, Y2)
        G.DrawLine(Pens.Silver, x4a, Y1, x4a, Y2)
        G.DrawLine(Pens.Silver, x5a, Y1, x5a, Y2)
        G.DrawLine(Pens.Silver, x6a, Y1, x6a, Y2)
        G.DrawLine(Pens.Silver, x7a, Y1, x7a, Y2)
        G.DrawLine(Pens.Silver, x8a, Y1, x8a, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)
    End Sub
End Class
