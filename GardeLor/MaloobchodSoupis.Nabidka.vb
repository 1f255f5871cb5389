' Drives the retail stock list form's buttons and menus. Each handler copies fields of the
' selected MaloobchodNahledBindingSource row into shared variables and then opens another form, so
' those variables must be set before that form is created. Empty cells are skipped, and the
' variable keeps whatever value it held before. The stock print path fills the MaloobchodSklad
' table with items in stock, resets the filters, asks for page settings, computes column positions
' in Pozice2 and then prints. DrawVerticalLinesZ depends on those positions.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Partial Public Class MaloobchodSoupis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The x?a positions come from Pozice2, so call this only after it has run. With a left margin
    ''' of 100, the lines fall at 120, 280, 430, 515, 840, 920, 1022 and 1134.
    ''' </summary>
    Public Sub DrawVerticalLinesZ(ByVal G As System.Drawing.Graphics, ByVal Y1 As Integer, ByVal Y2 As Integer)
        ' Eight separators are drawn, and x3a, x6a, x8a and x10a get none. Four lines are shifted
        ' off their column start; for example, x5a = 530 minus 15 gives 515.
        G.DrawLine(Pens.Silver, x1a, Y1, x1a, Y2)
        G.DrawLine(Pens.Silver, x2a, Y1, x2a, Y2)
        G.DrawLine(Pens.Silver, x4a, Y1, x4a, Y2)
        G.DrawLine(Pens.Silver, x5a - 15, Y1, x5a - 15, Y2)
        G.DrawLine(Pens.Silver, x7a + 110, Y1, x7a + 110, Y2)
        G.DrawLine(Pens.Silver, x9a - 10, Y1, x9a - 10, Y2)
        G.DrawLine(Pens.Silver, x11a - 18, Y1, x11a - 18, Y2)
        G.DrawLine(Pens.Silver, x12a, Y1, x12a, Y2)
    End Sub

    Public Sub NactiPromenneNovyMal()

        ' With no rows, both values become '%'. With a row, a filled cell sets its variable to
        ' '%', and an empty cell leaves the variable as it was.
        If MaloobchodNahledBindingSource.Count > 0 Then

            'kdyz se neudela zadna podminka pokud vyplni nejaky konkretni zbozi a predmet nebude tam tak se napise chybova hlaska - to neni pozadovano

            If (MaloobchodNahledBindingSource.Current.Item("PredmetMal") Is DBNull.Value) Then

            Else
                NovyPredmetMal = "%"
            End If

            If (MaloobchodNahledBindingSource.Current.Item("FaCisloMal") Is DBNull.Value) Then

            Else
                NovyFakturaMal = "%"
            End If

        Else
            NovyPredmetMal = "%"
            NovyFakturaMal = "%"


        End If


    End Sub

    ''' <summary>
    ''' Reads Current without checking Count, so it needs at least one row, and Button1_Click checks
    ''' for that first. An empty FaCisloMal or KodDodavateleMal leaves NovyFakturaMal or
    ''' IDDOdavateleFiltr holding its earlier value.
    ''' </summary>
    Public Sub NactiPromenneDodavatelFa()    'Pokud se jedna o kartu ke sloupci "Dodavatel" a doklad ke sloupci "Doklad"

        If (MaloobchodNahledBindingSource.Current.Item("FaCisloMal") Is DBNull.Value) Then

        Else
            NovyFakturaMal = MaloobchodNahledBindingSource.Current.Item("FaCisloMal")
        End If

        If (MaloobchodNahledBindingSource.Current.Item("KodDodavateleMal") Is DBNull.Value) Then

        Else
            IDDOdavateleFiltr = MaloobchodNahledBindingSource.Current.Item("KodDodavateleMal")
        End If

    End Sub


    ''' <summary>
    ''' Like the other loaders, it leaves SklademPredmet untouched when the cell is empty, so the
    ''' value from an earlier item can remain.
    ''' </summary>
    Public Sub NactiPromenneMaloobchodKarta()

        If (MaloobchodNahledBindingSource.Current.Item("PredmetMal") Is DBNull.Value) Then 'dbnull proto aby v console nebylo upozorneni "Conversion from string "" to type 'Double' is not valid.  COnversion to double is taken relative to the current culture, whereas conversion to string is x?

        Else
            SklademPredmet = MaloobchodNahledBindingSource.Current.Item("PredmetMal")   'zaslani dat do MaloobchodKarta
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If MaloobchodNahledBindingSource.Count > 0 Then

            ' SklademPredmet is set before the MaloobchodKarta instance is created and shown.
            NactiPromenneMaloobchodKarta()

            Dim SB As New MaloobchodKarta
            SB.Show()
            SB.Enabled = True
            SB.TopMost = True
        Else
            MessageBox.Show("Nemáte vybrané žádné zboží.")

        End If

    End Sub

    Private Sub tlPrecenit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlPrecenit.Click

        ' No Count check is needed here, because NactiPromenneNovyMal handles an empty list
        ' itself.
        NactiPromenneNovyMal()

        Dim SP As New MaloobchodNaskladnit
        SP.Show()
        SP.Enabled = True
        SP.TopMost = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click   'KARTA

        If MaloobchodNahledBindingSource.Count > 0 Then

            NactiPromenneDodavatelFa()

            ' The 'ano' flag is set before the MaloobchodDodavatel form opens. Unlike the other
            ' forms opened here, this one is not made TopMost.
            NeupravovatMal = "ano"

            Dim SB As New MaloobchodDodavatel

            SB.Show()
            SB.Enabled = True

        Else
            MessageBox.Show("Nemáte vybrané žádné zboží.")
        End If

    End Sub

    Private Sub MPoznamka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MPoznamka.Click

        If MaloobchodNahledBindingSource.Count > 0 Then

            ' The ID goes into IDMalZrusit before NahrejZrusitMal runs. If ZboziNacteno is False
            ' afterwards, the handler ends before asking anything.
            IDMalZrusit = MaloobchodNahledBindingSource.Current.Item("ID-Mal")

            NahrejZrusitMal()
            If Not ZboziNacteno Then Exit Sub
            Dim OtazkaPredmetu As String = "Chcete přidat poznámku ke zboží?"
            Dim OknoNad As String = "Upozornění"
            Dim OknoTlacitka As DialogResult = MessageBox.Show(OtazkaPredmetu, OknoNad, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If OknoTlacitka = Windows.Forms.DialogResult.Yes Then

                ' InputBox returns an empty string when cancelled, and that empty note still goes
                ' through ZapsatPoznamku and the save.
                PridanaPoznakaZastavy = InputBox("Napište poznámku", "Přidání poznámky")

                ' The steps run in a fixed order: write the note, save the goods, then reapply the
                ' filter.
                ZapsatPoznamku()
                UlozitZboziMalobchodu()

                Call PotrditFiltrZastavarny()

            End If

            If OknoTlacitka = Windows.Forms.DialogResult.No Then

            End If

        Else
            MessageBox.Show("Nemáte vybrané žádné zboží.")

        End If

    End Sub

    Private Sub MZrusit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MZrusit.Click

        If MaloobchodNahledBindingSource.Count > 0 Then

            ' The status is checked in order: missing, 'Zrušeno', then 'Prodáno'. Only an item
            ' with some other status opens Zruseni. The DBNull check comes first so the string
            ' comparisons never see a null cell.
            If (MaloobchodNahledBindingSource.Current.Item("StavMal") Is DBNull.Value) Then
                MessageBox.Show("Zboží nemá stav.", "Upozornění")
            Else
                If MaloobchodNahledBindingSource.Current.Item("StavMal") = "Zrušeno" Then
                    MessageBox.Show("Zboží již je zrušené.", "Upozornění")
                Else
                    If MaloobchodNahledBindingSource.Current.Item("StavMal") = "Prodáno" Then
                        MessageBox.Show("Zboží již je prodané.", "Upozornění")
                    Else

                        ' IDMalZrusit is set before the Zruseni instance is created, so the value
                        ' is in place when that form starts.
                        IDMalZrusit = MaloobchodNahledBindingSource.Current.Item("ID-Mal") 'do promenne hodi id

                        Dim SB As New Zruseni
                        SB.Show()
                        SB.Enabled = True
                        SB.TopMost = True

                    End If
                End If
            End If
        Else
            MessageBox.Show("Nemáte vybrané žádné zboží.")

        End If

    End Sub

    ''' <summary>
    ''' Needs no selected row, so MaloobchodSkupiny opens even when the list is empty;
    ''' MDodavatel_Click works the same way.
    ''' </summary>
    Private Sub MSkupiny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSkupiny.Click
        Dim SB As New MaloobchodSkupiny
        SB.Show()
        SB.Enabled = True
        SB.TopMost = True
    End Sub

    Private Sub MDodavatel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MDodavatel.Click


        Dim SB As New MaloobchodDodavatele
        SB.Show()
        SB.Enabled = True
        SB.TopMost = True

    End Sub


    ''' <summary>
    ''' Every filter except StavFiltr is set to '%'. StavFiltr and the ZStav box both get 'Skladem',
    ''' so the shown filter matches the one used, and the other filter boxes are cleared.
    ''' </summary>
    Public Sub vyplnitFiltrZastavarnyX()

        'Natvrdo nastavit apady
        ZboziFiltr = "%"
        StavFiltr = "Skladem"
        FaCisloFiltr = "%"
        UctovalFiltr = "%"
        DokladFiltr = "%"
        SkupinaFiltr = "%"
        DodavatelFiltr = "%"

        ZSmluva.Text = ""
        ZRC.Text = ""
        ZPrijmeni.Text = ""
        ZPredmet.Text = ""
        ZStav.Text = "Skladem"
        ZUctoval.Text = ""
        ZSkupina.Text = ""

    End Sub


    Private Sub ZbožíSklademToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZbožíSklademToolStripMenuItem.Click

        Try
            'filtr zastavy

            MaloobchodSkladTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_PASSWORD")
            ' Loads only rows for the 'Skladem' status. A failure is shown in a message box, and
            ' the method still goes on with the filters and the row check.
            MaloobchodSkladTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodSklad, "Skladem")

        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try

        vyplnitFiltrZastavarnyX()
        vyplnitFiltrDatumZastavy2()

        NahrejMal()
        NahrejMal2()

        Dim Pocet1 As Integer = MaloobchodSkladBindingSource.Count

        ' Printing is offered only when the filled stock table has rows; an empty result ends
        ' without a message. The page settings are replaced with fresh defaults on each run, so
        ' the last dialog choice is not carried over.
        If MaloobchodSkladBindingSource.Count > 0 Then

            PrintDocument1.DefaultPageSettings = New System.Drawing.Printing.PageSettings
            ' The progress bar shows 3 during the print call and goes back to 0 after it returns.
            ToolStripProgressBar1.Value = 3
            SubTiskFiltrVaP2()

            ToolStripProgressBar1.Value = 0
        Else



        End If


    End Sub


    Sub SubTiskFiltrVaP2()

        ' Select printer or other Page Setup

        Try

            PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
            ' The dialog starts from the current default settings and does not let the user change
            ' the orientation.
            PageSetupDialog1.AllowOrientation = False

            Dim DialogResult As DialogResult = PageSetupDialog1.ShowDialog()

            If DialogResult = Windows.Forms.DialogResult.OK Then


                ' Only an OK result prints; Cancel skips printing without changing anything.
                PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
                tableFont = New Font("Arial", 8)
                TitleFont = New Font("Arial", 10, FontStyle.Bold)
                TitleFont02 = New Font("Arial", 10)
                TitleFont03 = New Font("Arial", 16, FontStyle.Bold)

                ' x1 and x1a start at the left margin, and Pozice2 then adds its offsets to them.
                ' pageWidth must be set before Pozice2, which uses it for w9.
                x1 = PrintDocument1.DefaultPageSettings.Margins.Left
                With PrintDocument1.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom

                End With

                x1a = PrintDocument1.DefaultPageSettings.Margins.Left
                With PrintDocument1.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom

                End With

                ' Pozice2 needs x1, x1a and pageWidth set just above. pageNo restarts at 0 for
                ' each run, and the binding source is moved to its first row before Print is
                ' called.
                Pozice2()
                pageNo = 0

                MaloobchodSkladBindingSource.MoveFirst()

                'Just before the PrintDocuments Print command
                PrintDocument1.Print()

            Else

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub


    Sub Pozice2()

        ' x00 to x04 and w0 are not reset before this call, so each call adds another 100 to them.
        ' By contrast, SubTiskFiltrVaP2 resets x1 and x1a to the margin first.
        x00 = x00 + 100
        x01 = x01 + 100
        x02 = x02 + 100
        x03 = x03 + 100
        x04 = x04 + 100

        ' With a left margin of 100, this gives x1 = 119, x2 = 219, x3 = 269 and so on up to x11
        ' = 829.
        x1 = x1 + 19
        x2 = x1 + 100
        x3 = x2 + 50
        x4 = x3 + 40
        x5 = x4 + 60
        x6 = x5 + 60
        x7 = x6 + 60
        x8 = x7 + 85
        x9 = x8 + 85
        x10 = x9 + 80
        x11 = x10 + 90

        ' With a left margin of 100, this gives x1a = 120, x2a = 280, x3a = 370 and so on up to
        ' x12a = 1134.
        x1a = x1a + 20
        ' x2a to x12a are chained off x1a, so changing one step moves every later column; for
        ' example, x4a = 370 + 60 = 430.
        x2a = x1a + 160
        x3a = x2a + 90
        x4a = x3a + 60
        x5a = x4a + 100
        x6a = x5a + 100
        x7a = x6a + 100
        x8a = x7a + 100
        x9a = x8a + 100
        x10a = x9a + 80
        x11a = x10a + 30
        x12a = x11a + 94

        w0 = w0 + 100
        ' w1 to w8 are the gaps between consecutive x columns and together equal x9 - x1 = 540, so
        ' w9 takes what is left of pageWidth. On Letter paper with default one-inch margins,
        ' pageWidth is 650 and w9 is 110.
        w1 = x2 - x1
        w2 = x3 - x2
        w3 = x4 - x3
        w4 = x5 - x4
        w5 = x6 - x5
        w6 = x7 - x6
        w7 = x8 - x7
        w8 = x9 - x8
        w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

    End Sub

    Public Sub DatumFiltruVaP2()
        ' Both dates become short date strings in the current culture, so the text depends on the
        ' regional settings.
        FiltrDatumOdVaP = FormatDateTime(ZDatumOd.Value, DateFormat.ShortDate).ToString
        FiltrDatumDoVaP = FormatDateTime(ZDatumDo.Value, DateFormat.ShortDate).ToString
    End Sub


End Class
