' Prints a two-copy complaint protocol and holds a cash-register posting routine. The print
' handler reads the current rows of Komise2BindingSource and NastaveniBindingSource together with
' form-level fields for the customer and the company. It draws the same protocol twice down one
' page, moving a shared y cursor after every block. Several form fields (y, w2, Jm, TitleFont04,
' slovy, txtBox) are written and reused between the two copies, so the order of steps matters.
' PokladnaZauctovaniVD runs a fixed chain of register calls and then flips the sign of
' PohybNaPokladne.
Imports System.Data.SqlClient


Partial Public Class Komise
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole protocol on one page; HasMorePages is never set true, so the print job ends
    ''' after this single call.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        ' pageNo is a form field and keeps counting across print jobs unless it is reset
        ' elsewhere.
        pageNo += 1

        HlavickaFirmny()

        Dim castkaCelkemDalsi As Double
        Dim FormatowaniDalsi, FormatowaniDolu, FormatovaniStred As StringFormat
        Dim FormatovaniDatumuDoHlavicky As New StringFormat
        y = 0

        ' The first copy starts 40 below the top margin value.
        y = PrintDocument3.DefaultPageSettings.Margins.Top + 40

        ' Near means left alignment, so the title starts at x2 - 30 rather than being centred on
        ' it.
        FormatovaniStred = New StringFormat
        FormatovaniStred.Alignment = StringAlignment.Near

        e.Graphics.DrawString("Reklamační protokol", TitleFont02, Brushes.Black, x2 - 30, y, FormatovaniStred)

        y = y + 15

        With PrintDocument3.DefaultPageSettings
            ' The underline under the title starts x6 + 21 past the left margin and ends 20 before
            ' the right margin.
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x6 + 21, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 30

        e.Graphics.DrawString("R E K L A M U J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString("P Ř Í J E M C E   R E K L A M A C E: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)

        ' Jm is stored in a form field because both copies and both signature blocks reuse it
        ' later in this handler.
        Jm = JmenoRekl

        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(AdresaRekl, tableFont, Brushes.Black, x1 + 65, y)

        ' The two 25-unit steps leave one empty 25-unit row before the phone and ID line.
        y = y + 25
        y = y + 25
        e.Graphics.DrawString("Tel.č.: " + TelefonRekl, tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("IČO : " + FyIco + "  DIČ : " + FyDic, tableFont, Brushes.Black, x7, y)


        y = y + 25

        ' A missing deadline in the settings row falls back to 10 days; any other value is
        ' converted implicitly to LhutaDnuReklamace.
        If NastaveniBindingSource.Current("OReklamacniLhuta") Is DBNull.Value Then
            LhutaDnuReklamace = 10
        Else
            LhutaDnuReklamace = NastaveniBindingSource.Current("OReklamacniLhuta")
        End If

        e.Graphics.DrawString("Lhůta na vyřízení reklamace prodejcem dnů: " + LhutaDnuReklamace.ToString, tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString("Číslo účtu:  " + FyUcet + "/" + FyKodBanky + " Banka: " + FyBanka, tableFont, Brushes.Black, x7, y)

        y = y + 25
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With


        y = y + 5
        ' Now is turned into text with the current culture's date and time format, and the
        ' StringFormat here keeps default alignment.
        e.Graphics.DrawString("Datum : " & Now, tableFont, Brushes.Black, x7, y, FormatovaniDatumuDoHlavicky)

        y = y + 40

        pr2 = Math.Round(Val(pr2))
        FormatowaniDolu = New StringFormat
        FormatowaniDolu.Alignment = StringAlignment.Far


        ' TitleFont04 is a form field, so the previous Font is disposed before it is replaced,
        ' releasing its GDI handle.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)


        FormatowaniDalsi = New StringFormat
        FormatowaniDalsi.Alignment = StringAlignment.Near

        FormatowaniDolu = New StringFormat
        FormatowaniDolu.Alignment = StringAlignment.Far

        Dim CisloSmlouvy As String

        FormatowaniDalsi = New StringFormat
        FormatowaniDalsi.Alignment = StringAlignment.Near

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        ' The contract number is read once here and reused in the subject line of the second copy.
        CisloSmlouvy = Komise2BindingSource.Current("SmlouvaKomise").ToString

        ' A null sale price prints as 0. This single amount feeds both the amount in words and the
        ' total in both copies.
        If Komise2BindingSource.Current("ProdejKomise") Is DBNull.Value Then
            castkaCelkemDalsi = 0

        Else
            castkaCelkemDalsi = Komise2BindingSource.Current("ProdejKomise")
        End If

        ' cisloCastky must be set and slovy cleared before castkaSlovy runs, because the drawn
        ' text is whatever slovy and koruny hold after that call.
        cisloCastky = castkaCelkemDalsi.ToString

        slovy = ""
        castkaSlovy()
        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)

        y = y + 10

        y = y + 17
        If Komise2BindingSource.Current("PredmetKomise") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            txtBox.Text = Komise2BindingSource.Current("PredmetKomise") & ", č. smlouvy: " & CisloSmlouvy
        End If

        ' Selecting from 0 to 1000 and reading SelectedText keeps at most the first 1000
        ' characters of the text.
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        e.Graphics.DrawString("Předmět", TitleFont03, Brushes.Black, x1, y)

        If txtBox.Text = "" Then
        Else

            ' w2 is used as the rectangle width, not as a right edge. It is assigned only when the
            ' subject is non-empty, so otherwise the accessory and note rectangles use whatever w2
            ' held before.
            w2 = x1 + 400


            ' DrawString wraps the text inside this rectangle. Anything below its height of 100 is
            ' not drawn.
            Dim rect = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " + d, TitleFont01, Brushes.Black, rect)

            ' The extra space grows with text length, not with measured lines. For example, 250
            ' characters pass the 120 and 240 thresholds and add 6 + 14 = 20. 500 or more
            ' characters add at most 48.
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

        ' A null accessory field leaves the box empty, so only the label is drawn.
        If Komise2BindingSource.Current("PrislusenstviKomise") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            txtBox.Text = Komise2BindingSource.Current("PrislusenstviKomise")
        End If

        txtBox.Select(0, 1000)
        a = txtBox.SelectedText

        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y)

        If txtBox.Text = "" Then
        Else

            Dim rectPrislusenstvi = New RectangleF(x1 + 80, y, w2, 100)

            e.Graphics.DrawString("     : " + a, TitleFont01, Brushes.Black, rectPrislusenstvi)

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
        End If

        y = y + 17
        ' PoznamkaRekl is assigned directly without a DBNull check, unlike the two fields above.
        txtBox.Text = PoznamkaRekl

        txtBox.Select(0, 1000)
        c = txtBox.SelectedText

        e.Graphics.DrawString("Poznámky ", TitleFont01, Brushes.Black, x1, y)


        If txtBox.Text = "" Then
            ' An empty note draws an empty string, so only the "Poznámky" label is visible.
            e.Graphics.DrawString("", TitleFont01, Brushes.Black, x2 - 5, y)
        Else

            Dim rectPoznamky = New RectangleF(x1 + 80, y, w2, 100)

            e.Graphics.DrawString("     : " + c, TitleFont01, Brushes.Black, rectPoznamky)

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


        y = y + 30


        ''''''''''''' Částka 
        Line = y + 70
        With PrintDocument3.DefaultPageSettings
            ' This short rule only spans the right-hand column, starting x7 + 30 past the left
            ' margin.
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 5

        ' Far alignment right-aligns the label so that it ends at x9. The amount likewise ends at
        ' x11.
        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, FormatowaniDolu)

        ' FormatCurrency uses the current culture's currency symbol and decimals.
        e.Graphics.DrawString(FormatCurrency(castkaCelkemDalsi), tableFont, Brushes.Black, x11, y, FormatowaniDolu)

        ''''''''' Konec Částka 
        y = y + 100
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 5

        ' The captions sit 22 units above y, over the name lines. They form the signature block
        ' that closes the first copy.
        e.Graphics.DrawString("R E K L A M U J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)

        e.Graphics.DrawString("P Ř Í J E M C E   R E K L A M A C E: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)


        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''' druha polovina stranky


        y = y + 140

        ' The second copy starts 140 below the first copy's signature block. It repeats the header
        ' with the same fonts and offsets.
        e.Graphics.DrawString("Reklamační protokol", TitleFont02, Brushes.Black, x2 - 30, y, FormatovaniStred)

        y = y + 15

        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x6 + 21, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 30

        e.Graphics.DrawString("R E K L A M U J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString("P Ř Í J E M C E   R E K L A M A C E: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)

        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(AdresaRekl, tableFont, Brushes.Black, x1 + 65, y)

        y = y + 25
        y = y + 25
        e.Graphics.DrawString("Tel.č.: " + TelefonRekl, tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("IČO : " + FyIco + "  DIČ : " + FyDic, tableFont, Brushes.Black, x7, y)


        y = y + 25

        ' The deadline is read again with the same fallback of 10 days, so both copies agree.
        If NastaveniBindingSource.Current("OReklamacniLhuta") Is DBNull.Value Then
            LhutaDnuReklamace = 10
        Else
            LhutaDnuReklamace = NastaveniBindingSource.Current("OReklamacniLhuta")
        End If

        e.Graphics.DrawString("Lhůta na vyřízení reklamace prodejcem dnů: " + LhutaDnuReklamace.ToString, tableFont, Brushes.Black, x1, y)

        e.Graphics.DrawString("Číslo účtu:  " + FyUcet + "/" + FyKodBanky + " Banka: " + FyBanka, tableFont, Brushes.Black, x7, y)

        y = y + 25
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With
        y = y + 2
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With


        y = y + 5
        e.Graphics.DrawString("Datum : " & Now, tableFont, Brushes.Black, x7, y, FormatovaniDatumuDoHlavicky)

        ' Here the amount in words is placed 50 below the date, while the first copy uses 40.
        ' castkaSlovy runs again on the unchanged cisloCastky.
        y = y + 20
        slovy = ""
        castkaSlovy()
        y = y + 30

        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)
        y = y + 27
        If Komise2BindingSource.Current("PredmetKomise") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            ' CisloSmlouvy comes from the first copy, so both copies show the same contract
            ' number.
            txtBox.Text = Komise2BindingSource.Current("PredmetKomise") & ", č. smlouvy: " & CisloSmlouvy
        End If

        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        e.Graphics.DrawString("Předmět", TitleFont03, Brushes.Black, x1, y)

        If txtBox.Text = "" Then
        Else

            ' w2 gets the same value again, so the rectangle widths match the first copy when the
            ' subject is non-empty.
            w2 = x1 + 400

            Dim rect = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " + d, TitleFont01, Brushes.Black, rect)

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

        If Komise2BindingSource.Current("PrislusenstviKomise") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            txtBox.Text = Komise2BindingSource.Current("PrislusenstviKomise")
        End If

        txtBox.Select(0, 1000)
        a = txtBox.SelectedText

        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y)

        If txtBox.Text = "" Then
        Else

            Dim rectPrislusenstvi = New RectangleF(x1 + 80, y, w2, 100)

            e.Graphics.DrawString("     : " + a, TitleFont01, Brushes.Black, rectPrislusenstvi)

            ' These are the same length thresholds as in the first copy, so equal texts shift both
            ' copies by the same amount.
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
        End If
        y = y + 17
        txtBox.Text = PoznamkaRekl

        txtBox.Select(0, 1000)
        c = txtBox.SelectedText

        e.Graphics.DrawString("Poznámky ", TitleFont01, Brushes.Black, x1, y)


        If txtBox.Text = "" Then
            e.Graphics.DrawString("", TitleFont01, Brushes.Black, x2 - 5, y)
        Else

            Dim rectPoznamky = New RectangleF(x1 + 80, y, w2, 100)

            ' The notes rectangle again wraps and clips at a height of 100. A long note can
            ' overlap the total line below unless the threshold steps cover it.
            e.Graphics.DrawString("     : " + c, TitleFont01, Brushes.Black, rectPoznamky)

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

        y = y + 30
        ''''''''' částka
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        ' From here on TitleFont04 is a bold 10-point Arial. The earlier plain font is disposed
        ' first.
        TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
        Line = y + 70
        With PrintDocument3.DefaultPageSettings
            ' The rule over the total repeats the first copy's geometry so the two halves line up.
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + x7 + 30, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 5

        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, FormatowaniDolu)

        e.Graphics.DrawString(FormatCurrency(castkaCelkemDalsi), tableFont, Brushes.Black, x11, y, FormatowaniDolu)

        ''''''''' konec částka

        y = y + 100

        ' The last full-width rule separates the total from the closing signature block of the
        ' second copy.
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, .Margins.Left + 20, y, .PaperSize.Width - .Margins.Right - 20, y)
        End With

        y = y + 5

        e.Graphics.DrawString("R E K L A M U J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)

        e.Graphics.DrawString("P Ř Í J E M C E   R E K L A M A C E: ", tableFont, Brushes.Black, x7, y - 22)
        ' The company name is the last item drawn on the page. The handler then returns with
        ' HasMorePages still false.
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)

    End Sub


    ''' <summary>
    ''' Posts a cash-register movement by calling its helpers in a fixed order. Each step relies on
    ''' state the previous one leaves in form fields.
    ''' </summary>
    Public Sub PokladnaZauctovaniVD()
        '   naber z tabulky Pokladna zauctovani
        NacisNastaveniPokladny()
        ' PokladnaNastavena is checked after NacisNastaveniPokladny runs. If it is false, nothing
        ' is loaded, written or saved, and PohybNaPokladne keeps its sign.
        If Not PokladnaNastavena Then Exit Sub

        ' The sums are loaded before ZapsatPromenePokladna and ZapsatPromenneNastaveniVD write
        ' them, and UlozitVseVD runs only after both writes.
        NacteniPromenneSouctuVD()

        ZapsatPromenePokladna()

        ZapsatPromenneNastaveniVD()
        UlozitVseVD()
        ' The sign flips after saving, so a value of 500 becomes -500. A second successful call
        ' turns it back to 500.
        PohybNaPokladne = PohybNaPokladne * (-1)

    End Sub

End Class
