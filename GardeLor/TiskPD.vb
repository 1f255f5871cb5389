''' <summary>
''' Prints a cash receipt for the current register record, either as a plain receipt through PrintPD
''' or with a list of goods through PrintPDSeSeznamem. Each public entry point calls a setup routine
''' that resets the page settings, shows PageSetupDialogPD, derives column positions such as x1 and
''' pravaStrana from the chosen left margin, resets pageNo and calls Print. Print raises the
''' matching PrintPage handler. The handlers read those positions together with values in promenne,
''' the EET fields eet, fik, pkp and bkp, and the amount-in-words results slovy and koruny, so the
''' setup must run before each print. Each handler draws two copies of the receipt on one page and
''' never sets HasMorePages.
''' </summary>
Public Class TiskPD
    ''' <summary>
    ''' Purpose-of-payment text. The PrintPD handler copies it from promenne.PoznamkaPokladny at the
    ''' start of each page; when it is empty, no purpose text is drawn after the bold label.
    ''' </summary>
    Shared UcelPlatby As String
    ''' <summary>
    ''' X of the right-hand column for the company and EET block. It is set to x1 + 370 after x1
    ''' already holds margin + 20, so a left margin of 100 gives 490.
    ''' </summary>
    Shared pravaStrana As Integer

    ''' <summary>
    ''' Loads the register values first and prints afterwards. That order matters because the
    ''' PrintPage handler reads what the load leaves in promenne and the shared fields.
    ''' </summary>
    Sub TiskPd()
        ' The record promenne.IdPokladny is printed with its own number, amount and purpose.
        NactiPromennePokladny()
        TiskPokladnyPD()
    End Sub
    '-------------------------------------------TISK PRIMO----------------------
    Private Sub TiskPokladnyPD()

        ' A new PageSettings (Nothing under .NET makes one; Mono keeps Nothing), so the dialog
        ' starts from defaults and not from the previous run's choices.
        PrintPD.DefaultPageSettings = New Printing.PageSettings
        ' The dialog edits this same PageSettings object. After OK, its result is assigned back to
        ' PrintPD so the margins the user picked drive every position below.
        PageSetupDialogPD.PageSettings = PrintPD.DefaultPageSettings
        ' Orientation is not offered, because all column offsets below are fixed distances added
        ' to the left margin.
        PageSetupDialogPD.AllowOrientation = False
        ' On Cancel nothing is printed, and the layout variables keep whatever values they had
        ' before.
        If PageSetupDialogPD.ShowDialog = Windows.Forms.DialogResult.OK Then   'NASTAVENI STRANKY
            PrintPD.DefaultPageSettings = PageSetupDialogPD.PageSettings
            ' The left column starts 20 past the left margin value. With a left margin of 100:
            ' x1 = 120, x2 = 220, x3 = 270 and so on up to x11 = 830.
            x1 = PrintPD.DefaultPageSettings.Margins.Left
            With PrintPD.DefaultPageSettings
                ' PaperSize and Margins are in hundredths of an inch. For A4 (827 wide) with 100
                ' on each side, pageWidth = 627.
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            'POSUNUTI OKRAJU TISKU
            x00 = x00 + 100
            x01 = x01 + 100
            x02 = x02 + 100
            x03 = x03 + 100
            x04 = x04 + 100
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
            'SIRKA SLOUPCU
            x1a = PrintPD.DefaultPageSettings.Margins.Left
            With PrintPD.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            ' With a left margin of 100 this set runs x1a = 120, x2a = 200, x3a = 280, x4a = 320,
            ' x5a = 360, x6a = 415, x7a = 470, x8a = 555, x9a = 620, x10a = 700, x11a = 730, x12a
            ' = 830.
            x1a = x1a + 20
            x2a = x1a + 80
            x3a = x2a + 80
            x4a = x3a + 40
            x5a = x4a + 40
            x6a = x5a + 55
            x7a = x6a + 55
            x8a = x7a + 85
            x9a = x8a + 65
            x10a = x9a + 80
            x11a = x10a + 30
            x12a = x11a + 100
            w0 = w0 + 100
            ' w1..w8 add up to x9 - x1 (540), so w9 = pageWidth - 540 is the rest of the printable
            ' width. PrintPD_PrintPage later overwrites w1 with 350 and w2 with the width left for
            ' the purpose text.
            w1 = x2 - x1
            w2 = x3 - x2
            w3 = x4 - x3
            w4 = x5 - x4
            w5 = x6 - x5
            w6 = x7 - x6
            w7 = (x8 - x7)
            w8 = x9 - x8
            ' For the A4 example with pageWidth 627, w9 = 627 - 540 = 87.
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

            ' Reset so the page counter in the handler starts at 1 for each job.
            pageNo = 0
            ' Computed after x1 received its +20, so the right column sits 370 to the right of the
            ' left column's text.
            pravaStrana = x1 + 370
            ' Print raises PrintPD_PrintPage. Because HasMorePages is never set to True, the job
            ' is exactly one page.
            PrintPD.Print()
        End If
    End Sub
    ''' <summary>
    ''' Draws the whole receipt twice, one copy under the other, on a single page. y runs on across
    ''' both passes, so the second copy starts 140 below the first copy's signature line rather than
    ''' at a fixed height.
    ''' </summary>
    Private Sub PrintPD_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintPD.PrintPage
        pageNo = pageNo + 1
        '-------------------- FONT -----------------------
        Dim dodatekDic As String = ""
        Dim dodatekIcp As String = ""
        Dim drFormatLeft As New StringFormat
        Dim drFormatFarLeft As New StringFormat
        ' Both regular fonts are Arial 10; font is used only for the document heading.
        Dim font As New Font("Arial", 10)
        Dim font9 As New Font("Arial", 10)
        Dim fontTucny As New Font("Arial", 10, FontStyle.Bold)
        ' Far makes the string end at x. drFormatFarLeft is Far, which is why the total ends at
        ' x11.
        drFormatFarLeft.Alignment = StringAlignment.Far
        '-------------------- FONT -----------------------
        UcelPlatby = promenne.PoznamkaPokladny
        '---------------------Informace o firme -----------------
        Firma()
        y = 30

        '1. STRANA

        y = PrintPD.DefaultPageSettings.Margins.Top + 40

        ' Set once outside the loop and reused by both copies for left-aligned labels and values.
        drFormatLeft.Alignment = StringAlignment.Near
        ' Pass 0 draws the first copy and pass 1 the second. Everything inside depends only on y
        ' for vertical placement.
        For i = 0 To 1
            ' Only the exact text "Vklad" selects the income heading; any other state prints the
            ' expense heading.
            If StavPokladny = "Vklad" Then
                e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & promenne.CisloDokladuPokladna, font, Brushes.Black, x1, y, drFormatLeft)
            Else : e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & promenne.CisloDokladuPokladna, font, Brushes.Black, x1, y, drFormatLeft)
            End If
            y = y + 19
            With PrintPD.DefaultPageSettings
                ' The rule runs from 20 inside the left margin to 20 inside the right margin,
                ' matching the inset of x1.
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            'TISK RADKOVACEEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBE
            y = y + 5
            ' Only when eet = 1. FIK wins when present; PKP is shown only if FIK is empty, and
            ' neither is shown if both are empty. y is not advanced here, so this text sits beside
            ' the company block on the right.
            If eet = 1 Then
                If fik = "" Then
                    If pkp = "" Then
                    Else
                        ' Overwrites the shared w1 computed in setup; the value stays 350 after
                        ' printing.
                        w1 = 350
                        ' Create a RectangleF 
                        Dim rect As New RectangleF(x1, y + 17, w1, 250)
                        e.Graphics.DrawString("PKP", font9, Brushes.Black, x1, y)
                        ' Draw the text with a Rectangle.
                        e.Graphics.DrawString(pkp, font9, Brushes.Black, rect)
                    End If

                Else
                    e.Graphics.DrawString("FIK", font9, Brushes.Black, x1, y)
                    e.Graphics.DrawString(fik, font9, Brushes.Black, x1, y + 17)
                End If
            End If
            '------------------- informace o firme---------------------------------------
            If promenne.FyDic = "Nothing" Or promenne.FyDic = "" Then
            Else
                dodatekDic = ", DIČ: " & promenne.FyDic
            End If
            If promenne.FyICP = "Nothing" Or promenne.FyICP = "" Then
            Else
                dodatekIcp = ", IČP: " & promenne.FyICP
            End If
            ' Without a branch the FIRMA block starts 26 lower and ends with a 45 gap. With a
            ' branch, the PROVOZOVNA lines come first at the current y, and only that case appends
            ' the IČP suffix.
            If (promenne.FyPobocka = "" Or promenne.FyPobocka = "Nothing") Then
                y = y + 26
                e.Graphics.DrawString("FIRMA: ", fontTucny, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyNazev, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Sídlo firmy: " & promenne.FyUlice, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyPsc & " " & promenne.FyMesto, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("IČO: " & promenne.FyIco & dodatekDic, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & promenne.FySpisovaZnacka, font9, Brushes.Black, pravaStrana, y)
                y = y + 45
            Else
                e.Graphics.DrawString("PROVOZOVNA:", fontTucny, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyPobocka & ", " & promenne.FyUliceP, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyPSCP & " " & promenne.FyMestoP & dodatekIcp, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("FIRMA: ", fontTucny, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyNazev, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Sídlo firmy: " & promenne.FyUlice, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyPsc & " " & promenne.FyMesto, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("IČO: " & promenne.FyIco & dodatekDic, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & promenne.FySpisovaZnacka, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
            End If
            ' EET shop and register lines follow the company block in the right column, so they
            ' move everything below down by 38.
            If eet = 1 Then
                e.Graphics.DrawString("Označení provozovny: " & EetCisloProdejny, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Pokladna číslo: " & CisloPoklZ & ", Režim: " & rezim, font9, Brushes.Black, pravaStrana, y)
                y = y + 19
            End If

            '----------------------------------Levy Horni roh--------------

            With PrintPD.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            'TISK RADKOVACEEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBE
            y = y + 7
            e.Graphics.DrawString("Datum", font9, Brushes.Black, x1, y)
            ' Values are printed at x2 - 5 (215 with a left margin of 100) so the colons line up
            ' in one column.
            e.Graphics.DrawString(": " & DatumVystaveniPd, font9, Brushes.Black, x2 - 5, y)

            y = y + 19
            '----------------------------------------- e e t -----------------------------
            If eet = 1 Then
                ' BKP gets its own row only when it is not empty; otherwise the amount in words
                ' moves up into its place.
                If bkp = "" Then
                Else
                    e.Graphics.DrawString("BKP", font9, Brushes.Black, x1, y)
                    e.Graphics.DrawString(": " & bkp, font9, Brushes.Black, x2 - 5, y)
                    y = y + 19
                End If
            End If
            '----------------------------------------- E e t -----------------------------
            slovy = ""
            cisloCastky = promenne.PohybNaPokladne
            castkaSlovy()
            e.Graphics.DrawString("Částka slovy", font9, Brushes.Black, x1, y)
            e.Graphics.DrawString(": " & slovy & koruny, font9, Brushes.Black, x2 - 5, y, drFormatLeft)
            y = y + 19
            '--------------------------------------- UCTOVAL ---------------------------------------------------
            e.Graphics.DrawString("Účtoval", font9, Brushes.Black, x1, y, drFormatLeft)
            e.Graphics.DrawString(": " & Uctuje, font9, Brushes.Black, x2 - 5, y, drFormatLeft)
            y = y + 19
            '--------------------------------------- UCTOVAL  KONEC ---------------------------------------------------
            '--------------------------------------- PLATCE DPH  ---------------------------------------------------
            e.Graphics.DrawString("Plátci DPH", font9, Brushes.Black, x1, y)
            ' Only 1 prints ANO; every other value prints NE. This handler reads
            ' promenne.PlatciDPH, while the list handler reads eet_class.platciDph.
            If promenne.PlatciDPH = 1 Then
                e.Graphics.DrawString(": ANO", font9, Brushes.Black, x2 - 5, y, drFormatLeft)
            Else
                e.Graphics.DrawString(": NE", font9, Brushes.Black, x2 - 5, y, drFormatLeft)
            End If


            '--------------------------------------- PLATCE DPH KONEC ---------------------------------------------------
            '----------------------------------------UCEL PLATBY FONT-------------------------------------------
            y = y + 19

            e.Graphics.DrawString("Účel platby", fontTucny, Brushes.Black, x1, y, drFormatLeft)

            ' d takes the purpose text for drawing; the empty check below still tests UcelPlatby.
            d = UcelPlatby
            If UcelPlatby = "" Then
            Else
                ' Purpose text wraps in a rectangle that ends where the rules end and is 100 high.
                ' Text that does not fit is cut off.
                w2 = PrintPD.DefaultPageSettings.PaperSize.Width - PrintPD.DefaultPageSettings.Margins.Right - 20 - (x2 - 5)
                ' Create a RectangleF 
                Dim rect As New RectangleF(x2 - 5, y, w2, 100)

                ' Draw the text with a Rectangle.
                e.Graphics.DrawString(": " & d, font9, Brushes.Black, rect)
            End If
            ' The gap below the purpose line is fixed whatever the text length: 75 with EET, 135
            ' without. The extra 60 without EET offsets the shorter right column.
            If eet = 1 Then
                y = y + 75
            Else
                y = y + 135
            End If

            '--------------------------------------------- Pokladni doklad FONT  ----------------------------------------
            With PrintPD.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            'TISK RADKOVACEEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBE
            y = y + 5
            ' The amount is printed as the raw cisloCastky value followed by Kč, with no currency
            ' formatting. The list receipt formats it with FormatCurrency instead.
            e.Graphics.DrawString("Částka celkem: " & cisloCastky & " Kč", font9, Brushes.Black, x11, y, drFormatFarLeft)
            e.Graphics.DrawString("Podpis ", font9, Brushes.Black, x2, y)
            ' This 140 gap is the signature space. It is also where the second pass begins.
            y = y + 140
        Next
        ' Fonts and formats are created per page and disposed only after both copies are drawn.
        font.Dispose()
        font9.Dispose()
        fontTucny.Dispose()
        drFormatLeft.Dispose()
        drFormatFarLeft.Dispose()

    End Sub
    ''' <summary>
    ''' Unlike TiskPd, this entry point does not load the register values first. It prints whatever
    ''' promenne, ArrayZboziACen and the other shared fields already hold.
    ''' </summary>
    Sub TiskPdSeSeznamem()
        TiskPokladnyPDSeSeznamem()
    End Sub
    Private Sub TiskPokladnyPDSeSeznamem()

        ' The same PageSetupDialogPD serves both documents, and it starts from fresh defaults here
        ' as well.
        PrintPDSeSeznamem.DefaultPageSettings = New Printing.PageSettings
        PageSetupDialogPD.PageSettings = PrintPDSeSeznamem.DefaultPageSettings
        PageSetupDialogPD.AllowOrientation = False

        If PageSetupDialogPD.ShowDialog = Windows.Forms.DialogResult.OK Then   'NASTAVENI STRANKY

            PrintPDSeSeznamem.DefaultPageSettings = PageSetupDialogPD.PageSettings
            ' Only x1 and pravaStrana are derived here, because the list handler positions
            ' everything from those two values and fixed offsets.
            x1 = PrintPDSeSeznamem.DefaultPageSettings.Margins.Left
            With PrintPDSeSeznamem.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            ' With a left margin of 100: x1 = 120 and pravaStrana = 490.
            x1 = x1 + 20
            pravaStrana = x1 + 370
            pageNo = 0
            PrintPDSeSeznamem.Print()
        End If
    End Sub
    ''' <summary>
    ''' Draws two copies at fixed heights, which ignore the top margin. In each copy the left column
    ''' holds the goods list, total and details, and the right column holds the company, EET data
    ''' and signature. y is reset three times per copy so both columns start at the same height.
    ''' </summary>
    Private Sub PrintPDSeSeznamem_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintPDSeSeznamem.PrintPage
        pageNo = pageNo + 1
        '-------------------- FONT -----------------------
        Dim dodatekDic As String = ""
        Dim dodatekIcp As String = ""
        Dim fontPozn As Font
        Dim fontRadekCenik As Font
        Dim fontText As Font
        Dim fontTucny As Font
        Dim drFormatLeft As New StringFormat
        drFormatLeft.Alignment = StringAlignment.Near
        Dim drFormatRight As New StringFormat
        drFormatRight.Alignment = StringAlignment.Far
        ' 7 pt is for the long PKP code, 8 pt for accessory lines and 10 pt for the rest.
        fontPozn = New Font("Arial", 7, FontStyle.Regular)
        fontRadekCenik = New Font("Arial", 8, FontStyle.Regular)
        fontText = New Font("Arial", 10, FontStyle.Regular)
        fontTucny = New Font("Arial", 10, FontStyle.Bold)
        '-------------------- FONT -----------------------
        '---------------------Informace o firme -----------------
        Firma()
        For i = 0 To 1 Step 1
            ' Fixed tops 86 and 626 put the copies 540 apart, which means about half of an A4
            ' sheet of 1169.
            If i = 0 Then
                y = 86
            Else
                y = 626
            End If
            If StavPokladny = "Vklad" Then
                e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & promenne.CisloDokladuPokladna, fontTucny, Brushes.Black, x1, y, drFormatLeft)
            Else
                e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & promenne.CisloDokladuPokladna, fontTucny, Brushes.Black, x1, y, drFormatLeft)
            End If

            y = y + 19
            With PrintPDSeSeznamem.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            'TISK RADKOVACEEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBEBE

            If i = 0 Then
                ' 110 is 24 below the heading (19 to the rule plus 5); the second copy keeps the
                ' same spacing with 626 and 650.
                y = 110
            Else
                y = 650
            End If


            e.Graphics.DrawString("SEZNAM ZBOŽÍ:", fontTucny, Brushes.Black, x1, y, drFormatLeft)
            y = y + 19
            Dim udaje As Object
            Dim NazevL As String
            Dim PrislusenstviL As String
            ' Each entry is split into fields, and only indices 0 (name), 2 (price) and 6
            ' (accessories) are read. An entry with fewer than seven fields raises an index error,
            ' and an empty list prints just the total block.
            For poradi = 0 To ArrayZboziACen.Count - 1
                udaje = ArrayZboziACen(poradi).split("!::!")
                NazevL = udaje(0).ToString
                PrislusenstviL = udaje(6).ToString
                ' Names are cut to 35 characters to keep them clear of the price column, which
                ' ends at x1 + 340.
                If NazevL.Count > 35 Then
                    NazevL = NazevL.Substring(0, 35)
                End If
                e.Graphics.DrawString(NazevL, fontText, Brushes.Black, x1, y)
                ' The price is right-aligned so it ends at x1 + 340 (460 with a left margin of
                ' 100). CDbl fails when field 2 is not numeric.
                e.Graphics.DrawString(FormatCurrency(CDbl(udaje(2))), fontText, Brushes.Black, x1 + 340, y, drFormatRight)
                If PrislusenstviL <> "" Then
                    PrislusenstviL = " - Příslušenství: " & udaje(6).ToString
                    y = y + 17
                    ' Rough height for the wrapped accessory text: about 65 characters per line at
                    ' 11 each, plus 5. A 100-character string, prefix included, gives Ceiling(100
                    ' / 65) = 2, so 2 * 11 + 5 = 27.
                    Dim velikostp As Integer = Math.Ceiling(PrislusenstviL.Length / 65) * 11 + 5
                    ' The 290 width keeps the wrapped text inside the left column.
                    Dim rect3 As New RectangleF(x1, y, 290, velikostp)
                    e.Graphics.DrawString(PrislusenstviL, fontRadekCenik, Brushes.Black, rect3)
                    y = y + velikostp
                Else
                    ' A row without accessories takes the normal 19 step.
                    y = y + 19
                End If
            Next

            With PrintPDSeSeznamem.DefaultPageSettings
                ' The left-column rules stop at x1 + 340, the right edge of the price column,
                ' rather than at the right margin.
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, x1 + 340, y)
            End With
            y = y + 5
            e.Graphics.DrawString("CELKEM:", fontTucny, Brushes.Black, x1, y)
            cisloCastky = promenne.PohybNaPokladne
            ' The total is promenne.PohybNaPokladne, formatted as currency and aligned under the
            ' item prices.
            e.Graphics.DrawString(FormatCurrency(CDbl(cisloCastky)), fontText, Brushes.Black, x1 + 340, y, drFormatRight)
            y = y + 19
            With PrintPDSeSeznamem.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, x1 + 340, y)
            End With
            y = y + 5

            slovy = ""
            castkaSlovy()
            e.Graphics.DrawString("Částka slovy", fontText, Brushes.Black, x1, y, drFormatLeft)
            e.Graphics.DrawString(": " & slovy & koruny, fontText, Brushes.Black, x1 + 90, y, drFormatLeft)
            y = y + 19
            '--------------------------------------- UCTOVAL ---------------------------------------------------
            e.Graphics.DrawString("Účtoval", fontText, Brushes.Black, x1, y, drFormatLeft)
            e.Graphics.DrawString(": " & Uctuje, fontText, Brushes.Black, x1 + 90, y, drFormatLeft)
            y = y + 19
            '--------------------------------------- UCTOVAL  KONEC ---------------------------------------------------
            '--------------------------------------- DATUM VYSTAVENI ---------------------------------------------------
            e.Graphics.DrawString("Datum", fontText, Brushes.Black, x1, y)
            e.Graphics.DrawString(": " & DatumVystaveniPd, fontText, Brushes.Black, x1 + 90, y, drFormatLeft)
            y = y + 19
            '--------------------------------------- DATUM VYSTVENI KONEC ---------------------------------------------------
            '--------------------------------------- PLATCE DPH  ---------------------------------------------------
            e.Graphics.DrawString("Plátci DPH", fontText, Brushes.Black, x1, y)
            ' Unlike the plain receipt, the VAT-payer flag comes from eet_class.platciDph; only 1
            ' prints ANO.
            If eet_class.platciDph = 1 Then
                e.Graphics.DrawString(": ANO", fontText, Brushes.Black, x1 + 90, y, drFormatLeft)
            Else
                e.Graphics.DrawString(": NE", fontText, Brushes.Black, x1 + 90, y, drFormatLeft)
            End If
            y = y + 19
            '--------------------------------------- PLATCE DPH KONEC ---------------------------------------------------
            With PrintPDSeSeznamem.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, x1 + 340, y)
            End With

            '--------------------------------------------- Pokladni doklad FONT  ----------------------------------------

            If i = 0 Then
                ' Back to the list's top so the right-hand block starts level with SEZNAM ZBOŽÍ.
                y = 110
            Else
                y = 650
            End If

            If promenne.FyDic = "Nothing" Or promenne.FyDic = "" Then
            Else
                dodatekDic = ", DIČ: " & promenne.FyDic
            End If
            If promenne.FyICP = "Nothing" Or promenne.FyICP = "" Then
            Else
                dodatekIcp = ", IČP: " & promenne.FyICP
            End If
            If (promenne.FyPobocka = "" Or promenne.FyPobocka = "Nothing") Then
                e.Graphics.DrawString("FIRMA: ", fontTucny, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyNazev, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Sídlo firmy: " & promenne.FyUlice, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyPsc & " " & promenne.FyMesto, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("IČO: " & promenne.FyIco & dodatekDic, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & promenne.FySpisovaZnacka, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
            Else
                e.Graphics.DrawString("PROVOZOVNA:", fontTucny, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyPobocka & ", " & promenne.FyUliceP, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyPSCP & " " & promenne.FyMestoP & dodatekIcp, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("FIRMA: ", fontTucny, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString(promenne.FyNazev, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Sídlo firmy: " & promenne.FyUlice, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                ' In the branch case, the city, IČO and DIČ share one line; the no-branch case
                ' gives IČO a line of its own.
                e.Graphics.DrawString(promenne.FyPsc & " " & promenne.FyMesto & ", IČO: " & promenne.FyIco & dodatekDic, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & promenne.FySpisovaZnacka, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
            End If
            '----------------------------------------- e e t -----------------------------
            If eet = 1 Then
                e.Graphics.DrawString("Označení provozovny: " & EetCisloProdejny, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
                e.Graphics.DrawString("Pokladna číslo: " & CisloPoklZ & ", Režim: " & rezim, fontText, Brushes.Black, pravaStrana, y)
                y = y + 19
            End If
            '----------------------------------------- E e t -----------------------------
            y = y + 5
            ' This rule spans only the right column, from pravaStrana to 20 inside the right
            ' margin.
            e.Graphics.DrawLine(Pens.Silver, pravaStrana, y, PrintPDSeSeznamem.DefaultPageSettings.PaperSize.Width - PrintPDSeSeznamem.DefaultPageSettings.Margins.Right - 20, y)
            y = y + 5

            '--------------------------------------- BKP ---------------------------------------------------
            If eet = 1 Then
                If bkp = "" Then
                Else
                    e.Graphics.DrawString("BKP:", fontText, Brushes.Black, pravaStrana, y)
                    y = y + 19
                    e.Graphics.DrawString(bkp, fontText, Brushes.Black, pravaStrana, y)
                    y = y + 19
                End If
                '--------------------------------------- FIK / PKP ---------------------------------------------------
                If fik = "" Then
                    If pkp = "" Then
                    Else
                        w1 = 350
                        e.Graphics.DrawString("PKP:", fontText, Brushes.Black, pravaStrana, y)
                        y = y + 19
                        ' Create a RectangleF 
                        Dim rect As New RectangleF(pravaStrana, y, w1, 250)
                        e.Graphics.DrawString(pkp, fontPozn, Brushes.Black, rect)
                    End If

                Else
                    e.Graphics.DrawString("FIK:", fontText, Brushes.Black, pravaStrana, y)
                    y = y + 19
                    e.Graphics.DrawString(fik, fontText, Brushes.Black, pravaStrana, y)
                End If
            End If
            '--------------------------------------- FIK / PKP KONEC  ---------------------------------------------------
            y = y + 140
            With PrintPDSeSeznamem.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, pravaStrana, y, .PaperSize.Width - .Margins.Right - 20, y)
            End With
            y = y + 5
            e.Graphics.DrawString("Podpis", fontText, Brushes.Black, pravaStrana, y)

        Next
        ' Disposed after both copies, since every pass draws with the same fonts and formats.
        fontPozn.Dispose()
        fontRadekCenik.Dispose()
        fontText.Dispose()
        fontTucny.Dispose()
        drFormatLeft.Dispose()
        drFormatRight.Dispose()
    End Sub


    ''' <summary>
    ''' The Load handler does nothing; printing is started through TiskPd or TiskPdSeSeznamem.
    ''' </summary>
    Private Sub TiskPD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
