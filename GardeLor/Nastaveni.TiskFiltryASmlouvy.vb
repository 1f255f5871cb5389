' Produces a one-page printed summary of gross profit and VAT for four business areas plus a
' total, and handles the settings form's result filters, contract texts and option toggles. Month
' combo boxes, date pickers and year spinners all write the shared range DochOD/DochDo, and
' sometimes Drok and mesicfiltru, before calling the matching totals routine. Most handlers act
' only when their own control has focus, so a value set in code does not run the recalculation
' twice. Contract texts are read from and written to the Nastaveni table through the shared
' connection, command and read fields.
Imports System.Data.SqlServerCe

Partial Public Class Nastaveni
    Inherits System.Windows.Forms.Form

#Region "Tisk filtr"

#Region "Tisk"

    ''' <summary>
    ''' Picks the figures by the selected TabControl6 tab, then draws the company block, the title
    ''' and issue date, and a table with a heading row and five rows. Each row has a top rule, a
    ''' bottom rule and vertical column lines. HasMorePages is set to False on every path, so the
    ''' report never goes past one page.
    ''' </summary>
    Private Sub PrintDocument4_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage

        ' Tab 0 uses the VAT-inclusive figures with their VAT amounts and keeps CelkemHrubyZ and
        ' CelkemDPH as they are. Any tab other than 0 or 1 leaves all eight row values as they
        ' were before.
        If TabControl6.SelectedIndex = 0 Then
            HrubyZisk1 = HrubyZisk
            dphRabat1 = prRadekDPH
            HrubyZisk2 = prZiskSDPH
            dphRabat2 = prMarzeDPH
            HrubyZisk3 = prZiskSDPHK
            dphRabat3 = prMarzeDPHK
            HrubyZisk4 = prZiskSDPHM
            dphRabat4 = prMarzeDPHM
        End If
        ' Tab 1 uses the "n" variants with zero VAT in three rows and replaces the total with
        ' CelkemHrubyZ2. The first row has the same values in both tabs.
        If TabControl6.SelectedIndex = 1 Then
            HrubyZisk1 = HrubyZisk
            dphRabat1 = prRadekDPH
            HrubyZisk2 = prZiskSDPHn
            dphRabat2 = 0
            HrubyZisk3 = prZiskSDPHnK
            dphRabat3 = 0
            HrubyZisk4 = prZiskSDPHnM
            dphRabat4 = 0
            CelkemHrubyZ = CelkemHrubyZ2
            CelkemDPH = 0
        End If

        ' This event is raised for each page to be printed
        Try
            ' pageNo grows by one on every call and is not reset in this method.
            pageNo += 1
            PrintPageNumber(e.Graphics)
            HlavickaFirmny()
            ' The header block starts 20 below the top margin.
            y = PrintDocument4.DefaultPageSettings.Margins.Top + 20

            y += 30

            e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x1, y)

            e.Graphics.DrawString("Filtr : ", tableFont, Brushes.Black, x9 - 10, y)

            y += 20

            e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x1, y)

            e.Graphics.DrawString("ROK : ", tableFont, Brushes.Black, x9 - 10, y)
            ' The year shown comes from NumericUpDown9, which is the same spinner that the
            ' ComboBox7 handler reads into Drok.
            e.Graphics.DrawString(CStr(NumericUpDown9.Value), tableFont, Brushes.Black, x9 + 30, y)

            y += 20

            y += 20

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x4 + 30, y)
            End With

            y += 2
            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x4 + 30, y)
            End With

            y += 2

            e.Graphics.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x1, y)

            y += 62

            ' y goes back to 20 below the top margin, which cancels the +62 step. The
            ' right-aligned title at x11 and the issue date are drawn on the same band as the
            ' company name.
            y = PrintDocument4.DefaultPageSettings.Margins.Top + 20

            Dim sFormat3 As New StringFormat()
            sFormat3.Alignment = StringAlignment.Far

            e.Graphics.DrawString("Celkem - výpis", TitleFont02, Brushes.Black, x11, y, sFormat3)

            Dim sFormat1 As New StringFormat()
            sFormat1.Alignment = StringAlignment.Near


            ' TitleFont04 is a shared field, so the previous font is disposed before a new one
            ' replaces it. It is replaced again further down with a bold font.
            If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
            TitleFont04 = New Font("Arial", 10)

            e.Graphics.DrawString("Vystavení :", TitleFont04, Brushes.Black, x1, y, sFormat1)
            ' CStr(Today) formats the date in the current culture.
            e.Graphics.DrawString(CStr(Today), TitleFont04, Brushes.Black, x2a + 11, y, sFormat1)

            y += 20

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x11, y)
            End With


            y += 18

            Dim sFormat01 As New StringFormat()
            sFormat01.Alignment = StringAlignment.Near
            Dim sFormat02 As New StringFormat()
            sFormat02.Alignment = StringAlignment.Far

            Dim y10 As Integer ' horni radek zacatek
            y10 = y


            TitleFont04.Dispose()
            TitleFont04 = New Font("Arial", 10, FontStyle.Bold)
            ' The table starts 100 below the rule under the title.
            y += 100
            e.Graphics.DrawString("Zařazení", TitleFont04, Brushes.Black, x1a, y, sFormat01)
            ' Far alignment puts the right edge of each number heading at its column x. "Zařazení"
            ' is near-aligned at x1a.
            e.Graphics.DrawString("Hrubý zisk", TitleFont04, Brushes.Black, x3a, y, sFormat02)
            e.Graphics.DrawString("DPH", TitleFont04, Brushes.Black, x4a, y, sFormat02)
            e.Graphics.DrawString("ř. 530 k DPH", TitleFont04, Brushes.Black, x5a, y, sFormat02)

            Dim y9 As Integer
            ' y9 is the rule under the heading row. Every later row draws this rule again at the
            ' same spot.
            y9 = y + 17
            y += 23
            e.Graphics.DrawString("Zastavárna", TitleFont04, Brushes.Black, x1a, y, sFormat01)
            ' Amounts are formatted with zero decimals and the culture's currency symbol. Only
            ' this row puts its VAT in the x5a column ("ř. 530 k DPH"); the other rows put it
            ' under x4a.
            e.Graphics.DrawString(FormatCurrency(HrubyZisk1, 0), tableFont, Brushes.Black, x3a, y, sFormat02)
            e.Graphics.DrawString(FormatCurrency(dphRabat1, 0), tableFont, Brushes.Black, x5a, y, sFormat02)

            ' x gets no value, so it stays 0. The step y + x * height + 5 therefore becomes y + 5,
            ' and Math.Max picks the larger y + height + 3 when the font height is above 2.
            ' Example: y 400 and height 15 give 405 against 418, so the row bottom is at 418.
            Dim x As Integer
            ' The row's top rule is drawn 3 above the text line.
            y -= 3
            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                ' When the divider passes 86 % of the paper height less the bottom margin,
                ' printing ends on this page without the remaining rows. Nothing records which row
                ' was reached, so a further page would draw the header and all rows from the
                ' beginning and stop at the same place. For
                ' example, paper 1100 high with a bottom margin of 100 gives a limit of 860.
                If y > 0.86 * (.PaperSize.Height - .Margins.Bottom) Then
                    UvolnitFormaty(sFormat3, sFormat1, sFormat01, sFormat02)
                    e.HasMorePages = False
                    Return
                End If
            End With

            y10 = y
            Dim yz As Integer
            yz = y
            yz = yz + tableFont.Height + 3

            y = y + x * tableFont.Height + 5
            y = Math.Max(y, yz)
            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                ' The vertical lines span from the row's top rule to its bottom rule and form the
                ' cell borders.
                DrawVerticalLinesZ(e.Graphics, y10, y)
            End With

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y9, x9 + 20, y9)
            End With

            ' Each row's text starts 23 below the previous row's bottom rule.
            y += 23
            e.Graphics.DrawString("Výkup a prodej", TitleFont04, Brushes.Black, x1a, y, sFormat01)
            e.Graphics.DrawString(FormatCurrency(HrubyZisk2, 0), tableFont, Brushes.Black, x3a, y, sFormat02)
            e.Graphics.DrawString(FormatCurrency(dphRabat2, 0), tableFont, Brushes.Black, x4a, y, sFormat02)
            y -= 3
            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                If y > 0.86 * (.PaperSize.Height - .Margins.Bottom) Then
                    UvolnitFormaty(sFormat3, sFormat1, sFormat01, sFormat02)
                    e.HasMorePages = False
                    Return
                End If
            End With

            y10 = y
            Dim yza2 As Integer
            yza2 = y

            yza2 = yza2 + tableFont.Height + 3

            y = y + x * tableFont.Height + 5
            y = Math.Max(y, yza2)

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                DrawVerticalLinesZ(e.Graphics, y10, y)
            End With

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y9, x9 + 20, y9)
            End With

            y += 23
            e.Graphics.DrawString("Komise", TitleFont04, Brushes.Black, x1a, y, sFormat01)
            e.Graphics.DrawString(FormatCurrency(HrubyZisk3, 0), tableFont, Brushes.Black, x3a, y, sFormat02)
            e.Graphics.DrawString(FormatCurrency(dphRabat3, 0), tableFont, Brushes.Black, x4a, y, sFormat02)
            y -= 3
            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                If y > 0.86 * (.PaperSize.Height - .Margins.Bottom) Then
                    UvolnitFormaty(sFormat3, sFormat1, sFormat01, sFormat02)
                    e.HasMorePages = False
                    Return
                End If
            End With

            y10 = y
            Dim yzM As Integer
            yzM = y

            yzM = yzM + tableFont.Height + 3

            y = y + x * tableFont.Height + 5
            y = Math.Max(y, yzM)

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                DrawVerticalLinesZ(e.Graphics, y10, y)
            End With

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y9, x9 + 20, y9)
            End With

            y += 23
            e.Graphics.DrawString("Maloobchod", TitleFont04, Brushes.Black, x1a, y, sFormat01)
            e.Graphics.DrawString(FormatCurrency(HrubyZisk4, 0), tableFont, Brushes.Black, x3a, y, sFormat02)
            e.Graphics.DrawString(FormatCurrency(dphRabat4, 0), tableFont, Brushes.Black, x4a, y, sFormat02)
            y -= 3
            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                If y > 0.86 * (.PaperSize.Height - .Margins.Bottom) Then
                    UvolnitFormaty(sFormat3, sFormat1, sFormat01, sFormat02)
                    e.HasMorePages = False
                    Return
                End If
            End With

            y10 = y
            Dim yzM2 As Integer
            yzM2 = y

            yzM2 = yzM2 + tableFont.Height + 3

            y = y + x * tableFont.Height + 5
            y = Math.Max(y, yzM2)

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                DrawVerticalLinesZ(e.Graphics, y10, y)
            End With

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y9, x9 + 20, y9)
            End With
            y += 23
            ' The total row uses CelkemHrubyZ and CelkemDPH; tab 1 set these to CelkemHrubyZ2 and
            ' 0.
            e.Graphics.DrawString("CELKEM", TitleFont04, Brushes.Black, x1a, y, sFormat01)
            e.Graphics.DrawString(FormatCurrency(CelkemHrubyZ, 0), tableFont, Brushes.Black, x3a, y, sFormat02)
            e.Graphics.DrawString(FormatCurrency(CelkemDPH, 0), tableFont, Brushes.Black, x4a, y, sFormat02)
            y -= 3
            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                If y > 0.86 * (.PaperSize.Height - .Margins.Bottom) Then
                    UvolnitFormaty(sFormat3, sFormat1, sFormat01, sFormat02)
                    e.HasMorePages = False
                    Return
                End If
            End With


            y10 = y
            Dim yzM3 As Integer
            yzM3 = y

            yzM3 = yzM3 + tableFont.Height + 3

            y = y + x * tableFont.Height + 5
            y = Math.Max(y, yzM3)

            With PrintDocument4.DefaultPageSettings
                e.Graphics.DrawLine(Pens.Silver, x1, y, x9 + 20, y)
                DrawVerticalLinesZ(e.Graphics, y10, y)
            End With

            y += 2

            ' Asks the form to repaint; this does not change the printed page.
            Me.Invalidate()

            ' Every early return also releases the four StringFormat objects before leaving.
            UvolnitFormaty(sFormat3, sFormat1, sFormat01, sFormat02)
            e.HasMorePages = False
        Catch EX As Exception
            ' Any exception while drawing closes the preview dialog and shows the message "Není co
            ' tisknout".
            PrintPreviewDialog4.Close()
            MessageBox.Show("Není co tisknout")
        End Try
    End Sub

    ''' <summary>
    ''' Draws two vertical borders, at x1a and x12a, between Y1 and Y2.
    ''' </summary>
    Sub DrawVerticalLines(ByVal G As Graphics, ByVal Y1 As Integer, ByVal Y2 As Integer)
        ' Draws the verticle lines
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)
    End Sub
    ''' <summary>
    ''' x1a is the table's left border and x2a to x5a divide the columns. Because the headings and
    ''' amounts are far-aligned at x3a, x4a and x5a, they sit just left of these lines.
    ''' </summary>
    Public Sub DrawVerticalLinesZ(ByVal G As Graphics, ByVal Y1 As Integer, ByVal Y2 As Integer)
        ' Draws the verticle lines
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x2a, Y1, x2a, Y2)
        G.DrawLine(Pens.Silver, x3a, Y1, x3a, Y2)
        G.DrawLine(Pens.Silver, x4a, Y1, x4a, Y2)
        G.DrawLine(Pens.Silver, x5a, Y1, x5a, Y2)
    End Sub

    ''' <summary>
    ''' Disposes every StringFormat passed in; the print handler calls it before each of its
    ''' returns.
    ''' </summary>
    Private Sub UvolnitFormaty(ParamArray formaty() As StringFormat)
        For Each f As StringFormat In formaty
            f.Dispose()
        Next
    End Sub

    Private Sub ZasTisk_Click(sender As System.Object, e As System.EventArgs) Handles ZasTisk.Click
        SubTiskFiltr()
    End Sub

#End Region

    ''' <summary>
    ''' The focus check makes this ignore values set in code, such as those set by the ComboBox7
    ''' handler. It clears the month text because a hand-picked range no longer matches a month, and
    ''' it reads both pickers.
    ''' </summary>
    Private Sub DateTimePicker7_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker7.ValueChanged
        If DateTimePicker7.Focused = True Then
            ComboBox7.Text = ""
            DochOD = DateTimePicker7.Value
            DochDo = DateTimePicker8.Value
            NactiCelkem()
        End If
    End Sub

    ''' <summary>
    ''' Switches the text between ANO and NE, commits pending edits to NastaveniBindingSource, and
    ''' only then runs KontrolaProdlouzeni.
    ''' </summary>
    Private Sub tlProdlAuto_Click(sender As System.Object, e As System.EventArgs) Handles tlProdlAuto.Click

        If tAutoPr.Text = "ANO" Then
            tAutoPr.Text = "NE"


        Else
            tAutoPr.Text = "ANO"

        End If

        NastaveniBindingSource.EndEdit()
        KontrolaProdlouzeni()
    End Sub

    Private Sub DateTimePicker8_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker8.ValueChanged
        If DateTimePicker8.Focused = True Then
            ComboBox7.Text = ""
            DochOD = DateTimePicker7.Value
            DochDo = DateTimePicker8.Value

            NactiCelkem()
        End If
    End Sub

    ''' <summary>
    ''' Maps a month name to 1 to 12. Any other text resets to DatumFiltr and totals the pawnshop
    ''' figures right away. Drok is not set here, so the year currently held in Drok is used.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Focused = True Then
            If ComboBox3.Text = "Leden" Then
                mesicfiltru = 1
            ElseIf ComboBox3.Text = "Únor" Then
                mesicfiltru = 2
            ElseIf ComboBox3.Text = "Březen" Then
                mesicfiltru = 3
            ElseIf ComboBox3.Text = "Duben" Then
                mesicfiltru = 4
            ElseIf ComboBox3.Text = "Květen" Then
                mesicfiltru = 5
            ElseIf ComboBox3.Text = "Červen" Then
                mesicfiltru = 6
            ElseIf ComboBox3.Text = "Červenec" Then
                mesicfiltru = 7
            ElseIf ComboBox3.Text = "Srpen" Then
                mesicfiltru = 8
            ElseIf ComboBox3.Text = "Září" Then
                mesicfiltru = 9
            ElseIf ComboBox3.Text = "Říjen" Then
                mesicfiltru = 10
            ElseIf ComboBox3.Text = "Listopad" Then
                mesicfiltru = 11
            ElseIf ComboBox3.Text = "Prosinec" Then
                mesicfiltru = 12
            Else
                DatumFiltr()
                celkemZastavarna()

                Exit Sub
            End If
            dnuNaZacatekRokuMes()

        End If
    End Sub

    ''' <summary>
    ''' DochOD is the 1st of the month. DochDo is the 1st of the next month, minus one day, at
    ''' 23:59. December is handled on its own as the 31st of month 12, because month 13 would not
    ''' convert. For example, month 4 ends on the 30th of month 4 at 23:59.
    ''' </summary>
    Public Sub dnuNaZacatekRokuMes()
        ProgressBar2.Value = 1
        Dmesic = mesicfiltru
        Dden = 1

        ' The string is converted to Date implicitly, so this depends on the current culture
        ' reading day.month.year.
        DochOD = Dden & "." & Dmesic & "." & Drok

        Dmesic2 = Dmesic

        Dmesic2 = Dmesic2 + 1

        If Dmesic2 = 13 Then
            Dmesic2 = 12
            Dden = 31
            DochDo = Dden & "." & Dmesic2 & "." & Drok
            DochDo = DochDo.AddHours(23)
            DochDo = DochDo.AddMinutes(59)
        Else
            DochDo = Dden & "." & Dmesic2 & "." & Drok
            DochDo = DochDo.AddDays(-1)
            DochDo = DochDo.AddHours(23)
            DochDo = DochDo.AddMinutes(59)
        End If

        ' The computed range is shown in the DatetOd and DatetDo pickers before the totals are
        ' computed.
        DatetOd.Value = DochOD
        DatetDo.Value = DochDo

        celkemZastavarna()
    End Sub
    ''' <summary>
    ''' Does the same as the ComboBox3 handler for the purchase-and-sale tab. For non-month text it
    ''' runs DatumFiltrVaP and CelkemVaP while ProgressBar3 shows 4, then resets the bar to 0.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.Focused = True Then
            If ComboBox4.Text = "Leden" Then
                mesicfiltru = 1
            ElseIf ComboBox4.Text = "Únor" Then
                mesicfiltru = 2
            ElseIf ComboBox4.Text = "Březen" Then
                mesicfiltru = 3
            ElseIf ComboBox4.Text = "Duben" Then
                mesicfiltru = 4
            ElseIf ComboBox4.Text = "Květen" Then
                mesicfiltru = 5
            ElseIf ComboBox4.Text = "Červen" Then
                mesicfiltru = 6
            ElseIf ComboBox4.Text = "Červenec" Then
                mesicfiltru = 7
            ElseIf ComboBox4.Text = "Srpen" Then
                mesicfiltru = 8
            ElseIf ComboBox4.Text = "Září" Then
                mesicfiltru = 9
            ElseIf ComboBox4.Text = "Říjen" Then
                mesicfiltru = 10
            ElseIf ComboBox4.Text = "Listopad" Then
                mesicfiltru = 11
            ElseIf ComboBox4.Text = "Prosinec" Then
                mesicfiltru = 12
            Else
                DatumFiltrVaP()
                ProgressBar3.Value = 4
                CelkemVaP()
                ProgressBar3.Value = 0
                Exit Sub
            End If
            dnuNaZacatekRokuMesVaP()
        End If
    End Sub
    ''' <summary>
    ''' Builds the month range exactly as dnuNaZacatekRokuMes does, but writes it to odVaP and
    ''' doVaP. ProgressBar3 steps 1, 4, 0 around CelkemVaP.
    ''' </summary>
    Public Sub dnuNaZacatekRokuMesVaP()
        ProgressBar3.Value = 1
        Dmesic = mesicfiltru
        Dden = 1

        DochOD = Dden & "." & Dmesic & "." & Drok

        Dmesic2 = Dmesic

        Dmesic2 = Dmesic2 + 1

        If Dmesic2 = 13 Then
            Dmesic2 = 12
            Dden = 31
            DochDo = Dden & "." & Dmesic2 & "." & Drok
            DochDo = DochDo.AddHours(23)
            DochDo = DochDo.AddMinutes(59)
        Else
            DochDo = Dden & "." & Dmesic2 & "." & Drok
            DochDo = DochDo.AddDays(-1)
            DochDo = DochDo.AddHours(23)
            DochDo = DochDo.AddMinutes(59)
        End If

        odVaP.Value = DochOD
        doVaP.Value = DochDo
        ProgressBar3.Value = 4
        CelkemVaP()
        ProgressBar3.Value = 0
    End Sub


#End Region

#Region "Výsledky - filtry"

    ''' <summary>
    ''' 1 to 12 for a month name of the filter boxes, 0 for "Vše" or any other text.
    ''' </summary>
    Private Function CisloMesice(ByVal nazev As String) As Integer
        ' IndexOf gives -1 when the name is not found, so adding 1 gives 0. The match is exact and
        ' case-sensitive, and the array order gives the month number.
        Return Array.IndexOf(New String() {"Leden", "Únor", "Březen", "Duben", "Květen", "Červen", "Červenec", "Srpen", "Září", "Říjen", "Listopad", "Prosinec"}, nazev) + 1
    End Function

    ''' <summary>
    ''' DochOD..DochDo for month mesicfiltru of year Drok, ending at 23:59 of its last day.
    ''' </summary>
    Private Sub RozsahMesice()
        DochOD = "1." & mesicfiltru & "." & Drok
        ' For month 12, adding one month moves to the 1st of month 1 of the next year, and
        ' subtracting one minute gives the 31st of month 12 at 23:59.
        DochDo = DochOD.AddMonths(1).AddMinutes(-1)
    End Sub

    ''' <summary>
    ''' For a month name on the commission tab, Drok is taken from NumericUpDown5 before the range
    ''' is built. celkemKomise runs in both branches.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If ComboBox5.Focused = True Then
            mesicfiltru = CisloMesice(ComboBox5.Text)
            If mesicfiltru = 0 Then
                DatumFiltrKom()
            Else
                Drok = NumericUpDown5.Value
                RozsahMesice()
                odKom.Value = DochOD
                doKom.Value = DochDo
            End If
            celkemKomise()
        End If
    End Sub

    ''' <summary>
    ''' This is the same flow for the retail tab, with the year taken from NumericUpDown6.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.Focused = True Then
            mesicfiltru = CisloMesice(ComboBox6.Text)
            If mesicfiltru = 0 Then
                DatumFiltrMal()
            Else
                Drok = NumericUpDown6.Value
                RozsahMesice()
                odMal.Value = DochOD
                doMal.Value = DochDo
            End If
            celkemMal()
        End If
    End Sub

    ''' <summary>
    ''' This is the same flow for the overall tab, with the year from NumericUpDown9. Non-month text
    ''' goes to dnuNaZacatekRokuC.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If ComboBox7.Focused = True Then
            mesicfiltru = CisloMesice(ComboBox7.Text)
            If mesicfiltru = 0 Then
                dnuNaZacatekRokuC()
            Else
                Drok = NumericUpDown9.Value
                RozsahMesice()
                ' ComboBox7 has focus while this runs, so the pickers' own handlers skip
                ' recalculation and NactiCelkem runs only once.
                DateTimePicker7.Value = DochOD
                DateTimePicker8.Value = DochDo
            End If
            NactiCelkem()
        End If
    End Sub

    ''' <summary>
    ''' There is no focus check, so changing the year in code also clears the month and recomputes.
    ''' The order is graph variables, then month list, then date range, then totals.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        ComboBox4.Text = ""
        NacteniPromenneGrafu()
        loadMesiceVaP()
        DatumFiltrVaP()
        CelkemVaP()
    End Sub

    ''' <summary>
    ''' This is the same sequence for the commission tab, without the graph step.
    ''' </summary>
    Private Sub NumericUpDown5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown5.ValueChanged
        ComboBox5.Text = ""
        loadMesiceKom()
        DatumFiltrKom()
        celkemKomise()
    End Sub

    ''' <summary>
    ''' This is the same sequence for the retail tab.
    ''' </summary>
    Private Sub NumericUpDown6_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown6.ValueChanged
        ComboBox6.Text = ""
        loadMesiceMal()
        DatumFiltrMal()
        celkemMal()
    End Sub

    ''' <summary>
    ''' One handler serves both pickers. Or evaluates both focus checks, and either picker having
    ''' focus triggers a recompute from both values.
    ''' </summary>
    Private Sub odVaP_ValueChanged(sender As System.Object, e As System.EventArgs) Handles odVaP.ValueChanged, doVaP.ValueChanged
        If odVaP.Focused Or doVaP.Focused Then
            ComboBox4.Text = ""
            DochOD = odVaP.Value
            DochDo = doVaP.Value
            CelkemVaP()
        End If
    End Sub

    ''' <summary>
    ''' This is the same pattern for the commission pickers, clearing ComboBox5.
    ''' </summary>
    Private Sub odKom_ValueChanged(sender As System.Object, e As System.EventArgs) Handles odKom.ValueChanged, doKom.ValueChanged
        If odKom.Focused Or doKom.Focused Then
            ComboBox5.Text = ""
            DochOD = odKom.Value
            DochDo = doKom.Value
            celkemKomise()
        End If
    End Sub

    ''' <summary>
    ''' This is the same pattern for the retail pickers, clearing ComboBox6.
    ''' </summary>
    Private Sub odMal_ValueChanged(sender As System.Object, e As System.EventArgs) Handles odMal.ValueChanged, doMal.ValueChanged
        If odMal.Focused Or doMal.Focused Then
            ComboBox6.Text = ""
            DochOD = odMal.Value
            DochDo = doMal.Value
            celkemMal()
        End If
    End Sub

#End Region

#Region "Smlouvy"

    ''' <summary>
    ''' The contract text is reloaded each time its tab is selected, so unsaved edits in the text
    ''' box are replaced. Tab 1 and any other index load nothing.
    ''' </summary>
    Private Sub TabControl3_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl3.SelectedIndexChanged
        Select Case TabControl3.SelectedIndex
            Case 0
                TextBox23.Text = NactiSmlouvu("smlouvaZ")
            Case 2
                TextBox16.Text = NactiSmlouvu("smlouvaV")
            Case 3
                TextBox20.Text = NactiSmlouvu("smlouvaK")
            Case 4
                TextBox493.Text = NactiSmlouvu("VaPdoklad")
        End Select
    End Sub

    ''' <summary>
    ''' Text of a contract column; as the contract prints do, the last Nastaveni row wins.
    ''' </summary>
    Public Function NactiSmlouvu(ByVal sloupec As String) As String
        ' The column name is placed straight into the SQL, so sloupec must be one of the Nastaveni
        ' column names. Every row is read and the last one is kept. An empty table gives "", and a
        ' DBNull value also gives "" through ToString.
        Dim Smlouva As String = ""
        ' connection, command and read are shared fields that each call reassigns.
        connection = New SqlCeConnection(SpojeniCon(conStr1))
        connection.Open()
        command = New SqlCeCommand("SELECT " & sloupec & " FROM Nastaveni", connection)
        read = command.ExecuteReader()
        While read.Read
            Smlouva = read(sloupec).ToString
        End While
        read.Close()
        connection.Close()
        Return Smlouva
    End Function

    ''' <summary>
    ''' Only the row with [ID-Nastaveni] 1 is written, while NactiSmlouvu returns the last row, so
    ''' the two match when the table holds one row. If no row has ID 1, nothing changes and
    ''' "Uloženo." is still shown. Any failure shows the exception message.
    ''' </summary>
    Public Sub UlozitSmlouvu(ByVal sloupec As String, ByVal text As String)
        Try
            connection = New SqlCeConnection(SpojeniCon(conStr1))
            connection.Open()
            command = New SqlCeCommand("UPDATE Nastaveni SET " & sloupec & "=@text WHERE [ID-Nastaveni]=1", connection)
            command.Parameters.AddWithValue("@text", text)
            command.ExecuteNonQuery()
            connection.Close()
            MessageBox.Show("Uloženo.")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each save button writes its tab's text box to the same column that TabControl3 loads it
    ''' from.
    ''' </summary>
    Private Sub tlZas1_Click(sender As Object, e As System.EventArgs) Handles tlZas1.Click
        UlozitSmlouvu("smlouvaZ", TextBox23.Text)
    End Sub

    Private Sub tlVaP_Click(sender As Object, e As System.EventArgs) Handles tlVaP.Click
        UlozitSmlouvu("smlouvaV", TextBox16.Text)
    End Sub

    Private Sub tlKom_Click(sender As Object, e As System.EventArgs) Handles tlKom.Click
        UlozitSmlouvu("smlouvaK", TextBox20.Text)
    End Sub

    Private Sub tlDoVaP_Click(sender As Object, e As System.EventArgs) Handles tlDoVaP.Click
        UlozitSmlouvu("VaPdoklad", TextBox493.Text)
    End Sub

    ''' <summary>
    ''' Only the displayed ANO/NE text changes here; nothing is saved.
    ''' </summary>
    Private Sub tlZobrVraceno_Click(sender As System.Object, e As System.EventArgs) Handles tlZobrVraceno.Click
        If tZobrVraceno.Text = "ANO" Then
            tZobrVraceno.Text = "NE"
        Else
            tZobrVraceno.Text = "ANO"
        End If
    End Sub

#End Region

#Region "Logo, EET, DPH"

    ''' <summary>
    ''' Only the chosen path is stored in tCestaLoga; the file is not opened here.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As System.EventArgs) Handles Button5.Click
        OpenFileDialog1.Filter = "Obrázky|*.bmp;*.jpg;*.jpeg;*.png;*.gif|Všechny soubory|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            tCestaLoga.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' OpenFileDialog1 is shared with the logo button, so the filter is set again before each use.
    ''' </summary>
    Private Sub tlVybratCrt_Click(sender As Object, e As System.EventArgs) Handles tlVybratCrt.Click
        OpenFileDialog1.Filter = "Certifikát|*.p12;*.pfx;*.crt|Všechny soubory|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            tCestaEet.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Checking one box unchecks the other. The other box's handler then does nothing because it is
    ''' unchecked. eet is set to 1 here and to 2 by the other box, and unchecking alone leaves eet
    ''' unchanged.
    ''' </summary>
    Private Sub eet_ano_CheckedChanged(sender As Object, e As System.EventArgs) Handles eet_ano.CheckedChanged
        If eet_ano.Checked Then
            eet_ne.Checked = False
            eet = 1
        End If
    End Sub

    Private Sub eet_ne_CheckedChanged(sender As Object, e As System.EventArgs) Handles eet_ne.CheckedChanged
        If eet_ne.Checked Then
            eet_ano.Checked = False
            eet = 2
        End If
    End Sub

    ''' <summary>
    ''' This is the same paired pattern for the VAT payer flag: platci_dph is 1 for ano and 2 for
    ''' ne.
    ''' </summary>
    Private Sub dph_ano_CheckedChanged(sender As Object, e As System.EventArgs) Handles dph_ano.CheckedChanged
        If dph_ano.Checked Then
            dph_ne.Checked = False
            platci_dph = 1
        End If
    End Sub

    Private Sub dph_ne_CheckedChanged(sender As Object, e As System.EventArgs) Handles dph_ne.CheckedChanged
        If dph_ne.Checked Then
            dph_ano.Checked = False
            platci_dph = 2
        End If
    End Sub

#End Region

End Class
