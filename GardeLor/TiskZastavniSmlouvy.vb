' Prints a pawn contract for the contract number held in promenne.nCisloZastavniSmlouvy.
' VytisknoutSmlouvu loads the pledged items, the totals, the company header, the settings and the
' customer into the form's data sources. Print1 then asks for page settings, works out column
' positions in shared x/w fields and starts the print job. The PrintPage handler reads those
' fields and the binding sources' current rows. Through databaze it merges every item row into
' four numbered text lists, then draws the header, the client and lender blocks, those lists, the
' contract text, the amounts and the signature sections on one page. Everything has to be loaded
' before Print1 runs, because PrintPage only reads what is already in the binding sources.
Imports System.IO
Imports System.Text
Imports System.Data.SqlServerCe

''' <summary>
''' A form that does the printing. The loading methods fill its table adapters, and the private
''' strings below collect the per-item texts that PrintPage lays out.
''' </summary>
Public Class TiskZastavniSmlouvy
    ''' <summary>
    ''' These four strings are built item by item in databaze: serial numbers, pledged objects,
    ''' notes (with gold details), and accessories. NullPoradoveCisla clears them before each page
    ''' is drawn.
    ''' </summary>
    Dim PrSerCPre As String
    Dim PrZastPre As String
    Dim PrPozn As String
    Dim PrPrisPre As String
    ''' <summary>
    ''' pPr..pPr3 hold the text form of the matching dPr..dPr3 counters. That text is used as the
    ''' "n." prefix when an item is appended to a list.
    ''' </summary>
    Dim pPr As String
    Dim pPr1 As String
    Dim pPr2 As String
    Dim pPr3 As String
    ''' <summary>
    ''' Running item counters, one per list. They all advance together in NacteniPoradovychCisel, so
    ''' for any row they hold the same number.
    ''' </summary>
    Dim dPr As Double
    Dim dPr1 As Double
    Dim dPr2 As Double
    Dim dPr3 As Double
    ''' <summary>
    ''' Gold weight, price per gram and fineness of the current row, as strings, filled only when
    ''' all three are present and valid.
    ''' </summary>
    Dim ZGramu2 As String
    Dim ZKcG2 As String
    Dim ZRyzost2 As String

    ''' <summary>
    ''' Fills the Zastavarna2 table with the item rows of the current contract number, using a new
    ''' connection each time. A failure is shown in a message box and the table keeps whatever it
    ''' held before.
    ''' </summary>
    Public Sub NahratZastavu()
        Try
            Zastavarna2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Zastavarna2TableAdapter.Fill(_MyDatabase_1DataSet.Zastavarna2, promenne.nCisloZastavniSmlouvy)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills ZastavarnaSoucet with the totals row for the same contract number. PrintPage reads the
    ''' loan, fee and repayment amounts from its current row.
    ''' </summary>
    Public Sub NahrejSoucet()
        Try
            ZastavarnaSoucetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ZastavarnaSoucetTableAdapter.Fill(_MyDatabase_1DataSet.ZastavarnaSoucet, promenne.nCisloZastavniSmlouvy)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TiskZastavniSmlouvy_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Public entry point. It only forwards to the private method that loads the data and prints.
    ''' </summary>
    Public Sub VytisknoutSmlouvu()
        TiskPokladnyZastavniSmlouvy()
    End Sub

    ''' <summary>
    ''' Loads every data source PrintPage reads, then prints. The loads must come before Print1,
    ''' since the print handler works only from the filled binding sources and shared fields.
    ''' </summary>
    Private Sub TiskPokladnyZastavniSmlouvy()

        ' Items first, then totals, company info and the Nastaveni table.
        NahratZastavu()
        NahrejSoucet()
        NahrejInfoFy()
        NahrejNastaveni()
        ' The reader returned here is closed straight away. The connection field it opened is
        ' closed on the next line, so no connection stays open while the page setup dialog waits.
        NahrejNastaveni_02().Close()
        connection.Close()
        ' The totals are loaded a second time here, after the settings queries.
        NahrejSoucet()
        ' Loads the customer for promenne.ZZakaznik. PrintPage later prints the client's name,
        ' address and ID card details.
        spojeni.NahrejZakaznika(promenne.ZZakaznik)

        ' Keeps the form above other windows while the page setup dialog and printing run.
        Me.TopMost = True

        Print1()
    End Sub

    ''' <summary>
    ''' Shows the page setup dialog and, on OK, sets the fonts and column positions that PrintPage
    ''' uses, then prints two copies. If the dialog is cancelled, nothing is printed.
    ''' </summary>
    Sub Print1()

        ' A fresh PageSettings object is created on each call, so margins chosen in an earlier
        ' print do not carry over into the dialog.
        PrintZastavniSmlouvy.DefaultPageSettings = New Printing.PageSettings

        PageSetupDialogZastavniSmlouvy.PageSettings = PrintZastavniSmlouvy.DefaultPageSettings
        ' Orientation is locked because the fixed column offsets below are laid out for the page
        ' as the dialog returns it.
        PageSetupDialogZastavniSmlouvy.AllowOrientation = False

        If PageSetupDialogZastavniSmlouvy.ShowDialog() = Windows.Forms.DialogResult.OK Then

            PrintZastavniSmlouvy.DefaultPageSettings = PageSetupDialogZastavniSmlouvy.PageSettings
            ' These fonts are assigned here but are created again at the start of PrintPage and
            ' disposed at its end. The page itself is drawn with the handler's own instances.
            tableFont = New System.Drawing.Font("Arial", 9)   ' Font používaný pro tisk Tabulky
            TitleFont = New System.Drawing.Font("Arial", 9, FontStyle.Bold)   ' tučný Font používaný pro tisk Nadpisu
            TitleFont02 = New System.Drawing.Font("Arial", 10)  ' Font používaný pro tisk Tabulky
            TitleFont03 = New System.Drawing.Font("Arial", 8, FontStyle.Bold)
            'první tabulka zastavní
            x1 = Me.PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left     'vždy nastavit před každým intiDraw !!!
            ' Printable width and height in hundredths of an inch: paper size minus both margins.
            ' For a paper width of 850 with margins of 100, pageWidth is 650.
            pageWidth = PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width _
             - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left _
              - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right
            pageHeight = PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Height _
               - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Top _
               - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Bottom

            ' These header offsets are raised by 100 on every call and are never reset here, so
            ' they keep growing across prints in one session.
            x00 = x00 + 100  'hlavička fy
            x01 = x01 + 100
            x02 = x02 + 100
            x03 = x03 + 100
            x04 = x04 + 100


            ' x1 starts from the left margin plus 20. With default 100 margins (hundredths of an
            ' inch) the columns fall at x1 = 120, x2 = 220, x3 = 270, x4 = 310, x5 = 370, x6 =
            ' 430, x7 = 490, x8 = 575, x9 = 660, x10 = 740, x11 = 830. PrintPage positions almost
            ' everything from these, so changing one step moves every column after it.
            x1 = x1 + 20    ' Datum Zastavní
            ' Each x step is measured from the previous column, not from the margin.
            x2 = x1 + 100   ' Dne
            x3 = x2 + 50    ' Vyplatit dne
            x4 = x3 + 40    ' Jméno
            x5 = x4 + 60    ' 1 jméno
            x6 = x5 + 60    ' Popis zastaveného zboží
            x7 = x6 + 60    ' Zboží
            x8 = x7 + 85    ' Cena za zboží
            x9 = x8 + 85    ' Výpůjčka
            x10 = x9 + 80   ' Záloha
            x11 = x10 + 90   ' Záloha


            'druhá tabulka zastavní
            x1a = Me.PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left     'vždy nastavit před každým intiDraw !!!
            ' The same printable size is computed again; the values do not differ from the first
            ' time.
            pageWidth = PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width _
             - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left _
              - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right
            pageHeight = PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Height _
               - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Top _
               - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Bottom

            ' The second set of columns also starts 20 in from the left margin. With a margin of
            ' 100 the columns fall at 120, 200, 280, 320, 360, 415, 470, 555, 620, 700, 730 and
            ' 830.
            x1a = x1a + 20
            x2a = x1a + 80   ' Datum zastaveniay 
            x3a = x2a + 80   ' 1 Dne
            x4a = x3a + 40    ' 1 Jméno
            x5a = x4a + 40   '  Z
            x6a = x5a + 55    ' Vypůjčka
            x7a = x6a + 55    ' Záloha
            x8a = x7a + 85    ' Doklad vystavil
            x9a = x8a + 65    ' Počet dní  
            x10a = x9a + 80  ' Celkem za dny
            x11a = x10a + 30   ' Odměna
            x12a = x11a + 100   ' odměna
            w0 = w0 + 100

            ' Item Width in inches times 100.
            w1 = x2 - x1    ' Cislo zastavní
            w2 = x3 - x2    ' Dne
            w3 = x4 - x3    ' Vyplatit dne
            w4 = x5 - x4    ' Jméno
            w5 = x6 - x5    ' 1 jméno
            w6 = x7 - x6    ' Popis zastaveného zboží
            w7 = x8 - x7    ' Zboží
            w8 = x9 - x8    ' Cena za zboží
            ' w9 takes whatever is left of the printable width. With pageWidth 650 and w1..w8
            ' summing to 540, w9 is 110. PrintPage later overwrites w2 as a wrapping width.
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8  ' Výpůjčka


            ' The page counter and the item cursor are reset, so PrintPage starts from page 1 and
            ' the first item row.
            pageNo = 0
            Zastavarna2BindingSource.MoveFirst()

            'Kolik Vás bude vytisknuto 
            PrintZastavniSmlouvy.PrinterSettings.Copies = 2

            ' Copies is set to 2 just above, and Print raises the PrintPage event through the
            ' printer's copy handling.
            PrintZastavniSmlouvy.Print()

        End If
    End Sub

    ''' <summary>
    ''' Draws the whole contract on one page. The layout is a series of fixed vertical steps on y,
    ''' using the column positions Print1 stored and the current rows of the binding sources.
    ''' </summary>
    Private Sub PrintZastavniSmlouvy_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintZastavniSmlouvy.PrintPage

        ' The page number is counted here but not printed by this handler.
        pageNo = pageNo + 1

        ' All fonts are created per page and disposed at the end of this handler, so each page has
        ' its own instances.
        tableFont = New System.Drawing.Font("Arial", 9)   ' Font používaný pro tisk Tabulky
        TitleFont = New System.Drawing.Font("Arial", 9, FontStyle.Bold)   ' tučný Font používaný pro tisk Nadpisu
        TitleFont01 = New System.Drawing.Font("Arial", 8)
        TitleFont02 = New System.Drawing.Font("Arial", 10)  ' Font používaný pro tisk Tabulky
        TitleFont03 = New System.Drawing.Font("Arial", 8, FontStyle.Bold)
        TitleFont05 = New System.Drawing.Font("Arial", 18, FontStyle.Bold)
        TitleFont04 = New System.Drawing.Font("Arial", 10)

        Dim Font As New System.Drawing.Font("Arial", 10, FontStyle.Bold)   ' tučný Font používaný pro tisk Nadpisu
        Dim Font2 As New System.Drawing.Font("Arial", 14, FontStyle.Bold)


        Dim textSmlouvy As String
        Dim Datum01 As String
        Dim Datum02 As String


        ' sParcel1 (and s2) use far alignment. With it, the point passed to DrawString is the
        ' right edge of the text, which is how the amount rows line up their labels and values.
        Dim sParcel1 As StringFormat
        sParcel1 = New StringFormat()
        sParcel1.Alignment = StringAlignment.Far

        Dim s1 As StringFormat
        s1 = New StringFormat()
        s1.Alignment = StringAlignment.Near

        Dim s2 As StringFormat

        s2 = New StringFormat()
        s2.Alignment = StringAlignment.Far

        Dim s3 As StringFormat

        s3 = New StringFormat()
        s3.Alignment = StringAlignment.Near


        Dim s111 As StringFormat
        s111 = New StringFormat()
        s111.Alignment = StringAlignment.Near


        Dim s11 As StringFormat
        s11 = New StringFormat()

        ' Copies the company columns into the Fy* fields before any of them are drawn.
        HlavickaFirmny()



        ' y starts 20 below the top margin for the title row.
        y = PrintZastavniSmlouvy.DefaultPageSettings.Margins.Top
        y = y + 20

        ' A missing dleZakona setting becomes an empty string, so the title then reads only "
        ' číslo :  ".
        If NastaveniBindingSource.Current("dleZakona") Is System.DBNull.Value Then
            dleZakona = ""
        Else
            dleZakona = NastaveniBindingSource.Current("dleZakona")
        End If

        'první tabulka zastavní
        e.Graphics.DrawString(dleZakona & " číslo :  ", TitleFont02,
            Brushes.Black, x1, y, s111)
        ' The contract number is drawn in the 18 pt bold font at column x9, 7 units higher than
        ' the 10 pt label on the same row.
        e.Graphics.DrawString(promenne.nCisloZastavniSmlouvy, TitleFont05,
            Brushes.Black, x9, y - 7, s111)

        y = y + 24

        ' A rule across the printable width, inset 20 from each margin, under the title.
        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 20, y, _
                 PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)

        y = PrintZastavniSmlouvy.DefaultPageSettings.Margins.Top + 190
        y = y + 5

        ' The pawn date is printed with the raw value's ToString, so it uses the default date and
        ' time format of the culture.
        Datum01 = Zastavarna2BindingSource.Current("DatumZastavyZastavarna").ToString()

        e.Graphics.DrawString("Datum zástavy: ", tableFont,
            Brushes.Black, x7 + 100, y, s11)
        e.Graphics.DrawString(" " & Datum01, TitleFont,
            Brushes.Black, x8 + 107, y, s11)

        e.Graphics.DrawString("Telefon : ", tableFont,
           Brushes.Black, x4, y, s11)

        e.Graphics.DrawString(" " & FyTelefon, TitleFont,
          Brushes.Black, x4 + 52, y, s11)

        'splatnost
        e.Graphics.DrawString("Splatnost : ", tableFont,
        Brushes.Black, x1, y, s11)

        ' The due date is reduced to a short date string. Datum02 is reused in the large
        ' "Splatnost" line in the amounts section further down.
        Datum02 = FormatDateTime(Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna"), DateFormat.ShortDate).ToString()

        e.Graphics.DrawString(FormatDateTime(Datum02, DateFormat.ShortDate).ToString(), TitleFont,
        Brushes.Black, x2 - 25, y, s11)

        y = y + 17

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 20, y, _
                          PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)

        ' The client block and, further down, the lender block both start at Margins.Top + 72.
        ' The date row above (Top + 195) falls between the lender block's double rule (Top +
        ' 186/188) and the rule at Top + 212. This works only because the lender block always
        ' ends 114 below its start.
        y = PrintZastavniSmlouvy.DefaultPageSettings.Margins.Top + 72

        ' Runs before the client lines, which print Jm, adr2, adr, cOP and OPV.
        Call promenne.ZakaznikAdresar()

        ' The section caption sits 22 above the first data row. Labels go at x1 and values 65
        ' further right, and each row moves y down 19.
        e.Graphics.DrawString("K L I E N T (vydlužitel): ", tableFont,
       Brushes.Black, x1, y - 22)

        e.Graphics.DrawString("Jméno: ", tableFont,
             Brushes.Black, x1, y)

        e.Graphics.DrawString(Jm, TitleFont,
        Brushes.Black, x1 + 65, y)
        y = y + 19

        e.Graphics.DrawString("Město: ", tableFont,
           Brushes.Black, x1, y)

        e.Graphics.DrawString(adr2, tableFont,
        Brushes.Black, x1 + 65, y)
        y = y + 19

        e.Graphics.DrawString("Adresa: ", tableFont,
         Brushes.Black, x1, y)

        e.Graphics.DrawString(adr, tableFont,
        Brushes.Black, x1 + 65, y)
        y = y + 19

        'číslo občanky 
        e.Graphics.DrawString("č.OP: ", tableFont,
       Brushes.Black, x1, y)

        e.Graphics.DrawString(cOP, tableFont,
        Brushes.Black, x1 + 65, y)
        y = y + 19

        'Občanku vydal 
        e.Graphics.DrawString("OP vydal: ", tableFont,
       Brushes.Black, x1, y)

        e.Graphics.DrawString(OPV, tableFont,
        Brushes.Black, x1 + 65, y)
        y = y + 19

        ' y goes back to the same top as the client block, so the lender block is printed beside
        ' it rather than below it.
        y = PrintZastavniSmlouvy.DefaultPageSettings.Margins.Top + 72


        Dim cestaLoga As String
        ' Možnost výpisu nastavení
        cestaLoga = Convert.ToString(NastaveniBindingSource.Current("KOstatniNastaveni"))
        ' These two strings hold optional suffixes for the lender block. They stay empty unless
        ' the tax ID (DIČ) or the branch ID (IČP) is set.
        Dim KontrolaSitKontaktZastavForm As String
        Dim KontrolaSitZastavForm As String
        KontrolaSitKontaktZastavForm = ""
        KontrolaSitZastavForm = ""
        ' HlavickaFirmny stores the literal "Nothing" for a DBNull column, so "not set" is tested
        ' as either that word or an empty string. Otherwise the suffix becomes ", DIČ: " plus the
        ' value.
        If FyDic = "Nothing" Or FyDic = "" Then
        Else
            KontrolaSitKontaktZastavForm = ", " & "DIČ" & ": " & FyDic
        End If

        If FyICP = "Nothing" Or FyICP = "" Then
        Else
            KontrolaSitZastavForm = ", " & "IČP" & ": " & FyICP
        End If

        ' cestaLoga is a file path taken from settings. When the file exists it is drawn as a 120 ×
        ' 120 logo at x10 - 30, and the lender block moves left to x5 + 10 to make room. Otherwise
        ' the block starts at x7.
        If Not System.IO.File.Exists(cestaLoga) Then

            'Určuje pozici loga a obrázku jak budou postaveny 
            e.Graphics.DrawString("V Ě Ř I T E L (zapůjčitel): ", tableFont,
                          Brushes.Black, x7, y - 22)

            ' The company name uses the bold title font; the rows below use the table font, each
            ' 19 lower.
            e.Graphics.DrawString(FyNazev, TitleFont,
                        Brushes.Black, x7, y)

            y = y + 19
            e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont,
              Brushes.Black, x7, y)
            y = y + 19

            ' Without a branch (Pobocka empty or "Nothing"), the seat's post code and city get
            ' their own row, the IČO gets the next row and the file mark gets the one after. The
            ' final step of 38 makes this variant end at the same y as the branch variant.
            If FyPobocka = "" Or FyPobocka = "Nothing" Then
                e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont,
                           Brushes.Black, x7, y)
                y = y + 19

                e.Graphics.DrawString("IČO: " & FyIco & KontrolaSitKontaktZastavForm, tableFont,
                         Brushes.Black, x7, y)
                y = y + 19

                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont,
                 Brushes.Black, x7, y)

                y = y + 38
            Else
                e.Graphics.DrawString(FyPsc & " " & FyMesto & ", " & "IČO: " & FyIco & KontrolaSitKontaktZastavForm, tableFont,
                         Brushes.Black, x7, y)
                y = y + 19
                e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont,
                           Brushes.Black, x7, y)
                y = y + 19

                e.Graphics.DrawString(FyPSCP & " " & FyMestoP & KontrolaSitZastavForm, tableFont,
                       Brushes.Black, x7, y)

                y = y + 19


                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont,
               Brushes.Black, x7, y)
                y = y + 19
            End If

        Else


            ' Image.FromFile keeps the file open until the image is disposed. The image is
            ' therefore disposed right after drawing, which releases the logo file again.
            Dim imageObr As Image = Image.FromFile(cestaLoga)
            e.Graphics.DrawImage(imageObr, x10 - 30, y - 17, 120, 120)
            imageObr.Dispose()

            'Určuje pozici loga a obrázku jak budou postaveny 
            e.Graphics.DrawString("V Ě Ř I T E L (zapůjčitel): ", tableFont,
                          Brushes.Black, x5 + 10, y - 22)
            e.Graphics.DrawString(FyNazev, TitleFont,
                        Brushes.Black, x5 + 10, y)

            y = y + 19
            e.Graphics.DrawString("Sídlo firmy: " & FyUlice, tableFont,
              Brushes.Black, x5 + 10, y)
            y = y + 19

            If FyPobocka = "" Or FyPobocka = "Nothing" Then
                e.Graphics.DrawString(FyPsc & " " & FyMesto, tableFont,
                           Brushes.Black, x5 + 10, y)
                y = y + 19

                e.Graphics.DrawString("IČO: " & FyIco & KontrolaSitKontaktZastavForm, tableFont,
                        Brushes.Black, x5 + 10, y)
                y = y + 19

                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont,
                 Brushes.Black, x5 + 10, y)

                y = y + 38
            Else
                e.Graphics.DrawString(FyPsc & " " & FyMesto & ", " & "IČO: " & FyIco & KontrolaSitKontaktZastavForm, tableFont,
                         Brushes.Black, x5 + 10, y)
                y = y + 19
                e.Graphics.DrawString("Provozovna: " & FyPobocka & ", " & FyUliceP, tableFont,
                           Brushes.Black, x5 + 10, y)
                y = y + 19

                e.Graphics.DrawString(FyPSCP & " " & FyMestoP & KontrolaSitZastavForm, tableFont,
                       Brushes.Black, x5 + 10, y)

                y = y + 19


                e.Graphics.DrawString("Spisová značka:" & FySpisovaZnacka, tableFont,
               Brushes.Black, x5 + 10, y)

                y = y + 19
            End If

        End If

        ' Two silver rules 2 apart close the header. For both lender variants they fall at Top +
        ' 186 and Top + 188.
        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 20, y, _
                     PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 2

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 20, y, _
                 PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)


        y = y + 25

        'první tabulka zastavní'

        NullPoradoveCisla()
        ' Walks every item row of the contract. The loop handles all rows but the last, moving
        ' forward after each one, and the call after the loop handles the last row. With 3 rows,
        ' databaze runs at positions 0 and 1 inside the loop and at 2 after it; with 1 row, only
        ' the call after the loop runs.
        Zastavarna2BindingSource.MoveFirst()
        While (Zastavarna2BindingSource.Position() + 1 < Zastavarna2BindingSource.Count)

            databaze()

            Zastavarna2BindingSource.MoveNext()

        End While
        databaze()
        ' The cursor goes back to the first item, so later reads of
        ' Zastavarna2BindingSource.Current (issuer, number of days) use the first row.
        Zastavarna2BindingSource.MoveFirst()

        Me.Invalidate()

        y = y + 9

        ' Putting the text through txtBox and selecting from 0 to 1000 keeps at most the first
        ' 1000 characters of the list for printing.
        txtBox.Text = PrZastPre
        txtBox.Select(0, 1000)
        d = txtBox.SelectedText

        e.Graphics.DrawString("Předmět", TitleFont03,
            Brushes.Black, x1, y)

        If PrZastPre = "" Then

        Else

            ' w2 is reused here as the width of the wrapping rectangle, x9 + 20 (680 with a left
            ' margin of 100). The following rectangles keep this width. PrZastPre is never empty
            ' once databaze has run, because NacteniPredmetu always appends at least the numbered
            ' prefix.
            w2 = x9 + 20

            Dim r2 As New RectangleF(x2 - 30, y, w2, 100)

            e.Graphics.DrawString(": " & d, TitleFont03,
                       Brushes.Black, r2)

            ' The text wraps inside a rectangle 100 high, and y is moved down by length to leave
            ' room for the extra lines. Over 120 characters adds 6, over 240 adds 20 in total,
            ' over 360 adds 34, and over 480 adds 48. For a 300 character list the next label is 6
            ' + 14 + 17 = 37 below.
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

        ' Accessories are always printed, even when empty; then only the ": " prefix appears after
        ' the label.
        txtBox.Text = PrPrisPre
        txtBox.Select(0, 1000)
        a = txtBox.SelectedText

        e.Graphics.DrawString("Příslušenství", TitleFont01,
            Brushes.Black, x1, y)


        ' r5 and r6 reuse the w2 width set for the object list, and the same fixed height of 100.
        Dim r5 As New RectangleF(x2 - 30, y, w2, 100)

        e.Graphics.DrawString(": " & a, TitleFont01,
                   Brushes.Black, r5)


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

        y = y + 17

        txtBox.Text = PrSerCPre
        txtBox.Select(0, 1000)
        b = txtBox.SelectedText

        e.Graphics.DrawString("Výrobní číslo", TitleFont01,
            Brushes.Black, x1, y)


        Dim r6 As New RectangleF(x2 - 30, y, w2, 100)

        e.Graphics.DrawString(": " & b, TitleFont01,
                 Brushes.Black, r6)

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

        e.Graphics.DrawString("Poznámky ", TitleFont01,
            Brushes.Black, x1, y)

        ' With no notes, only the colon is drawn and y advances by the plain 17 step.
        If PrPozn = "" Then
            e.Graphics.DrawString(": ", TitleFont01,
               Brushes.Black, x2 - 30, y)
        Else

            Dim r7 As New RectangleF(x2 - 30, y, w2, 100)

            e.Graphics.DrawString(": " & c, TitleFont01,
                     Brushes.Black, r7)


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

        Dim enc As System.Text.Encoding
        enc = System.Text.Encoding.Default

        Dim ctecka As Object
        textSmlouvy = ""
        ' Reads every row of Nastaveni and keeps smlouvaZ from the last row read as the contract
        ' text. The reader and the shared connection are both closed right after the loop.
        ctecka = NahrejNastaveni_02()
        While ctecka.Read
            textSmlouvy = ctecka.Item("smlouvaZ").ToString
        End While
        ctecka.Close()
        connection.Close()


        y = y + 26

        ' The contract text is wrapped in a rectangle x10 + 50 wide (790 with a left margin of
        ' 100) and 500 high, and cut to 6000 characters through txtBox.
        w2 = x10 + 50
        Dim r4 As New RectangleF(x1, y, w2, 500)

        txtBox.Text = textSmlouvy
        txtBox.Select(0, 6000)
        textSmlouvy = txtBox.SelectedText

        e.Graphics.DrawString(textSmlouvy, TitleFont01,
                       Brushes.Black, r4)


        Dim secondColumnLeft As Integer
        secondColumnLeft = y


        '12 řádku 
        y = y + 60

        ' The totals section is placed at a fixed distance below the top of the contract text, 60
        ' + 360 = 420, no matter how long that text is.
        Line = y + 17

        y = y + 360

        Dim CastkaZapuj As Double
        Dim Poplatky As Double
        Dim Vraceno As Double


        ' Each amount comes from the totals row. DBNull or a value of zero or less gives 0.
        ' Otherwise the value goes through FormatCurrency and back into the Double variable before
        ' it is formatted again for printing.
        If ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") Is System.DBNull.Value Then
            CastkaZapuj = 0
        ElseIf ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") <= 0 Then
            CastkaZapuj = 0
        Else
            CastkaZapuj = FormatCurrency((ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1")), -1)
        End If

        If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") Is System.DBNull.Value Then
            Poplatky = 0
        ElseIf ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") <= 0 Then
            Poplatky = 0
        Else
            Poplatky = FormatCurrency((ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2")), -1)
        End If

        If ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") Is System.DBNull.Value Then
            Vraceno = 0
        ElseIf ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3") <= 0 Then
            Vraceno = 0
        Else
            Vraceno = FormatCurrency((ZastavarnaSoucetBindingSource.Current("VracenoZastavarna3")), -1)
        End If

        Dim Doklad As String

        ' The name of the employee who issued the document is taken from the first item row.
        ' DBNull and empty both print as blank.
        If Zastavarna2BindingSource.Current("UctovalZastavrna") Is System.DBNull.Value Then
            Doklad = ""
        ElseIf Zastavarna2BindingSource.Current("UctovalZastavrna") = "" Then
            Doklad = ""
        Else
            Doklad = Zastavarna2BindingSource.Current("UctovalZastavrna")
        End If

        ''pevně dáno index za  jednotlivé řádky 
        'Nastavení tabulky
        e.Graphics.DrawString("Doklad vystavil: ", tableFont,
            Brushes.Black, x1 + 20, y, s11)

        ' The issuer's name starts 100 to the right of its label.
        e.Graphics.DrawString(Doklad, tableFont,
            Brushes.Black, x1 + 120, y, s11)

        ' The short rules in this section start at Margins.Left + x7 + 30. x7 already includes the
        ' margin, so with a margin of 100 they run from 620 to the right inset, under the
        ' right-hand amount column only.
        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + x7 + 30, y, _
                        PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 5

        ' Labels are right-aligned to end at x9, and amounts are right-aligned to end at x11.
        ' FormatCurrency with -1 digits uses the regional default number of decimals.
        e.Graphics.DrawString("Půjčka ve výši: ", tableFont,
            Brushes.Black, x9, y, sParcel1)

        e.Graphics.DrawString(FormatCurrency(CastkaZapuj, -1), tableFont,
                             Brushes.Black, x11, y, sParcel1)

        y = y + 18

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + x7 + 30, y, _
                        PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)

        ' Left and right columns interleave here. If the issuer row is at y0, the loan row is at
        ' y0 + 5, "Splatnost" at y0 + 23, "Částka za vyplacení" at y0 + 53, the fee row at y0 + 28
        ' after the step back of 25, and the days row at y0 + 51.
        e.Graphics.DrawString("Splatnost: " & Datum02, TitleFont05,
      Brushes.Black, x1 + 10, y, s11)

        y = y + 30

        e.Graphics.DrawString("Částka za vyplacení: " & _
                FormatCurrency(Vraceno, -1), TitleFont05,
                             Brushes.Black, x1 + 10, y, s11)

        'Index za popsaní 
        y = y - 25


        ' This fee row is printed after y has moved back up, so it sits on the right beside the
        ' large due date text.
        e.Graphics.DrawString("Poplatek: ", tableFont,
               Brushes.Black, x9, y, sParcel1)

        e.Graphics.DrawString(FormatCurrency(Poplatky, -1), tableFont,
                           Brushes.Black, x11, y, sParcel1)

        y = y + 18

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + x7 + 30, y, _
                        PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)


        y = y + 5

        Dim Dny As String

        ' The number of days comes from the first item row. DBNull or zero or less prints as
        ' blank.
        If Zastavarna2BindingSource.Current("DnuZastavarna") Is System.DBNull.Value Then
            Dny = ""
        ElseIf Zastavarna2BindingSource.Current("DnuZastavarna") <= 0 Then
            Dny = ""
        Else
            Dny = Zastavarna2BindingSource.Current("DnuZastavarna")
        End If

        e.Graphics.DrawString("Dnů zástavy: ", TitleFont02,
                   Brushes.Black, x9, y, sParcel1)

        e.Graphics.DrawString(Dny & "   ", TitleFont,
                   Brushes.Black, x11, y, sParcel1)

        ' This gap of 80 leaves room for handwritten signatures above the two signature lines.
        y = y + 80

        ' The client line runs from Left + 60 to Width - Right - 450, and the lender line (2
        ' lower) from Left + 420 to Width - Right - 80. For paper 850 wide with margins of 100
        ' these are 160 to 300 and 520 to 670; the captions are placed at x2 and x8.
        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 60, y, _
                       PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 450, y)

        y = y + 2

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 420, y, _
                        PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 80, y)

        y = y + 2

        e.Graphics.DrawString("Podpis K L I E N T A ", tableFont,
                  Brushes.Black, x2, y)

        e.Graphics.DrawString("Podpis V Ě Ř I T E L E ", tableFont,
      Brushes.Black, x8, y)

        y = y + 25

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 20, y, _
                    PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)

        y = y + 2

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 20, y, _
                      PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 20, y)


        y = y + 10

        ' The lower part is a blank form for extending or ending the contract by hand. The dotted
        ' strings are lines to write on, with extension items at x1 and termination items at x7.
        e.Graphics.DrawString("PRODLOUŽENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", tableFont,
        Brushes.Black, x1, y)


        e.Graphics.DrawString("UKONČENÍ UZNÁNÍ DLUHU A SMLOUVY O PŮJČCE: ", tableFont,
                    Brushes.Black, x7, y)

        ''druhá tabulka zastavní

        y = y + 30
        ''pevně dáno index za  jednotlivé řádky 
        'Nastavení tabulky

        e.Graphics.DrawString("Částka za vyplacení:................................................... ", tableFont,
            Brushes.Black, x1, y)


        ' The second field of each row starts at x7, the same column used for the termination
        ' caption above.
        e.Graphics.DrawString("Poplatek zaplacen ve výši:........................................ ", tableFont,
                      Brushes.Black, x7, y)

        y = y + 30

        e.Graphics.DrawString("Ztráta smlouvy:.........ANO........NE.............................. ", tableFont,
         Brushes.Black, x1, y)

        e.Graphics.DrawString("Prodloužit do:............................................................ ", tableFont,
                    Brushes.Black, x7, y)

        y = y + 80

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 60, y, _
                       PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 450, y)

        e.Graphics.DrawLine(Pens.Silver, PrintZastavniSmlouvy.DefaultPageSettings.Margins.Left + 420, y, _
                        PrintZastavniSmlouvy.DefaultPageSettings.PaperSize.Width - PrintZastavniSmlouvy.DefaultPageSettings.Margins.Right - 80, y)

        y = y + 5

        e.Graphics.DrawString("Podpis K L I E N T A ", tableFont,
             Brushes.Black, x2, y)

        e.Graphics.DrawString("Podpis V Ě Ř I T E L E ", tableFont,
      Brushes.Black, x8, y)

        ' Every font created at the start of this handler is disposed here, including the two
        ' local bold fonts.
        tableFont.Dispose()
        TitleFont.Dispose()
        TitleFont01.Dispose()
        TitleFont02.Dispose()
        TitleFont03.Dispose()
        TitleFont04.Dispose()
        TitleFont05.Dispose()
        Font.Dispose()
        Font2.Dispose()
        ' The contract always fits one page, so no further page is requested.
        e.HasMorePages = False

    End Sub

    ''' <summary>
    ''' Copies every column of the current InfoFy row into the shared Fy* fields, putting the
    ''' literal "Nothing" in place of DBNull. Only FyDic, FyICP and FyPobocka are checked for that
    ''' word when printing; FyNazev, FyUlice, FySpisovaZnacka and the other fields are drawn as they
    ''' are.
    ''' </summary>
    Sub HlavickaFirmny()
        'Hlavička firmy
        If InfoFyBindingSource.Current("Nazev") Is System.DBNull.Value Then
            FyNazev = "Nothing"
        Else
            FyNazev = InfoFyBindingSource.Current("Nazev")
        End If

        If InfoFyBindingSource.Current("Ulice") Is System.DBNull.Value Then
            FyUlice = "Nothing"
        Else
            FyUlice = InfoFyBindingSource.Current("Ulice")
        End If

        If InfoFyBindingSource.Current("Mesto") Is System.DBNull.Value Then
            FyMesto = "Nothing"
        Else
            FyMesto = InfoFyBindingSource.Current("Mesto")
        End If


        If InfoFyBindingSource.Current("PSC") Is System.DBNull.Value Then
            FyPsc = "Nothing"
        Else
            FyPsc = InfoFyBindingSource.Current("PSC")
        End If

        If InfoFyBindingSource.Current("ICO") Is System.DBNull.Value Then
            FyIco = "Nothing"
        Else
            FyIco = InfoFyBindingSource.Current("ICO")
        End If


        If InfoFyBindingSource.Current("DIC") Is System.DBNull.Value Then
            FyDic = "Nothing"
        Else
            FyDic = InfoFyBindingSource.Current("DIC")
        End If

        If InfoFyBindingSource.Current("Email") Is System.DBNull.Value Then
            FyEmail = "Nothing"
        Else
            FyEmail = InfoFyBindingSource.Current("Email")
        End If

        If InfoFyBindingSource.Current("Telefon") Is System.DBNull.Value Then
            FyTelefon = "Nothing"
        Else
            FyTelefon = InfoFyBindingSource.Current("Telefon")
        End If

        If InfoFyBindingSource.Current("Web") Is System.DBNull.Value Then
            FyWeb = "Nothing"
        Else
            FyWeb = InfoFyBindingSource.Current("Web")
        End If

        If InfoFyBindingSource.Current("Banka") Is System.DBNull.Value Then
            FyBanka = "Nothing"
        Else
            FyBanka = InfoFyBindingSource.Current("Banka")
        End If

        If InfoFyBindingSource.Current("Ucet") Is System.DBNull.Value Then
            FyUcet = "Nothing"
        Else
            FyUcet = InfoFyBindingSource.Current("Ucet")
        End If

        If InfoFyBindingSource.Current("KodBanky") Is System.DBNull.Value Then
            FyKodBanky = "Nothing"
        Else
            FyKodBanky = InfoFyBindingSource.Current("KodBanky")
        End If

        If InfoFyBindingSource.Current("SpisovaZnacka") Is System.DBNull.Value Then
            FySpisovaZnacka = "Nothing"
        Else
            FySpisovaZnacka = InfoFyBindingSource.Current("SpisovaZnacka")
        End If

        If InfoFyBindingSource.Current("Pobocka") Is System.DBNull.Value Then
            FyPobocka = "Nothing"
        Else
            FyPobocka = InfoFyBindingSource.Current("Pobocka")
        End If

        If InfoFyBindingSource.Current("UliceP") Is System.DBNull.Value Then
            FyUliceP = "Nothing"
        Else
            FyUliceP = InfoFyBindingSource.Current("UliceP")
        End If

        If InfoFyBindingSource.Current("MestoP") Is System.DBNull.Value Then
            FyMestoP = "Nothing"
        Else
            FyMestoP = InfoFyBindingSource.Current("MestoP")
        End If

        If InfoFyBindingSource.Current("PSCP") Is System.DBNull.Value Then
            FyPSCP = "Nothing"
        Else
            FyPSCP = InfoFyBindingSource.Current("PSCP")
        End If

        If InfoFyBindingSource.Current("ICP") Is System.DBNull.Value Then
            FyICP = "Nothing"
        Else
            FyICP = InfoFyBindingSource.Current("ICP")
        End If

        If InfoFyBindingSource.Current("Sidlo") Is System.DBNull.Value Then
            FySidlo = "Nothing"
        Else
            FySidlo = InfoFyBindingSource.Current("Sidlo")
        End If
    End Sub

    ''' <summary>
    ''' Fills the whole InfoFy table. Unlike the other loaders, it has no Try, so a failure here
    ''' reaches the caller.
    ''' </summary>
    Public Sub NahrejInfoFy()
        InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        InfoFyTableAdapter.Fill(_MyDatabase_1DataSet.InfoFy)
    End Sub

    ''' <summary>
    ''' Fills the Nastaveni table used for the dleZakona title, the logo path and the pricing
    ''' checks. A failure is shown in a message box.
    ''' </summary>
    Public Sub NahrejNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")


            NastaveniTableAdapter.Fill(_MyDatabase_1DataSet.Nastaveni)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the pricing and default settings from the current Nastaveni row and copies the valid
    ''' ones into the shared Nastaveni* fields. Each missing or non-positive value shows a warning
    ''' and calls Me.Close, but the method does not return, so the later checks still run and
    ''' several warnings can appear one after another.
    ''' </summary>
    Public Sub NacteniNastaveni()

        ' Both DBNull and a value of zero or less count as "not set".
        If NastaveniBindingSource.Current("ZPoplatekNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZPoplatekNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        Else
            NastaveniMinimalniPoplatek = NastaveniBindingSource.Current("ZPoplatekNastaveni")
        End If


        If NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        Else
            NastaveniZlatoZlomky = NastaveniBindingSource.Current("ZZlatoZlokyNastaveni")
        End If


        If NastaveniBindingSource.Current("ZZlatoMaxNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou maximální částku za zlato.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZZlatoMaxNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou maximální částku za zlato.", "Upozornění")
            Me.Close()
        Else
            NastaveniMaxZaZlato = NastaveniBindingSource.Current("ZZlatoMaxNastaveni")
        End If


        ' Silver and gold use a nested If instead of ElseIf, but the outcome is the same: warn and
        ' close, or store the value.
        If NastaveniBindingSource.Current("ZStribroNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za stříbro.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("ZStribroNastaveni") <= 0 Then
                MessageBox.Show("Nemáte v nastavení zadanou částku za stříbro.", "Upozornění")
                Me.Close()
            Else
                NastaveniZaStribro = NastaveniBindingSource.Current("ZStribroNastaveni")
            End If
        End If


        If NastaveniBindingSource.Current("ZZlatoNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("ZZlatoNastaveni") <= 0 Then
                MessageBox.Show("Nemáte v nastavení zadanou částku za zlato.", "Upozornění")
                Me.Close()
            Else
                NastaveniZaZlato = NastaveniBindingSource.Current("ZZlatoNastaveni")
            End If
        End If


        If NastaveniBindingSource.Current("VZlatoProdejNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato ve VaP.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("VZlatoProdejNastaveni") <= 0 Then
                MessageBox.Show("Nemáte v nastavení zadanou částku za zlato ve VaP.", "Upozornění")
                Me.Close()
            Else
                NastaveniZlatoProdej = NastaveniBindingSource.Current("VZlatoProdejNastaveni")
            End If
        End If

        If NastaveniBindingSource.Current("VZlatoVykupNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup zlata ve VaP.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("VZlatoVykupNastaveni") <= 0 Then
                MessageBox.Show("Nemáte v nastavení zadanou částku za výkup zlata ve VaP.", "Upozornění")
                Me.Close()
            Else
                NastaveniZlatoVaP = NastaveniBindingSource.Current("VZlatoVykupNastaveni")
            End If
        End If

        If NastaveniBindingSource.Current("VStribroProdejNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("VStribroProdejNastaveni") <= 0 Then
                MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
                Me.Close()
            Else
                NastaveniStribroVaP = NastaveniBindingSource.Current("VStribroProdejNastaveni")
            End If
        End If


        ' The default ID card issuer is text, so only DBNull and the empty string are rejected
        ' here.
        If NastaveniBindingSource.Current("OOPVydalNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení přednastavené OP vydal.", "Upozornění")
            Me.Close()
        Else
            If NastaveniBindingSource.Current("OOPVydalNastaveni") = "" Then
                MessageBox.Show("Nemáte v nastavení přednastavené OP vydal.", "Upozornění")
                Me.Close()
            Else
                NastaveniOPVydal = NastaveniBindingSource.Current("OOPVydalNastaveni")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears the four lists and the counters. PrintPage calls this before merging the item rows,
    ''' so each run of the handler starts numbering at 1 with empty lists.
    ''' </summary>
    Public Sub NullPoradoveCisla()
        PrSerCPre = ""
        PrZastPre = ""
        PrPozn = ""
        PrPrisPre = ""

        pPr = ""
        pPr1 = ""
        pPr2 = ""
        pPr3 = ""

        dPr = 0
        dPr1 = 0
        dPr2 = 0
        dPr3 = 0
    End Sub

    ''' <summary>
    ''' Handles one item row. The counters are advanced first, so the append methods after them use
    ''' the current row's number.
    ''' </summary>
    Sub databaze()
        NacteniPoradovychCisel()
        NacteniPrislusenstvi()
        NacteniPredmetu()
        NacteniZlata()
        NacteniSeriovehoCisla()
    End Sub

    ''' <summary>
    ''' Adds one to each counter. The zero case gives the same result as adding one, so after the
    ''' third row every counter is 3 and every pPr string is "3".
    ''' </summary>
    Sub NacteniPoradovychCisel()
        If dPr = 0 Then
            dPr = 1
        Else
            dPr = dPr + 1
        End If
        pPr = dPr

        If dPr1 = 0 Then
            dPr1 = 1
        Else
            dPr1 = dPr1 + 1
        End If
        pPr1 = dPr1

        If dPr2 = 0 Then
            dPr2 = 1
        Else
            dPr2 = dPr2 + 1
        End If
        pPr2 = dPr2

        If dPr3 = 0 Then
            dPr3 = 1
        Else
            dPr3 = dPr3 + 1
        End If
        pPr3 = dPr3

    End Sub

    ''' <summary>
    ''' Adds the current row's accessories as "n. text", with " ; " before every entry after the
    ''' first. Rows with DBNull or empty accessories are skipped but still use up their number, so
    ''' if only rows 2 and 3 have accessories the text is "2. … ; 3. …".
    ''' </summary>
    Sub NacteniPrislusenstvi()

        If PrPrisPre = "" Then 'jestliže prázdná
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
            Else
                PrPrisPre = pPr & ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
            End If
        Else
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
            Else
                PrPrisPre = PrPrisPre & " ; " & pPr & ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds the pledged object of every row, without checking for DBNull or empty. The object list
    ''' therefore numbers every row and is never empty after the first call.
    ''' </summary>
    Sub NacteniPredmetu()
        If PrZastPre = "" Then 'jestliže prázdná
            PrZastPre = pPr1 & ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        Else
            PrZastPre = PrZastPre & " ; " & pPr1 & ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        End If
    End Sub

    ''' <summary>
    ''' Builds the notes list from each row's note and its gold details. The gold part is added only
    ''' when grams and price per gram are both above zero and fineness is not empty. If the row has
    ''' a note, the gold part follows it after ", " with no new number. If it has no note, the gold
    ''' part gets its own "n." prefix. For row 1 with note "prsten", 5 g, 1200 Kč/g and fineness
    ''' 585, the result is "1. prsten, Gramů: 5, Kč/g: 1200, Ryzost: 585".
    ''' </summary>
    Sub NacteniZlata()

        If PrPozn = "" Then
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
            Else
                PrPozn = pPr2 & ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
            End If


            ' The ElseIf chain stops at the first missing or non-positive value, so one missing
            ' field leaves out all three gold details.
            If Zastavarna2BindingSource.Current("GramuZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("GramuZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") = "" Then
            Else

                ZGramu2 = Zastavarna2BindingSource.Current("GramuZastavarna").ToString
                ZKcG2 = Zastavarna2BindingSource.Current("KcZaGramZastavarna").ToString
                ZRyzost2 = Zastavarna2BindingSource.Current("RyzostZastavarna").ToString


                ' If an earlier row left PrPozn empty and this row has no note, the gold details
                ' start the list with this row's number.
                If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is System.DBNull.Value Then
                    PrPozn = pPr2 & ". " & "Gramů: " & ZGramu2 & ", " & "Kč/g: " & ZKcG2 & ", " & "Ryzost: " & ZRyzost2
                ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                    PrPozn = pPr2 & ". " & "Gramů: " & ZGramu2 & ", " & "Kč/g: " & ZKcG2 & ", " & "Ryzost: " & ZRyzost2
                Else
                    PrPozn = PrPozn & ", " & "Gramů: " & ZGramu2 & ", " & "Kč/g: " & ZKcG2 & ", " & "Ryzost: " & ZRyzost2
                End If
            End If
        Else
            ' When the list already has content, entries after the first are joined with ", ",
            ' unlike the " ; " used in the other three lists.
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is System.DBNull.Value Then

            ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
            Else
                PrPozn = PrPozn & ", " & pPr2 & ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
            End If


            If Zastavarna2BindingSource.Current("GramuZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("GramuZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") = "" Then
            Else

                ZGramu2 = Zastavarna2BindingSource.Current("GramuZastavarna").ToString
                ZKcG2 = Zastavarna2BindingSource.Current("KcZaGramZastavarna").ToString
                ZRyzost2 = Zastavarna2BindingSource.Current("RyzostZastavarna").ToString

                If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is System.DBNull.Value Then
                    PrPozn = PrPozn & ", " & pPr2 & ". " & "Gramů: " & ZGramu2 & ", " & "Kč/g: " & ZKcG2 & ", " & "Ryzost: " & ZRyzost2
                ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                    PrPozn = PrPozn & ", " & pPr2 & ". " & "Gramů: " & ZGramu2 & ", " & "Kč/g: " & ZKcG2 & ", " & "Ryzost: " & ZRyzost2
                Else
                    PrPozn = PrPozn & ", " & "Gramů: " & ZGramu2 & ", " & "Kč/g: " & ZKcG2 & ", " & "Ryzost: " & ZRyzost2
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' Adds serial numbers by the same rules as accessories: DBNull or empty rows are skipped, and
    ''' entries are joined with " ; " and keep their row number.
    ''' </summary>
    Sub NacteniSeriovehoCisla()

        If PrSerCPre = "" Then 'jestliže prázdná
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
            Else
                PrSerCPre = pPr3 & ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
            End If
        Else
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is System.DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
            Else
                PrSerCPre = PrSerCPre & " ; " & pPr3 & ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Ignores the value passed in. It always stores the fixed connection string for Data.sdf in
    ''' the |DataDirectory| folder in conStr1 and returns it.
    ''' </summary>
    Public Function SpojeniCon(ByVal conStr As String) As String
        conStr = "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD;Persist Security Info=True"
        conStr1 = conStr
        Return (conStr1)
    End Function

    ''' <summary>
    ''' conStr1 is set by SpojeniCon. command and connection are replaced on every call to
    ''' NahrejNastaveni_02, and callers close connection through this field.
    ''' </summary>
    Public conStr1 As String
    Public command As SqlCeCommand
    Public connection As New SqlCeConnection
    Public read As SqlCeDataReader

    ''' <summary>
    ''' Opens a new shared connection and returns an open reader over all Nastaveni rows. It has no
    ''' declared return type, so callers use the reader late bound. The caller must close both the
    ''' reader and the connection field, as both places in the print path do.
    ''' </summary>
    Public Function NahrejNastaveni_02()

        Dim read As SqlCeDataReader

        ' This call only refreshes conStr1; the argument passed in is not used.
        Call SpojeniCon(conStr1)


        connection = New SqlCeConnection(conStr1)
        connection.Open()

        ''Vykon dotazu
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)

        ' The reader is stored in a local variable that hides the public read field, so that field
        ' is not updated here.
        read = command.ExecuteReader()

        Return read

    End Function

End Class
