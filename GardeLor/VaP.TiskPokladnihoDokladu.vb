' Prints a cash receipt (pokladní doklad) for one purchase-contract transaction as the PrintPage
' handler of PrintDocument2. It draws two identical copies on a single page: a top copy and a
' second copy 120 units below the first signature line. Both copies step one shared vertical
' cursor y through the form-level column positions x1 to x11, fonts, the seller fields Fy*, the
' eet_class values and the current rows of the binding sources. The item text is read from
' VaP2BindingSource while the top copy is drawn and is kept in PredmetVaP and pvlozka for the
' second copy. castkaSlovy is called once per copy to fill slovy before the amount in words is
' drawn.
Imports System.Drawing.Printing
Partial Public Class VaP
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs) Handles PrintDocument2.PrintPage

        ' pageNo grows by one on each PrintPage call, and HlavickaFirmny runs before the cursor is
        ' set below.
        pageNo = pageNo + 1
        Call HlavickaFirmny()
        ' y is reset after HlavickaFirmny, so the receipt layout starts at top margin + 40 no
        ' matter where the header left the cursor; with the default 100 top margin, y becomes 140.
        y = 0

        y = PrintDocument2.DefaultPageSettings.Margins.Top + 40

        Dim Format1 As New StringFormat
        Format1.Alignment = StringAlignment.Near

        ' text a datum prijmove dodaciky
        Dim l As Integer
        Dim PredmetVaPKZbozi, PredmetVaP, PrislusenstviVaPKZbozi, pvlozka, GramuVaPKZbozi, RyzostVaPKZbozi As String

        ' uctovani

        Dim nextline, y2, y3 As Integer

        Dim Rect1, Rect2 As System.Drawing.RectangleF
        Dim pkpVlozka As String

        ' predmet
        Dim pvlozka1, pvlozka2 As System.Drawing.RectangleF


        ' The sign of PohybNaPokladne picks the title, and ZauctovanaCastka always holds the
        ' magnitude. For example, -1500 prints an expense receipt with ZauctovanaCastka 1500,
        ' while 1500 prints an income receipt with the same 1500. Zero falls into the income
        ' branch.
        If PohybNaPokladne < 0 Then
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x1, y, Format1)
            ZauctovanaCastka = PohybNaPokladne * (-1)
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x1, y, Format1)
            ZauctovanaCastka = PohybNaPokladne
        End If

        y = y + 15

        Dim DarkGrayPen1 As New StringFormat
        With PrintDocument2.DefaultPageSettings

            ' This rule under the title starts x6 + 21 right of the left margin and ends 20 inside
            ' the right margin.
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x6 + 21), y, .PaperSize.Width - .Margins.Right - 20, y)

        End With
        y = y + 30


        ' With eet_class.eet equal to 1, the left column shows FIK when eet_class.fik has a value
        ' and PKP otherwise. PKP is wrapped into a 350 by 250 rectangle one line below its label.
        ' Neither branch moves y, so the seller block at x7 starts at the same height.
        If eet_class.eet = 1 Then
            If eet_class.fik = "" Then
                w1 = 350
                Rect1 = New System.Drawing.RectangleF(x1, y + 17, w1, 250)
                e.Graphics.DrawString("PKP", TitleFont01, Brushes.Black, x1, y)
                pkpVlozka = eet_class.pkp
                e.Graphics.DrawString(pkpVlozka, TitleFont01, Brushes.Black, Rect1)
            Else
                e.Graphics.DrawString("FIK", TitleFont01, Brushes.Black, x1, y)
                e.Graphics.DrawString(eet_class.fik, TitleFont01, Brushes.Black, x1, y + 17)
            End If

        End If
        ' The DIČ and IČP suffixes stay empty unless the field holds a value other than "" or the
        ' literal text "Nothing"; they are then appended to the IČO line and the branch city line.
        Dim vypisdic As String = "" : Dim vypisICP As String = ""

        If FyDic = "Nothing" Or FyDic = "" Then
        Else
            vypisdic = ", DIČ: " & FyDic
        End If

        If FyICP = "Nothing" Or FyICP = "" Then
        Else
            vypisICP = ", IČP: " & FyICP
        End If

        'tisknu udaje o firme
        e.Graphics.DrawString("P R O D Á V A J Í C Í  ", tableFont, Brushes.Black, x7, y - 22)

        ' The seller heading just above is drawn 22 units above y, so the company name at y sits
        ' under it without moving the cursor; each following line moves y down by 17.
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        y = y + 17
        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x7, y)
        y = y + 17

        ' Without a branch (FyPobocka empty or "Nothing"), three lines follow: city, IČO and file
        ' mark. With a branch, IČO joins the city line and two branch-address lines are added, so
        ' the block grows to four lines (68 units instead of 51).
        If FyPobocka = "" Or FyPobocka = "Nothing" Then
            e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("IČO: " & FyIco & vypisdic, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Spisová značka: " & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
            y = y + 17
        Else
            e.Graphics.DrawString(FyPsc & " " & FyMesto & ", IČO: " & FyIco & vypisdic, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & vypisICP, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Spisová značka: " & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
            y = y + 17
        End If


        ' Without EET, y still advances 34, the height of the two EET lines, so everything below
        ' lands at the same height in both cases.
        If eet_class.eet = 1 Then
            e.Graphics.DrawString("Označení provozovny: " & eet_class.EetCisloProdejny, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Pokladna číslo: " & eet_class.CisloPoklZ & ", Režim: " & eet_class.rezim, tableFont, Brushes.Black, x7, y)
            y = y + 17
        Else
            y = y + 34
        End If

        With PrintDocument2.DefaultPageSettings
            ' Two silver rules 2 units apart form a double line across the page width between
            ' 20-unit insets.
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 15

        If NastaveniBindingSource.Current(("KReklamaceNastaveni")) Is DBNull.Value Then
            l = 10
        Else
            l = NastaveniBindingSource.Current(("KReklamaceNastaveni"))
        End If


        ' The sale date printed is the current clock time at printing, via Now.
        e.Graphics.DrawString("Datum prodeje: " & Now.ToString, tableFont, Brushes.Black, x1, y, DarkGrayPen1)


        y = y + 20
        Dim String2 As New StringFormat
        String2.Alignment = StringAlignment.Far

        ' The previous TitleFont04 object is disposed before a new one is assigned to the field.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        Dim Format2 As New StringFormat
        Format2.Alignment = StringAlignment.Near
        Dim Format3 As New StringFormat
        Format3.Alignment = StringAlignment.Far
        Dim Format4 As New StringFormat
        Format4.Alignment = StringAlignment.Near

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        ' Only income receipts (PohybNaPokladne > 0) get the text from the settings column
        ' VaPdoklad. The loop keeps the value of the last row the reader returns, and it stays ""
        ' when there are no rows.
        If PohybNaPokladne > 0 Then
            Dim objectEncoding5 As System.Text.Encoding = System.Text.Encoding.Default

            Dim dodVypisvaF As String = ""
            Dim PdVyReader As Object
            PdVyReader = NahrejNastaveni_02()
            While PdVyReader.Read()
                dodVypisvaF = PdVyReader.Item("VaPdoklad").ToString
            End While

            ' The text box selection of up to 6000 characters from position 0 caps the printed
            ' text. The text is drawn into an (x10 + 50)-wide, 500-high rectangle without moving
            ' y; the 70 or 53 step below makes room for it.
            w2 = x10 + 50
            Rect1 = New System.Drawing.RectangleF(x1, y, w2, 500)

            txtBox.Text = dodVypisvaF
            txtBox.Select(0, 6000)
            dodVypisvaF = txtBox.SelectedText

            e.Graphics.DrawString(dodVypisvaF, TitleFont01, Brushes.Black, Rect1)
        End If

        CastakaSmlovy = ZauctovanaCastka ' kvuli zaokrouhlovani pri prevedeni na slovni tvar cislem

        If eet_class.eet = 1 Then
            y = y + 70
            e.Graphics.DrawString("BKP", TitleFont01, Brushes.Black, x1, y)
            e.Graphics.DrawString(": " & eet_class.bkp, TitleFont01, Brushes.Black, x2 - 5, y)
        Else
            y = y + 53
        End If

        ' castkaSlovy is called with slovy cleared and cisloCastky set from CastakaSmlovy; the
        ' line below prints slovy followed by koruny.
        slovy = ""
        cisloCastky = CastakaSmlovy.ToString
        castkaSlovy()

        y = y + 17
        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)


        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)

        ' uctovani 1.radek
        y = y + 17
        ' Labels sit at x1, the colon at x2 - 5, and values at x1 + 100, giving the aligned
        ' two-column look used by the rows below.
        e.Graphics.DrawString("Účel platby", TitleFont01, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 5, y, Format1)
        e.Graphics.DrawString("Kupní smlouva číslo  " & CisloSmlouvyPokladna, TitleFont01, Brushes.Black, x1 + 100, y, Format1)

        y = y + 17
        ' predmet 2.radek
        'nacteni prislusenstvi - predmetu 
        PredmetVaPKZbozi = "" : PredmetVaP = "" : PrislusenstviVaPKZbozi = "" : pvlozka = "" : GramuVaPKZbozi = "" : RyzostVaPKZbozi = ""


        PrislusenstviVaPKZbozi = ""
        PredmetVaPKZbozi = ""

        If PredmetVaPKZbozi = "" Then
            PredmetVaPKZbozi = VaP2BindingSource.Current(("PredmetVaP"))
        Else
            PredmetVaPKZbozi = PredmetVaPKZbozi & ", " & VaP2BindingSource.Current(("PredmetVaP"))
        End If

        ' A null accessory column leaves the accessory text empty.
        If VaP2BindingSource.Current(("PrislusenstviVaP")) Is DBNull.Value Then
        Else
            If PrislusenstviVaPKZbozi = "" Then
                PrislusenstviVaPKZbozi = VaP2BindingSource.Current(("PrislusenstviVaP")).ToString
            Else
                PrislusenstviVaPKZbozi = PrislusenstviVaPKZbozi & ", " & VaP2BindingSource.Current(("PrislusenstviVaP")).ToString
            End If

        End If


        ' A null weight column becomes 0, and a null fineness column becomes "", so the weight
        ' suffix below is skipped for rows without a weight.
        If VaP2BindingSource.Current(("GramuVaP")) Is DBNull.Value Then
            GramuVaPKZbozi = 0
        Else
            GramuVaPKZbozi = VaP2BindingSource.Current(("GramuVaP")).ToString
        End If


        If VaP2BindingSource.Current(("RyzostVaP")) Is DBNull.Value Then
            RyzostVaPKZbozi = ""
        Else
            RyzostVaPKZbozi = VaP2BindingSource.Current(("RyzostVaP")).ToString
        End If

        ' For a nonzero weight, "Gramů: …, Ryzost: …" is appended to the accessories. For example,
        ' accessories "řetízek", weight 5.2 and fineness 585 give "řetízek,  Gramů: 5.2, Ryzost:
        ' 585", and with no accessories the text starts at "Gramů".
        If GramuVaPKZbozi = 0 Then
        Else ' pridam gramy do pricslusenstvi

            If PrislusenstviVaPKZbozi = "" Then
                PrislusenstviVaPKZbozi = "Gramů: " & GramuVaPKZbozi & ", Ryzost: " & RyzostVaPKZbozi
            Else
                PrislusenstviVaPKZbozi = PrislusenstviVaPKZbozi & ",  Gramů: " & GramuVaPKZbozi & ", Ryzost: " & RyzostVaPKZbozi
            End If
        End If

        ' PredmetVaP and pvlozka keep the built texts so the second copy can print them without
        ' reading the binding source again.
        PredmetVaP = PredmetVaPKZbozi

        e.Graphics.DrawString("Předmět", TitleFont01, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 5, y, Format1)
        e.Graphics.DrawString(PredmetVaP, TitleFont01, Brushes.Black, x1 + 100, y, Format1)
        y = y + 17
        pvlozka = PrislusenstviVaPKZbozi
        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 5, y, Format1)
        w1 = 350
        ' Accessories wrap inside a 350 by 250 rectangle at x1 + 100, yet y afterwards advances by
        ' a single 17.
        pvlozka1 = New System.Drawing.RectangleF(x1 + 100, y, w1, 250)
        ' When there are no accessories, only the label and colon are printed.
        If pvlozka = "" Then

        Else
            e.Graphics.DrawString(pvlozka, TitleFont01, Brushes.Black, pvlozka1)
        End If

        y = y + 17
        y2 = y
        y3 = y


        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)

        nextline = y + 20 ' radek pro protazeni cary mezi sloupci

        With PrintDocument2.DefaultPageSettings
            ' This short rule over the total starts x7 + 30 right of the left margin.
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x7 + 30), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        ' The +35 and -30 together move the cursor 5 units below the rule before the total is
        ' drawn.
        y = y + 35
        y = y - 30

        ' String2 is right-aligned, so the label ends at x9 and the amount ends at x11.
        ' FormatCurrency formats ZauctovanaCastka with the current culture's currency symbol and
        ' decimals.
        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, String2)
        e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, String2)

        ' The 60-unit gap leaves room above the rule, and the "Podpis" label sits 5 units below
        ' it.
        y = y + 60
        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5

        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x2, y)

        ' jeiste pokladni vydej na prijem
        y = y + 120

        ' The second copy starts 120 units below the first signature label and repeats the top
        ' copy's drawing and cursor steps.
        If PohybNaPokladne < 0 Then
            e.Graphics.DrawString("Výdajový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x1, y, Format1)
        Else
            e.Graphics.DrawString("Příjmový pokladní doklad číslo :  " & CisloPDPokladna, TitleFont02, Brushes.Black, x1, y, Format1)
        End If

        y = y + 15

        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x6 + 21), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 30


        ' The same FIK or PKP choice as in the top copy, again without moving y.
        If eet_class.eet = 1 Then
            If eet_class.fik = "" Then
                w1 = 350
                Rect2 = New System.Drawing.RectangleF(x1, y + 17, w1, 250)
                e.Graphics.DrawString("PKP", TitleFont01, Brushes.Black, x1, y)
                pkpVlozka = eet_class.pkp
                e.Graphics.DrawString(pkpVlozka, TitleFont01, Brushes.Black, Rect2)
            Else
                e.Graphics.DrawString("FIK", TitleFont01, Brushes.Black, x1, y)
                e.Graphics.DrawString(eet_class.fik, TitleFont01, Brushes.Black, x1, y + 17)
            End If

        End If

        ' This heading is again placed 22 above y so it sits over the company name.
        e.Graphics.DrawString("P R O D Á V A J Í C Í  ", tableFont, Brushes.Black, x7, y - 22)

        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        y = y + 17

        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x7, y)
        y = y + 17

        ' The second copy adds 17 after the seat block, as the first copy does.
        If FyPobocka = "" Or FyPobocka = "Nothing" Then ' jestli je pobocka jina nez sidlo firmy
            e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("IČO: " & FyIco & vypisdic, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Spisová značka: " & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
            y = y + 17
        Else
            e.Graphics.DrawString(FyPsc & " " & FyMesto & ", IČO: " & FyIco & vypisdic, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & vypisICP, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Spisová značka: " & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
            y = y + 17
        End If

        ' Here too, the 34-unit step without EET matches the two EET lines.
        If eet_class.eet = 1 Then
            e.Graphics.DrawString("Označení provozovny: " & eet_class.EetCisloProdejny, tableFont, Brushes.Black, x7, y)
            y = y + 17
            e.Graphics.DrawString("Pokladna číslo: " & eet_class.CisloPoklZ & ", Režim: " & eet_class.rezim, tableFont, Brushes.Black, x7, y)
            y = y + 17
        Else
            y = y + 34
        End If

        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 15

        ' Now is evaluated again here, so this copy shows the time at which this line runs.
        e.Graphics.DrawString("Datum prodeje: " & Now.ToString, tableFont, Brushes.Black, x1, y, DarkGrayPen1)

        y = y + 20

        ' The settings text is read from the database again for the second copy, with the same
        ' 6000-character cap and rectangle layout.
        If PohybNaPokladne > 0 Then
            Dim objectEncoding5 As System.Text.Encoding = System.Text.Encoding.Default

            Dim dodVypisvaF As String = ""
            Dim PdVyReader As Object
            PdVyReader = NahrejNastaveni_02()
            While PdVyReader.Read()
                dodVypisvaF = PdVyReader.Item("VaPdoklad").ToString
            End While

            w2 = x10 + 50
            Rect2 = New System.Drawing.RectangleF(x1, y, w2, 500)

            txtBox.Text = dodVypisvaF
            txtBox.Select(0, 6000)
            dodVypisvaF = txtBox.SelectedText

            e.Graphics.DrawString(dodVypisvaF, TitleFont01, Brushes.Black, Rect2)
        End If
        If eet_class.eet = 1 Then
            y = y + 70
            e.Graphics.DrawString("BKP", TitleFont01, Brushes.Black, x1, y)
            e.Graphics.DrawString(": " & eet_class.bkp, TitleFont01, Brushes.Black, x2 - 5, y)
        Else
            y = y + 53
        End If

        ' castkaSlovy runs again with the same CastakaSmlovy, so both copies show the same amount
        ' in words.
        slovy = ""
        cisloCastky = CastakaSmlovy.ToString
        castkaSlovy()

        y = y + 17
        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)


        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)


        ' uctovani 1.radek
        y = y + 17
        e.Graphics.DrawString("Účel platby", TitleFont01, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 5, y, Format1)
        e.Graphics.DrawString("Kupní smlouva číslo  " & CisloSmlouvyPokladna, TitleFont01, Brushes.Black, x1 + 100, y, Format1)

        ' The item and accessory texts reuse the values built for the top copy.
        y = y + 17
        ' predmet 2.radek
        e.Graphics.DrawString("Předmět", TitleFont01, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 5, y, Format1)
        e.Graphics.DrawString(PredmetVaP, TitleFont01, Brushes.Black, x1 + 100, y, Format1)
        y = y + 17
        ' prislusenstvi
        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y, Format1)
        e.Graphics.DrawString(": ", TitleFont01, Brushes.Black, x2 - 5, y, Format1)
        w1 = 350
        pvlozka2 = New System.Drawing.RectangleF(x1 + 100, y, w1, 250)
        If pvlozka = "" Then
        Else
            e.Graphics.DrawString(pvlozka, TitleFont01, Brushes.Black, pvlozka2)
        End If

        y = y + 17

        ' TitleFont04 is replaced by a bold 10-point Arial after the old font is disposed.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
        nextline = y + 50
        'cara - castka celkem
        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x7 + 30), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        ' As in the top copy, the cursor ends up 5 units below the rule over the total.
        y = y + 35
        y = y - 30

        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, String2)
        e.Graphics.DrawString(FormatCurrency(ZauctovanaCastka), tableFont, Brushes.Black, x11, y, String2)

        y = y + 60
        With PrintDocument2.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 5

        e.Graphics.DrawString("Podpis ", tableFont, Brushes.Black, x2, y)

        ' Setting HasMorePages to False ends the print job after this one page, which holds both
        ' copies.
        e.HasMorePages = False

    End Sub


End Class
