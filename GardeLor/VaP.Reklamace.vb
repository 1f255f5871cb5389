' Prints a complaint protocol for the current VaP2 record and posts a cash-register entry through
' a fixed sequence of steps. The PrintPage handler draws the whole protocol twice on one page,
' once as the original and once as the copy below it. Each copy has a header, the claimant and
' receiver columns, the deadline, the amount in words, the subject, accessories, notes, the total
' and the signature captions. Layout is driven by the shared vertical cursor y and by column
' fields x1–x11, fonts and claimant fields set outside this handler. PokladnaZauctovaniVD runs its
' steps in order while moving a progress bar, and stops early when the register is not configured.
Imports System.Data.SqlServerCe

Partial Public Class VaP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' e.HasMorePages is never set here, so it stays false and each print job ends after this
    ''' single page that carries both copies.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage

        pageNo = pageNo + 1
        ' HlavickaFirmny runs before y is reset below, so anything it sets in y is overwritten for
        ' this page's layout.
        HlavickaFirmny()

        Dim SF As New StringFormat
        y = 0
        ' y is a shared running cursor; resetting it to top margin + 40 makes every print start at
        ' the same height regardless of any earlier job.
        y = PrintDocument3.DefaultPageSettings.Margins.Top + 40

        Dim center As New StringFormat
        center.Alignment = StringAlignment.Near
        ' StringFormat "center" is actually Near (left) aligned, so the title starts at x2 - 30
        ' rather than being centred there.
        e.Graphics.DrawString("Reklamační protokol", TitleFont02, Brushes.Black, x2 - 30, y, center)
        y = y + 15
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x6 + 21), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 30
        ' Section captions are drawn 22 units above y, inside the 30-unit gap just opened, so each
        ' caption sits above its name row: claimant on the left at x1, receiver (the Fy* company
        ' fields) on the right at x7.
        e.Graphics.DrawString("R E K L A M U J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("P Ř Í J E M C E   R E K L A M A C E: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        ' Jm keeps the claimant name so the signature captions and the copy can reuse it.
        Jm = JmenoRekl
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)
        y = y + 25
        e.Graphics.DrawString("Adresa: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(FyUlice, tableFont, Brushes.Black, x7, y)
        e.Graphics.DrawString(AdresaRekl, tableFont, Brushes.Black, x1 + 65, y)
        y = y + 25
        ' Two 25-unit steps leave an empty 50-unit band between the address row and the phone row.
        y = y + 25
        e.Graphics.DrawString("Tel.č.: " + TelefonRekl, tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("IČO : " + FyIco + "  DIČ : " + FyDic, tableFont, Brushes.Black, x7, y)
        y = y + 25
        ' The deadline comes from the current settings row; a DBNull column falls back to 10, so
        ' an empty setting prints "...dnů: 10".
        If NastaveniBindingSource.Current("OReklamacniLhuta") Is DBNull.Value Then
            LhutaDnuReklamace = 10
        Else
            LhutaDnuReklamace = NastaveniBindingSource.Current("OReklamacniLhuta")
        End If
        e.Graphics.DrawString("Lhůta na vyřízení reklamace prodejcem dnů: " + LhutaDnuReklamace.ToString, tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Číslo účtu:  " + FyUcet + "/" + FyKodBanky + " Banka: " + FyBanka, tableFont, Brushes.Black, x7, y)
        y = y + 25
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 2
        With PrintDocument3.DefaultPageSettings
            ' A second rule 2 units below the first gives a double separator line.
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 5
        e.Graphics.DrawString("Datum : " + CStr(Now), tableFont, Brushes.Black, x7, y, SF)
        y = y + 40
        pr2 = Math.Round(Val(pr2))
        Dim RightA As New StringFormat
        RightA.Alignment = StringAlignment.Far
        ' The old font is disposed before the field is replaced, so each print releases the
        ' previous instance instead of leaving it to the finalizer.
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New System.Drawing.Font("Arial", 10)

        Dim center2 As New StringFormat
        center2.Alignment = StringAlignment.Near

        Dim rightalign As New StringFormat
        rightalign.Alignment = StringAlignment.Far
        Dim Hfrmt2 As New StringFormat
        Hfrmt2.Alignment = StringAlignment.Near

        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        TitleFont04 = New System.Drawing.Font("Arial", 10)

        ' The contract number is read once and appended to the subject text in both the original
        ' and the copy.
        Dim sm As String = VaP2BindingSource.Current("SmlouvaVaP").ToString
        Dim castkaVap As Double
        ' A missing sale price is treated as 0, so the amount in words and the total are both
        ' produced from zero.
        If VaP2BindingSource.Current("ProdejVaP") Is DBNull.Value Then
            castkaVap = 0
        Else
            castkaVap = VaP2BindingSource.Current("ProdejVaP")
        End If
        ' cisloCastky and an empty slovy are set just before castkaSlovy, and slovy plus koruny
        ' are printed right after it; e.g. castkaVap = 1500 gives cisloCastky "1500".
        cisloCastky = castkaVap.ToString
        slovy = ""
        castkaSlovy()

        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)
        y = y + 10
        y = y + 17
        ' A DBNull subject leaves the box empty, so only the "Předmět" label is drawn and y moves
        ' by the fixed 17 only.
        If VaP2BindingSource.Current("PredmetVaP") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            txtBox.Text = VaP2BindingSource.Current("PredmetVaP") & ", č. smlouvy: " & sm
        End If
        ' Routing the text through txtBox and selecting from 0 with length 1000 caps d at the
        ' first 1000 characters; TextBox.Select clamps a length past the end.
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText
        e.Graphics.DrawString("Předmět", TitleFont03, Brushes.Black, x1, y)
        If txtBox.Text = "" Then
        Else
            ' w2 is assigned only in this branch and is reused as the box width for accessories
            ' and notes below.
            w2 = x1 + 400
            ' Drawing into a 100-high rectangle makes GDI+ wrap the text to the box width and clip
            ' anything past the box height.
            Dim rectangle1 As System.Drawing.RectangleF = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " & d, TitleFont01, Brushes.Black, rectangle1)
            ' Extra spacing is estimated from character count, about 120 characters per wrapped
            ' line: +6 past 120, then +14 more past 240, 360 and 480. For example, 300 characters
            ' add 20, and 500 or more add the maximum 48.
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
        If VaP2BindingSource.Current("PrislusenstviVaP") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            ' Accessories follow the same steps as the subject, minus the contract suffix, and
            ' share the same length-based spacing rule.
            txtBox.Text = VaP2BindingSource.Current("PrislusenstviVaP")
        End If
        txtBox.Select(0, 1000)
        a = txtBox.SelectedText
        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y)
        If txtBox.Text = "" Then
        Else
            Dim rectangle2 As System.Drawing.RectangleF = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " & a, TitleFont01, Brushes.Black, rectangle2)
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
        ' PoznamkaRekl is assigned as it stands, with no DBNull check, unlike the two record
        ' columns above.
        txtBox.Text = PoznamkaRekl
        txtBox.Select(0, 1000)
        c = txtBox.SelectedText
        e.Graphics.DrawString("Poznámky ", TitleFont01, Brushes.Black, x1, y)
        If txtBox.Text = "" Then
            e.Graphics.DrawString("", TitleFont01, Brushes.Black, x2 - 5, y)
        Else
            Dim rectangle3 As System.Drawing.RectangleF = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " & c, TitleFont01, Brushes.Black, rectangle3)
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
        Line = y + 70
        With PrintDocument3.DefaultPageSettings
            ' A short rule starting at x7 + 30 marks off only the right-hand total area.
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x7 + 30), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 5
        ' The label is right-aligned to end at x9 and the FormatCurrency amount, in the current
        ' culture's currency format, is right-aligned to end at x11.
        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, RightA)
        e.Graphics.DrawString(FormatCurrency(castkaVap), tableFont, Brushes.Black, x11, y, rightalign)
        ' The 100-unit gap leaves room for signatures above the closing rule and the party
        ' captions.
        y = y + 100
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 5
        e.Graphics.DrawString("R E K L A M U J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)
        e.Graphics.DrawString("P Ř Í J E M C E   R E K L A M A C E: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
        '==============================================================================================================================================
        'Kopie
        '==============================================================================================================================================
        y = y + 140
        e.Graphics.DrawString("Reklamační protokol", TitleFont02, Brushes.Black, x2 - 30, y, center)
        y = y + 15
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x6 + 21), y, (.PaperSize.Width - .Margins.Right - 20), y)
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
        ' The deadline is re-read here, giving the same value as for the original.
        If NastaveniBindingSource.Current("OReklamacniLhuta") Is DBNull.Value Then
            LhutaDnuReklamace = 10
        Else
            LhutaDnuReklamace = NastaveniBindingSource.Current("OReklamacniLhuta")
        End If
        e.Graphics.DrawString("Lhůta na vyřízení reklamace prodejcem dnů: " + LhutaDnuReklamace.ToString, tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString("Číslo účtu:  " + FyUcet + "/" + FyKodBanky + " Banka: " + FyBanka, tableFont, Brushes.Black, x7, y)
        y = y + 25
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 2
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 5
        e.Graphics.DrawString("Datum : " + CStr(Now), tableFont, Brushes.Black, x7, y, SF)
        ' The copy adds 20 + 30 after the date instead of the original's single 40, so its
        ' amount-in-words row sits 10 units lower relative to the date.
        y = y + 20

        slovy = ""
        ' castkaSlovy runs again with cisloCastky unchanged from the original, so both copies
        ' print the same wording.
        castkaSlovy()
        y = y + 30
        e.Graphics.DrawString("Částka slovy", TitleFont01, Brushes.Black, x1, y)
        e.Graphics.DrawString(": " & slovy & koruny, TitleFont01, Brushes.Black, x2 - 5, y)
        y = y + 27
        If VaP2BindingSource.Current("PredmetVaP") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            txtBox.Text = VaP2BindingSource.Current("PredmetVaP") & ", č. smlouvy: " & sm
        End If
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText
        e.Graphics.DrawString("Předmět", TitleFont03, Brushes.Black, x1, y)
        If txtBox.Text = "" Then
        Else
            w2 = x1 + 400
            ' The copy reuses the same 1000-character cap, wrapping box and length-based spacing
            ' as the original's subject.
            Dim rectangle1 As System.Drawing.RectangleF = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " & d, TitleFont01, Brushes.Black, rectangle1)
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
        If VaP2BindingSource.Current("PrislusenstviVaP") Is DBNull.Value Then
            txtBox.Text = ""
        Else
            txtBox.Text = VaP2BindingSource.Current("PrislusenstviVaP")
        End If
        txtBox.Select(0, 1000)
        a = txtBox.SelectedText
        e.Graphics.DrawString("Příslušenství", TitleFont01, Brushes.Black, x1, y)
        If txtBox.Text = "" Then
        Else
            Dim rectangle2 As System.Drawing.RectangleF = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " & a, TitleFont01, Brushes.Black, rectangle2)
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
            Dim rectangle3 As System.Drawing.RectangleF = New RectangleF(x1 + 80, y, w2, 100)
            e.Graphics.DrawString("     : " & c, TitleFont01, Brushes.Black, rectangle3)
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
        If TitleFont04 IsNot Nothing Then TitleFont04.Dispose()
        ' After a print the field is left holding a bold Arial 10, not the regular one created
        ' earlier in the handler.
        TitleFont04 = New System.Drawing.Font("Arial", 10, FontStyle.Bold)

        Line = y + 70
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + x7 + 30), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 5
        e.Graphics.DrawString("Částka celkem: ", tableFont, Brushes.Black, x9, y, RightA)
        ' RightA and rightalign are both Far aligned, so the copy's total lines up exactly as the
        ' original's.
        e.Graphics.DrawString(FormatCurrency(castkaVap), tableFont, Brushes.Black, x11, y, RightA)

        y = y + 100
        With PrintDocument3.DefaultPageSettings
            e.Graphics.DrawLine(Pens.Silver, (.Margins.Left + 20), y, (.PaperSize.Width - .Margins.Right - 20), y)
        End With
        y = y + 5
        e.Graphics.DrawString("R E K L A M U J Í C Í: ", tableFont, Brushes.Black, x1, y - 22)
        e.Graphics.DrawString("Jméno: ", tableFont, Brushes.Black, x1, y)
        e.Graphics.DrawString(Jm, TitleFont, Brushes.Black, x1 + 65, y)
        e.Graphics.DrawString("P Ř Í J E M C E   R E K L A M A C E: ", tableFont, Brushes.Black, x7, y - 22)
        e.Graphics.DrawString(FyNazev, TitleFont, Brushes.Black, x7, y)
    End Sub

    ''' <summary>
    ''' Each step is followed by a new value on the Nahravani form's progress bar (60, 70, 80, 90,
    ''' then 100), so the bar's position shows how far the sequence got.
    ''' </summary>
    Sub PokladnaZauctovaniVD()
        My.Forms.Nahravani.pracuji.Value = 60
        NacisNastaveniPokladny()
        ' Settings are loaded first; if PokladnaNastavena is false afterwards, the progress form
        ' is closed and nothing after this line runs.
        If Not PokladnaNastavena Then My.Forms.Nahravani.Close() : Exit Sub
        My.Forms.Nahravani.pracuji.Value = 70
        NacteniPromenneSouctuVD()
        My.Forms.Nahravani.pracuji.Value = 80
        ZapsatPromenePokladnaVD()
        My.Forms.Nahravani.pracuji.Value = 90
        ZapsatPromenneNastaveniVD()
        ' UlozitVseVD runs only after both write steps, so the save covers the register and
        ' settings values written just before.
        UlozitVseVD()
        ' The sign flip comes after saving and before MainEET, so MainEET runs with the negated
        ' value, e.g. 500 becomes -500.
        PohybNaPokladne = PohybNaPokladne * (-1)
        eet_class.MainEET("VaP")
        My.Forms.Nahravani.pracuji.Value = 100
        ' The progress form is closed both on this normal path and on the early exit above, so
        ' neither path leaves it open.
        My.Forms.Nahravani.Close()
    End Sub


End Class
