Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The state picks the date the period filters: pawn date, payout date ("Ukončené"), transfer
    ''' date ("Převedené do VaP") or cancel date ("Zrušeno").
    ''' </summary>
    Public Sub NahratZastavarnu()
        ' Each load makes a new connection to the same database file.
        Try
            Me.ZastavarnaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' "Ukončené" is tested as a prefix; the other two states must match exactly, and every
            ' other state uses the plain Fill.
            If ZStav.Text.StartsWith("Ukončené") Then
                ' The dates are wrapped in Nullable(Of Date) to match the adapter's nullable date
                ' parameters.
                Me.ZastavarnaTableAdapter.FillBy(Me._MyDatabase_1DataSet.Zastavarna, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2))
            ElseIf ZStav.Text = "Převedené do VaP" Then
                Me.ZastavarnaTableAdapter.FillBy1(Me._MyDatabase_1DataSet.Zastavarna, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2))
            ElseIf ZStav.Text = "Zrušeno" Then
                Me.ZastavarnaTableAdapter.FillBy2(Me._MyDatabase_1DataSet.Zastavarna, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2))
            Else
                ' The plain Fill takes the dates right after the surname pattern, an order unlike
                ' the FillBy variants.
                Me.ZastavarnaTableAdapter.Fill(Me._MyDatabase_1DataSet.Zastavarna, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2), PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills Zastavarna1 with the same branches and values as NahratZastavarnu; the two must stay
    ''' in step, or the totals will not describe the listed rows.
    ''' </summary>
    Public Sub NahratZastavarnu2()
        Try
            Me.Zastavarna1TableAdapter1.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            If ZStav.Text.StartsWith("Ukončené") Then
                Me.Zastavarna1TableAdapter1.FillBy(Me._MyDatabase_1DataSet.Zastavarna1, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2))
            ElseIf ZStav.Text = "Převedené do VaP" Then
                Me.Zastavarna1TableAdapter1.FillBy1(Me._MyDatabase_1DataSet.Zastavarna1, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2))
            ElseIf ZStav.Text = "Zrušeno" Then
                Me.Zastavarna1TableAdapter1.FillBy2(Me._MyDatabase_1DataSet.Zastavarna1, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2))
            Else
                Me.Zastavarna1TableAdapter1.Fill(Me._MyDatabase_1DataSet.Zastavarna1, SmlouvaZastavarna, RCZastavarna, PrijmeniZastavarna, New Nullable(Of Date)(DatumZastavarna1), New Nullable(Of Date)(DatumZastavarna2), PredmetZastavarna, StavZastavarna, UctujeZastavarna, VIPZastavarna, SkupinyZastavarna)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' The total boxes change only when Zastavarna1 has rows; with none, tSum and tSum2 keep
        ' their previous text.
        If Zastavarna1BindingSource.Count > 0 Then
            PromenneSouctuZas()
            tSum.Text = FiltrCelkemZas
            tSum2.Text = FiltrCelkemZas2
        End If
    End Sub

    Private Sub tlNovaZastava_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNovaZastava.Click
        ' The arguments are, in order, the new, preview and copy flags for the Zastavarna form.
        OtevriZastavarnu("ano", "ne", "ne")
    End Sub

    Private Sub tlKopieZastavy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlKopieZastavy.Click
        If ZastavarnaBindingSource.Count = 0 Then Exit Sub
        NactiCisloSmlouy()
        OtevriZastavarnu("ne", "ne", "ano")
    End Sub

    Private Sub tlNahledZastavy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlNahledZastavy.Click, Zastavarna1DataGridView.DoubleClick
        If ZastavarnaBindingSource.Count = 0 Then Exit Sub
        NactiCisloSmlouy()
        OtevriZastavarnu("ne", "ano", "ne")
    End Sub

    Sub OtevriZastavarnu(ByVal nova As String, ByVal nahled As String, ByVal kopie As String)
        NovaZastava = nova
        NahledZastavy = nahled
        KopieZastavy = kopie
        ' Zastavarna and ZastavarnaUkPr are used through VB's default form instances, so each is
        ' one shared instance and not a new form per call.
        Zastavarna.Show()
        Me.Enabled = False
    End Sub

    Private Sub tlVraceniZastay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlVraceniZastay.Click
        If ZastavarnaBindingSource.Count = 0 Then Exit Sub
        ' "ne" marks a return started from this tab; the VaP return sets "ano".
        vVraceniDoZastavarny = "ne"
        ZastavarnaUkPr.Show()
        Me.Enabled = False
    End Sub

    Private Sub webSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles webSearch.Click
        ' The item text is appended as typed to the address prefix from the settings, and
        ' Process.Start opens the result with the system's default handler.
        Process.Start(NastaveniBindingSource.Current("OInternet1").ToString & txPredmet.Text)
    End Sub

    ''' <summary>
    ''' One page of the filtered pawn list; continues from the current row of ZastavarnaBindingSource.
    ''' </summary>
    Private Sub PrintDocument4_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument4.PrintPage
        ' The page number and company header are prepared before the rows, and the filter dates
        ' and totals are worked out again on every page.
        pageNo = pageNo + 1
        PrintPageNumber(e.Graphics)
        HlavickaFirmny()
        DatumFiltru()
        PromenneSouctuZas()
        Dim y As Integer = HlavickaSeznamu(e.Graphics, PrintDocument4, "Zastavárna - výpis", FiltrDatumOdZas, FiltrDatumDoZas, StavFiltruZas)
        Dim hlavicka() As String = {"Smlouva", "Stav", "Příjmení", "Zastaveno", "Splatnost", "Předmět", "Půjčeno", "Poplatek", "Vráceno"}
        Dim sloupce() As String = {"SmlouvaZastavarna", "StavZastavarna", "PrijmeniAdresar", "DatumZastavyZastavarna", "DatumVyplaceniZastavarna", "PredmetZastavarna", "ZastavenoZaZastavarna", "PoplatekZastavarna", "VracenoZastavarna"}
        ' Only the last page gets the totals line, placed below the last row through the y
        ' returned ByRef.
        If TiskRadku(e, PrintDocument4, ZastavarnaBindingSource, hlavicka, sloupce, y) Then
            e.Graphics.DrawString("Půjčeno : " & FiltrCelkemZas & "   Vráceno : " & FiltrCelkemZas2 & "   Rozdíl : " & FiltrPoplatekZas, TitleFont02, Brushes.Black, x1a, y + 10)
        End If
    End Sub

    ''' <summary>
    ''' Company, filter period and state at the top of a list page; returns the y below it.
    ''' </summary>
    Function HlavickaSeznamu(ByVal G As Graphics, ByVal dokument As PrintDocument, ByVal nadpis As String, ByVal od As String, ByVal do_ As String, ByVal stav As String) As Integer
        ' Reads x1a, x9a and the fonts, so those must be set first, in BeginPrint and PrintPage.
        ' The lines are 20 units apart and the result is 30 below the third, e.g. a top margin of
        ' 100 gives lines at 100, 120 and 140 and returns 170.
        Dim y As Integer = dokument.DefaultPageSettings.Margins.Top
        G.DrawString(FyNazev, TitleFont, Brushes.Black, x1a, y)
        G.DrawString(nadpis, TitleFont02, Brushes.Black, x9a, y)
        y = y + 20
        G.DrawString(FyUlice & ", " & FyPsc & " " & FyMesto, tableFont, Brushes.Black, x1a, y)
        G.DrawString("Od : " & od & "   Do : " & do_, tableFont, Brushes.Black, x9a, y)
        y = y + 20
        G.DrawString("IČO : " & FyIco & "  DIČ : " & FyDic, tableFont, Brushes.Black, x1a, y)
        ' An empty state is printed as "Vše".
        G.DrawString("Stav : " & IIf(stav = "", "Vše", stav), tableFont, Brushes.Black, x9a, y)
        Return y + 30
    End Function

    ''' <summary>
    ''' Prints rows of the binding source from its current row on, in columns across the page;
    ''' returns True when the last row is printed, otherwise asks for another page.
    ''' </summary>
    Function TiskRadku(ByVal e As PrintPageEventArgs, ByVal dokument As PrintDocument, ByVal bs As BindingSource, ByVal hlavicka() As String, ByVal sloupce() As String, ByRef y As Integer) As Boolean
        Dim levy As Integer = dokument.DefaultPageSettings.Margins.Left
        ' "/" gives a Double, which is rounded when stored in the Integer; e.g. a width of 850
        ' with margins of 100 and nine columns gives 650 / 9 = 72.2, so 72.
        Dim sirka As Integer = (dokument.DefaultPageSettings.PaperSize.Width - levy - dokument.DefaultPageSettings.Margins.Right) / sloupce.Length
        ' 40 units above the bottom margin are kept free for the totals line.
        Dim dolni As Integer = dokument.DefaultPageSettings.PaperSize.Height - dokument.DefaultPageSettings.Margins.Bottom - 40
        Dim tucne As New Font("Arial", 9, FontStyle.Bold)
        Dim pismo As New Font("Arial", 8)
        For i As Integer = 0 To hlavicka.Length - 1
            e.Graphics.DrawString(hlavicka(i), tucne, Brushes.Black, New RectangleF(levy + i * sirka, y, sirka, 18))
        Next
        y = y + 20
        e.Graphics.DrawLine(Pens.Silver, levy, y, levy + sirka * sloupce.Length, y)
        ' The loop starts from the binding source's current position, so each page goes on where
        ' the last one stopped; an empty source has position -1 and prints only the headings.
        Do While bs.Position >= 0 And bs.Position < bs.Count
            ' A row needs 18 units. If it does not fit, the page ends with the position unchanged,
            ' so that row opens the next page.
            If y + 18 > dolni Then
                e.HasMorePages = True
                Return False
            End If
            For i As Integer = 0 To sloupce.Length - 1
                Dim hodnota As Object = bs.Current(sloupce(i))
                ' A DBNull value prints as an empty string; dates are shortened and Decimal or
                ' Double amounts are shown as currency.
                Dim text As String = hodnota.ToString
                If TypeOf hodnota Is Date Then text = FormatDateTime(hodnota, DateFormat.ShortDate)
                If TypeOf hodnota Is Decimal Or TypeOf hodnota Is Double Then text = FormatCurrency(hodnota)
                e.Graphics.DrawString(text, pismo, Brushes.Black, New RectangleF(levy + i * sirka, y + 2, sirka, 16))
            Next
            y = y + 18
            e.Graphics.DrawLine(Pens.Silver, levy, y, levy + sirka * sloupce.Length, y)
            ' MoveNext does not go past the last row, so without this exit the loop would print
            ' the last row again and again.
            If bs.Position = bs.Count - 1 Then Exit Do
            bs.MoveNext()
        Loop
        ' Returning True tells the caller to draw the totals on this final page.
        e.HasMorePages = False
        Return True
    End Function

End Class
