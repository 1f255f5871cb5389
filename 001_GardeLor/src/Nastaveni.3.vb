Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Nastaveni
    Inherits System.Windows.Forms.Form

    Private Sub TabForm1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tabs are matched by position, so reordering tabs in the designer changes which loader
        ' runs.
        If TabControl1.SelectedIndex = 3 Then ' Kategorie
            ' The loaders run from timers, so they start after the tab switch event has returned.
            ' Each tick handler stops its own timer, so every switch gives one run.
            Timer6.Start()
        End If

        If TabControl1.SelectedIndex = 2 Then
            Timer1.Start()
        End If
        If TabControl1.SelectedIndex = 6 Then
            Dim Smlouva As String = ""
            SpojeniCon(conStr1)
            connection = New SqlCeConnection(conStr1)

            connection.Open()
            command = connection.CreateCommand

            command = New SqlCeCommand("SELECT smlouvaZ FROM Nastaveni", connection)
            Dim reader As SqlCeDataReader

            reader = command.ExecuteReader()

            ' When there are several rows, the last smlouvaZ read wins. An empty table leaves the
            ' box blank.
            While reader.Read
                Smlouva = reader("smlouvaZ").ToString
            End While
            TextBox23.Text = Smlouva
        End If
    End Sub

    Private Sub Timer6_Tick(sender As Object, e As System.EventArgs) Handles Timer6.Tick
        ' *************************************************************************
        '
        '       Kategorie
        '
        ' *************************************************************************
        OdKovyJe = Today.AddYears(-10)
        OdZ.Value = OdKovyJe
        StavKovyJe = "%"
        UctovalKovyJe = "%"
        UctovalZ.Text = ""
        NahratKovyVse()
        Timer6.Stop()
    End Sub

    Private Sub TabForm4_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl4.SelectedIndexChanged
        If TabControl4.SelectedIndex = 0 Then ' Vat / priznani k dph
            Timer1.Start()
        End If
        If TabControl4.SelectedIndex = 1 Then ' Faktury prijate / vystavene
            Timer2.Start()
        End If

        If TabControl4.SelectedIndex = 2 Then ' Provize
            Timer3.Start()
        End If
        If TabControl4.SelectedIndex = 3 Then ' Mzdy
            Timer4.Start()
        End If
        If TabControl4.SelectedIndex = 4 Then ' Dochadzka
            Timer5.Start()
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' *************************************************************************
        '
        '       Dphx
        '
        ' *************************************************************************
        NumericUpDown1.Value = Today.Year

        Timer1.Stop()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' *************************************************************************
        '
        '       Faktury prijate / vystavene
        '
        ' *************************************************************************
        NumericUpDown3.Value = Today.Year
        ' ProgressBar.Value throws when it is outside Minimum/Maximum, so these bars need a
        ' Maximum of at least 4.
        ProgressBar3.Value = 1

        loadMesiceVaP()
        ProgressBar3.Value = 4

        DatumFiltrVaP()
        CelkemVaP()

        ProgressBar3.Value = 0
        Timer2.Stop()

    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' *************************************************************************
        '
        '       Komise
        '
        ' *************************************************************************
        NumericUpDown5.Value = Today.Year
        ProgressBar4.Value = 1
        loadMesiceKom()

        ProgressBar4.Value = 4
        DatumFiltrKom()
        celkemKomise()
        ProgressBar4.Value = 0

        Timer3.Stop()
    End Sub

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' *************************************************************************
        '
        '       Mzdy
        '
        ' *************************************************************************
        NumericUpDown6.Value = Today.Year
        ProgressBar5.Value = 1

        loadMesiceMal()

        ProgressBar5.Value = 4
        DatumFiltrMal()
        celkemMal()
        ProgressBar5.Value = 0

        Timer4.Stop()
    End Sub

    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        ' *************************************************************************
        '
        '     Docházka
        '
        ' *************************************************************************
        NumericUpDown9.Value = Today.Year

        Timer5.Stop()
    End Sub

    Private Sub tlAno_Click(sender As System.Object, e As System.EventArgs) Handles tlAno.Click
        ' Any text other than "ANO", including empty, switches to "ANO".
        If tz07.Text = "ANO" Then
            tz07.Text = "NE"
        Else
            tz07.Text = "ANO"
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        enableOpravneniTrue()
    End Sub

    Public Sub dnuNaZacatekRokuC()
        ' Drok takes the Decimal year as a Double. A whole year still prints without decimals,
        ' e.g. 2024.
        Drok = NumericUpDown9.Value
        Dmesic = 1
        Dden = 1
        ' The date is built as text and converted with the current culture, so this relies on a
        ' day.month.year order. For year 2024 it gives "1.1.2024" here and "31.12.2024" below. A
        ' month-first culture would reject the second value.
        DochOD = Dden & "." & Dmesic & "." & Drok
        Dmesic = 12
        Dden = 31
        DochDo = Dden & "." & Dmesic & "." & Drok
        DateTimePicker7.Value = DochOD
        DateTimePicker8.Value = DochDo
    End Sub

    Private Sub NumericUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown9.ValueChanged
        ' The combo box is cleared before the new year's range and totals are loaded.
        ComboBox7.Text = ""
        dnuNaZacatekRokuC()
        NctiCel()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        If TextBox31.Text = "ANO" Then
            TextBox31.Text = "NE"
        Else
            TextBox31.Text = "ANO"
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        TextBox32.Text = ComboBox2.Text
    End Sub

    Sub SubTiskFiltr()

        Try

            ' The dialog edits the document's own settings, and OK copies them back below. Cancel
            ' leaves the document untouched.
            PageSetupDialog4.PageSettings = PrintDocument4.DefaultPageSettings
            ' Orientation cannot be changed here, so the column layout keeps its fixed positions.
            PageSetupDialog4.AllowOrientation = False
            If PageSetupDialog4.ShowDialog() = DialogResult.OK Then

                PrintDocument4.DefaultPageSettings = PageSetupDialog4.PageSettings


                tableFont = New Font("Arial", 10)
                TitleFont = New Font("Arial", 12, FontStyle.Bold)
                TitleFont02 = New Font("Arial", 12)
                TitleFont03 = New Font("Arial", 16, FontStyle.Bold)


                x1 = PrintDocument4.DefaultPageSettings.Margins.Right
                With PrintDocument4.DefaultPageSettings
                    ' PageSettings sizes are in hundredths of an inch, the same units as the fixed
                    ' column positions.
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With

                x1a = PrintDocument4.DefaultPageSettings.Margins.Right
                With PrintDocument4.DefaultPageSettings
                    pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                    pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                End With

                Pozice()

                ' The counter restarts before every preview.
                pageNo = 0

                PrintPreviewDialog4.ShowDialog()

            Else

            End If

        Catch ex As Exception

        End Try

    End Sub

    Sub Pozice()

        ' These offsets add up across calls. Each print setup shifts them by another 100, e.g.
        ' +200 after two runs.
        x00 = x00 + 100
        x01 = x01 + 100
        x02 = x02 + 100
        x03 = x03 + 100
        x04 = x04 + 100


        ' These columns start at 58 and end at 768 (x11). This overwrites the margin value stored
        ' in x1 before the call.
        x1 = 58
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

        ' This overwrites the margin value stored in x1a; the series ends at x12a = 1268.
        x1a = 59
        x2a = x1a + 140
        x3a = x2a + 140
        x4a = x3a + 140
        x5a = x4a + 140
        x6a = x5a + 140
        x7a = x6a + 140
        x8a = x7a + 85
        x9a = x8a + 80
        x10a = x9a + 80
        x11a = x10a + 30
        x12a = x11a + 94


        w0 = 200
        w1 = x2 - x1
        w2 = x3 - x2
        w3 = x4 - x3
        w4 = x5 - x4
        w5 = x6 - x5
        w6 = x7 - x6
        w7 = x8 - x7
        w8 = x9 - x8
        ' w1 to w8 add up to 540, so w9 is the width left on the page. With Letter width 850 and
        ' 100 margins, pageWidth is 650 and w9 is 110. pageWidth must be set before this runs.
        w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

    End Sub

    Sub HlavickaFirmny()

        ' DBNull is replaced by the literal text "Nothing", which ends up in the printed header.
        ' This needs a current row, because Current is read without a check.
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

    Sub PrintPageNumber(ByVal G As Graphics)

        Dim xpos, ypos As Integer

        xpos = PrintDocument4.DefaultPageSettings.Margins.Left
        ' PaperSize keeps its portrait dimensions in landscape, so the bottom edge is measured
        ' from Width instead.
        If PrintDocument4.DefaultPageSettings.Landscape Then
            ' page is landscape
            ypos = PrintDocument4.DefaultPageSettings.PaperSize.Width - PrintDocument4.DefaultPageSettings.Margins.Bottom + 10
        Else
            ' page is portrait
            ypos = PrintDocument4.DefaultPageSettings.PaperSize.Height - PrintDocument4.DefaultPageSettings.Margins.Bottom + 10
        End If

        ' The number is drawn 10 units above the bottom margin line. With height 1100 and bottom
        ' margin 100, that puts it at 990.
        G.DrawString("Page " & pageNo, tableFont, Brushes.Black, xpos, ypos - 20)
    End Sub

End Class
