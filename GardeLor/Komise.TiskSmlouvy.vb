' Prints a one-page commission contract for the Komise form. The PrintPage handler draws, in
' order: the header and contract number, the date row, the consignor and agent blocks, the item
' fields, a contract text read from settings, the amounts and the signature lines. A single
' form-level y holds the vertical position; each section resets it to a fixed offset from the top
' margin, so sections are placed at fixed heights and do not flow after one another. Helpers such
' as HlavickaFirmny, ZakaznikAdresar, databaze and promenneSmlouvy run before the parts that read
' form-level fields like FyNazev, Jm, PrZastPre and NakupTisk. promenneSmlouvy turns the current
' totals row into print values.
Imports System.Drawing.Printing
Imports System.Text

Partial Public Class Komise
    Inherits System.Windows.Forms.Form

#Region "PrintDocument"


    ''' <summary>
    ''' HasMorePages is always set to False at the end, so everything must fit on one page; text
    ''' that runs past a rectangle is clipped, not continued.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' pageNo is a form field and is only incremented here, never reset.
        pageNo += 1

        ' The fonts are form fields rebuilt on every page; the previous instance is disposed first
        ' so repeated printing does not pile up font handles.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New Font("Arial", 10)

        If TitleFont05 IsNot Nothing Then TitleFont05.Dispose()
        TitleFont05 = New Font("Arial", 16, FontStyle.Bold)

        ' formatovani pozice tisku  da-vyroku-skladatele
        Dim StrCenterR As New StringFormat()
        ' Go by Alignment, not the names: Far right-aligns text so it ends at the given x, and
        ' Near starts it there. StrLeft is Far and StrCenter is Near.
        StrCenterR.Alignment = StringAlignment.Far

        Dim StrLeftR As New StringFormat()
        StrLeftR.Alignment = StringAlignment.Near

        Dim StrLeft As New StringFormat()
        StrLeft.Alignment = StringAlignment.Far

        Dim StrCenter As New StringFormat()
        StrCenter.Alignment = StringAlignment.Near

        ''' popis zacatek ceny 
        Dim StrCap As New StringFormat()
        StrCap.Alignment = StringAlignment.Near

        ' StrCen keeps the default Near alignment.
        Dim StrCen As New StringFormat()

        '' -------------------------- hlavicka-----------------------------------
        HlavickaFirmny()
        ''+++++++++++++ radek+++++++++++++++++++++++++++++++++++++

        y = (PrintDocument1.DefaultPageSettings.Margins.Top) + 20
        ' This reads the current Komise2 row before the loop further down moves Position.
        e.Graphics.DrawString("Komisionářská smlouva číslo :  " & Komise2BindingSource.Current("SmlouvaKomise").ToString, TitleFont04, Brushes.Black, (x2 - 30), y, StrCap)
        y = y + 20

        'čára Plná
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)

        ''' ------------------- smouva uzavírána ------------------------------
        y = PrintDocument1.DefaultPageSettings.Margins.Top + 210
        ' The date row sits at Top+195, just below the address blocks, which both end at Top+187.
        y = y - 15

        e.Graphics.DrawString("Datum uzavření smlouvy: ", tableFont, Brushes.Black, CSng(x1), y, StrCen)

        Dim U1 As String = Komise2BindingSource.Current("DatumKomise").ToString
        e.Graphics.DrawString(" " & U1, TitleFont, Brushes.Black, CSng(x2 + 50), y, StrCen)


        ''datum ucinnosti smlouvy do (počet dní)

        Dim R As Integer
        ' The validity end counts from today's date, not from DatumKomise. For example, a setting
        ' of 30 printed on the 1st gives the 31st. CInt fails if the setting is DBNull.
        R = CInt(NastaveniBindingSource.Current("KPrevodDoVaPNastaveni"))
        Dim platnostDo As Date = Today.AddDays(R)
        e.Graphics.DrawString("Datum účinnosti smlouvy do: ", tableFont, Brushes.Black, CSng(x7), y, StrCen)
        e.Graphics.DrawString(" " & platnostDo, TitleFont, Brushes.Black, CSng(x8 + 85), y, StrCen)

        y = y + 20
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
        ' y jumps back up to Top+72, so the address blocks are drawn above the date row that was
        ' already printed.
        y = (PrintDocument1.DefaultPageSettings.Margins.Top + 72)

        ' ******************* ARESA KOMITENTA, FIRMY A ZASTUPENOST ******************************************************
        ''----------------- kontrola dic a ic Adresar Komitent Prodejy ----------------------------------

        ZakaznikAdresar()

        Dim s As String = ""
        Dim DS As String = ""

        ' The literal text "Nothing" is treated the same as empty, so no DIČ suffix is added. s is
        ' appended to the IČO line in both layouts.
        If FyDic = "Nothing" Or FyDic = "" Then
        Else
            s = ", DIČ: " + FyDic
        End If

        ' DS only appears in the layout that has a branch office.
        If FyICP = "Nothing" Or FyICP = "" Then
        Else
            DS = ", IČP: " + FyICP
        End If


        e.Graphics.DrawString("K O M I T E N T: ", tableFont, Brushes.Black, x1, y - 22)

        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, CSng(x1), y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, (x1 + 65), y)

        y = y + 25
        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, CSng(x1), y)
        e.Graphics.DrawString(adr, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25
        e.Graphics.DrawString("č.OP: ", tableFont, Brushes.Black, CSng(x1), y)
        e.Graphics.DrawString(cOP, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25
        e.Graphics.DrawString("OP vydal: ", tableFont, Brushes.Black, CSng(x1), y)
        e.Graphics.DrawString(OPV, tableFont, Brushes.Black, CSng(x1 + 65), y)

        y = y + 25
        ' y is reset so the agent block starts at the same height as the consignor block, in the
        ' right-hand column x7.
        y = (PrintDocument1.DefaultPageSettings.Margins.Top + 72)
        e.Graphics.DrawString("K O M I S I O N Á Ř: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)

        y = y + 19
        e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont, Brushes.Black, x7, CSng(y))
        y = y + 19
        ' Both layouts end at the same height. Without a branch the steps are 19+19+19+19+39, and
        ' with one they are 19+19+19+19+20, so each gives Top+72+115 = Top+187 for the double
        ' rule.
        If FyPobocka = "" Or FyPobocka = "Nothing" Then
            e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("IČO: " & FyIco & s, tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, y)
            y = y + 39
        Else
            e.Graphics.DrawString(FyPsc & " " & FyMesto & ", IČO: " & FyIco & s, tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString(FyPSCP & " " & FyMestoP & DS, tableFont, Brushes.Black, x7, y)
            y = y + 19
            e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont, Brushes.Black, x7, CSng(y))
            y = y + 20
        End If

      
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 2
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 20, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)
        y = y + 25

        '*****************************SMLOUVA KOMISE ****************************


        NullPoradoveCisla()
        ' The loop stops when Position+1 equals Count, so the last row is handled by the databaze
        ' call after the loop. With no rows the loop is skipped but databaze still runs once.
        ' MoveFirst then restores the first row.
        Komise2BindingSource.Position = 0

        Do While (Komise2BindingSource.Position + 1) < Komise2BindingSource.Count
            databaze()
            Komise2BindingSource.MoveNext()
        Loop

        databaze()
        Komise2BindingSource.MoveFirst()
        Invalidate()

        ''------------------------------------------- Předmět prodeje -----------------------------------------------------------------

        y = y + 9

        ' The hidden text box caps the value at its first 1000 characters by selecting them.
        txtBox.Text = PrZastPre
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        e.Graphics.DrawString("Předmět", TitleFont03, Brushes.Black, x1, y)
        e.Graphics.DrawString(":", TitleFont03, Brushes.Black, x1 + 80, y)

        ' w2 is set here, before the item, and the accessory, serial number and note rectangles
        ' reuse this width.
        w2 = x9 + 20
        If PrZastPre = "" Then
        Else

            Dim rect As New RectangleF(x2 - 5, y, w2, 100)

            e.Graphics.DrawString(d, TitleFont03, Brushes.Black, rect)

            ' The code estimates about 115 characters per printed line. A length over 115 adds 6,
            ' over 230 adds 20 in total, over 345 adds 34 and over 460 adds 48; anything longer
            ' adds nothing more. For example, 250 characters moves y down by 20, plus the 20 that
            ' follows.
            If d.Length > 115 Then
                y = y + 6
                If d.Length > 115 * 2 Then
                    y = y + 7 * 2
                    If d.Length > 115 * 3 Then
                        y = y + 7 * 2
                        If d.Length > 115 * 4 Then
                            y = y + 7 * 2
                        End If
                    End If
                End If
            End If
        End If
        y = y + 20

        txtBox.Text = PrPrisPre
        txtBox.Select(0, 1000)
        a = txtBox.SelectedText

        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, CSng(x1), y)
        e.Graphics.DrawString(":", TitleFont01, Brushes.Black, x1 + 80, y)

        ' Unlike the item and note fields, the accessories are drawn even when empty, and their
        ' length step still applies.
        Dim rectP As New RectangleF(x2 - 5, y, w2, 100)
        e.Graphics.DrawString(a, TitleFont01, Brushes.Black, rectP)

        If a.Length > 115 Then
            y = y + 6
            If a.Length > 115 * 2 Then
                y = y + 7 * 2
                If a.Length > 115 * 3 Then
                    y = y + 7 * 2
                    If a.Length > 115 * 4 Then
                        y = y + 7 * 2
                    End If
                End If
            End If
        End If

        ''-------------------------------------------------------------------------

        y = y + 20

        txtBox.Text = PrSerCPre
        txtBox.Select(0, 1000)
        b = txtBox.SelectedText


        e.Graphics.DrawString("Výrobní číslo", TitleFont01, Brushes.Black, CSng(x1), CSng(y))
        e.Graphics.DrawString(":", TitleFont01, Brushes.Black, x1 + 80, y)

        Dim rect1 As New RectangleF(x2 - 5, y, w2, 100)
        e.Graphics.DrawString(b, TitleFont01, Brushes.Black, rect1)

        If b.Length > 115 Then
            y = y + 6
            If b.Length > 115 * 2 Then
                y = y + 7 * 2
                If b.Length > 115 * 3 Then
                    y = y + 7 * 2
                    If b.Length > 115 * 4 Then
                        y = y + 7 * 2
                    End If
                End If
            End If
        End If


        y = y + 20

        txtBox.Text = PrPozn
        txtBox.Select(0, 1000)
        c = txtBox.SelectedText

        e.Graphics.DrawString("Poznámky ", TitleFont01, Brushes.Black, CSng(x1), y)
        e.Graphics.DrawString(":", TitleFont01, Brushes.Black, x1 + 80, y)

        If PrPozn = "" Then
        Else

            Dim rect3 As New RectangleF(x2 - 5, y, w2, 100)
            e.Graphics.DrawString(c, TitleFont01, Brushes.Black, rect3)

            If c.Length > 115 Then
                y = y + 6
                If c.Length > 115 * 2 Then
                    y = y + 7 * 2
                    If c.Length > 115 * 3 Then
                        y = y + 7 * 2
                        If c.Length > 115 * 4 Then
                            y = y + 7 * 2
                        End If
                    End If
                End If
            End If
        End If

        'ENCODING
        Dim Ec As System.Text.Encoding = System.Text.Encoding.Default
        ' Only the last row's smlouvaK is kept. If the reader returns no rows, the text stays
        ' empty and nothing is drawn in the contract box.
        Dim hledejText As String = ""

        ' cteciClass is late-bound, so Read and Item are resolved at run time.
        Dim cteciClass As Object
        cteciClass = NahrejNastaveni_02()

        Do While cteciClass.Read

            hledejText = (cteciClass.Item("smlouvaK").ToString)

        Loop

        Dim x3 As Integer
        x3 = y
        ' When the item fields have pushed y past 350, the contract text is moved down by another
        ' 50.
        If x3 > 350 Then
            y = y + 50
        End If

        'ubrání prázdných řádků na konci
        y = y + 26

        '''' Sirka textoveho pole ze parametru schranky 17.12.2012
        w2 = x10 + 50

        ' The contract text box is 500 high and x10+50 wide; text beyond that is clipped. The
        ' Select call caps the text at 6000 characters.
        Dim rectB = New RectangleF(x1, y, w2, 500)

        txtBox.Text = hledejText
        txtBox.Select(0, 6000)

        hledejText = txtBox.SelectedText

        e.Graphics.DrawString(hledejText, TitleFont01, Brushes.Black, rectB)

        Dim poziceTextuSmlouvy As Integer
        poziceTextuSmlouvy = y

        y = y + 60

        Line = y + 17

        ' A fixed 510 is reserved under the contract text, whatever its length, before the amounts
        ' are drawn.
        y = y + 510
        ''''''''''''''''' ODDELOVACI ČARY PODEPSAT 

        promenneSmlouvy()

        ' promenneSmlouvy must run first, because UctovalTisk and the three amounts are set there.
        e.Graphics.DrawString("Doklad vystavil: ", tableFont, Brushes.Black, CSng(x1 + 20), y, StrCen)
        e.Graphics.DrawString(UctovalTisk, tableFont, Brushes.Black, CSng(x1 + 120), y, StrCen)
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + x7 + 30, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 5

        e.Graphics.DrawString("Provize: ", tableFont, Brushes.Black, CSng(x9), y, StrCenterR)
        ' A -1 for the digits argument uses the regional default for decimal places.
        e.Graphics.DrawString(FormatCurrency(RabatTisk, -1), tableFont, Brushes.Black, CSng(x11), y, StrCenterR)
        y = y + 18
        e.Graphics.DrawString("Prodej: ", tableFont, Brushes.Black, CSng(x9), y, StrCenterR)
        e.Graphics.DrawString(FormatCurrency(ProdejTisk, -1), tableFont, Brushes.Black, CSng(x11), y, StrCenterR)

        y = y + 30
        e.Graphics.DrawString("Částka pro KOMITENTA: ", TitleFont05, Brushes.Black, CSng(x9), y, StrCenterR)
        e.Graphics.DrawString(FormatCurrency(NakupTisk, -1), TitleFont05, Brushes.Black, CSng(x11), y, StrCenterR)

        y = y + 90
        x3 = y
        ' The signature lines are kept on the page. For example, y=950 becomes 1040, is pulled
        ' back to 940, and ends at 1050, while y=800 becomes 890 and then 1000.
        If x3 > 1000 Then
            y = y - 100
        End If
        y = y + 110

        ' These are two signature lines, one under each column label drawn below them.
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 60, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 450, y)
        e.Graphics.DrawLine(Pens.Silver, PrintDocument1.DefaultPageSettings.Margins.Left + 420, y, PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Right - 80, y)

        y = y + 5

        e.Graphics.DrawString("Podpis K O M I T E N T A ", tableFont, Brushes.Black, CSng(x2), y)
        e.Graphics.DrawString("Podpis K O M I S I O N Á Ř E ", tableFont, Brushes.Black, x8, y)
        e.HasMorePages = False

        ' The StringFormats are disposed on each page; the fonts live on as fields until the next
        ' page replaces them.
        StrCenterR.Dispose()
        StrLeftR.Dispose()
        StrLeft.Dispose()
        StrCenter.Dispose()
        StrCap.Dispose()
        StrCen.Dispose()

    End Sub
#End Region
    'tiskove promeny
    Public Sub promenneSmlouvy()

        ' Each amount follows the same rule: DBNull or a value of zero or less prints as 0,
        ' otherwise the currency-formatted value is stored. The <= comparison is late-bound on the
        ' row value.
        If KomiseSoucetBindingSource.Current("NakupKomise1") Is DBNull.Value Then
            NakupTisk = 0
        ElseIf KomiseSoucetBindingSource.Current("NakupKomise1") <= 0 Then
            NakupTisk = 0
        Else
            NakupTisk = CStr(FormatCurrency(KomiseSoucetBindingSource.Current("NakupKomise1"), -1))
        End If


        If KomiseSoucetBindingSource.Current("RabatKomise2") Is DBNull.Value Then
            RabatTisk = 0
        ElseIf KomiseSoucetBindingSource.Current("RabatKomise2") <= 0 Then
            RabatTisk = 0
        Else
            RabatTisk = CStr(FormatCurrency(KomiseSoucetBindingSource.Current("RabatKomise2"), -1))
        End If

        If KomiseSoucetBindingSource.Current("ProdejKomise3") Is DBNull.Value Then
            ProdejTisk = 0
        ElseIf KomiseSoucetBindingSource.Current("ProdejKomise3") <= 0 Then
            ProdejTisk = 0
        Else
            ProdejTisk = CStr(FormatCurrency(KomiseSoucetBindingSource.Current("ProdejKomise3"), -1))
        End If


        ' The accountant name comes from Komise2, not from the totals source, and is empty when
        ' DBNull or blank.
        If Komise2BindingSource.Current("UctovalKomise") Is DBNull.Value Then
            UctovalTisk = ""
        ElseIf Komise2BindingSource.Current("UctovalKomise") = "" Then
            UctovalTisk = ""
        Else
            UctovalTisk = Komise2BindingSource.Current("UctovalKomise")
        End If

    End Sub

   
End Class
