' Prints a single-page pawn loan contract for the current pledge and updates row-numbering state
' while doing so. The PrintPage handler draws the header, the contract number and dates, the
' client and lender blocks, the item descriptions, a contract text read from settings, the
' amounts, and the signature and extension areas. A shared vertical cursor in Module1 moves down
' the page, and at a few points it is reset to fixed offsets from the top margin. Before the item
' section, NullPoradoveCisla clears the text fields and counters, and databaze is then run once
' for each row of Zastavarna2BindingSource. After that, the fields cleared beforehand are drawn.
Imports System.Data.SqlClient
Imports System.data.sqlserverce
Imports System.Drawing.Printing

Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once for each printed page, and it always ends with HasMorePages set to False. Every
    ''' piece of content is placed by adding fixed offsets to the cursor, so changing one row's
    ''' spacing shifts everything drawn below it.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        pageNo = pageNo + 1
        ' The fonts are fields that live between print runs, so each old font is disposed before
        ' it is replaced. Without this, every print would leave the previous font handles to the
        ' finalizer.
        If tableFont IsNot Nothing Then tableFont.Dispose()
        tableFont = New Font("Arial", 9)
        If TitleFont IsNot Nothing Then TitleFont.Dispose()
        TitleFont = New Font("Arial", 9, FontStyle.Bold)
        If TitleFont01 IsNot Nothing Then TitleFont01.Dispose()
        TitleFont01 = New Font("Arial", 8)
        If TitleFont02 IsNot Nothing Then TitleFont02.Dispose()
        TitleFont02 = New Font("Arial", 10)
        If TitleFont03 IsNot Nothing Then TitleFont03.Dispose()
        TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
        If TitleFont05 IsNot Nothing Then TitleFont05.Dispose()
        TitleFont05 = New Font("Arial", 18, FontStyle.Bold)
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        Dim rightSF As New StringFormat()
        rightSF.Alignment = StringAlignment.Far

        Dim centerSF01 As New StringFormat()
        centerSF01.Alignment = StringAlignment.Near

        ' A default StringFormat, so text starts at the given point with near alignment.
        Dim centerSF02 As New StringFormat
        ' Set format of string.

        HlavickaFirmny()

        y = PrintDocument1.DefaultPageSettings.Margins.Top + 20

        e.Graphics.DrawString("Uznání dluhu (§ 558 obč.zák.) a Smlouva o půjčce (§ 657 obč.zák.) číslo : " & " ", _
        Module1.TitleFont02, Brushes.Black, Module1.x1, Module1.y, centerSF01)
        ' The contract number uses the 18-point bold font and is drawn 7 units higher so it sits
        ' on the same row as the 10-point title.
        e.Graphics.DrawString(Module1.SmlouvaCisloZasDetail.ToString(), Module1.TitleFont05, Brushes.Black, Module1.x8 + 15, Module1.y - 7, centerSF01)

        Module1.y = Module1.y + 20

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 20, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        ' Together with the next line, this puts the dates row at the top margin plus 177.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 190
        y = y - 13

        ' The indexer reads a column of the current row. If the binding source has no current row,
        ' Current is Nothing and this late-bound call throws.
        Dim datumZastavy As String = Zastavarna2BindingSource.Current("DatumZastavyZastavarna").ToString
        e.Graphics.DrawString("Datum zástavy: ", Module1.tableFont, Brushes.Black, Module1.x7 + 100, Module1.y, centerSF02)
        e.Graphics.DrawString(" " & datumZastavy, Module1.TitleFont, Brushes.Black, Module1.x8 + 107, Module1.y, centerSF02)

        e.Graphics.DrawString("Telefon : ", Module1.tableFont, Brushes.Black, Module1.x4, Module1.y, centerSF02)
        e.Graphics.DrawString(" " & FyTelefon, Module1.TitleFont, Brushes.Black, Module1.x4 + 52, Module1.y, centerSF02)

        e.Graphics.DrawString("Splatnost : ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y, centerSF02)
        Dim datumSplatnosti = Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna")
        ' Converting to a date needs a real value. A DBNull in DatumVyplaceniZastavarna cannot be
        ' converted and raises an exception here. The formatted text is also reused later in the
        ' large "Splatnost" line.
        Dim DatumVratit As String = FormatDateTime(datumSplatnosti, DateFormat.ShortDate)
        e.Graphics.DrawString(FormatDateTime(DatumVratit, DateFormat.ShortDate), Module1.TitleFont, Brushes.Black, Module1.x2 - 25, Module1.y, centerSF02)

        Module1.y = Module1.y + 22

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 20, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        ' The client block and the lender block both start at the top margin plus 72. The client
        ' goes in column x1 and the lender in column x7, side by side, and each heading is drawn
        ' 22 units above its first row.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 72

        ZakaznikAdresar()

        e.Graphics.DrawString("K L I E N T: ", Module1.tableFont, Brushes.Black, Module1.x1, y - 22)
        e.Graphics.DrawString("Jméno: ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y)
        e.Graphics.DrawString(Jm, Module1.TitleFont, Brushes.Black, Module1.x1 + 65, Module1.y)

        y = y + 25
        e.Graphics.DrawString("Adresa: ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y)
        e.Graphics.DrawString(adr, Module1.tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString("č.OP: ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y)
        e.Graphics.DrawString(cOP, Module1.tableFont, Brushes.Black, Module1.x1 + 65, Module1.y)

        Module1.y = Module1.y + 25
        e.Graphics.DrawString("OP vydal: ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y)
        e.Graphics.DrawString(OPV, Module1.tableFont, Brushes.Black, Module1.x1 + 65, Module1.y)

        Module1.y = Module1.y + 25

        ' Moves back up so the lender column starts at the same height as the client column.
        Module1.y = PrintDocument1.DefaultPageSettings.Margins.Top + 72

        e.Graphics.DrawString("V Ě Ř I T E L: ", Module1.tableFont, Brushes.Black, Module1.x7, Module1.y - 22)
        e.Graphics.DrawString(FyNazev, Module1.TitleFont, Brushes.Black, Module1.x7, Module1.y)

        Module1.y = Module1.y + 19

        e.Graphics.DrawString(FyUlice, Module1.tableFont, Brushes.Black, Module1.x7, Module1.y)
        Module1.y = Module1.y + 19
        e.Graphics.DrawString(FyPsc & " " & FyMesto, Module1.tableFont, Brushes.Black, Module1.x7, Module1.y)
        Module1.y = Module1.y + 19
        e.Graphics.DrawString("IČO : " & FyIco & "  " & "DIČ : " & FyDic, Module1.tableFont, Brushes.Black, Module1.x7, Module1.y)
        Module1.y = Module1.y + 19

        e.Graphics.DrawString("Číslo účtu:  " & FyUcet & "/" & FyKodBanky & " Banka: " & FyBanka, Module1.tableFont, Brushes.Black, Module1.x7, Module1.y)
        Module1.y = Module1.y + 19

        ' Two silver rules 2 units apart close off the party blocks.
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 20, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        Module1.y = Module1.y + 2

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 20, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        Module1.y = Module1.y + 25

        ' Clears the description texts and the four counters so the walk below starts numbering
        ' from 1.
        NullPoradoveCisla()

        Zastavarna2BindingSource.MoveFirst()

        ' Rows 0 through Count-2 are handled inside the loop, and the last row is handled by the
        ' call after it. For example, with 3 rows the loop handles positions 0 and 1, then stops
        ' at position 2, which the final call covers. With no rows the loop is skipped but
        ' databaze still runs once.
        While Zastavarna2BindingSource.Position + 1 < Zastavarna2BindingSource.Count

            Call databaze()

            Zastavarna2BindingSource.MoveNext()

        End While

        Call databaze()

        ' Returns to the first row, so the later reads of UctovalZastavrna and DnuZastavarna come
        ' from that row, not from the last one.
        Zastavarna2BindingSource.MoveFirst()


        ' This repaints the form on screen and has no effect on the page being printed.
        Me.Invalidate()

        'SERIOVA CISLA ZASTAVARNA2

        Module1.y = Module1.y + 9

        ' Passing the text through the text box and selecting from 0 with length 1000 keeps at
        ' most the first 1000 characters, because Select clamps the length to the text.
        txtBox.Text = PrZastPre
        txtBox.Select(0, 1000)
        Module1.d = txtBox.SelectedText

        e.Graphics.DrawString("Předmět", TitleFont01, Brushes.Black, x1, y)

        ' The width of the description column, shared by all four description rows.
        w2 = Module1.x9 + 20

        ' When there is no item text, only the label is printed and no colon follows it, unlike
        ' the notes row, which prints ": " on its own.
        If PrZastPre = "" Then


        Else

            ' DrawString wraps words inside the 100-unit-high rectangle and clips anything below
            ' it. The cursor is then moved down by hand according to the text length.
            Dim r As New RectangleF(Module1.x2 - 30, y, w2, 100)
            e.Graphics.DrawString(": " & Module1.d, Module1.TitleFont03, Brushes.Black, r)

            ' Each threshold adds spacing: 6 units above 120 characters, then 14 more above 240,
            ' 360 and 480, for a maximum of 48. For example, a 300-character text adds 6 plus 14,
            ' which is 20, and with the 17 that follows, the next row lands 37 units lower.
            If Module1.d.Length > 120 Then

                Module1.y = Module1.y + 6

                If Module1.d.Length > 240 Then

                    Module1.y = Module1.y + 14

                    If Module1.d.Length > 360 Then
                        Module1.y = Module1.y + 14

                        If Module1.d.Length > 480 Then
                            Module1.y = Module1.y + 14

                        End If

                    End If

                End If

            End If


        End If


        Module1.y = Module1.y + 17

        txtBox.Text = PrPrisPre
        txtBox.Select(0, 1000)

        Module1.a = txtBox.SelectedText

        e.Graphics.DrawString("Příslušenství", Module1.TitleFont01, Brushes.Black, Module1.x1, Module1.y)

        ' Same wrapping rectangle and length-based spacing as the item row, but there is no empty
        ' check, so an empty value still prints ": ".
        Dim r_pPr As New RectangleF(Module1.x2 - 30, Module1.y, w2, 100)
        e.Graphics.DrawString(": " & Module1.a, Module1.TitleFont01, Brushes.Black, r_pPr)

        If Module1.a.Length > 120 Then

            Module1.y = Module1.y + 6

            If Module1.a.Length > 240 Then

                Module1.y = Module1.y + 14

                If Module1.a.Length > 360 Then
                    Module1.y = Module1.y + 14

                    If Module1.a.Length > 480 Then
                        Module1.y = Module1.y + 14

                    End If


                End If

            End If

        End If

        Module1.y = Module1.y + 17

        txtBox.Text = PrSerCPre
        txtBox.Select(0, 1000)

        Module1.b = txtBox.SelectedText

        e.Graphics.DrawString("Výrobní číslo", Module1.TitleFont01, Brushes.Black, Module1.x1, Module1.y)

        ' The serial-number row follows the same rectangle and spacing rules as the rows above.
        Dim r1 As New RectangleF(Module1.x2 - 30, Module1.y, w2, 100)
        e.Graphics.DrawString(": " & Module1.b, Module1.TitleFont01, Brushes.Black, r1)

        If Module1.b.Length > 120 Then

            Module1.y = Module1.y + 6

            If Module1.b.Length > 240 Then

                Module1.y = Module1.y + 14

                If Module1.b.Length > 360 Then
                    Module1.y = Module1.y + 14

                    If Module1.b.Length > 480 Then
                        Module1.y = Module1.y + 14

                    End If


                End If

            End If

        End If

        Module1.y = Module1.y + 17

        txtBox.Text = PrPozn
        txtBox.Select(0, 1000)

        Module1.c = txtBox.SelectedText

        e.Graphics.DrawString("Poznámky ", Module1.TitleFont01, Brushes.Black, Module1.x1, Module1.y)

        ' An empty note prints only the colon, at the same x position where the wrapped text would
        ' begin.
        If PrPozn = "" Then

            e.Graphics.DrawString(": ", Module1.TitleFont01, Brushes.Black, Module1.x2 - 30, Module1.y)

        Else

            Dim r2 As New RectangleF(Module1.x2 - 30, Module1.y, w2, 100)
            e.Graphics.DrawString(": " & Module1.c, Module1.TitleFont01, Brushes.Black, r2)

            If Module1.c.Length > 120 Then

                Module1.y = Module1.y + 6

                If Module1.c.Length > 240 Then

                    Module1.y = Module1.y + 14

                    If Module1.c.Length > 360 Then
                        Module1.y = Module1.y + 14

                        If Module1.c.Length > 480 Then
                            Module1.y = Module1.y + 14

                        End If

                    End If

                End If

            End If

        End If


        Dim PlneniPredmet As String = ""

        ' Reads the contract text from the settings result. If several rows come back, the last
        ' one wins, and with no rows the text stays empty. The reader is closed before the
        ' connection it uses.
        Dim nastaveni As Object = NahrejNastaveni_02()
        While nastaveni.Read()
            PlneniPredmet = nastaveni.Item("smlouvaZ").ToString()

        End While
        nastaveni.Close()
        connection.Close()
        Module1.y = Module1.y + 26

        w2 = Module1.x10 + 50
        ' The contract text box spans x1 to x1 plus (x10 plus 50) and is 500 units tall. Up to
        ' 6000 characters are drawn wrapped inside it.
        Dim rstr As New RectangleF(Module1.x1, Module1.y, w2, 500)

        txtBox.Text = PlneniPredmet
        txtBox.Select(0, 6000)

        Dim PredmetText1 As String = txtBox.SelectedText

        e.Graphics.DrawString(PredmetText1, Module1.TitleFont01, Brushes.Black, rstr)

        Module1.y = Module1.y + 60

        ' Module1.Line records a position 77 units below the start of the contract text, after the
        ' 60-unit step above.
        Module1.Line = Module1.y + 17

        ' Skips 360 units past the contract text so the amounts section starts below the reserved
        ' block.
        Module1.y = Module1.y + 360


        Dim Zapujceno As Double

        ' A DBNull or non-positive amount becomes 0. Any other amount is formatted as currency
        ' with the regional decimal count and converted back with CDbl, which rounds it. For
        ' example, 1234.567 becomes 1234.57 where the region uses two decimals.
        If ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then

            Zapujceno = 0

        ElseIf (ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") <= 0) Then

            Zapujceno = 0

        Else

            Zapujceno = CDbl(FormatCurrency(ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1"), -1))

        End If


        Dim Poplatek As Double


        If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") Is DBNull.Value Then

            Poplatek = 0

        ElseIf (ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") <= 0) Then

            Poplatek = 0

        Else
            Poplatek = CDbl(FormatCurrency(ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2"), -1))

        End If

        Dim VyplaceniZast As Double
        Dim Vypraceno As String


        If ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") Is DBNull.Value Then

            VyplaceniZast = 0


        ElseIf (ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") <= 0) Then

            VyplaceniZast = 0


        Else
            VyplaceniZast = CDbl(FormatCurrency(ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3"), -1))

        End If


        ' The issuer name is printed blank when the column is DBNull or empty.
        If Zastavarna2BindingSource.Current("UctovalZastavrna") Is DBNull.Value Then
            Vypraceno = ""

        ElseIf Zastavarna2BindingSource.Current("UctovalZastavrna") = "" Then
            Vypraceno = ""

        Else
            Vypraceno = Zastavarna2BindingSource.Current("UctovalZastavrna")

        End If

        e.Graphics.DrawString("Doklad vystavil: ", Module1.tableFont, Brushes.Black, Module1.x1 + 20, Module1.y, centerSF02)
        e.Graphics.DrawString(Vypraceno, Module1.tableFont, Brushes.Black, Module1.x1 + 120, Module1.y, centerSF02)

        ' Rules in the amounts area start at Left + x7 + 30, so they underline only the right-hand
        ' column.
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + Module1.x7 + 30, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        Module1.y = Module1.y + 5

        ' With Far alignment the x argument is the right edge. Labels end at x9 and the amounts
        ' end at x11, so the figures line up on their right side.
        e.Graphics.DrawString("Zápůjčka ve výši: ", Module1.tableFont, Brushes.Black, Module1.x9, Module1.y, rightSF)
        e.Graphics.DrawString(FormatCurrency(Zapujceno, -1), Module1.tableFont, Brushes.Black, Module1.x11, Module1.y, rightSF)

        Module1.y = Module1.y + 18

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + Module1.x7 + 30, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        ' Measured from the rule above the loan amount at y0: that amount row is at y0+5, the next
        ' rule at y0+23, the due-date line here at y0+23, and the payout line at y0+53. Stepping
        ' back 25 then places the fee row at y0+28, on the right beside the large left-hand text.
        e.Graphics.DrawString("Splatnost: " & DatumVratit, Module1.TitleFont05, Brushes.Black, Module1.x1 + 10, Module1.y, centerSF02)

        Module1.y = Module1.y + 30

        e.Graphics.DrawString("Částka za vyplacení: " & FormatCurrency(VyplaceniZast, -1), Module1.TitleFont05, Brushes.Black, Module1.x1 + 10, Module1.y, centerSF02)

        Module1.y = Module1.y - 25

        e.Graphics.DrawString("Poplatek: ", Module1.tableFont, Brushes.Black, Module1.x9, Module1.y, rightSF)
        e.Graphics.DrawString(FormatCurrency(Poplatek, -1), Module1.tableFont, Brushes.Black, Module1.x11, Module1.y, rightSF)

        Module1.y = Module1.y + 18

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + Module1.x7 + 30, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        Module1.y = Module1.y + 5


        Dim PocetDnu3 As String

        ' The pledge day count is printed blank when it is DBNull or not positive. The trailing
        ' spaces keep the right-aligned number slightly away from x11.
        If Zastavarna2BindingSource.Current("DnuZastavarna") Is DBNull.Value Then
            PocetDnu3 = ""

        ElseIf Zastavarna2BindingSource.Current("DnuZastavarna") <= 0 Then
            PocetDnu3 = ""

        Else
            PocetDnu3 = Zastavarna2BindingSource.Current("DnuZastavarna")

        End If


        e.Graphics.DrawString("Dnů zástavy: ", TitleFont02, Brushes.Black, Module1.x9, Module1.y, rightSF)
        e.Graphics.DrawString(PocetDnu3 & "   ", Module1.TitleFont, Brushes.Black, Module1.x11, Module1.y, rightSF)

        Module1.y = Module1.y + 80

        ' There are two signature lines, one on each side. The left runs from Left+60 to
        ' Width-Right-450 and the right from Left+420 to Width-Right-80. The second is drawn 2
        ' units lower.
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 60, Module1.y, .PaperSize.Width - .Margins.Right - 450, Module1.y)
        End With

        Module1.y = Module1.y + 2

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 420, Module1.y, .PaperSize.Width - .Margins.Right - 80, Module1.y)
        End With

        Module1.y = Module1.y + 2
        e.Graphics.DrawString("Podpis K L I E N T A ", Module1.tableFont, Brushes.Black, Module1.x2, Module1.y)
        e.Graphics.DrawString("Podpis V Ě Ř I T E L E ", Module1.tableFont, Brushes.Black, Module1.x8, Module1.y)

        Module1.y = Module1.y + 20

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 20, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        Module1.y = Module1.y + 2

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 20, Module1.y, .PaperSize.Width - .Margins.Right - 20, Module1.y)
        End With

        Module1.y = Module1.y + 10

        ' A blank form for ending or extending the contract, filled in by hand. Only labels and
        ' dotted fill lines are printed.
        e.Graphics.DrawString("UKONČENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y)
        e.Graphics.DrawString("PRODLOUŽENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", Module1.tableFont, Brushes.Black, Module1.x7, Module1.y)


        Module1.y = Module1.y + 40

        e.Graphics.DrawString("Částka za vyplacení:................................................... ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y)
        e.Graphics.DrawString("Poplatek zaplacen ve výši:........................................ ", Module1.tableFont, Brushes.Black, Module1.x7, Module1.y)

        Module1.y = Module1.y + 40

        e.Graphics.DrawString("Ztráta smlouvy:.........ANO........NE.............................. ", Module1.tableFont, Brushes.Black, Module1.x1, Module1.y)
        e.Graphics.DrawString("Prodloužit do:............................................................ ", Module1.tableFont, Brushes.Black, Module1.x7, Module1.y)

        Module1.y = Module1.y + 80

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 60, Module1.y, .PaperSize.Width - .Margins.Right - 450, Module1.y)
        End With

        ' These two signature lines are drawn at the same height, unlike the pair above, which is
        ' offset by 2.
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, _
                                .Margins.Left + 420, Module1.y, .PaperSize.Width - .Margins.Right - 80, Module1.y)
        End With

        Module1.y = Module1.y + 5
        e.Graphics.DrawString("Podpis K L I E N T A ", Module1.tableFont, Brushes.Black, Module1.x2, Module1.y)
        e.Graphics.DrawString("Podpis V Ě Ř I T E L E ", Module1.tableFont, Brushes.Black, Module1.x8, Module1.y)

        ' Everything is laid out for one page. Content pushed past the bottom margin is not
        ' carried onto another page.
        e.HasMorePages = False

    End Sub

    ''' <summary>
    ''' Resets the accumulated description texts, their numbering strings and the four counters, so
    ''' a new pass over the rows starts clean and numbers from 1.
    ''' </summary>
    Public Sub NullPoradoveCisla()
        PrSerCPre = ""
        PrZastPre = ""
        PrPozn = ""
        PrPrisPre = ""

        pPr = ""
        pPr1 = ""
        pPr2 = ""
        pPr3 = ""

        dPr = 0
        dPr1 = 0
        dPr2 = 0
        dPr3 = 0
    End Sub

    ''' <summary>
    ''' Handles one row: the numbering is advanced first, and then the four loaders run in a fixed
    ''' order.
    ''' </summary>
    Public Sub databaze()

        NacteniPoradovychCisel()
        NacteniPrislusenstvi()
        NacteniPredmetu()
        NacteniZlata()
        NacteniSeriovehoCisla()

    End Sub

    ''' <summary>
    ''' Each counter goes from 0 to 1, and from any other value up by one, so the two branches have
    ''' the same effect. After a reset, three calls leave every counter at 3. Each value is also
    ''' stored as text in the matching pPr field.
    ''' </summary>
    Public Sub NacteniPoradovychCisel()

        If dPr = 0 Then
            dPr = 1
        Else
            dPr = dPr + 1
        End If

        pPr = dPr

        If dPr1 = 0 Then
            dPr1 = 1
        Else
            dPr1 = dPr1 + 1
        End If

        pPr1 = dPr1

        If dPr2 = 0 Then
            dPr2 = 1
        Else
            dPr2 = dPr2 + 1
        End If

        pPr2 = dPr2

        If dPr3 = 0 Then
            dPr3 = 1
        Else
            dPr3 = dPr3 + 1
        End If

        pPr3 = dPr3

    End Sub

End Class
