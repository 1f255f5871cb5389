' Prints a retail listing page by page from the rows of MaloobchodNahledBindingSource, with a
' company and filter header, one table row per record and purchase and sale totals at the end. The
' PrintPage handler runs once per page. Each time, it increments pageNo, draws the page number
' through PrintPageNumberVaP, redraws the whole header and then walks the binding source from its
' current position. When y passes the page limit it sets HasMorePages and returns without moving
' the position, so the next call resumes at that record. The last record is drawn after the loop,
' then totals from MaloobchodNahledSumBindingSource, and the position is reset to the first
' record.
Imports System.Drawing.Printing

Partial Public Class MaloobchodSoupis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws "Page n" at the left margin near the bottom edge. In landscape the paper width serves
    ''' as the page height. With a height of 1169 and a bottom margin of 100, YyVaP is 1079 and the
    ''' text is drawn at 1059, which is 10 units above the bottom margin line.
    ''' </summary>
    Public Sub PrintPageNumberVaP(ByVal G As Graphics)
        Dim XxVaP As Integer
        Dim YyVaP As Integer

        XxVaP = PrintVaP1.DefaultPageSettings.Margins.Left

        If PrintVaP1.DefaultPageSettings.Landscape Then
            ' Landscape swaps the axes, so the vertical extent comes from PaperSize.Width.
            YyVaP = PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Bottom + 10
        Else
            YyVaP = PrintVaP1.DefaultPageSettings.PaperSize.Height - PrintVaP1.DefaultPageSettings.Margins.Bottom + 10
        End If

        G.DrawString("Page " & pageNo, tableFont, Brushes.Black, XxVaP, YyVaP - 20)


    End Sub

    Private Sub PrintVaP1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintVaP1.PrintPage
        ' pageNo is a class-level counter that grows by one on each PrintPage call, so each page
        ' shows the next number.
        pageNo = pageNo + 1
        PrintPageNumberVaP(e.Graphics)

        ' The filter state is read from the form on every page, so each page header shows the
        ' state current at print time.
        StavFiltruVaP = ZStav.Text
        ' Both calls run before any header value is drawn, so whatever they set is in place for
        ' the strings below.
        HlavickaFirmny()
        DatumFiltruVaP()

        ' The header starts 20 below the top margin, and the company block begins 30 lower. This
        ' leaves the first band free for the title and issue date drawn further down.
        y = PrintVaP1.DefaultPageSettings.Margins.Top + 20

        y = y + 30
        ' Company details go in the left column at x1, and the filter labels go on the same lines
        ' at x9.
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Filtr : ", tableFont, Brushes.Black, x9 - 10, y)
        y = y + 20
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Od : ", tableFont, Brushes.Black, x9 - 10, y)
        e.Graphics.DrawString(FiltrDatumOdVaP, tableFont, Brushes.Black, x9 + 30, y)

        y = y + 20
        e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Do : ", tableFont, Brushes.Black, x9 - 10, y)
        e.Graphics.DrawString(FiltrDatumDoVaP, tableFont, Brushes.Black, x9 + 30, y)

        y = y + 20
        ' The double rule is drawn 2 units apart. y then ends 4 below the first rule, where the
        ' IČO and DIČ line is drawn.
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, y, x4 + 20, y)
        y += 2
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, y, x4 + 20, y)
        y += 2
        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x1, y)
        ' Stepping back 4 puts the "Stav" line at the height of the first rule, beside the IČO
        ' line.
        y = y - 4

        ' An empty state text means no state filter, and it is printed as "Vše".
        If StavFiltruVaP = "" Then
            e.Graphics.DrawString("Stav : ", tableFont, Brushes.Black, x9 - 10, y)
            e.Graphics.DrawString("Vše", tableFont, Brushes.Black, x9 + 30, y)
        Else
            e.Graphics.DrawString("Stav : ", tableFont, Brushes.Black, x9 - 10, y)
            e.Graphics.DrawString(StavFiltruVaP, tableFont, Brushes.Black, x9 + 30, y)
        End If


        y = y + 66
        ' y goes back to the top band so the title (right-aligned at x11) and the issue date share
        ' the line above the company name.
        y = PrintVaP1.DefaultPageSettings.Margins.Top + 20
        Dim strFormatVaPMalHead As New StringFormat
        strFormatVaPMalHead.Alignment = StringAlignment.Far
        e.Graphics.DrawString("Maloobchod - výpis", TitleFont02, Brushes.Black, x11, y, strFormatVaPMalHead)
        Dim strFormatVaPMalHead01 As New StringFormat
        strFormatVaPMalHead01.Alignment = StringAlignment.Near
        ' The previous TitleFont04 is disposed before it is replaced. The font is recreated on
        ' every page, and this releases the old font each time.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)
        e.Graphics.DrawString("Vystavení :", TitleFont04, Brushes.Black, x1, y, strFormatVaPMalHead01)
        ' Today has no time part, so the implicit Date-to-String conversion when drawing D prints
        ' the date only.
        Dim myd As Date = DateAndTime.Today
        Dim D As Date = CDate(myd.ToString)
        e.Graphics.DrawString(D, TitleFont04, Brushes.Black, x2a + 11, y, strFormatVaPMalHead01)
        y = y + 20
        ' A full-width rule under the title band, followed by a second rule starting further right
        ' at x6.
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)
        Dim p As Integer
        p = y
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + x6 + 21, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 18

        '*********** proměné *************************
        Dim textFormat As New StringFormat
        textFormat.Alignment = StringAlignment.Near
        Dim textFormat2 As New StringFormat
        textFormat2.Alignment = StringAlignment.Far

        '****************************************************************
        Dim PlatFa1DATE As Date
        Dim PlatFa2DATE As Date
        Dim NakupDATE1 As Date
        Dim ProdejDATE1 As Date

        Dim k As Integer
        Dim l As Integer
        ' k records the top of the current block and is later passed to DrawVerticalLinesZ as the
        ' upper end of a row.
        k = y

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
        ' Skips 100 units below the rules so the column headings clear the company header drawn
        ' above.
        y = y + 100
        e.Graphics.DrawString("ID", TitleFont04, Brushes.Black, x1a + 10, y, textFormat)
        e.Graphics.DrawString("Nákup", TitleFont04, Brushes.Black, x2a + 20, y, textFormat)
        e.Graphics.DrawString("Prodej", TitleFont04, Brushes.Black, x4a + 13, y, textFormat)
        e.Graphics.DrawString("Předmět", TitleFont04, Brushes.Black, x5a + 13, y, textFormat)
        e.Graphics.DrawString("Ks", TitleFont04, Brushes.Black, x7a + 130, y, textFormat)

        e.Graphics.DrawString("Nákup", TitleFont04, Brushes.Black, x9a + 15, y, textFormat)
        e.Graphics.DrawString("Prodej", TitleFont04, Brushes.Black, x11a + 4, y, textFormat)

        Dim pos101 As Integer
        pos101 = y + 17
        ' The rule under the column headings sits 17 below their baseline y.
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, pos101, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, pos101)

        Dim myRect As RectangleF
        Dim myRect1 As RectangleF
        Dim myRect2 As RectangleF
        Dim myRect3 As RectangleF
        Dim myRect4 As RectangleF
        Dim myRect5 As RectangleF

        'druzstv
        Dim DruzstId As Integer

        'y vodorovna-tento y se nastavi nakonec
        Dim VodorovnaY_D As Integer

        y = y + 20
        ' Only records before the last one are handled here; the last record is drawn after the
        ' loop. The position is not reset on a page break, so a new page continues with the record
        ' that did not fit.
        Do While MaloobchodNahledBindingSource.Position + 1 < MaloobchodNahledBindingSource.Count

#Region "VODOROVNE"
            e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)
            ' A page breaks once y passes 86 % of (page height - bottom margin); in landscape the
            ' page height is the paper width. For example, with a height of 1169 and a bottom
            ' margin of 100, the limit is 919.34.
            If y > (If(PrintVaP1.DefaultPageSettings.Landscape, PrintVaP1.DefaultPageSettings.PaperSize.Width, PrintVaP1.DefaultPageSettings.PaperSize.Height) - PrintVaP1.DefaultPageSettings.Margins.Bottom) * 0.86 Then
                e.HasMorePages = True
                Exit Sub
            End If
#End Region

            k = y

            'ZA-PocatPoloz
            If MaloobchodNahledBindingSource.Current("ID-Mal") Is DBNull.Value Then Ident1VaP = "Nothing" Else Ident1VaP = MaloobchodNahledBindingSource.Current("ID-Mal").ToString
            w1 = x1a + 25
            ' Each cell is clipped to a rectangle 18 high, so long text cannot spill into the next
            ' row.
            myRect = New RectangleF(x1a + 5, y, w1, 18)
            e.Graphics.DrawString(Ident1VaP, tableFont, Brushes.Black, myRect)

            'PlatFa1X
            If MaloobchodNahledBindingSource.Current("DatumNakupuMal") Is DBNull.Value Then PlatFa1DATE = Today Else PlatFa1DATE = MaloobchodNahledBindingSource.Current("DatumNakupuMal")
            TextVaP = PlatFa1DATE.ToShortDateString
            ' The purchase date is right-aligned ending at x4a - 10, and the sale date starts
            ' left-aligned at x4a + 13, so the two sit on either side of the same point.
            e.Graphics.DrawString(TextVaP, tableFont, Brushes.Black, x4a - 10, y, textFormat2)

            If MaloobchodNahledBindingSource.Current("DatumProdejeMal") Is DBNull.Value Then PlatFa2DATE = Today Else PlatFa2DATE = MaloobchodNahledBindingSource.Current("DatumProdejeMal")
            Platnost2 = PlatFa2DATE.ToShortDateString
            e.Graphics.DrawString(Platnost2, tableFont, Brushes.Black, x4a + 13, y, textFormat)

            'PredmetZ
            If MaloobchodNahledBindingSource.Current("PredmetMal") Is DBNull.Value Then PredmetVaP = "Nothing" Else PredmetVaP = MaloobchodNahledBindingSource.Current("PredmetMal")
            w1 = x3a - 5
            myRect3 = New RectangleF(x5a - 10, y, w1, 18)
            e.Graphics.DrawString(PredmetVaP, tableFont, Brushes.Black, myRect3)

            If MaloobchodNahledBindingSource.Current("KusuMal") Is DBNull.Value Then TextVaP = "Nothing" Else TextVaP = MaloobchodNahledBindingSource.Current("KusuMal")
            w2 = x3a - 20
            myRect4 = New RectangleF(x7a + 10, y, w2, 18)
            ' The piece count is right-aligned inside its rectangle so the numbers line up on the
            ' right.
            e.Graphics.DrawString(TextVaP, tableFont, Brushes.Black, myRect4, textFormat2)


            'CastkaZaklX.s
            If MaloobchodNahledBindingSource.Current("NakupMalSDPHc") Is DBNull.Value Then CastkaVaP1 = "Nothing" Else CastkaVaP1 = FormatCurrency(MaloobchodNahledBindingSource.Current("NakupMalSDPHc"))
            If MaloobchodNahledBindingSource.Current("ProdejMalSDPHc") Is DBNull.Value Then CastkaVaP2 = "Nothing" Else CastkaVaP2 = FormatCurrency(MaloobchodNahledBindingSource.Current("ProdejMalSDPHc"))
            e.Graphics.DrawString(CastkaVaP1, tableFont, Brushes.Black, x11a - 20, y, textFormat2)
            e.Graphics.DrawString(CastkaVaP2, tableFont, Brushes.Black, x12a - 5, y, textFormat2)

            VodorovnaY_D = y

            ' The row height is the larger of (DruzstId × font height + 5) and (font height + 3).
            ' DruzstId is left at 0 here, so with a tableFont height of 15 the row ends 18 below
            ' its top.
            VodorovnaY_D = VodorovnaY_D + tableFont.Height + 3 'za prvni tisk
            y = y + DruzstId * tableFont.Height + 5
            y = Math.Max(y, VodorovnaY_D)

#Region "VODOROVNA-carkovana"
            e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)
#End Region

            ' Receives the row's top k and bottom y so the cell separators span exactly this row.
            DrawVerticalLinesZ(e.Graphics, k, y)

            y = y + 2

            ' Advances to the next record. The position survives between PrintPage calls and
            ' carries the listing across pages.
            MaloobchodNahledBindingSource.MoveNext()

        Loop

        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)
        ' The same page limit is checked before the last record, so if it does not fit it moves to
        ' the next page too.
        If y > (If(PrintVaP1.DefaultPageSettings.Landscape, PrintVaP1.DefaultPageSettings.PaperSize.Width, PrintVaP1.DefaultPageSettings.PaperSize.Height) - PrintVaP1.DefaultPageSettings.Margins.Bottom) * 0.86 Then
            e.HasMorePages = True
            Exit Sub
        End If


        ' Repeats the loop body for the final record, which the loop condition (Position + 1 <
        ' Count) excludes.
        k = y

        'ZA-PocatPoloz
        If MaloobchodNahledBindingSource.Current("ID-Mal") Is DBNull.Value Then Ident1VaP = "Nothing" Else Ident1VaP = MaloobchodNahledBindingSource.Current("ID-Mal").ToString
        w1 = x1a + 25
        myRect1 = New RectangleF(x1a + 5, y, w1, 18)
        e.Graphics.DrawString(Ident1VaP, tableFont, Brushes.Black, myRect1)

        'PlatFa1X
        If MaloobchodNahledBindingSource.Current("DatumNakupuMal") Is DBNull.Value Then NakupDATE1 = Today Else NakupDATE1 = MaloobchodNahledBindingSource.Current("DatumNakupuMal")
        TextVaP = NakupDATE1.ToShortDateString
        e.Graphics.DrawString(TextVaP, tableFont, Brushes.Black, x4a - 10, y, textFormat2)

        If MaloobchodNahledBindingSource.Current("DatumProdejeMal") Is DBNull.Value Then ProdejDATE1 = Today Else ProdejDATE1 = MaloobchodNahledBindingSource.Current("DatumProdejeMal")
        Platnost2 = ProdejDATE1.ToShortDateString
        e.Graphics.DrawString(Platnost2, tableFont, Brushes.Black, x4a + 13, y, textFormat)

        'PredmetZ
        If MaloobchodNahledBindingSource.Current("PredmetMal") Is DBNull.Value Then PredmetVaP = "Nothing" Else PredmetVaP = MaloobchodNahledBindingSource.Current("PredmetMal")
        w1 = x3a - 5
        myRect2 = New RectangleF(x5a - 10, y, w1, 18)
        e.Graphics.DrawString(PredmetVaP, tableFont, Brushes.Black, myRect2)

        If MaloobchodNahledBindingSource.Current("KusuMal") Is DBNull.Value Then TextVaP = "Nothing" Else TextVaP = MaloobchodNahledBindingSource.Current("KusuMal")
        w2 = x3a - 20
        myRect5 = New RectangleF(x7a + 10, y, w2, 18)
        e.Graphics.DrawString(TextVaP, tableFont, Brushes.Black, myRect5, textFormat2)


        'CastkaZaklX.s
        If MaloobchodNahledBindingSource.Current("NakupMalSDPHc") Is DBNull.Value Then CastkaVaP1 = "Nothing" Else CastkaVaP1 = FormatCurrency(MaloobchodNahledBindingSource.Current("NakupMalSDPHc"))
        If MaloobchodNahledBindingSource.Current("ProdejMalSDPHc") Is DBNull.Value Then CastkaVaP2 = "Nothing" Else CastkaVaP2 = FormatCurrency(MaloobchodNahledBindingSource.Current("ProdejMalSDPHc"))
        e.Graphics.DrawString(CastkaVaP1, tableFont, Brushes.Black, x11a - 20, y, textFormat2)
        e.Graphics.DrawString(CastkaVaP2, tableFont, Brushes.Black, x12a - 5, y, textFormat2)

        VodorovnaY_D = y

        VodorovnaY_D = VodorovnaY_D + tableFont.Height + 3 'za prvni tisk
        y = y + DruzstId * tableFont.Height + 5
        y = Math.Max(y, VodorovnaY_D)

#Region "VODOROVNA-carkovana"
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + 20, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)
#End Region

        DrawVerticalLinesZ(e.Graphics, k, y)

        y = y + 2

        ' Resetting to the first record means a later print or preview starts the listing from the
        ' beginning.
        MaloobchodNahledBindingSource.MoveFirst()

        ' Asks the form to repaint, since the binding source position moved during printing.
        Me.Invalidate()

        y = y + 5
        ' The totals come from the current row of the summary source, and a null sum counts as 0.
        If MaloobchodNahledSumBindingSource.Current("NakupMalSDPHc3") Is DBNull.Value Then FiltrCelkemVaP = 0 Else FiltrCelkemVaP = CDbl(FormatCurrency(MaloobchodNahledSumBindingSource.Current("NakupMalSDPHc3")))
        If MaloobchodNahledSumBindingSource.Current("ProdejMalSDPHc7") Is DBNull.Value Then FiltrCelkemVaP2 = 0 Else FiltrCelkemVaP2 = CDbl(FormatCurrency(MaloobchodNahledSumBindingSource.Current("ProdejMalSDPHc7")))
        ' The difference is sales minus purchases. For example, purchases of 1000 and sales of
        ' 1500 give 500.
        FiltrPoplatekVaP = FormatCurrency(FiltrCelkemVaP2 - FiltrCelkemVaP)

        ' Labels are right-aligned ending at x9 - 60, to the left of the purchase and sale total
        ' columns.
        e.Graphics.DrawString("Celkem v Kč: ", tableFont, Brushes.Black, x9 - 60, y, textFormat2)
        e.Graphics.DrawString(FormatCurrency(FiltrCelkemVaP), tableFont, Brushes.Black, x10 - 25, y, textFormat2)
        e.Graphics.DrawString(FormatCurrency(FiltrCelkemVaP2), tableFont, Brushes.Black, x11 - 5, y, textFormat2)

        y = y + 20
        ' A short rule under the totals, starting at x7 rather than at the left margin so it only
        ' spans the amount columns.
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 5
        e.Graphics.DrawString("Rozdíl: ", tableFont, Brushes.Black, x9 - 60, y, textFormat2)
        e.Graphics.DrawString(FormatCurrency(FiltrPoplatekVaP), tableFont, Brushes.Black, x11 - 5, y, textFormat2)
        y = y + 20
        ' The difference line is underlined by a single rule and then a double rule, the last of
        ' which closes the summary block.
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + x7 + 61, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)

        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 2
        e.Graphics.DrawLine(Pens.Silver, PrintVaP1.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintVaP1.DefaultPageSettings.PaperSize.Width - PrintVaP1.DefaultPageSettings.Margins.Right - 20, y)


        ' Setting HasMorePages to False ends the print job after the totals.
        e.HasMorePages = False

    End Sub

End Class
