Imports System.Math
Imports System.Data.SqlServerCe
Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the same voucher twice on one page, one copy below the other. Both copies read the
    ''' same fields and checkbox states, so any change to one copy has to be repeated in the other.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' Both branches of the sign test further down assign ZauctovanaCastka again before
        ' anything draws or adds it, so the value set here is replaced on every page.
        ZauctovanaCastka = PohybNaPokladne * -1
        ' pageNo grows on every call, so each print job adds one to it.
        pageNo = pageNo + 1
        ' HlavickaFirmny runs on every page before the first DrawString, ahead of every read of
        ' the Fy fields below.
        HlavickaFirmny()
        ' y is not declared in this handler, so it keeps its value between calls; resetting it
        ' here makes each page start from the top rather than below the previous print's last row.
        y = 0
        ' The title row starts 40 below the top margin; with the default one-inch margin of 100
        ' hundredths, y becomes 140.
        y = PrintDocument2.DefaultPageSettings.Margins.Top + 40
        Dim drawFormat As New StringFormat
        ' drawFormat aligns text to its starting x, so titles and purpose lines grow rightward
        ' from the given point.
        drawFormat.Alignment = StringAlignment.Near


        ' A negative PohybNaPokladne prints a payout voucher, anything else a receipt. In both
        ' cases ZauctovanaCastka ends up non-negative, e.g. -1500 becomes 1500, so amounts and
        ' words never carry a minus sign.
        If PohybNaPokladne < 0 Then
            ' The & operator turns CisloPDPokladna into text, so a numeric voucher number prints
            ' as its digits after the colon.
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)
            ZauctovanaCastka = PohybNaPokladne * -1
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)
            ' Zero also takes this branch, so a zero movement prints a receipt title with zero
            ' amounts.
            ZauctovanaCastka = PohybNaPokladne
        End If

        y = y + 15
        Dim center As New StringFormat
        ' The underline starts x6 + 21 past the left margin and ends 20 short of the right margin;
        ' on a page 827 wide with a right margin of 100 it ends at 707.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + x6 + 21, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 30
        ' Section captions are drawn 22 above the current y, so they sit over the first data row
        ' that shares it; with the default margins y is 185 here and the captions land at 163.
        e.Graphics.DrawString("K L I E N T: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)

        ' The creditor column at x7 carries the firm's data on the same rows as the customer data,
        ' sharing each y step of 25.
        e.Graphics.DrawString("V Ě Ř I T E L: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)

        ' Customer labels are drawn at x1 and their values at x1 + 65, the same offset on each of
        ' the four customer rows.
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)
        y = y + 25

        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(adr, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25

        ' The firm's postcode and town take a row of their own; the customer column draws nothing
        ' at this y.
        e.Graphics.DrawString(FyPsc + " " + FyMesto, tableFont, Brushes.Black, x7, y)
        y = y + 25

        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("IČO : " + FyIco + "  DIČ : " + FyDic, tableFont, Brushes.Black, x7, y)
        ' cOP and OPV fill the values beside "č.OP: " and "OP vydal: ", drawn like Jm and adr.
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25

        e.Graphics.DrawString("OP vydal: ", tableFont, Brushes.Black, x1, y)
        ' The account is printed as number, slash and bank code, e.g. 123456 and 0100 give
        ' "123456/0100", followed by the bank name.
        e.Graphics.DrawString("Číslo účtu:  " & FyUcet & "/" & FyKodBanky & " Banka: " & FyBanka, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(OPV, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        ' Two silver rules 2 apart form a double line closing the header block, each inset 20 from
        ' both margins.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 2
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 15

        ' center is a StringFormat left at its defaults, so "Datum : " and the timestamp are
        ' placed from their x like the other left-aligned text.
        e.Graphics.DrawString("Datum : ", tableFont, Brushes.Black, x7, y, center)
        ' Now is read at the moment of printing, so a reprint shows the reprint time rather than
        ' the time of the payment. The value is turned into text with the current culture.
        e.Graphics.DrawString(Now, TitleFont, Brushes.Black, x8 + 3, y, center)
        y = y + 20

        ' Each time TitleFont04 is replaced, the old Font is disposed first, so repeated pages do
        ' not leave earlier Font objects holding their handles.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)
        Dim drawFormatRight04 As New StringFormat
        ' Far alignment makes x the right edge of the text, so labels end at x9 and amounts end at
        ' x11 and line up whatever their width.
        drawFormatRight04.Alignment = StringAlignment.Far

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        ' The total keeps the sign rule from above. A payout never adds the lost-contract fee.
        ' With ChProdlouzeni checked, the fee is added only when chPoplatekZaplacen and
        ' chZtrataSmlouvy are both checked. Without it, chZtrataSmlouvy alone decides. Example:
        ' 2000 received plus a 200 fee gives CastakaSmlovy = 2200.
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
                ' For example, with ChProdlouzeni and chZtrataSmlouvy checked but
                ' chPoplatekZaplacen not, 2000 received gives CastakaSmlovy = 2000 and no fee row
                ' is drawn below.
                CastakaSmlovy = ZauctovanaCastka
            End If
        Else
            If chZtrataSmlouvy.Checked = True Then
                CastakaSmlovy = ZauctovanaCastka + ZtrataSmluvy
            Else
                CastakaSmlovy = ZauctovanaCastka
            End If
        End If

        slovy = ""
        ' The words are built from CastakaSmlovy, the total including any fee, not from the booked
        ' amount alone.
        cisloCastky = CastakaSmlovy.ToString
        ' castkaSlovy takes no arguments, so cisloCastky must be set before the call; slovy is
        ' read only after it returns.
        castkaSlovy()
        ' Together with the 20 step after the date, the words row sits 50 below the date row.
        y = y + 30
        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)
        ' The words start at x2 - 5 on the same row as the label at x1, with koruny appended
        ' directly after slovy.
        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)
        y = y + 17
        e.Graphics.DrawString("Účel platby", TitleFont01, Brushes.Black, x1, y, drawFormat)
        e.Graphics.DrawString("     :", TitleFont01, Brushes.Black, x1 + 80, y, drawFormat)

        ' The purpose line names the contract through CisloSmlouvyPokladna; the colon before it is
        ' drawn separately at x1 + 80.
        e.Graphics.DrawString("Smlouva o výpůjčce číslo  " & CisloSmlouvyPokladna, TitleFont01, Brushes.Black, x1 + 100, y, drawFormat)

        y = y + 50
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)

        ' This short rule starts x7 + 30 past the left margin and marks the top of the amount rows
        ' drawn below.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 35

        ' This branch tree must stay in step with the one that computes CastakaSmlovy, so the
        ' printed breakdown matches the amount in words. Measured from the line drawn just above,
        ' a single total row sits 5 below it. The three-row breakdown sits at 18 above, 2 below
        ' and 22 below, because y is shifted by 35 - 53 and then by 20 twice.
        If PohybNaPokladne < 0 Then
            y = y - 30
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            ' FormatCurrency follows the current culture's currency format, while the words come
            ' from castkaSlovy together with koruny.
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
        ElseIf ChProdlouzeni.Checked Then
            If chPoplatekZaplacen.Checked Then
                If chZtrataSmlouvy.Checked Then
                    y = y - 53
                    e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                    y = y + 20
                    e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                    y = y + 20
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    ' The total here prints CastakaSmlovy, which in this case is ZauctovanaCastka
                    ' plus ZtrataSmluvy, e.g. 1500 + 300 = 1800, while the row above shows the fee
                    ' alone.
                    e.Graphics.DrawString(FormatCurrency(CastakaSmlovy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                Else
                    y = y - 30
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                End If
            Else
                y = y - 30
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
            End If
        ElseIf chZtrataSmlouvy.Checked = True Then
            y = y - 53
            e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
            y = y + 20
            e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
            y = y + 20
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(CastakaSmlovy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
        Else
            y = y - 30
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
        End If

        ' The signature line follows the amount rows. It ends up 17 lower after the three-row
        ' breakdown than after a single total row.
        y = y + 100

        ' The signature rule runs between the margins, inset 20 on each side like the double rule
        ' in the header.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 5
        ' The caption sits 5 below that rule, at x2.
        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x2, y)
        ' This gap moves y down to where the second copy starts on the same page.
        y = y + 140



        ' The second copy repeats only the title choice; ZauctovanaCastka and CastakaSmlovy keep
        ' the values set for the first copy, since nothing below assigns them.
        If PohybNaPokladne < 0 Then
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x2 - 30, y, drawFormat)

        End If
        y = y + 15
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + x6 + 21, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)

        ' From here the customer and firm rows repeat the first copy's offsets, 30 below the title
        ' rule and then steps of 25.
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

        e.Graphics.DrawString(FyPsc + " " + FyMesto, tableFont, Brushes.Black, x7, y)
        y = y + 25

        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("IČO : " + FyIco + "  DIČ : " + FyDic, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25

        e.Graphics.DrawString("OP vydal: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Číslo účtu:  " & FyUcet & "/" & FyKodBanky & " Banka: " & FyBanka, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(OPV, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        ' Same double rule as in the first copy, closing the second copy's header block.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 2
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 15

        e.Graphics.DrawString("Datum : ", tableFont, Brushes.Black, x7, y, center)
        e.Graphics.DrawString(Now, TitleFont, Brushes.Black, x8 + 3, y, center)
        y = y + 20

        ' Runs the conversion again on the unchanged CastakaSmlovy, so the second copy shows the
        ' same words as the first.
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


        ' TitleFont04 is disposed and rebuilt again here, so the font left in the field after
        ' printing is bold Arial 10.
        y = y + 50
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 35

        ' Same layout and conditions as the first copy. Both copies have to be edited together.
        If PohybNaPokladne < 0 Then
            ' Both copies read the Checked states at print time, so changing a checkbox before a
            ' reprint changes both copies alike.
            y = y - 30
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
        ElseIf ChProdlouzeni.Checked Then
            If chPoplatekZaplacen.Checked Then
                If chZtrataSmlouvy.Checked Then
                    y = y - 53
                    e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                    y = y + 20
                    e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                    y = y + 20
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    e.Graphics.DrawString(FormatCurrency(CastakaSmlovy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                Else
                    y = y - 30
                    e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                    e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
                End If
            Else
                y = y - 30
                e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
                e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
            End If
        ElseIf chZtrataSmlouvy.Checked Then
            y = y - 53
            e.Graphics.DrawString("Částka za smlouvu: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
            y = y + 20
            e.Graphics.DrawString("Ztráta smlouvy: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(ZtrataSmluvy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
            y = y + 20
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(CastakaSmlovy), tableFont, Brushes.Black, x11, y, drawFormatRight04)
        Else
            y = y - 30
            e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, drawFormatRight04)
            e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, drawFormatRight04)
        End If

        ' The second copy's signature rule sits 100 below its amount rows, the same gap as in the
        ' first copy.
        y = y + 100

        e.Graphics.DrawLine(Pens.Silver, PrintDocument2.DefaultPageSettings.Margins.Left + 20, y, PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 5
        ' This is the last thing drawn; the second copy ends here on the same page as the first.
        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x2, y)

        ' konec tisku , pokud je false
        e.HasMorePages = False
    End Sub

End Class
