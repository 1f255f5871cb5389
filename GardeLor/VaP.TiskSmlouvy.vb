' Prints one page of a purchase contract for the form's records. SubTiskSklad02 must run first: it
' shows a page setup dialog, builds the shared fonts, derives the column positions x1..x11 and
' x1a..x12a from the left margin, and starts a two-copy job. PrintDocument1_PrintPage then draws
' the header, seller and buyer blocks, four text fields, the contract text from
' NahrejNastaveni_02, the total and the signature lines, moving the shared y cursor down the page.
' promenneSmlouvy fills the printed total and issuer from the current binding-source records just
' before they are drawn.
Partial Public Class VaP
    Inherits System.Windows.Forms.Form

    '****************************************** Tisk ******************************************

    Public Sub SubTiskSklad02()

        ' A fresh PageSettings is built on every call, and the dialog edits that same object, so
        ' choices from an earlier print are not carried into the dialog.
        PrintDocument1.DefaultPageSettings = New Printing.PageSettings
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings

        PageSetupDialog1.AllowOrientation = False
        ' Cancelling the dialog skips the whole block, so nothing prints and the fonts and columns
        ' keep their previous values.
        If (PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings

            ' The fonts are shared fields that PrintPage draws with, so the old instances are
            ' disposed before replacement; this method can run once per print.
            If tableFont IsNot Nothing Then tableFont.Dispose()
            If TitleFont IsNot Nothing Then TitleFont.Dispose()
            If TitleFont01 IsNot Nothing Then TitleFont01.Dispose()
            If TitleFont02 IsNot Nothing Then TitleFont02.Dispose()
            If TitleFont03 IsNot Nothing Then TitleFont03.Dispose()
            If TitleFont05 IsNot Nothing Then TitleFont05.Dispose()
            tableFont = New Font("Arial", 9)
            TitleFont = New Font("Arial", 9, FontStyle.Bold)
            TitleFont01 = New Font("Arial", 8)
            TitleFont02 = New Font("Arial", 10)
            TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
            ' PrintPage disposes TitleFont05 and recreates it at 16 points bold on every page
            ' before HlavickaFirmny runs.
            TitleFont05 = New Font("Arial", 18, FontStyle.Bold)

            ' x1 is taken from the left margin. The columns chain from it: with 100 margins x1 =
            ' 120, x7 = 490, x8 = 575, x9 = 660, x11 = 830.
            x1 = PrintDocument1.DefaultPageSettings.Margins.Left
            With PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            ' These are incremented, not reset, so each call shifts them by a further 100; after
            ' two prints they sit 200 above their starting values. w0 behaves the same way.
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

            ' DALŠÍ SLOUPECKY  ------------------------**
            x1a = PrintDocument1.DefaultPageSettings.Margins.Left
            With PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            ' The second column set uses other steps. With 100 margins it gives x1a = 120, x2a =
            ' 200, x4a = 320, x8a = 555 and x12a = 830.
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
            ' w1..w8 are the gaps between neighbouring columns, and w9 is the printable width left
            ' over. With 100 margins w1..w8 add up to 540, so w9 = pageWidth - 540. PrintPage
            ' later overwrites w2.
            w1 = x2 - x1
            w2 = x3 - x2
            w3 = x4 - x3
            w4 = x5 - x4
            w5 = x6 - x5
            w6 = x7 - x6
            w7 = x8 - x7
            w8 = x9 - x8
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

            ' Resetting pageNo makes PrintPage count from 1 in each job.
            pageNo = 0
            ' PrintPage always sets HasMorePages to False, so each of the two copies is a single
            ' page.
            PrintDocument1.PrinterSettings.Copies = 2
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        pageNo = pageNo + 1
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        If TitleFont05 IsNot Nothing Then TitleFont05.Dispose()
        TitleFont04 = New Font("Arial", 10)
        TitleFont05 = New Font("Arial", 16, FontStyle.Bold)
        ' Formats 1 and 3 right-align text at the given x, 2, 4 and 5 left-align it, and 6 keeps
        ' the defaults. The drawing below uses only 1, 5 and 6.
        Dim StrFormat1 As New StringFormat
        StrFormat1.Alignment = StringAlignment.Far
        Dim StrFormat2 As New StringFormat
        StrFormat2.Alignment = StringAlignment.Near
        Dim StrFormat3 As New StringFormat
        StrFormat3.Alignment = StringAlignment.Far
        Dim StrFormat4 As New StringFormat
        StrFormat4.Alignment = StringAlignment.Near

        Dim StrFormat5 As New StringFormat
        StrFormat5.Alignment = StringAlignment.Near

        Dim StrFormat6 As New StringFormat

        '------------------------------------------------------------------------------------------------
        HlavickaFirmny()
        ' y is a shared field used as the vertical cursor. It is reset on every page, so nothing
        ' carries over from an earlier page or job.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 20

        Dim NZevSmlo As String
        ' The contract number is read from the current record before the loop further down moves
        ' the binding source's position.
        NZevSmlo = VaP2BindingSource.Current("SmlouvaVaP").ToString

        ' CISLO SMLOUVY / RADEK-------------------------------------------------------
        e.Graphics.DrawString("Kupní smlouva číslo :  " & NZevSmlo, TitleFont02, Brushes.Black, x1, y, StrFormat5)

        y = y + 20

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - (.Margins.Right + 20), y)
        End With
        ' Top margin + 205 - 15 puts the second rule 190 below that margin. With 100 margins the
        ' rules fall at 140, 290 and 319, and the party headings at 150.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 205

        y = y - 15

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - (.Margins.Right + 20), y)
        End With

        y = y + 7

        '  DATUM VYKUPU / RADEK-------------------------------------------------------
        Dim Datum2 As String

        e.Graphics.DrawString("Datum uzavření: ", tableFont, Brushes.Black, x7, y, StrFormat6)
        Datum2 = VaP2BindingSource.Current("DatumVykupuVaP").ToString
        e.Graphics.DrawString(" " & Datum2, TitleFont, Brushes.Black, x8 + 7, y, StrFormat6)


        y = y + 22


        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - (.Margins.Right + 20), y)
        End With

        ' y jumps back up to top + 72 (172 with 100 margins), so both party blocks sit between the
        ' first and second rules. Their headings are drawn at y - 22.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 72

        '-----------------------------------------------------------


        ZakaznikAdresar()


        ' FYD and FYI stay empty unless the value is neither empty nor the literal text "Nothing".
        ' Only then is the ", DIČ:" or ", IČP:" suffix appended.
        Dim FYD, FYI As String
        FYD = ""
        FYI = ""

        '------ DIC
        If FyDic = "Nothing" Or FyDic = "" Then
        Else
            FYD = ", DIČ: " & FyDic
        End If

        If FyICP = "Nothing" Or FyICP = "" Then

        Else
            FYI = ", IČP: " & FyICP
        End If

        e.Graphics.DrawString("P R O D Á V A J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)

        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(adr, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString("OP vydal: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(OPV, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25

        ' y is reset so the buyer block at x7 starts level with the seller block. The y the seller
        ' block reached is discarded.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 72

        e.Graphics.DrawString("K U P U J Í C Í: ", tableFont, Brushes.Black, x7, y - 22)

        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)

        y = y + 19
        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x7, y)

        y = y + 19
        ' Both branches leave y at the same place. With 100 margins the steps are 19+19+19+19+38
        ' or 19+19+19+19+19+19, and both end at 286. The +25 below then brings y to 311.
        If FyPobocka = "" Or FyPobocka = "Nothing" Then

            e.Graphics.DrawString((FyPsc & " " & FyMesto), tableFont, Brushes.Black, x7, y)

            y = y + 19
            e.Graphics.DrawString("IČO: " & FyIco & FYD, tableFont, Brushes.Black, x7, y)

            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
            y = y + 38
        Else
            e.Graphics.DrawString((FyPsc & " " & FyMesto & ", IČO: " & FyIco & FYD), tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & FYI, tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)

            y = y + 19
        End If

        '------------------------------------------------------------------------------------------------

        y = y + 25

        ' databaze is called once per record: the loop stops at the last position, and the call
        ' after it covers that record. With Count = 3 it runs at positions 0 and 1 in the loop and
        ' at 2 afterwards. MoveFirst then leaves the first record current for promenneSmlouvy.
        Call NullPoradoveCisla()

        VaP2BindingSource.Position = 0

        Do While VaP2BindingSource.Position + 1 < VaP2BindingSource.Count

            Call databaze()

            VaP2BindingSource.MoveNext()

        Loop

        Call databaze()

        VaP2BindingSource.MoveFirst()

        ' This repaints the form on screen, not the printed page.
        Me.Invalidate()

        y = y + 14

        '---------------------
        txtBox.Text = PrZastPre
        ' Selecting from 0 with length 1000 keeps at most the first 1000 characters of the text.
        ' a, b and c below are cut the same way.
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText
        '-------------------------

        e.Graphics.DrawString("Předmět", TitleFont01, Brushes.Black, x1, y)
        e.Graphics.DrawString(":", TitleFont01, Brushes.Black, x1 + 80, y)

        ' The text rectangles run from x2 - 5 with width x9 + 20. With 100 margins that is 215 to
        ' 895, and each rectangle is 100 high, so longer text is clipped.
        w2 = x9 + 20
        ' When Předmět is empty, only the label is drawn. Příslušenství and Výrobní číslo are
        ' drawn even when empty.
        If PrZastPre = "" Then
        Else

            Dim rectF2 As New RectangleF(x2 - 5, y, w2, 100)
            e.Graphics.DrawString(d, TitleFont03, Brushes.Black, rectF2)   ' POPIS

            ' Extra height is estimated from the character count, not measured, at about 115
            ' characters per line: 6 more after the first threshold, then 14 per threshold, up to
            ' 48. A 250-character text adds 20.
            If d.Length > 115 Then
                y = y + 6
                If d.Length > 230 Then
                    y = y + 14
                    If d.Length > 345 Then
                        y = y + 14
                        If d.Length > 460 Then
                            y = y + 14
                        End If
                    End If
                End If
            End If

        End If

        '---------------------
        y = y + 20

        '---------------------
        txtBox.Text = PrPrisPre
        txtBox.Select(0, 1000)
        a = txtBox.SelectedText
        '-------------------------

        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y)
        e.Graphics.DrawString(":", TitleFont01, Brushes.Black, x1 + 80, y)

        ' The width is w2, set to x9 + 20 before Předmět is drawn.
        Dim rectF3 As New RectangleF(x2 - 5, y, w2, 100)
        e.Graphics.DrawString(a, TitleFont01, Brushes.Black, rectF3)  ' POPIS


        If a.Length > 115 Then

            y = y + 6

            If a.Length > 230 Then

                y = y + 14

                If a.Length > 345 Then

                    y = y + 14

                    If a.Length > 460 Then

                        y = y + 14

                    End If

                End If

            End If

        End If

        ' TEXT VYROBNI CISLO   
        ' -----------------------------

        y = y + 20

        '---------------------
        txtBox.Text = PrSerCPre
        txtBox.Select(0, 1000)
        b = txtBox.SelectedText
        '-------------------------

        e.Graphics.DrawString("Výrobní číslo", TitleFont01, Brushes.Black, x1, y)

        e.Graphics.DrawString(":", TitleFont01, Brushes.Black, x1 + 80, y)

        Dim rectF4 As New RectangleF(x2 - 5, y, w2, 100)
        e.Graphics.DrawString(b, TitleFont01, Brushes.Black, rectF4)   ' POPIS

        If b.Length > 115 Then

            y = y + 6

            If b.Length > 230 Then

                y = y + 14

                If b.Length > 345 Then

                    y = y + 14

                    If b.Length > 460 Then

                        y = y + 14

                    End If

                End If

            End If

        End If

        ' -------


        ' TEXT Poznamka  
        ' -----------------------------

        y = y + 20

        '---------------------
        txtBox.Text = PrPozn
        txtBox.Select(0, 1000)
        c = txtBox.SelectedText
        '-------------------------

        e.Graphics.DrawString("Poznámky ", TitleFont01, Brushes.Black, x1, y)

        e.Graphics.DrawString(":", TitleFont01, Brushes.Black, x1 + 80, y)

        If PrPozn = "" Then
        Else
            Dim rectF5 As New RectangleF(x2 - 5, y, w2, 100)
            e.Graphics.DrawString(c, TitleFont01, Brushes.Black, rectF5)  ' POPIS

            If c.Length > 115 Then

                y = y + 6

                If c.Length > 230 Then

                    y = y + 14

                    If c.Length > 345 Then

                        y = y + 14

                        If c.Length > 460 Then

                            y = y + 14

                        End If

                    End If
                End If
            End If
        End If

        ' ------------------------------------------  TISK

        Dim myEncoding As System.Text.Encoding = System.Text.Encoding.Default

        Dim LastLine As Int32

        Dim SklTovSml As String = ""


        Dim readerNastaveniSmlouva As Object

        ' The loop keeps only the smlouvaV value of the last row read, and an empty result leaves
        ' the text empty.
        readerNastaveniSmlouva = NahrejNastaveni_02()

        Do While readerNastaveniSmlouva.Read()

            SklTovSml = (readerNastaveniSmlouva.Item("smlouvaV")).ToString

        Loop

        ' With 100 margins and short texts, y reaches 385 here. The 50 is therefore added, and the
        ' contract text starts at 461.
        LastLine = y


        If LastLine > 350 Then
            y = y + 50
        End If

        y = y + 26

        '---------

        ' SMLOUVY    TEXXT


        w2 = x10 + 50

        ' w2 now becomes x10 + 50 (790 with 100 margins), and the rectangle is 500 high from x1.
        ' Text past that height is clipped.
        Dim rectF6 As New RectangleF(x1, y, w2, 500)

        txtBox.Text = SklTovSml
        ' The contract text is capped at 6000 characters by the same select-and-read step as the
        ' fields above.
        txtBox.Select(0, 6000)
        SklTovSml = txtBox.SelectedText

        e.Graphics.DrawString((SklTovSml), TitleFont01, Brushes.Black, rectF6)

        Dim line8a As Integer
        line8a = y

        ' The footer lands 570 below the top of the contract text: 461 + 570 = 1031 with 100
        ' margins.
        y = y + 60

        Line = y + 17

        y = y + 510


        ' This must run before the footer is drawn, because it sets UctovalTisk and NakupTisk.
        Call promenneSmlouvy()

        e.Graphics.DrawString("Doklad vystavil: ", tableFont, Brushes.Black, x1 + 20, y, StrFormat6)
        e.Graphics.DrawString(UctovalTisk, tableFont, Brushes.Black, x1 + 120, y, StrFormat6)

        ' SCLE FORMAT

        With PrintDocument1.DefaultPageSettings
            ' x7 already includes the left margin, so this line starts at 100 + 490 + 30 = 620
            ' with 100 margins.
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - (.Margins.Right + 20), y)

        End With


        y = y + 5

        '************ NAKUP ---------------------

        e.Graphics.DrawString("Nákup: ", tableFont, Brushes.Black, x9, y, StrFormat1)

        ' The label is right-aligned at x9 and the amount at x11, both through StrFormat1.
        e.Graphics.DrawString(FormatCurrency(NakupTisk), tableFont, Brushes.Black, x11, y, StrFormat1)

        y = y + 18
        '----------------------- TABULKA KONEC
        y = y + 64

        Dim pokus As Integer

        pokus = y

        ' Continuing the example: 1031 + 5 + 18 + 64 = 1118, which is over 1000, so y drops to
        ' 1018. The +130 below then places the signature lines at 1148.
        If pokus > 1000 Then
            y = y - 100
        End If

        y = y + 130


        '------------- podpisy


        With PrintDocument1.DefaultPageSettings

            ' The left line runs from margin + 60 to 450 short of the right margin. The right line
            ' runs from margin + 420 to 80 short of it.
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 60, y, .PaperSize.Width - (.Margins.Right + 450), y)

        End With

        With PrintDocument1.DefaultPageSettings

            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 420, y, .PaperSize.Width - (.Margins.Right + 80), y)

        End With

        y = y + 5

        ' The captions start at x2 and x8, under the two lines.
        e.Graphics.DrawString("Podpis P R O D Á V Á J Í C Í H O ", tableFont, Brushes.Black, x2, y)
        e.Graphics.DrawString("Podpis K U P U J Í C Í H O ", tableFont, Brushes.Black, x8, y)

        e.HasMorePages = False

        StrFormat1.Dispose()
        StrFormat2.Dispose()
        StrFormat3.Dispose()
        StrFormat4.Dispose()
        StrFormat5.Dispose()
        StrFormat6.Dispose()

    End Sub

    Public Sub promenneSmlouvy()

        'HODNOTA SOUCTU -- NAKUPU 

        If VaPSoucetBindingSource.Current("NakupVaP1") Is DBNull.Value Then
            NakupTisk = 0
        Else
            If VaPSoucetBindingSource.Current("NakupVaP1") <= 0 Then
                NakupTisk = 0
            Else
                NakupTisk = FormatCurrency(VaPSoucetBindingSource.Current("NakupVaP1"))
            End If
        End If

        ' rabatTisk

        If VaPSoucetBindingSource.Current("RabatVaP2") Is DBNull.Value Then
            RabatTisk = 0
        Else
            If VaPSoucetBindingSource.Current("RabatVaP2") <= 0 Then
                RabatTisk = 0
            Else
                RabatTisk = FormatCurrency(VaPSoucetBindingSource.Current("RabatVaP2"))
            End If
        End If

        '-- PRODEJ

        If VaPSoucetBindingSource.Current("ProdejVaP3") Is DBNull.Value Then
            ProdejTisk = 0
        Else
            If VaPSoucetBindingSource.Current("ProdejVaP3") <= 0 Then
                ProdejTisk = 0
            Else
                ProdejTisk = FormatCurrency(VaPSoucetBindingSource.Current("ProdejVaP3"))
            End If
        End If

        ' UCTOVAL

        If VaP2BindingSource.Current("UctovalVaP") Is DBNull.Value Then
            UctovalTisk = ""
        Else
            If VaP2BindingSource.Current("UctovalVaP") = "" Then
                UctovalTisk = ""
            Else
                UctovalTisk = VaP2BindingSource.Current("UctovalVaP")
            End If

        End If

    End Sub

End Class
