' Prints a one-page debt acknowledgement and loan agreement for the pledge shown on the Vraceni2
' form, drawn inside the PrintPage handler of PrintDocument1. All layout runs on one y cursor that
' is moved around the page. The title and date row are drawn first, then y jumps back up for the
' client and creditor blocks. After that it runs down through the item descriptions, the contract
' text loaded from settings, the amounts, and the signature and extension sections. The Pr* fields
' printed as item text are cleared by NullPoradoveCisla, and databaze is then called once per row
' of Zastavarna2BindingSource before they are read.
Imports System
Imports System.Text.Encoding
Imports System.Drawing.Printing
Imports Microsoft
Imports System.Data.SqlServerCe
Imports GardeLor.Module1

Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        pageNo += 1
        ' The fonts are shared fields that are created again on every page event and disposed at
        ' its end, so each print starts with fresh objects. 18pt bold is used for the contract
        ' number and the key amount lines, and 8pt for item and contract text.
        tableFont = New Font("Arial", 9)
        TitleFont = New Font("Arial", 9, FontStyle.Bold)
        TitleFont01 = New Font("Arial", 8)
        TitleFont02 = New Font("Arial", 10)
        TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
        TitleFont05 = New Font("Arial", 18, FontStyle.Bold)
        TitleFont04 = New Font("Arial", 10)
        Dim myFont As New Font("Arial", 10, FontStyle.Bold)

        ' With Far alignment, text drawn at a point ends at that x, so myFormat3 right-aligns the
        ' amount labels at x9 and the values at x11; myFormat5 keeps the default Near alignment.
        Dim myFormat3 As New StringFormat
        myFormat3.Alignment = StringAlignment.Far
        Dim myFormat1 As New StringFormat
        myFormat1.Alignment = StringAlignment.Near
        Dim myFormat2 As New StringFormat
        myFormat2.Alignment = StringAlignment.Far
        Dim myFormat4 As New StringFormat
        myFormat4.Alignment = StringAlignment.Near
        Dim myFormat6 As New StringFormat
        myFormat6.Alignment = StringAlignment.Near
        Dim myFormat5 As New StringFormat
        HlavickaFirmny()
        ' Vertical positions are measured from the top margin.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 20
        e.Graphics.DrawString("Uznání dluhu (§ 558 obč.zák.) a Smlouva o půjčce (§ 657 obč.zák.) číslo :  ", _
                              TitleFont02, Brushes.Black, x1, y, myFormat6)
        ' The 18pt number is raised 7 units so it lines up with the 10pt title text started at x1.
        e.Graphics.DrawString(SmlouvaCisloZasDetail.ToString, TitleFont05, Brushes.Black, x8 + 15, y - 7, myFormat6)

        y = y + 20
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        ' The date row lands at Margins.Top + 175 (190 - 15), below the client and creditor blocks
        ' drawn later.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 190
        y = y - 15
        Dim DatumZastaveZastavarna As String
        Dim UctovalZastavarna As String
        Dim DatSplatnostTextString As String
        DatumZastaveZastavarna = Zastavarna2BindingSource.Current("DatumZastavyZastavarna").ToString
        e.Graphics.DrawString("Datum zástavy: ", tableFont, Brushes.Black, x7, y, myFormat5)
        e.Graphics.DrawString(" " & DatumZastaveZastavarna, TitleFont, Brushes.Black, x8 + 3, y, myFormat5)
        e.Graphics.DrawString("Telefon : ", tableFont, Brushes.Black, x4, y, myFormat5)
        e.Graphics.DrawString(" " & FyTelefon, TitleFont, Brushes.Black, x4 + 52, y, myFormat5)
        e.Graphics.DrawString("Splatnost : ", tableFont, Brushes.Black, x1, y, myFormat5)
        ' The due date is kept as short-date text so the Splatnost line in the amounts block shows
        ' the same value; the line below parses it back to a date and formats it again.
        DatSplatnostTextString = FormatDateTime(Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna"), DateFormat.ShortDate).ToString
        e.Graphics.DrawString(FormatDateTime(DatSplatnostTextString, DateFormat.ShortDate).ToString, _
                              TitleFont, Brushes.Black, x2 - 25, y, myFormat5)
        y = y + 22
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        ' Jumps back above the date row already drawn. Four client rows 25 apart start at
        ' Margins.Top + 72 and end at + 172, just above the date row at + 175.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 72
        ' ZakaznikAdresar is called before Jm, adr, cOP and OPV are drawn.
        ZakaznikAdresar()
        e.Graphics.DrawString("K L I E N T: ", tableFont, Brushes.Black, x1, y - 22)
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
        ' Reset to the first client row so the logo and the creditor block sit beside the client
        ' rows on the same lines.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 72
        Try
            Dim obrazek As System.Drawing.Image
            Dim soubor As String
            ' The logo path comes from the KOstatniNastaveni setting. If the setting cannot be
            ' read, or the file cannot be loaded or drawn, the exception is swallowed and the page
            ' prints without the logo; otherwise the image is scaled to 120 by 120 with its top at
            ' Margins.Top + 45.
            soubor = NastaveniBindingSource.Current("KOstatniNastaveni")
            obrazek = System.Drawing.Image.FromFile(soubor)
            ' Obrázek vykreslíme :
            e.Graphics.DrawImage(obrazek, x5 - 5, y - 27, 120, 120)
            ' Image.FromFile keeps the file open while the image lives, so disposing it releases
            ' the file.
            obrazek.Dispose()
        Catch ex As System.Exception

        End Try
        ' The creditor lines step by 19 from Margins.Top + 72 to + 167, where the double separator
        ' is drawn at + 167 and + 169.
        e.Graphics.DrawString("V Ě Ř I T E L: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        y = y + 19
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x7, y)
        y = y + 19
        e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)
        y = y + 19
        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x7, y)
        y = y + 19
        e.Graphics.DrawString("Číslo účtu:  " & FyUcet & "/" & FyKodBanky & " Banka: " & FyBanka, tableFont, Brushes.Black, x7, y)
        y = y + 19
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        ' Ends at Margins.Top + 194. With the +9 below, the item section starts at + 203, just
        ' under the separator drawn beneath the date row at + 197.
        y = y + 25
        ' Visits every row: the loop stops one row early and the call after it handles the last.
        ' With Count = 3, rows 0 and 1 are handled in the loop, MoveNext reaches row 2, the test 2
        ' + 1 < 3 fails, and the following databaze() handles row 2.
        NullPoradoveCisla()
        Zastavarna2BindingSource.MoveFirst()
        Do While Zastavarna2BindingSource.Position + 1 < Zastavarna2BindingSource.Count
            databaze()
            Zastavarna2BindingSource.MoveNext()

        Loop
        databaze()
        ' Returns to the first record, so the later Current reads of UctovalZastavrna and
        ' DnuZastavarna use the first row.
        Zastavarna2BindingSource.MoveFirst()
        Me.Invalidate()
        y = y + 9
        ' Selecting 1000 characters and reading SelectedText keeps at most the first 1000
        ' characters of the item text.
        txtBox.Text = PrZastPre
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText
Predmet:
        e.Graphics.DrawString("Předmět", TitleFont01, Brushes.Black, x1, y)
        ' w2 is the wrap width of the item value boxes; each box is 100 high and starts at x2 -
        ' 30.
        w2 = x9 + 20
        ' With no item text only the label is drawn, but the cursor still moves on by 17 at
        ' Pokracu.
        If PrZastPre = "" Then
            GoTo Pokracu
        End If

        Dim Format As New RectangleF(x2 - 30, y, w2, 100)
        e.Graphics.DrawString(": " & d, TitleFont03, Brushes.Black, Format)
        ' y grows with text length to make room for wrapped lines. For example, 300 characters
        ' adds 6 + 14 = 20, and with the 17 at Pokracu the next row is 37 lower; 120 characters or
        ' fewer gives only 17.
        If d.Length > 120 Then
            y = y + 6
            If d.Length > 240 Then
                y = y + 14
                If d.Length > 360 Then
                    y = y + 14
                    If d.Length > 480 Then
                        y = y + 14
                    End If
                End If
            End If
        End If
Pokracu:
        y = y + 17
        txtBox.Text = PrPrisPre
        txtBox.Select(0, 1000)
        a = txtBox.SelectedText

Prislusenstvi:
        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y)
        Dim Format0 As New RectangleF(x2 - 30, y, w2, 100)
        ' Accessories use the same length-based spacing, but the value is drawn even when empty,
        ' which leaves just ": ".
        e.Graphics.DrawString(": " & a, TitleFont01, Brushes.Black, Format0)
        If a.Length > 120 Then
            y = y + 6
            If a.Length > 240 Then
                y = y + 14
                If a.Length > 360 Then
                    y = y + 14
                    If a.Length > 480 Then
                        y = y + 14
                    End If
                End If
            End If
        End If

Pokracu1:

        y = y + 17
        txtBox.Text = PrSerCPre
        txtBox.Select(0, 1000)
        b = txtBox.SelectedText
SerCislo:
        e.Graphics.DrawString("Výrobní číslo", TitleFont01, Brushes.Black, x1, y)
        Dim Format1 As New RectangleF(x2 - 30, y, w2, 100)
        ' The serial number follows the same pattern as the accessories, including for empty text.
        e.Graphics.DrawString(": " & b, TitleFont01, Brushes.Black, Format1)
        If b.Length > 120 Then
            y = y + 6
            If b.Length > 240 Then
                y = y + 14
                If b.Length > 360 Then
                    y = y + 14
                    If b.Length > 480 Then
                        y = y + 14
                    End If
                End If
            End If
        End If

Pokracu2:
        y = y + 17
        txtBox.Text = PrPozn
        txtBox.Select(0, 1000)
        c = txtBox.SelectedText

Poznamka:
        e.Graphics.DrawString("Poznámky ", TitleFont01, Brushes.Black, x1, y)
        ' An empty note gets just the colon in the value column, and the cursor moves on without
        ' any extra spacing.
        If PrPozn = "" Then
            e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 30, y)
            GoTo Pokracu3
        End If
        Dim Format2 As New RectangleF(x2 - 30, y, w2, 100)
        e.Graphics.DrawString(": " & c, TitleFont01, Brushes.Black, Format2)
        If c.Length > 120 Then
            y = y + 6
            If c.Length > 240 Then
                y = y + 14
                If c.Length > 360 Then
                    y = y + 14
                    If c.Length > 480 Then
                        y = y + 14
                    End If
                End If
            End If
        End If
Pokracu3:
        Dim textSmlouvy As String = ""
        Dim ctecka As Object
        ' The reader comes from NahrejNastaveni_02. If it returns several rows the last smlouvaZ
        ' value is kept, and with no rows the text stays empty.
        ctecka = NahrejNastaveni_02()

        While ctecka.Read
            textSmlouvy = ctecka.Item("smlouvaZ").ToString

        End While
        ctecka.Close()
        ' The shared connection is closed once the contract text has been read.
        connection.Close()
        y = y + 26
        w2 = x10 + 50
        ' The contract text is cut to 6000 characters and wrapped in a box x10 + 50 wide and 500
        ' high, 26 below the notes row.
        Dim Format3 As New RectangleF(x1, y, w2, 500)
        txtBox.Text = textSmlouvy
        txtBox.Select(0, 6000)
        textSmlouvy = txtBox.SelectedText
        e.Graphics.DrawString(textSmlouvy, TitleFont01, Brushes.Black, Format3)
        Dim ii As Integer
        ii = y
        ' The cursor moves a fixed 420 below the top of the contract text whatever its length, and
        ' Line is set 77 below that top.
        y = y + 60
        Line = y + 17
        y = y + 360
        Dim ZastaveneZaZastavarna1 As Double
        Dim VracenoZastavarna3 As Double
        Dim dmnozstvi As String
        Dim PoplatekZastavarna2 As Double
        ' For each amount, DBNull or a non-positive value becomes 0. A positive value is formatted
        ' as currency text, which the assignment converts back to Double, and it is formatted
        ' again where it is drawn.
        If ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then
            ZastaveneZaZastavarna1 = 0
        Else
            If ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") <= 0 Then
                ZastaveneZaZastavarna1 = 0
            Else
                ZastaveneZaZastavarna1 = FormatCurrency(ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1"), -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

            End If
        End If
        If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") Is DBNull.Value Then
            PoplatekZastavarna2 = 0
        Else
            If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") <= 0 Then
                PoplatekZastavarna2 = 0
            Else
                PoplatekZastavarna2 = FormatCurrency(ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2"), -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

            End If
        End If
        If ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") Is DBNull.Value Then
            VracenoZastavarna3 = 0
        Else
            If ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") <= 0 Then
                VracenoZastavarna3 = 0
            Else
                VracenoZastavarna3 = FormatCurrency(ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3"), -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

            End If
        End If
        ' A missing or empty clerk name prints as empty.
        If Zastavarna2BindingSource.Current("UctovalZastavrna") Is DBNull.Value Then
            UctovalZastavarna = ""
        Else
            If Zastavarna2BindingSource.Current("UctovalZastavrna") = "" Then
                UctovalZastavarna = ""
            Else
                UctovalZastavarna = Zastavarna2BindingSource.Current("UctovalZastavrna")
            End If
        End If

        e.Graphics.DrawString("Doklad vystavil: ", tableFont, Brushes.Black, x1 + 20, y, myFormat6)
        e.Graphics.DrawString(UctovalZastavarna, tableFont, Brushes.Black, x1 + 120, y, myFormat6)


        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With


        y = y + 5
        e.Graphics.DrawString("Zápůjčka ve výši: ", tableFont, Brushes.Black, x9, y, myFormat3)
        e.Graphics.DrawString(FormatCurrency(ZastaveneZaZastavarna1, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), tableFont, Brushes.Black, x11, y, myFormat3)
        y = y + 18

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        ' The large Splatnost and Částka lines run on the left. With the separator at s, Splatnost
        ' is drawn at s and Částka at s + 30. The y - 25 step then puts Poplatek at s + 5 in the
        ' right column, and the next separator falls at s + 23.
        e.Graphics.DrawString("Splatnost: " & DatSplatnostTextString, TitleFont05, Brushes.Black, x1 + 10, y, myFormat6)
        y = y + 30
        e.Graphics.DrawString("Částka za vyplacení: " & FormatCurrency(VracenoZastavarna3, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), TitleFont05, Brushes.Black, x1 + 10, y, myFormat6)
        y = y - 25
        e.Graphics.DrawString("Poplatek: ", tableFont, Brushes.Black, x9, y, myFormat3)
        e.Graphics.DrawString(FormatCurrency(PoplatekZastavarna2, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), tableFont, Brushes.Black, x11, y, myFormat3)
        y = y + 18

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5
        ' A missing or non-positive day count prints blank.
        If Zastavarna2BindingSource.Current("DnuZastavarna") Is DBNull.Value Then
            dmnozstvi = ""
        Else
            If Zastavarna2BindingSource.Current("DnuZastavarna") <= 0 Then
                dmnozstvi = ""
            Else
                dmnozstvi = Zastavarna2BindingSource.Current("DnuZastavarna")
            End If
        End If
        e.Graphics.DrawString("Dnů zástavy: ", TitleFont02, Brushes.Black, x9, y, myFormat3)
        e.Graphics.DrawString(dmnozstvi & "   ", TitleFont, Brushes.Black, x11, y, myFormat3)


        ' The two signature lines are offset by 2 units. The left one runs from Left + 60 to 450
        ' short of the right margin, and the right one from Left + 420 to 80 short of it.
        y = y + 80
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 60, y, .PaperSize.Width - .Margins.Right - 450, y)
        End With
        y = y + 2
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 420, y, .PaperSize.Width - .Margins.Right - 80, y)
        End With
        y = y + 2
        e.Graphics.DrawString("Podpis K L I E N T A ", tableFont, Brushes.Black, x2, y)
        e.Graphics.DrawString("Podpis V Ě Ř I T E L E ", tableFont, Brushes.Black, x8, y)
        y = y + 20
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 10
        ' A blank section for ending or extending the agreement, with dotted fields and signatures
        ' to be filled in by hand.
        e.Graphics.DrawString("UKONČENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("PRODLOUŽENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", tableFont, Brushes.Black, x7, y)
        y = y + 40
        e.Graphics.DrawString("Částka za vyplacení:................................................... ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Poplatek zaplacen ve výši:........................................ ", tableFont, Brushes.Black, x7, y)
        y = y + 40
        e.Graphics.DrawString("Ztráta smlouvy:.........ANO........NE.............................. ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Prodloužit do:............................................................ ", tableFont, Brushes.Black, x7, y)
        y = y + 80
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 60, y, .PaperSize.Width - .Margins.Right - 450, y)
        End With


        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 420, y, .PaperSize.Width - .Margins.Right - 80, y)
        End With
        y = y + 5
        e.Graphics.DrawString("Podpis K L I E N T A ", tableFont, Brushes.Black, x2, y)
        e.Graphics.DrawString("Podpis V Ě Ř I T E L E ", tableFont, Brushes.Black, x8, y)
        myFont.Dispose() : myFormat1.Dispose() : myFormat2.Dispose() : myFormat3.Dispose()
        myFormat4.Dispose() : myFormat5.Dispose() : myFormat6.Dispose()
        tableFont.Dispose() : TitleFont.Dispose() : TitleFont01.Dispose() : TitleFont02.Dispose()
        TitleFont03.Dispose() : TitleFont04.Dispose() : TitleFont05.Dispose()
        ' Always a single page.
        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' Clears the item text fields to empty and the dPr values to zero before the per-row databaze
    ''' calls, so values from an earlier print do not carry into this one.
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
End Class
