' Draws a one-page pawn loan contract from the form's binding sources, the reader returned by
' NahrejNastaveni_02 and form-level fields. The drawing runs in this order: header, contract
' number, date row, client block, lender block (with or without a logo), a pass over every row of
' Zastavarna2BindingSource, the item texts, the contract terms, the totals, and the signature and
' extension fields. All vertical placement goes through the shared field y, and horizontal
' placement goes through the shared x1…x11 columns, so moving one section means checking the
' offsets of the sections drawn after it. The shared font fields are rebuilt on each call, and
' HasMorePages is always cleared, so every print job yields exactly one page.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text

Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Counts calls to this handler in the form-level pageNo. Since HasMorePages is set to
        ' False at the end, this runs once per print job.
        pageNo += 1

        'nastaveni fontů je nutné provést uvnitř procedury
        If tableFont IsNot Nothing Then tableFont.Dispose()
        ' Each font left over from an earlier print is disposed before being replaced. This way,
        ' repeated printing does not pile up undisposed GDI font objects in the shared fields.
        If TitleFont IsNot Nothing Then TitleFont.Dispose()
        If TitleFont01 IsNot Nothing Then TitleFont01.Dispose()
        If TitleFont02 IsNot Nothing Then TitleFont02.Dispose()
        If TitleFont03 IsNot Nothing Then TitleFont03.Dispose()
        If TitleFont05 IsNot Nothing Then TitleFont05.Dispose()
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        tableFont = New Font("Arial", 9)

        TitleFont = New Font("Arial", 9, FontStyle.Bold)
        TitleFont01 = New Font("Arial", 8)
        TitleFont02 = New Font("Arial", 10)
        TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
        TitleFont05 = New Font("Arial", 18, FontStyle.Bold)
        TitleFont04 = New Font("Arial", 10)

        Dim DatumSplatnosti As String
        Dim DatumSplatnosti1 As String

        Dim TitleFont6 As New Font("Arial", 10, FontStyle.Bold)
        Dim TitleFont7 As New Font("Arial", 14, FontStyle.Bold)

        Dim fmt As New StringFormat
        fmt.Alignment = StringAlignment.Far

        Dim RightAlign As New StringFormat
        RightAlign.Alignment = StringAlignment.Near

        Dim CenterAlign As New StringFormat
        CenterAlign.Alignment = StringAlignment.Far

        Dim LeftAlign As New StringFormat
        LeftAlign.Alignment = StringAlignment.Near

        Dim FarAlign As New StringFormat
        FarAlign.Alignment = StringAlignment.Near

        Dim BottomAlign As New StringFormat
        ' HlavickaFirmny is called before any text is drawn. The Fy… fields it precedes are used
        ' in the lender block further down.
        HlavickaFirmny()

        ' Every section resets y from the top margin, so sections are placed at fixed
        ' offsets and drawing order does not set vertical order. The date row at +195 is drawn
        ' before the client block at +72.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 20

        ' A DBNull setting becomes an empty string, so the heading still prints as " číslo :  "
        ' without a prefix.
        If NastaveniBindingSource.Current("dleZakona") Is DBNull.Value Then
            dleZakona = ""
        Else
            dleZakona = NastaveniBindingSource.Current("dleZakona")
        End If


        e.Graphics.DrawString(dleZakona & " číslo :  ", TitleFont02, Brushes.Black, x1, y, FarAlign)
        e.Graphics.DrawString(txSmlouvaZastavarny.Text, TitleFont05, Brushes.Black, x9, y - 7, FarAlign)

        y = y + 24
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        ' The date row sits at Margins.Top+195 (190 plus 5). Its rule lands 17 lower, at Top+212.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 190
        y = y + 5
        DatumSplatnosti = Zastavarna2BindingSource.Current("DatumZastavyZastavarna").ToString

        e.Graphics.DrawString("Datum zástavy: ", tableFont, Brushes.Black, x7 + 100, y, BottomAlign)
        e.Graphics.DrawString(" " & DatumSplatnosti, TitleFont, Brushes.Black, x8 + 107, y, BottomAlign)

        e.Graphics.DrawString("Telefon : ", tableFont, Brushes.Black, x4, y, BottomAlign)
        e.Graphics.DrawString(" " & FyTelefon, TitleFont, Brushes.Black, x4 + 52, y, BottomAlign)

        e.Graphics.DrawString("Splatnost : ", tableFont, Brushes.Black, x1, y, BottomAlign)
        ' DatumSplatnosti1 holds the due date as short-date text. It is reused for the large
        ' "Splatnost" line in the totals section, so it must stay set here.
        DatumSplatnosti1 = (FormatDateTime(Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna"), DateFormat.ShortDate)).ToString
        e.Graphics.DrawString(FormatDateTime(DatumSplatnosti1, DateFormat.ShortDate).ToString, TitleFont, Brushes.Black, x2 - 25, y, BottomAlign)

        y = y + 17
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        ' Resets y to Top+72 for the client block. Its caption is drawn 22 above, at Top+50, and
        ' the five rows step down 19 each.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 72

        ' ZakaznikAdresar is called just before Jm, adr2, adr, cOP and OPV are drawn.
        ZakaznikAdresar()
        e.Graphics.DrawString("K L I E N T (vydlužitel): ", tableFont, Brushes.Black, x1, y - 22)

        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)

        y = y + 19
        e.Graphics.DrawString("Město: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(adr2, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 19
        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(adr, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 19
        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 19
        e.Graphics.DrawString("OP vydal: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(OPV, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 19

        ' Resets y to the same Top+72 so the lender block starts level with the client block, in
        ' its own column further right.
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 72

        ' The setting is read as a file path. Convert.ToString turns DBNull into an empty string,
        ' which fails the File.Exists test and selects the no-logo layout.
        Dim cestaLoga As String = Convert.ToString(NastaveniBindingSource.Current("KOstatniNastaveni"))
        Dim DICK, ICPK As String

        DICK = ""
        ICPK = ""


        ' The literal text "Nothing" is treated like an empty value. The ", DIČ:" suffix is only
        ' added when a real value is present, and the IČP check works the same way.
        If FyDic = "Nothing" Or FyDic = "" Then
        Else
            DICK = ", DIČ: " & FyDic
        End If
        If FyICP = "Nothing" Or FyICP = "" Then
        Else
            ICPK = ", IČP: " & FyICP
        End If



        'grafika ****************************************
        If IO.File.Exists(cestaLoga) = False Then

            e.Graphics.DrawString("V Ě Ř I T E L (zapůjčitel): ", tableFont, Brushes.Black, x7, y - 22)
            e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x7, y)

            y = y + 19
            ' Both branches advance y by 114 in total (19×4+38 here, 19×6 below), so the rule
            ' under the block lands at Margins.Top+186 either way.
            If FyPobocka = "" Or FyPobocka = "Nothing" Then
                e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)
                y = y + 19
                e.Graphics.DrawString("IČO: " & FyIco & DICK, tableFont, Brushes.Black, x7, y)

                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
                y = y + 38
            Else
                e.Graphics.DrawString(FyPsc & " " & FyMesto & ", IČO: " & FyIco & DICK, tableFont, Brushes.Black, x7, y)
                y = y + 19
                e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x7, y)

                y = y + 19
                e.Graphics.DrawString(FyPSCP & " " & FyMestoP & ICPK, tableFont, Brushes.Black, x7, y)
                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
                y = y + 19
            End If


        Else
            ' The logo is scaled to 120×120 at x10-30. It is disposed right after drawing, which
            ' releases the file for the next print. When a logo is shown, the lender text moves to
            ' column x5+10.
            Dim newImage As Image = Image.FromFile(cestaLoga)

            e.Graphics.DrawImage(newImage, x10 - 30, y - 17, 120, 120)
            newImage.Dispose()

            e.Graphics.DrawString("V Ě Ř I T E L (zapůjčitel): ", tableFont, Brushes.Black, x5 + 10, y - 22)
            e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x5 + 10, y)
            y = y + 19
            e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x5 + 10, y)

            y = y + 19
            If FyPobocka = "" Or FyPobocka = "Nothing" Then
                e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x5 + 10, y)
                y = y + 19
                e.Graphics.DrawString("IČO: " & FyIco & DICK, tableFont, Brushes.Black, x5 + 10, y)

                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x5 + 10, y)
                y = y + 38
            Else
                e.Graphics.DrawString(FyPsc & " " & FyMesto & ", IČO: " & FyIco & DICK, tableFont, Brushes.Black, x5 + 10, y)
                y = y + 19
                e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x5 + 10, y)

                y = y + 19
                e.Graphics.DrawString(FyPSCP & " " & FyMestoP & ICPK, tableFont, Brushes.Black, x5 + 10, y)
                y = y + 19
                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x5 + 10, y)
                y = y + 19

            End If
        End If
        'grafika ****************************************

        With PrintDocument1.DefaultPageSettings
            ' Two silver rules, 2 units apart, close the header. With the 114 advance they sit at
            ' Top+186 and Top+188. The next 25 puts the item rows at Top+213.
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 25

        ' NullPoradoveCisla runs once before the row pass, ahead of the first databaze call.
        NullPoradoveCisla()
        'jednotlive databaze
        Zastavarna2BindingSource.MoveFirst()
        ' The loop calls databaze for every row except the last, and the call after the loop
        ' covers the last row. For Count = 3, positions 0 and 1 run inside the loop and position 2
        ' after it. With Count = 0 the condition fails at once, but databaze is still called once.
        Do While Zastavarna2BindingSource.Position + 1 < Zastavarna2BindingSource.Count
            databaze()
            Zastavarna2BindingSource.MoveNext()
        Loop
        'posledni polozka
        databaze()
        ' Returning to the first row matters: later reads of Current (UctovalZastavrna,
        ' DnuZastavarna) take their values from the first row.
        Zastavarna2BindingSource.MoveFirst()

        Me.Invalidate()

        y = y + 9
        ' Routing the text through txtBox and selecting 0..1000 caps the printed description at
        ' its first 1000 characters.
        txtBox.Text = PrZastPre
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText
        e.Graphics.DrawString("Předmět", TitleFont03, Brushes.Black, x1, y)
        ' w2 is set here as well, and not only inside the non-empty branch. The Příslušenství,
        ' Výrobní číslo and Poznámky rectangles reuse this width even when PrZastPre is empty.
        w2 = x9 + 20

        If PrZastPre = "" Then
        Else
            w2 = x9 + 20
            ' Each text rectangle is 100 units high, so wrapped text beyond that height is
            ' clipped, not pushed down.
            Dim rect As New RectangleF(x2 - 30, y, w2, 100) ' treba kvuli placu 50
            e.Graphics.DrawString(": " & d, TitleFont03, Brushes.Black, rect)

            ' Extra spacing grows in steps of about 120 characters. For example, 130 characters
            ' add 6, 250 add 20, 370 add 34 and 490 or more add 48. The following +17 is added on
            ' top.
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
        End If

        y = y + 17
        txtBox.Text = PrPrisPre
        txtBox.Select(0, 1000)
        ' Module1.a receives the first 1000 characters of PrPrisPre. It is held in that shared
        ' field, not in a local.
        Module1.a = txtBox.SelectedText
        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y)
        Dim rect2 As New RectangleF(x2 - 30, y, w2, 100) ' treba kvuli placu 50
        e.Graphics.DrawString(": " & Module1.a, TitleFont01, Brushes.Black, rect2)

        If Module1.a.Length > 120 Then
            y = y + 6
            If Module1.a.Length > 240 Then
                y = y + 14
                If Module1.a.Length > 360 Then
                    y = y + 14
                    If Module1.a.Length > 480 Then
                        y = y + 14
                    End If
                End If
            End If
        End If

        y = y + 17
        txtBox.Text = PrSerCPre
        txtBox.Select(0, 1000)
        b = txtBox.SelectedText
        e.Graphics.DrawString("Výrobní číslo", TitleFont01, Brushes.Black, x1, y)
        Dim rect3 As New RectangleF(x2 - 30, y, w2, 100) ' treba kvuli placu 50
        e.Graphics.DrawString(": " & b, TitleFont01, Brushes.Black, rect3)

        ' This uses the same stepped spacing as the description. For example, a 300-character
        ' serial text adds 6+14 = 20 before the next row.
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

        y = y + 17
        txtBox.Text = PrPozn
        txtBox.Select(0, 1000)
        c = txtBox.SelectedText
        e.Graphics.DrawString("Poznámky ", TitleFont01, Brushes.Black, x1, y)

        ' With no note, only the colon is printed and no spacing is added. The text-length steps
        ' apply only to the non-empty branch.
        If PrPozn = "" Then
            e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 30, y)
        Else
            Dim rect4 As New RectangleF(x2 - 30, y, w2, 100) ' treba kvuli placu 50
            e.Graphics.DrawString(": " & c, TitleFont01, Brushes.Black, rect4)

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

        End If

        Dim ctecka As Object

        Dim Encode As System.Text.Encoding = System.Text.Encoding.Default
        Dim SmlouvaZ As String = ""

        ' Only the last row read survives in SmlouvaZ. If the reader returns no rows, the terms
        ' block prints as an empty string. The reader is closed before connection.
        ctecka = NahrejNastaveni_02()
        Do While ctecka.Read()
            SmlouvaZ = ctecka.Item("smlouvaZ").ToString
        Loop
        ctecka.Close()
        connection.Close()

        y = y + 26
        w2 = x10 + 50
        Dim rect5 As New RectangleF(x1, y, w2, 500)
        txtBox.Text = SmlouvaZ
        ' The terms text is capped at 6000 characters. It is drawn into a rectangle x10+50 wide
        ' and 500 high, starting 26 below the notes.
        txtBox.Select(0, 6000)
        SmlouvaZ = txtBox.SelectedText
        e.Graphics.DrawString(SmlouvaZ, TitleFont01, Brushes.Black, rect5)
        Dim xa As Integer = y

        y = y + 60
        Line = y + 17

        ' Together with the +60 above, the totals start a fixed 420 below the top of the terms
        ' text, whatever the length of that text.
        y = y + 360


        Dim UctovalZastavrna As String

        Dim VypujcOriginal As Double
        Dim PoplatekZastavarna As Double
        ' Each total reads ZastavarnaSoucetBindingSource.Current. DBNull and values at or below
        ' zero both become 0. Other values pass through FormatCurrency and are converted back into
        ' the Double.
        If ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then
            VypujcOriginal = 0
        ElseIf ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") <= 0 Then
            VypujcOriginal = 0
        Else
            VypujcOriginal = FormatCurrency(ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1"), -1)
        End If

        If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") Is DBNull.Value Then
            PoplatekZastavarna = 0
        ElseIf ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") <= 0 Then
            PoplatekZastavarna = 0
        Else
            PoplatekZastavarna = FormatCurrency(ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2"), -1)
        End If

        Dim Vyplaceno As Double
        If ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") Is DBNull.Value Then
            Vyplaceno = 0
        ElseIf ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") <= 0 Then
            Vyplaceno = 0
        Else
            Vyplaceno = FormatCurrency(ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3"), -1)
        End If


        ' This reads the first row, because the row pass ended with MoveFirst. Both DBNull and ""
        ' yield an empty issuer name.
        If Zastavarna2BindingSource.Current("UctovalZastavrna") Is DBNull.Value Then
            UctovalZastavrna = ""
        ElseIf Zastavarna2BindingSource.Current("UctovalZastavrna") = "" Then
            UctovalZastavrna = ""
        Else
            UctovalZastavrna = Zastavarna2BindingSource.Current("UctovalZastavrna")
        End If


        e.Graphics.DrawString("Doklad vystavil: ", tableFont, Brushes.Black, x1 + 20, y, BottomAlign)
        e.Graphics.DrawString(UctovalZastavrna, tableFont, Brushes.Black, x1 + 120, y, BottomAlign)

        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5

        ' fmt uses Far alignment, so labels end at x9 and amounts end at x11. This right-aligns
        ' each label–value pair.
        e.Graphics.DrawString("Půjčka ve výši: ", tableFont, Brushes.Black, x9, y, fmt)
        e.Graphics.DrawString(FormatCurrency(VypujcOriginal, -1), tableFont, Brushes.Black, x11, y, fmt)

        y = y + 18
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        ' The large due-date text is drawn at the rule's y in the left column. It sits beside the
        ' right-hand amount rows rather than under them.
        e.Graphics.DrawString("Splatnost: " & DatumSplatnosti1, TitleFont05, Brushes.Black, x1 + 10, y, BottomAlign)

        y = y + 30
        e.Graphics.DrawString("Částka za vyplacení: " & FormatCurrency(Vyplaceno, -1), TitleFont05, Brushes.Black, x1 + 10, y, BottomAlign)

        ' Steps back 25 from the +30 so the fee row sits 5 below the rule above it. This matches
        ' the +5 gap used under the first rule.
        y = y - 25
        e.Graphics.DrawString("Poplatek: ", tableFont, Brushes.Black, x9, y, fmt)
        e.Graphics.DrawString(FormatCurrency(PoplatekZastavarna, -1), tableFont, Brushes.Black, x11, y, fmt)

        y = y + 18
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5

        Dim DnuZastavy As String

        ' Zero, negative or DBNull day counts print as blank. Any other value is converted to text
        ' for the right-aligned cell.
        If Zastavarna2BindingSource.Current("DnuZastavarna") Is DBNull.Value Then
            DnuZastavy = ""
        ElseIf Zastavarna2BindingSource.Current("DnuZastavarna") <= 0 Then
            DnuZastavy = ""
        Else
            DnuZastavy = Zastavarna2BindingSource.Current("DnuZastavarna")
        End If

        e.Graphics.DrawString("Dnů zástavy: ", TitleFont02, Brushes.Black, x9, y, fmt)
        e.Graphics.DrawString(DnuZastavy & "   ", TitleFont, Brushes.Black, x11, y, fmt)


        ' Leaves 80 units of blank space for handwritten signatures. The client's line is on the
        ' left and the lender's line is on the right, 2 units lower.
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

        y = y + 25
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument1.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        ' The dotted entries are blanks for filling in by hand when the contract is extended or
        ' ended. Each row is 30 below the previous one.
        y = y + 10
        e.Graphics.DrawString("PRODLOUŽENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("UKONČENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", tableFont, Brushes.Black, x7, y)

        y = y + 30
        e.Graphics.DrawString("Částka za vyplacení:................................................... ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Poplatek zaplacen ve výši:........................................ ", tableFont, Brushes.Black, x7, y)


        y = y + 30
        e.Graphics.DrawString("Ztráta smlouvy:.........ANO........NE.............................. ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Prodloužit do:............................................................ ", tableFont, Brushes.Black, x7, y)

        ' A second pair of signature lines sits at the same y, 80 below the blanks. Their captions
        ' follow 5 lower.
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


        TitleFont6.Dispose()
        TitleFont7.Dispose()
        ' Clearing HasMorePages ends the job after this page, so any drawing past the paper's
        ' bottom edge is simply cut off.
        e.HasMorePages = False

    End Sub

End Class
