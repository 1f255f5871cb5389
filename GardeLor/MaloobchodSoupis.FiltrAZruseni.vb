' Filters, cancels and prints records on the retail list form. Filter inputs become prefix
' patterns ending in "%" plus a date range, and PotrditFiltrZastavarny sets both before reloading
' through NahrejMal and NahrejMal2. Edits made by the user start Timer1, whose tick applies the
' filter once and stops. On activation, a pending ProvestZruseni flag makes the form load the row
' chosen by IDMalZrusit, append the cancellation text to its note, mark it cancelled, save it and
' refilter. Printing asks for page settings, sets fonts and column positions, and rewinds
' MaloobchodNahledBindingSource before the print job starts.
Imports System.Data.SqlServerCe

Partial Public Class MaloobchodSoupis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set False at the start of NahrejZrusitMal and True only after its Fill succeeds.
    ''' ZruseniZboziMalobchodu stops while it is False, so a failed load never reaches the note edit
    ''' or the save.
    ''' </summary>
    Private ZboziNacteno As Boolean

    ''' <summary>
    ''' Each of T1 to T4 reads as 0 when empty and through CDbl otherwise, then is rewritten as
    ''' currency text in the current culture. Text CDbl cannot convert throws an
    ''' InvalidCastException before any box is rewritten.
    ''' </summary>
    Public Sub ZapisDat()
        Dim H350 As Double
        Dim PC19 As Double
        Dim PC21 As Double
        Dim MJ As Double

        If T1.Text = "" Then
            H350 = 0
        Else
            H350 = CDbl(T1.Text)
        End If
        If T2.Text = "" Then
            PC19 = 0
        Else
            PC19 = CDbl(T2.Text)
        End If
        If T3.Text = "" Then
            PC21 = 0
        Else
            PC21 = CDbl(T3.Text)
        End If
        If T4.Text = "" Then
            MJ = 0
        Else
            MJ = CDbl(T4.Text)
        End If
        T1.Text = FormatCurrency(H350)
        T2.Text = FormatCurrency(PC19)
        T3.Text = FormatCurrency(PC21)
        T4.Text = FormatCurrency(MJ)

    End Sub

    ''' <summary>
    ''' Resets every filter to "%", which matches any value in a LIKE pattern, and empties the seven
    ''' inputs. Their change handlers react only when the control has focus, so these assignments do
    ''' not normally start another filter run.
    ''' </summary>
    Public Sub vyplnitFiltrZastavarny()
        ZboziFiltr = "%"
        StavFiltr = "%"
        FaCisloFiltr = "%"
        UctovalFiltr = "%"
        DokladFiltr = "%"
        SkupinaFiltr = "%"
        DodavatelFiltr = "%"
        ZSmluva.Text = ""
        ZRC.Text = ""
        ZPrijmeni.Text = ""
        ZPredmet.Text = ""
        ZStav.Text = ""
        ZUctoval.Text = ""
        ZSkupina.Text = ""
    End Sub

    ''' <summary>
    ''' Turns each input into a prefix pattern: "AB" becomes "AB%", matching values that start with
    ''' AB, and empty becomes "%". The pairing is by position, not by name: ZSmluva feeds
    ''' DokladFiltr, ZRC feeds FaCisloFiltr, ZPrijmeni feeds DodavatelFiltr and ZPredmet feeds
    ''' ZboziFiltr.
    ''' </summary>
    Public Sub vyplnitFiltrZastavarny2()
        If ZSmluva.Text = "" Then
            DokladFiltr = "%"
        Else
            DokladFiltr = ZSmluva.Text & "%"
        End If

        If ZRC.Text = "" Then
            FaCisloFiltr = "%"
        Else
            FaCisloFiltr = ZRC.Text & "%"
        End If

        If ZPrijmeni.Text = "" Then
            DodavatelFiltr = "%"
        Else
            DodavatelFiltr = ZPrijmeni.Text & "%"
        End If
        If ZPredmet.Text = "" Then
            ZboziFiltr = "%"
        Else
            ZboziFiltr = ZPredmet.Text & "%"
        End If

        If ZStav.Text = "" Then
            StavFiltr = "%"
        Else
            StavFiltr = ZStav.Text & "%"
        End If
        If ZUctoval.Text = "" Then
            UctovalFiltr = "%"
        Else
            UctovalFiltr = ZUctoval.Text & "%"
        End If

        If ZSkupina.Text = "" Then
            SkupinaFiltr = "%"
        Else
            SkupinaFiltr = ZSkupina.Text & "%"
        End If
    End Sub

    ''' <summary>
    ''' Chooses the date range from the raw inputs, not from the filter strings. Text in ZSmluva,
    ''' ZRC, ZPrijmeni or ZPredmet widens the range to the last 100 years. ZSkupina widens it only
    ''' when ZStav and ZUctoval are both empty. Otherwise the pickers' own range is used, including
    ''' when every input is empty.
    ''' </summary>
    Public Sub ProveritPrazdne()
        If ZSmluva.Text = "" Then
            If ZRC.Text = "" Then
                If ZPrijmeni.Text = "" Then
                    If ZPredmet.Text = "" Then
                        If ZStav.Text = "" Then
                            If ZUctoval.Text = "" Then
                                If ZSkupina.Text = "" Then

                                    vyplnitFiltrDatumZastavy()
                                Else
                                    vyplnitFiltrDatumZastavy2()
                                End If
                            Else
                                vyplnitFiltrDatumZastavy()
                            End If
                        Else
                            vyplnitFiltrDatumZastavy()
                        End If
                    Else
                        vyplnitFiltrDatumZastavy2()
                    End If
                Else
                    vyplnitFiltrDatumZastavy2()
                End If
            Else
                vyplnitFiltrDatumZastavy2()
            End If
        Else
            vyplnitFiltrDatumZastavy2()
        End If
    End Sub

    ''' <summary>
    ''' The From value is cut to midnight by formatting it as a short date and converting the string
    ''' back to Date, which relies on the current culture reading its own format. The To value is
    ''' also cut to midnight and then moved to 23:00. For example, a picker showing 5 March 14:30
    ''' gives a To value of 5 March 23:00.
    ''' </summary>
    Public Sub vyplnitFiltrDatumZastavy()
        NakupOdFiltr = ZDatumOd.Value
        NakupOdFiltr = FormatDateTime(NakupOdFiltr, DateFormat.ShortDate)
        NakupDoFiltr = FormatDateTime(ZDatumDo.Value, DateFormat.ShortDate)
        NakupDoFiltr = NakupDoFiltr.AddHours(23)
    End Sub

    ''' <summary>
    ''' Sets the range to the last 100 years up to the current time and copies it into both pickers.
    ''' Their ValueChanged handlers start the timer only when the picker has focus, so this normally
    ''' causes no extra reload.
    ''' </summary>
    Public Sub vyplnitFiltrDatumZastavy2()
        NakupOdFiltr = Now.AddYears(-100)
        NakupDoFiltr = Now
        ZDatumOd.Value = NakupOdFiltr
        ZDatumDo.Value = NakupDoFiltr
    End Sub

    ''' <summary>
    ''' The default range runs from midnight one year ago up to the current time. Load and the clear
    ''' button use it.
    ''' </summary>
    Public Sub vyplnitFiltrDatumZastavy3()
        NakupOdFiltr = Now.AddYears(-1)
        NakupOdFiltr = FormatDateTime(NakupOdFiltr, DateFormat.ShortDate)
        NakupDoFiltr = Now
        ZDatumOd.Value = NakupOdFiltr
        ZDatumDo.Value = NakupDoFiltr
    End Sub

    Private Sub ZasFiltrovat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZasFiltrovat.Click
        PotrditFiltrZastavarny()

    End Sub

    ''' <summary>
    ''' The filter strings and the date range must both be set before the two loads run, because the
    ''' loads are called right after them.
    ''' </summary>
    Public Sub PotrditFiltrZastavarny()
        vyplnitFiltrZastavarny2()
        ProveritPrazdne()
        NahrejMal()
        NahrejMal2()

    End Sub

    ''' <summary>
    ''' Clearing returns to the one-year default range rather than the range that ProveritPrazdne
    ''' would choose.
    ''' </summary>
    Private Sub ZasVamazFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasVamazFiltr.Click
        vyplnitFiltrZastavarny()
        vyplnitFiltrDatumZastavy3()
        NahrejMal()
        NahrejMal2()

    End Sub

    Private Sub ZStav_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZStav.SelectedIndexChanged
        ' The Focused check limits reloads to changes the user makes. Changes made in code, such
        ' as clearing in vyplnitFiltrZastavarny, are ignored.
        If ZStav.Focused Then
            PotrditFiltrZastavarny()
        End If

    End Sub

    Private Sub ZUctoval_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZUctoval.SelectedIndexChanged
        If ZUctoval.Focused Then
            PotrditFiltrZastavarny()
        End If

    End Sub

    Private Sub ZSkupina_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZSkupina.SelectedIndexChanged
        If ZSkupina.Focused Then
            PotrditFiltrZastavarny()
        End If

    End Sub

    Private Sub ZDatumOd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumOd.LostFocus
    End Sub

    Private Sub ZDatumOd_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumOd.ValueChanged
        If ZDatumOd.Focused Then
            ' Starts Timer1 instead of filtering at once. The reload happens on the tick, so a
            ' burst of changes before it costs one reload.
            Timer1.Start()

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The filter runs first and the timer is stopped afterwards. Each start therefore yields
        ' one reload, until another edit starts the timer again.
        PotrditFiltrZastavarny()
        Timer1.Stop()
    End Sub

    Private Sub ZDatumDo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumDo.LostFocus
    End Sub

    Private Sub ZDatumDo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZDatumDo.ValueChanged
        If ZDatumDo.Focused Then
            Timer1.Start()

        End If
    End Sub

    Private Sub ZSmluva_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZSmluva.KeyPress
    End Sub

    Private Sub ZSmluva_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZSmluva.TextChanged
        If ZSmluva.Focused Then
            Timer1.Start()
        End If
    End Sub

    Private Sub ZRC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZRC.KeyPress
    End Sub

    Private Sub ZRC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZRC.TextChanged
        If ZRC.Focused = True Then
            Timer1.Start()
        End If
    End Sub

    Private Sub ZPrijmeni_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZPrijmeni.KeyPress
    End Sub

    Private Sub ZPrijmeni_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZPrijmeni.TextChanged
        If ZPrijmeni.Focused Then
            Timer1.Start()
        End If
    End Sub

    Private Sub ZPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZPredmet.KeyPress

    End Sub

    Private Sub ZPredmet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZPredmet.TextChanged
        If ZPredmet.Focused Then
            Timer1.Start()

        End If
    End Sub

    Public Sub ZruseniZboziMalobchodu()
        ' The flag is cleared before any work is done. If a message box in the steps below
        ' reactivates the form, the Activated handler then finds "ne" and does not run the
        ' cancellation a second time.
        If ProvestZruseni = "ano" Then
            ProvestZruseni = "ne"
            NahrejZrusitMal()
            ' Without a loaded row there is nothing to mark or save, so the method stops here.
            If Not ZboziNacteno Then Exit Sub
            ZapsatTextZruseni()
            UlozitZboziMalobchodu()
            PotrditFiltrZastavarny()
        End If
    End Sub

    ''' <summary>
    ''' Builds the cancellation note as "existing, new", where the existing part is trimmed and a
    ''' DBNull or empty note leaves only ZruseniZbozi. It then marks the row "Zrušeno", stamps the
    ''' cancellation time and commits the edit to the DataTable. The database write happens later in
    ''' UlozitZboziMalobchodu.
    ''' </summary>
    Public Sub ZapsatTextZruseni()
        textZruseni = ""
        ' The DBNull test comes first, so the empty-string comparison only ever sees a real value.
        If MaloobchodZrusitBindingSource.Current("Poznamka2Mal") Is DBNull.Value Then
        ElseIf MaloobchodZrusitBindingSource.Current("Poznamka2Mal") = "" Then
        Else
            textZruseni = MaloobchodZrusitBindingSource.Current("Poznamka2Mal")
            textZruseni = textZruseni.Trim
        End If
        ZruseniZbozi = ZruseniZbozi.Trim

        If textZruseni = "" Then
            textZruseni = ZruseniZbozi
        Else
            textZruseni = textZruseni & ", " & ZruseniZbozi
        End If

        Dim radek As Integer = textZruseni.Length
        If radek > 500 Then
            MessageBox.Show("Maximální délka poznámky je 500 znaků váš text má" & radek, "Upozornění")
            ' The method keeps the last 500 characters, dropping the oldest text at the front. For
            ' example, a 520-character note gives radek2 = 20, and Substring(20) keeps characters
            ' 20 to 519.
            Dim radek2 As Integer = radek - 500
            textZruseni = textZruseni.Substring(radek2)
        End If
        MaloobchodZrusitBindingSource.Current("Poznamka2Mal") = textZruseni.ToString
        MaloobchodZrusitBindingSource.Current("StavMal") = "Zrušeno"
        MaloobchodZrusitBindingSource.Current("DatumZruseniMal") = Now
        MaloobchodZrusitBindingSource.EndEdit()
        MaloobchodZrusitBindingSource.MoveNext()
    End Sub

    ''' <summary>
    ''' A new connection is assigned before each Fill, and IDMalZrusit is passed to the query. Any
    ''' exception is shown to the user and leaves ZboziNacteno False.
    ''' </summary>
    Public Sub NahrejZrusitMal()
        ZboziNacteno = False
        Try
            MaloobchodZrusitTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodZrusitTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodZrusit, IDMalZrusit)
            ZboziNacteno = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub UlozitZboziMalobchodu()
        ' Validate checks the control that has focus. If validation fails, nothing is saved and no
        ' message appears.
        If Me.Validate Then
            Try

                ' EndEdit commits pending binding changes before Update writes the changed rows of
                ' MaloobchodZrusit. If the save fails, the form closes, which runs FormClosing and
                ' so clears ProvestZruseni.
                MaloobchodZrusitTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                MaloobchodZrusitBindingSource.EndEdit()
                MaloobchodZrusitTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodZrusit)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Puts the new note PridanaPoznakaZastavy in front of any stored note, giving "new, old".
    ''' Nothing is saved to the database here; EndEdit only commits to the DataTable.
    ''' </summary>
    Public Sub ZapsatPoznamku()
        PridanaPoznakaZastavy2 = ""
        If MaloobchodZrusitBindingSource.Current("Poznamka2Mal") Is DBNull.Value Then
        Else
            PridanaPoznakaZastavy2 = MaloobchodZrusitBindingSource.Current("Poznamka2Mal")
        End If
        If PridanaPoznakaZastavy2 = "" Then
            PridanaPoznakaZastavy2 = PridanaPoznakaZastavy
        Else
            PridanaPoznakaZastavy2 = PridanaPoznakaZastavy & ", " & PridanaPoznakaZastavy2
        End If

        ' Selecting from position 0 with length 500 and reading SelectedText keeps the leading
        ' part, so the newest text survives any cut. ZapsatTextZruseni does the opposite and keeps
        ' the tail.
        textBOxLenght.Text = PridanaPoznakaZastavy2
        textBOxLenght.SelectionStart = 0
        textBOxLenght.SelectionLength = 500
        PridanaPoznakaZastavy2 = textBOxLenght.SelectedText

        MaloobchodZrusitBindingSource.Current("Poznamka2Mal") = PridanaPoznakaZastavy2
        MaloobchodZrusitBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' The pending cancellation runs before the optional reload. fillMal is reset before loading,
    ''' so the next activation does not reload again unless something sets it back to "ano".
    ''' </summary>
    Private Sub MaloobchodSoupis_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ZruseniZboziMalobchodu()
        If fillMal = "ano" Then
            fillMal = "ne"
            NahrejMal()
            NahrejMal2()
        End If
    End Sub

    Private Sub MaloobchodSoupis_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing ProvestZruseni stops a pending cancellation from running on a later activation.
        ' GardeLor is re-enabled and released from TopMost.
        ZavritMaloobchdSoupis = "ano"
        ProvestZruseni = "ne"
        My.Forms.HlavniOkno.TopMost = False
        My.Forms.HlavniOkno.Enabled = True

    End Sub
    Private Sub MaloobchodSoupis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Permissions are loaded first because Opravneni is read at the end of this method. Only
        ' the exact value "Admin" enables MZrusit.
        NahrejOpravneni()
        MaloobchodSkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        MaloobchodSkupinyTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodSkupiny)
        vyplnitFiltrZastavarny()
        ' Startup uses the same state as the clear button: every filter at "%" and the one-year
        ' date range.
        vyplnitFiltrDatumZastavy3()
        NahrejMal()
        NahrejMal2()
        If Opravneni = "Admin" Then
            MZrusit.Enabled = True
        Else
            MZrusit.Enabled = False
        End If
    End Sub

    Private Sub ZasTisk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasTisk.Click

        ' Printing runs only when there are rows to print. The progress bar shows 3 while printing
        ' and goes back to 0 afterwards, including when the dialog is cancelled.
        If MaloobchodNahledBindingSource.Count > 0 Then
            PrintVaP1.DefaultPageSettings = New System.Drawing.Printing.PageSettings
            ToolStripProgressBar1.Value = 3
            SubTiskFiltrVaP()
            ToolStripProgressBar1.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Copies the current page settings into the dialog, with orientation changes turned off.
    ''' Cancelling the dialog does nothing. On OK, the method sets the fonts, the printable width
    ''' and height, and the start columns x1 and x1a at the left margin. Pozice then lays out the
    ''' columns from those values. pageNo is reset and the binding source is moved to its first row
    ''' before Print starts the job.
    ''' </summary>
    Public Sub SubTiskFiltrVaP()
        Try
            PageDialogVaP1.PageSettings = PrintVaP1.DefaultPageSettings
            PageDialogVaP1.AllowOrientation = False
            If PageDialogVaP1.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintVaP1.DefaultPageSettings = PageDialogVaP1.PageSettings
                tableFont = New Font("Arial", 10)
                TitleFont = New Font("Arial", 12, FontStyle.Bold)
                TitleFont02 = New Font("Arial", 12)
                TitleFont03 = New Font("Arial", 16, FontStyle.Bold)
                '************ hlavicka okraje tabulky *******************
                x1 = PrintVaP1.DefaultPageSettings.Margins.Left
                With PrintVaP1.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With
                '************ hlavicka okraje tabulky *******************
                x1a = PrintVaP1.DefaultPageSettings.Margins.Left
                With PrintVaP1.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With
                Pozice()
                pageNo = 0
                MaloobchodNahledBindingSource.MoveFirst()
                PrintVaP1.Print()
            Else

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Column edges are running sums that start from x1 and x1a. With a left margin of 100, x1
    ''' becomes 119, x2 219, x3 269 and x4 309. The widths w1 to w8 are the gaps between those edges
    ''' and always add up to 540. w9 takes the rest of pageWidth, so a pageWidth of 627 gives a w9
    ''' of 87. The x00 to x04 values and w0 each move 100 from their current values.
    ''' </summary>
    Public Sub Pozice()
        x00 = x00 + 100
        x01 = x01 + 100
        x02 = x02 + 100
        x03 = x03 + 100
        x04 = x04 + 100

        ' x1 must already hold the left margin, as SubTiskFiltrVaP sets it, because every later
        ' edge builds on it.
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

        x1a = x1a + 20
        x2a = x1a + 60
        x3a = x2a + 40
        x4a = x3a + 40
        x5a = x4a + 100
        x6a = x5a + 80
        x7a = x6a + 20
        x8a = x7a + 85
        x9a = x8a + 80
        x10a = x9a + 80
        x11a = x10a + 30
        x12a = x11a + 94

        w0 = w0 + 100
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
    ''' <summary>
    ''' Fills InfoFy and reads its current row, which is the first row after the Fill. Each DBNull
    ''' column becomes the literal text "Nothing", not the VB Nothing value.
    ''' </summary>
    Public Sub HlavickaFirmny()
        '**************načtení hlavičky firmy****************
        InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy)

        If InfoFyBindingSource.Current("Nazev") Is DBNull.Value Then
            FyNazev = "Nothing"
        Else
            FyNazev = InfoFyBindingSource.Current("Nazev")
        End If
        If InfoFyBindingSource.Current("Ulice") Is DBNull.Value Then
            FyUlice = "Nothing"
        Else
            FyUlice = InfoFyBindingSource.Current("Ulice")
        End If
        If InfoFyBindingSource.Current("Mesto") Is DBNull.Value Then
            FyMesto = "Nothing"
        Else
            FyMesto = InfoFyBindingSource.Current("Mesto")
        End If
        If InfoFyBindingSource.Current("PSC") Is DBNull.Value Then
            FyPsc = "Nothing"
        Else
            FyPsc = InfoFyBindingSource.Current("PSC")
        End If
        If InfoFyBindingSource.Current("ICO") Is DBNull.Value Then
            FyIco = "Nothing"
        Else
            FyIco = InfoFyBindingSource.Current("ICO")
        End If
        If InfoFyBindingSource.Current("DIC") Is DBNull.Value Then
            FyDic = "Nothing"
        Else
            FyDic = InfoFyBindingSource.Current("DIC")
        End If
        If InfoFyBindingSource.Current("Email") Is DBNull.Value Then
            FyEmail = "Nothing"
        Else
            FyEmail = InfoFyBindingSource.Current("Email")
        End If
        If InfoFyBindingSource.Current("Telefon") Is DBNull.Value Then
            FyTelefon = "Nothing"
        Else
            FyTelefon = InfoFyBindingSource.Current("Telefon")
        End If
        If InfoFyBindingSource.Current("Web") Is DBNull.Value Then
            FyWeb = "Nothing"
        Else
            FyWeb = InfoFyBindingSource.Current("Web")
        End If
        If InfoFyBindingSource.Current("Banka") Is DBNull.Value Then
            FyBanka = "Nothing"
        Else
            FyBanka = InfoFyBindingSource.Current("Banka")
        End If
        If InfoFyBindingSource.Current("Ucet") Is DBNull.Value Then
            FyUcet = "Nothing"
        Else
            FyUcet = InfoFyBindingSource.Current("Ucet")
        End If
        If InfoFyBindingSource.Current("KodBanky") Is DBNull.Value Then
            FyKodBanky = "Nothing"
        Else
            FyKodBanky = InfoFyBindingSource.Current("KodBanky")
        End If

    End Sub
    ''' <summary>
    ''' Formats the picker dates as short-date strings in the current culture, without the time of
    ''' day.
    ''' </summary>
    Public Sub DatumFiltruVaP()
        FiltrDatumOdVaP = (FormatDateTime(ZDatumOd.Value, DateFormat.ShortDate).ToString)
        FiltrDatumDoVaP = (FormatDateTime(ZDatumDo.Value, DateFormat.ShortDate).ToString)
    End Sub

End Class
