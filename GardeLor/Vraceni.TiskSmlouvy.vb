Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports JADU.Tisky

Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

#Region "Sklad"
    Sub SubTiskSklad02()

        ' Assigning Nothing gives fresh default settings, so the dialog does not open with the
        ' previous margins.
        PrintDocument1.DefaultPageSettings = New Printing.PageSettings

        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings

        PageSetupDialog1.AllowOrientation = False
        If PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            'Každej to má upravený podle sebe, a tak ten e by nemusel nic měnit , pokud ne tak by si nastavil okraje.
            If tableFont IsNot Nothing Then tableFont.Dispose()
            tableFont = New Font("Arial", 9)

            ' Let's make our own fonts to use.
            If TitleFont IsNot Nothing Then TitleFont.Dispose()
            TitleFont = New Font("Arial", 9, FontStyle.Bold)
            If TitleFont02 IsNot Nothing Then TitleFont02.Dispose()
            TitleFont02 = New Font("Arial", 10)
            If TitleFont03 IsNot Nothing Then TitleFont03.Dispose()
            TitleFont03 = New Font("Arial", 8, FontStyle.Bold)


            'Sloupce pro Hlavni KNIHU DRUHY
            x1 = PrintDocument1.DefaultPageSettings.Margins.Left
            With PrintDocument1.DefaultPageSettings
                ' PaperSize and Margins are in hundredths of an inch; a Letter page 850 wide with
                ' 100 margins gives 650.
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With

            'Column bounds:

            x00 = x00 + 100
            x01 = x01 + 100
            x02 = x02 + 100
            x03 = x03 + 100
            x04 = x04 + 100

            x1 = x1 + 20
            ' Each edge is the previous edge plus that column's width; a left margin of 100 gives
            ' x1 120, x2 220, x3 270.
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


            '-----------
            ' Sloupce  SKLADNI KARTA DRUHY
            x1a = PrintDocument1.DefaultPageSettings.Margins.Left
            With PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            x1a = x1a + 20
            x2a = x1a + 80
            x3a = x2a + 80
            x4a = x3a + 40
            x5a = x4a + 40
            x6a = x5a + 55
            x7a = x6a + 55
            x8a = x7a + 85
            x9a = x8a + 65
            x10a = x9a + 80
            x11a = x10a + 30
            x12a = x11a + 100

            '' Col widhts  KNIHA DRUHŮ
            w0 = w0 + 100
            w1 = x2 - x1
            w2 = x3 - x2
            w3 = x4 - x3
            w4 = x5 - x4
            w5 = x6 - x5
            w6 = x7 - x6
            w7 = x8 - x7
            w8 = x9 - x8
            ' w1 to w8 sum to x9 - x1 = 540, so w9 gets the remaining width; a 650-wide page
            ' leaves 110.
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

            ' Reset so printing starts at page one and the first record.
            pageNo = 0
            Zastavarna2BindingSource.MoveFirst()
            ' Two print jobs are sent, one after the other.
            PrintDocument1.Print()
            PrintDocument1.Print()
        End If

    End Sub

#End Region
End Class
