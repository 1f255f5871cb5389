' Prints a cash voucher for the form's cash movement. The sign of PohybNaPokladne chooses an
' expense or a receipt heading, and its unsigned value becomes ZauctovanaCastka. The PrintPage
' handler draws two identical copies of the voucher one under the other on a single page. A shared
' vertical cursor y moves down after every row, with client details in the x1 column and company
' details in the x7 column. The printed total CastakaSmlovy is worked out once from three
' checkboxes and ZtrataSmluvy, and castkaSlovy runs for each copy to supply the amount in words.
' Fonts, the x1–x11 columns, the client and company fields and the voucher and contract numbers
' are all form-level state that the drawing reads as it finds it.
Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler always ends with HasMorePages = False, so each print job produces exactly one
    ''' page holding both copies. All positions come from the DefaultPageSettings margins and paper
    ''' width plus the x1–x11 columns.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ZauctovanaCastka = PohybNaPokladne * -1

        ' pageNo is form-level and grows by one on every call. y is reset right after
        ' HlavickaFirmny, so any cursor position that call leaves behind is discarded. The voucher
        ' title always starts 40 below the top margin.
        pageNo = pageNo + 1
        HlavickaFirmny()
        y = 0
        y = PrintDocument2.DefaultPageSettings.Margins.Top + 40

        Dim drawFormat As New StringFormat
        drawFormat.Alignment = StringAlignment.Near

        ' A negative movement means money is paid out, so the voucher gets the expense heading and
        ' the sign is flipped. ZauctovanaCastka is therefore never negative: -300 gives 300, and
        ' 450 stays 450. Zero falls into the receipt branch.
        If PohybNaPokladne < 0 Then
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)
            ZauctovanaCastka = PohybNaPokladne * -1
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)
            ZauctovanaCastka = PohybNaPokladne
        End If

        y = y + 15

        Dim drawFormatBarevnyUsek As New StringFormat
        ' The title underline runs from the left margin plus x6 + 21 to 20 short of the paper
        ' width minus the right margin.
        e.Graphics.DrawLine(Pens.Silver, (PrintDocument2.DefaultPageSettings.Margins.Left + x6 + 21), y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        ' The 30-unit step leaves room for the KLIENT and VĚŘITEL captions. They are drawn 22
        ' above the new y, so they sit above the first detail row.
        y = y + 30
        e.Graphics.DrawString("K L I E N T: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString("V Ě Ř I T E L: ", tableFont, Brushes.Black, x7, y - 22)

        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        ' Client values sit 65 to the right of x1 so they line up after their captions, and
        ' company values share the x7 column. Each detail row then advances y by 25.
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)
        y = y + 25

        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(adr, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y) 'radek pod adresa
        y = y + 25

        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, x1, y)


        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x7, y) 'radek pod adresa
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25
        e.Graphics.DrawString("OP vydal: ", tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString("Číslo účtu:  " & FyUcet & "/" & FyKodBanky & " Banka: " & FyBanka, tableFont, Brushes.Black, x7, y) 'radek pod adresa
        e.Graphics.DrawString(OPV, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25

        ' Two silver rules 2 units apart close the party block before the date row.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 2
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 15
        e.Graphics.DrawString("Datum : ", tableFont, Brushes.Black, x7, y, drawFormatBarevnyUsek)
        ' Now is turned into text by implicit conversion, so the date and time format follows the
        ' current culture.
        e.Graphics.DrawString(Now, TitleFont, Brushes.Black, x8 + 3, y, drawFormatBarevnyUsek)

        y = y + 20
        Dim drawFormatRight As New StringFormat
        drawFormatRight.Alignment = StringAlignment.Far

        ' TitleFont04 is a shared Font. Disposing the previous instance before each replacement
        ' keeps repeated prints from leaving old font objects undisposed.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        Dim drawFormatRegion As New StringFormat
        drawFormatRegion.Alignment = StringAlignment.Near
        Dim drawFormatRegionRight As New StringFormat
        drawFormatRegionRight.Alignment = StringAlignment.Far

        Dim drawFormatRegion2 As New StringFormat
        drawFormatRegion2.Alignment = StringAlignment.Near

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)


        ' The total follows the same conditions that later choose the amount rows. Expenses never
        ' add the loss fee. If ChProdlouzeni is checked, the fee is added only when
        ' chPoplatekZaplacen and chZtrataSmlouvy are both checked. Otherwise chZtrataSmlouvy alone
        ' decides. Example: a movement of 500, all three boxes checked and ZtrataSmluvy 50 give
        ' 550. The same boxes with chPoplatekZaplacen unchecked give 500.
        If PohybNaPokladne < 0 Then
            CastakaSmlovy = ZauctovanaCastka
        ElseIf ChProdlouzeni.Checked = True Then
            If chPoplatekZaplacen.Checked = True Then
                If chZtrataSmlouvy.Checked = True Then
                    CastakaSmlovy = ZauctovanaCastka + ZtrataSmluvy
                Else
                    CastakaSmlovy = ZauctovanaCastka
                End If
            Else
                CastakaSmlovy = ZauctovanaCastka
            End If
        Else
            If chZtrataSmlouvy.Checked = True Then
                CastakaSmlovy = ZauctovanaCastka + ZtrataSmluvy
            Else
                CastakaSmlovy = ZauctovanaCastka
            End If
        End If

        ' slovy is emptied before castkaSlovy runs with cisloCastky taken from CastakaSmlovy. The
        ' line printed next uses slovy right after that call.
        slovy = ""
        cisloCastky = CastakaSmlovy.ToString
        castkaSlovy()


        y = y + 30
        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)
        ' koruny is appended directly after the words, so the amount in words and that text print
        ' as one string after the colon.
        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)
        y = y + 17

        e.Graphics.DrawString("Účel platby", TitleFont01, Brushes.Black, x1, y, drawFormat)
        e.Graphics.DrawString("     :", TitleFont01, Brushes.Black, x1 + 80, y, drawFormat)
        ' The purpose row has its caption at x1, a colon at x1 + 80 and the contract number text
        ' from x1 + 100.
        e.Graphics.DrawString("Smlouva o výpůjčce číslo  " & CisloSmlouvyPokladna, TitleFont01, Brushes.Black, x1 + 100, y, drawFormat)

        ' The amounts block starts 50 below the purpose row. The rule drawn here at y marks its
        ' position, and the rows below are placed relative to it.
        y = y + 50
        Dim OdRadku As Integer
        Dim CisloRadku As Integer
        OdRadku = y
        CisloRadku = y

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
        Dim RadekSplatka As Integer
        RadekSplatka = y + 50

        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        ' y drops 35 below the rule, and each branch then steps back up. With the rule at Y, a
        ' single total row lands at Y + 5 (35 - 30). A three-row breakdown lands at Y - 18, Y + 2
        ' and Y + 22 (35 - 53, then +20 twice), straddling the rule.
        y = y + 35

        ' These branches mirror the CastakaSmlovy decision above, so the breakdown appears exactly
        ' when the total includes ZtrataSmluvy. If one set of conditions changes without the
        ' other, the printed total would not match its parts. drawFormatRegionRight right-aligns
        ' each string at its x, so labels end at x9 and amounts end at x11. FormatCurrency uses
        ' the current culture's currency format.
        If PohybNaPokladne < 0 Then
            y = y - 30
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
        ElseIf ChProdlouzeni.Checked = True Then
            If chPoplatekZaplacen.Checked = True Then
                If chZtrataSmlouvy.Checked = True Then

                    ' The breakdown shows the contract amount, the ZtrataSmluvy fee and their sum
                    ' CastakaSmlovy, spaced 20 apart.
                    y = y - 53
                    e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                    y = y + 20
                    e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                    y = y + 20
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(CastakaSmlovy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                Else
                    ' Only one row is printed here, and it shows ZauctovanaCastka, which equals
                    ' CastakaSmlovy in this branch.
                    y = y - 30
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
                End If
            Else
                y = y - 30
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
            End If
        Else
            If chZtrataSmlouvy.Checked = True Then
                y = y - 53
                e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                y = y + 20
                e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                y = y + 20
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(CastakaSmlovy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
            Else
                y = y - 30
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
            End If
        End If


        ' y continues from the last amount row, so the signature rule sits 100 below it. In the
        ' three-row case that row is 17 lower than in the single-row case. The signature line and
        ' the whole second copy therefore shift down by the same 17.
        y = y + 100
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 5
        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x2, y)
        ' 140 units of blank space are left for the signature before the second copy begins.
        y = y + 140

        ' The second copy repeats the first copy's layout from the heading down, using values
        ' already computed. ZauctovanaCastka and CastakaSmlovy are not recalculated, so both
        ' copies show the same amounts.
        If PohybNaPokladne < 0 Then
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)
        End If

        y = y + 15
        e.Graphics.DrawLine(Pens.Silver, (PrintDocument2.DefaultPageSettings.Margins.Left + x6 + 21), y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 30
        e.Graphics.DrawString("K L I E N T: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("V Ě Ř I T E L: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)
        y = y + 25

        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(adr, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y) 'radek pod adresa
        y = y + 25

        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, x1, y)


        e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x7, y) 'radek pod adresa
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25
        e.Graphics.DrawString("OP vydal: ", tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString("Číslo účtu:  " & FyUcet & "/" & FyKodBanky & " Banka: " & FyBanka, tableFont, Brushes.Black, x7, y) 'radek pod adresa
        e.Graphics.DrawString(OPV, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25

        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 2
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 15
        e.Graphics.DrawString("Datum : ", tableFont, Brushes.Black, x7, y, drawFormatBarevnyUsek)
        e.Graphics.DrawString(Now, TitleFont, Brushes.Black, x8 + 3, y, drawFormatBarevnyUsek)

        y = y + 20
        ' castkaSlovy runs again from the same CastakaSmlovy, so the amount in words matches the
        ' first copy.
        slovy = ""
        cisloCastky = CastakaSmlovy.ToString
        castkaSlovy()

        y = y + 30
        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)
        y = y + 17

        e.Graphics.DrawString("Účel platby", TitleFont01, Brushes.Black, x1, y, drawFormat)
        e.Graphics.DrawString("     :", TitleFont01, Brushes.Black, x1 + 80, y, drawFormat)
        e.Graphics.DrawString("Smlouva o výpůjčce číslo  " & CisloSmlouvyPokladna, TitleFont01, Brushes.Black, x1 + 100, y, drawFormat)


        ' The 50-unit gap, the rule at x7 + 30 and the 35-unit drop reproduce the first copy's
        ' amounts geometry, so the row offsets described there apply here too.
        y = y + 50

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
        RadekSplatka = y + 50

        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 35
        ' These are the same amount branches as in the first copy. When either set is changed,
        ' keep them and the CastakaSmlovy decision in step.
        If PohybNaPokladne < 0 Then
            y = y - 30
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight) 'odsazeni celkem cena
        ElseIf ChProdlouzeni.Checked = True Then
            If chPoplatekZaplacen.Checked = True Then
                If chZtrataSmlouvy.Checked = True Then

                    y = y - 53
                    e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                    y = y + 20
                    e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                    y = y + 20
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(CastakaSmlovy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                Else
                    y = y - 30
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
                End If
            Else
                y = y - 30
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
            End If
        Else
            If chZtrataSmlouvy.Checked = True Then
                y = y - 53
                e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                y = y + 20
                e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)

                y = y + 20
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(CastakaSmlovy, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
            Else
                y = y - 30
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRegionRight)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka, , , , ), tableFont, Brushes.Black, x11, y, drawFormatRegionRight)
            End If

        End If

        ' As in the first copy, the closing rule's position depends on which amount branch ran
        ' last.
        y = y + 100
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 5
        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x2, y)


        ' Both copies fit on one page, so printing stops after this call.
        e.HasMorePages = False

    End Sub
End Class
