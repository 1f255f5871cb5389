' Prints a cash voucher for a commission contract on one page, twice: an upper original and, 120
' units lower, a copy with the same blocks. The PrintPage handler draws top to bottom with the
' shared cursor y, and each block moves it by fixed steps, so changing any step shifts everything
' below it, in both copies. The sign of PohybNaPokladne chooses the voucher title and gives the
' printed amount. The company header comes from the Fy-prefixed fields, the PKP, FIK and BKP codes
' from eet_class, and the amount in words from castkaSlovy after slovy and cisloCastky are
' prepared. The handler ends by setting HasMorePages to False, so each print job is one page.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports GardeLor.DataSetTableAdapters

Partial Public Class Komise
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Draws both copies in a single pass. The layout depends on form-level fields (x1, x2, x7, x8,
    ''' x9, x11, the fonts, the Fy fields, eet_class), which must hold the voucher's data before
    ''' printing starts.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage


        ' pageNo is never reset here, so it grows by one for each print job run against this form.
        pageNo = pageNo + 1


        ' Called before y is set and before anything is drawn.
        Call HlavickaFirmny()


        y = 0

        ' The top of the first copy is taken from the top margin plus 40. For example, a top
        ' margin of 100 gives y = 140.
        y = PrintDocument2.DefaultPageSettings.Margins.Top + 40

        Dim Format1 As New Drawing.StringFormat
        Format1.Alignment = StringAlignment.Near

        ' A negative movement gives an expense voucher and is negated so the printed amount is
        ' never negative. For example, -250 prints an expense voucher for 250, and 0 prints an
        ' income voucher for 0.
        If PohybNaPokladne < 0 Then

            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont, Brushes.Black, x1, y, Format1)

            ZauctovanaCastka = PohybNaPokladne * -1

        Else

            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont, Brushes.Black, x1, y, Format1)

            ZauctovanaCastka = PohybNaPokladne

        End If

        y = y + 19


        Dim Format2 As New Drawing.StringFormat

        With PrintDocument2.DefaultPageSettings
            ' Rules run from 20 units inside the left margin to 20 units inside the right margin.
            ' For example, paper width 827 with margins of 100 draws from 120 to 707.
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        y = y + 30


        ' The code block at x1 shares its rows with the creditor header at x7. With no FIK, the
        ' PKP is wrapped in a 350 by 250 box starting 17 units under its label. Otherwise the FIK
        ' goes on one line.
        If eet_class.eet = 1 Then

            If eet_class.fik = "" Then

                w1 = 350

                Dim R1 As New RectangleF(x1, y + 17, w1, 250)


                e.Graphics.DrawString("PKP", TitleFont01, Brushes.Black, x1, y)

                Dim F1 As String = eet_class.pkp


                e.Graphics.DrawString(F1, TitleFont01, Brushes.Black, R1)


            Else

                e.Graphics.DrawString("FIK", TitleFont01, Brushes.Black, x1, y)

                e.Graphics.DrawString(eet_class.fik, TitleFont01, Brushes.Black, x1, y + 17)

            End If

        End If


        Dim V1 As String = ""
        Dim V2 As String = ""

        ' A suffix is added only when the value is neither empty nor the literal text "Nothing".
        ' V1 and V2 are also reused by the copy.
        If FyDic = "Nothing" Or FyDic = "" Then

        Else

            V1 = ", DIČ: " & FyDic

        End If

        If FyICP = "Nothing" Or FyICP = "" Then

        Else

            V2 = ", IČP: " & FyICP

        End If


        ' The creditor label sits 22 units above the current row, so it lines up with the PKP/FIK
        ' label column drawn just above.
        e.Graphics.DrawString("V Ě Ř I T E L: ", tableFont, Brushes.Black, x7, y - 22)

        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)

        y = y + 17

        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x7, y)
        y = y + 17

        ' Without a branch office, the header takes four lines and then a 50-unit gap, so y ends
        ' 118 below the company name. With a branch office it takes six lines, ending 102 below.
        If FyPobocka = "" Or FyPobocka = "Nothing" Then

            ''sidlo firmy je ul, psc, mesto


            e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)

            y = y + 17

            e.Graphics.DrawString("IČO: " & FyIco & V1, tableFont, Brushes.Black, x7, y)

            y = y + 17

            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)

            y = y + 50

        Else

            ''sidlo firmy je ul, psc ,mesto, ico....
            ''provozovna  ul, psc ,mesto,


            e.Graphics.DrawString(FyPsc & " " & FyMesto & ", IČO: " & FyIco & V1, tableFont, Brushes.Black, x7, y)
            y = y + 17

            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x7, y)

            y = y + 17

            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & V2, tableFont, Brushes.Black, x7, y)

            y = y + 17

            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)


            y = y + 17

        End If

        ' Both branches advance y by 34, so the double rule lands at the same height whether or
        ' not the two EET lines are printed.
        If eet_class.eet = 1 Then

            ''22.6.2017 dano pokladni cislo a rezim  sem
            e.Graphics.DrawString("Označení provozovny: " & eet_class.EetCisloProdejny, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Pokladna číslo: " & eet_class.CisloPoklZ & ", Režim: " & eet_class.rezim, tableFont, Brushes.Black, x7, y)
            y = y + 17

        Else
            y = y + 34
        End If


        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        ' The second rule, 2 units lower, makes a double line under the header.
        y = y + 2

        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        y = y + 15

        Dim rec As Integer

        If NastaveniBindingSource.Current("KReklamaceNastaveni") Is DBNull.Value Then
            rec = 10
        Else
            rec = NastaveniBindingSource.Current("KReklamaceNastaveni")
        End If


        e.Graphics.DrawString("Datum prodeje: ", tableFont, Brushes.Black, x7, y, Format2)


        ' Now is the time of printing, not a stored sale time, converted to text in the current
        ' culture's date format.
        e.Graphics.DrawString(Now, TitleFont, Brushes.Black, CInt(x8 + 3), y, Format2)

        y = y + 20


        Dim Format3 As New Drawing.StringFormat

        Format3.Alignment = StringAlignment.Far

        ' TitleFont04 belongs to the form and is disposed before each replacement. The Nothing
        ' check covers the first print job, when no font exists yet.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)


        Dim Format4 As New Drawing.StringFormat
        Format4.Alignment = StringAlignment.Near


        Dim Format5 As New Drawing.StringFormat
        Format5.Alignment = StringAlignment.Far

        Dim Format6 As New Drawing.StringFormat
        Format6.Alignment = StringAlignment.Near

        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        '4.12.2017

        CastakaSmlovy = ZauctovanaCastka


        ' With EET the BKP row takes 40 units. Without it, 53 units are skipped, so the amount in
        ' words sits 13 units lower on a voucher without EET.
        If eet_class.eet = 1 Then


            y = y + 40

            e.Graphics.DrawString("BKP", TitleFont01, Brushes.Black, x1, y)

            e.Graphics.DrawString(": " & eet_class.bkp, TitleFont01, Brushes.Black, x2 - 5, y)



        Else


            y = y + 53
        End If



        ' slovy is cleared and cisloCastky is set from the amount before castkaSlovy runs. The
        ' next rows print whatever slovy and koruny hold after that call.
        slovy = ""
        cisloCastky = CastakaSmlovy.ToString

        castkaSlovy()


        y = y + 17

        e.Graphics.DrawString("Částka slovy", tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString(": " & slovy & koruny, tableFont, Brushes.Black, x2 - 5, y)

        y = y + 17

        e.Graphics.DrawString("Účel platby", tableFont, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(":", tableFont, Brushes.Black, x2 - 5, y, Format1)
        ' The purpose text starts at x1 + 103, a fixed offset independent of the x2 column used by
        ' the other values.
        e.Graphics.DrawString("Komisníonářská smlouva číslo  " & CisloSmlouvyPokladna, tableFont, Brushes.Black, x1 + 103, y, Format1)

        y = y + 17


        ' txtBox serves as a helper here, and its Text is overwritten. Selecting from 0 with
        ' length 1000 leaves d with at most the first 1000 characters.
        txtBox.Text = prPredmetKomise
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        e.Graphics.DrawString("Předmět", TitleFont03, Brushes.Black, x1, y)

        ' For empty text only the label is printed and y moves by the usual 17.
        If prPredmetKomise = "" Then
        Else


            ' The box ends 20 units inside the right margin, like the rules. For example, width
            ' 827, right margin 100 and x2 = 120 give w2 = 827 - 100 - 20 - 115 = 592. Its height
            ' of 100 clips any text beyond that.
            w2 = PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20 - (x2 - 5)

            Dim Rad3 As New RectangleF(x2 - 5, y, w2, 100)

            e.Graphics.DrawString(": " & d, TitleFont03, Brushes.Black, Rad3)

            ' The extra height is estimated from character count, not from measured wrapping. For
            ' example, 300 characters add 6 + 14 = 20 units, and any text over 480 characters adds
            ' at most 48.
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


        txtBox.Text = prPoznamkyKomise
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        e.Graphics.DrawString("Poznámky", tableFont, Brushes.Black, x1, y)

        If prPoznamkyKomise = "" Then
        Else

            w2 = PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20 - (x2 - 5)

            Dim Rad3 As New RectangleF(x2 - 5, y, w2, 100)

            e.Graphics.DrawString(": " & d, tableFont, Brushes.Black, Rad3)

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


        y = y + 10

        Dim y2, y3, y4 As Integer

        y4 = y
        y3 = y


        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)

        y2 = y + 50

        With PrintDocument2.DefaultPageSettings
            ' The rule above the total starts further right, at the left margin plus x7 plus 30.
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + x7 + 30), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With


        y = y + 35

        ' Together with the previous step, this moves y down by a net 5 units.
        y = y - 30



        ' Format5 aligns right, so x9 and x11 are the right edges of the label and of the amount.
        ' FormatCurrency uses the current culture's currency format.
        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, Format5)

        e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, Format5)

        y = y + 59


        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        y = y + 5

        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x7, y)


        ' This 120-unit gap separates the signature line of the original from the heading of the
        ' copy.
        y = y + 120



        ' V srpnu 2011 ten komplet je ta kopie - K O P I E


        If PohybNaPokladne < 0 Then

            ' The copy's heading uses TitleFont04, which is bold Arial 10 at this point, instead
            ' of TitleFont. ZauctovanaCastka is computed again with the same result.
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont04, Brushes.Black, x1, y, Format1)

            ZauctovanaCastka = PohybNaPokladne * -1

        Else

            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont04, Brushes.Black, x1, y, Format1)

            ZauctovanaCastka = PohybNaPokladne

        End If

        y = y + 19


        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        y = y + 30


        If eet_class.eet = 1 Then

            If eet_class.fik = "" Then

                w1 = 350

                Dim R1 As New RectangleF(x1, y + 17, w1, 250)


                e.Graphics.DrawString("PKP", TitleFont01, Brushes.Black, x1, y)

                Dim F1 As String = eet_class.pkp

                e.Graphics.DrawString(F1, TitleFont01, Brushes.Black, R1)


            Else

                e.Graphics.DrawString("FIK", TitleFont01, Brushes.Black, x1, y)
                e.Graphics.DrawString(eet_class.fik, TitleFont01, Brushes.Black, x1, y + 17)

            End If

        End If


        ' The copy's header repeats the original's steps, so its branch heights (118 or 102) and
        ' the 34-unit EET step are the same as above.
        e.Graphics.DrawString("V Ě Ř I T E L: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        y = y + 17
        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x7, y)
        y = y + 17

        If FyPobocka = "" Or FyPobocka = "Nothing" Then


            e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("IČO: " & FyIco & V1, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)


            y = y + 50

        Else


            e.Graphics.DrawString(FyPsc & " " & FyMesto & ", IČO: " & FyIco & V1, tableFont, Brushes.Black, x7, y)
            y = y + 17

            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x7, y)

            y = y + 17

            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & V2, tableFont, Brushes.Black, x7, y)
            y = y + 17

            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)

            y = y + 17

        End If

        If eet_class.eet = 1 Then

            e.Graphics.DrawString("Označení provozovny: " & eet_class.EetCisloProdejny, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Pokladna číslo: " & eet_class.CisloPoklZ & ", Režim: " & eet_class.rezim, tableFont, Brushes.Black, x7, y)
            y = y + 17

        Else
            y = y + 34
        End If

        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        y = y + 2

        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        ' Only 7 units here against 15 in the original, so the copy's date row sits 8 units closer
        ' to the double rule.
        y = y + 7

        If NastaveniBindingSource.Current("KReklamaceNastaveni") Is DBNull.Value Then
            rec = 10
        Else
            rec = NastaveniBindingSource.Current("KReklamaceNastaveni")
        End If

        e.Graphics.DrawString("Datum prodeje: ", tableFont, Brushes.Black, x7, y, Format2)

        e.Graphics.DrawString(Now, TitleFont, Brushes.Black, CInt(x8 + 3), y, Format2)

        y = y + 20


        Format3.Alignment = StringAlignment.Far

        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)


        Format4.Alignment = StringAlignment.Near


        Format5.Alignment = StringAlignment.Far

        Format6.Alignment = StringAlignment.Near


        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)


        '4.12.2017

        CastakaSmlovy = ZauctovanaCastka


        If eet_class.eet = 1 Then

            ' The same 40 against 53 unit choice as in the original keeps both copies'
            ' amount-in-words rows in matching positions.
            y = y + 40

            e.Graphics.DrawString("BKP", TitleFont01, Brushes.Black, x1, y)

            e.Graphics.DrawString(": " & eet_class.bkp, TitleFont01, Brushes.Black, x2 - 5, y)



        Else

            y = y + 53

        End If

        slovy = ""
        cisloCastky = CastakaSmlovy.ToString

        ' slovy was cleared again just above, so the copy does not carry over the text from the
        ' first call.
        castkaSlovy()


        y = y + 17

        e.Graphics.DrawString("Částka slovy", tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString(": " & slovy & koruny, tableFont, Brushes.Black, x2 - 5, y)

        y = y + 17

        e.Graphics.DrawString("Účel platby", tableFont, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(":", tableFont, Brushes.Black, x2 - 5, y, Format1)

        e.Graphics.DrawString("Komisníonářská smlouva číslo " & CisloSmlouvyPokladna, tableFont, Brushes.Black, x1 + 103, y, Format1)

        y = y + 17


        txtBox.Text = prPredmetKomise
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        ' In the copy the subject label and text use tableFont, whereas the original used
        ' TitleFont03.
        e.Graphics.DrawString("Předmět", tableFont, Brushes.Black, x1, y)

        If prPredmetKomise = "" Then
        Else


            w2 = PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20 - (x2 - 5)

            Dim Rad3 As New RectangleF(x2 - 5, y, w2, 100)

            e.Graphics.DrawString(": " & d, tableFont, Brushes.Black, Rad3)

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


        txtBox.Text = prPoznamkyKomise
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        e.Graphics.DrawString("Poznámky", tableFont, Brushes.Black, x1, y)

        If prPoznamkyKomise = "" Then
        Else

            ' The copy computes its box width the same way as the original, so the notes wrap at
            ' the same width in both copies.
            w2 = PrintDocument2.DefaultPageSettings.PaperSize.Width - PrintDocument2.DefaultPageSettings.Margins.Right - 20 - (x2 - 5)

            Dim Rad3 As New RectangleF(x2 - 5, y, w2, 100)

            e.Graphics.DrawString(": " & d, tableFont, Brushes.Black, Rad3)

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


        y = y + 10

        ' The copy's total block starts from here with the same offsets as the original: a net 5
        ' units to the total, then 59 to the final rule.
        y4 = y
        y3 = y


        TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)

        y2 = y + 50

        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + x7 + 30), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With


        y = y + 35

        y = y - 30

        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, Format5)

        e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, Format5)

        y = y + 59

        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, CInt(.Margins.Left + 20), y, CInt(.PaperSize.Width - .Margins.Right - 20), y)
        End With

        y = y + 5

        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x7, y)


        ' Only the StringFormat objects are disposed here. TitleFont04 stays alive as bold Arial
        ' 10 and is disposed at the start of the next print job.
        Format1.Dispose()
        Format2.Dispose()
        Format3.Dispose()
        Format4.Dispose()
        Format5.Dispose()
        Format6.Dispose()

        ' Both copies fit on this page, so printing always stops after one call.
        e.HasMorePages = False


    End Sub

End Class
