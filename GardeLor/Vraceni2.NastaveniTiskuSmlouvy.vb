' Prints a two-copy document after the user confirms page setup. The page setup dialog opens with
' orientation locked. On OK, form-level fonts, column x-positions and widths are laid out from the
' left margin and usable page size. The page counter and binding source are then reset before
' printing starts.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Imports JADU


Imports Ionic.Zip

Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    Public Sub SubTiskSklad02()
        ' A fresh PageSettings makes the dialog start from printer defaults rather than earlier
        ' choices.
        Me.PrintDocument1.DefaultPageSettings = New Printing.PageSettings

        Me.PageSetupDialog1.PageSettings = Me.PrintDocument1.DefaultPageSettings
        Me.PageSetupDialog1.AllowOrientation = False

        ' Cancelling the dialog skips everything, so nothing prints.
        If (Me.PageSetupDialog1.ShowDialog = DialogResult.OK) Then
            Me.PrintDocument1.DefaultPageSettings = Me.PageSetupDialog1.PageSettings
            tableFont = New Font("Arial", 9)
            TitleFont = New Font("Arial", 9, FontStyle.Bold)
            TitleFont02 = New Font("Arial", 10)
            TitleFont03 = New Font("Arial", 8, FontStyle.Bold)

            x1 = Me.PrintDocument1.DefaultPageSettings.Margins.Left
            With Me.PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With

            x00 = x00 + 100
            x01 = x01 + 100
            x02 = x02 + 100
            x03 = x03 + 100
            x04 = x04 + 100

            ' Each column starts a fixed offset after the previous one; with a 100 left margin,
            ' x1=120, x2=220, x3=270.
            x1 = x1 + 20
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

            x1a = Me.PrintDocument1.DefaultPageSettings.Margins.Left
            With Me.PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With

            ' A second, independent column grid starts at the same left margin plus 20.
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

            w0 = w0 + 100

            w1 = x2 - x1
            w2 = x3 - x2
            w3 = x4 - x3
            w4 = x5 - x4
            w5 = x6 - x5
            w6 = x7 - x6
            w7 = x8 - x7
            w8 = x9 - x8
            ' The last column takes the width left over after the fixed widths (total 540); a
            ' 650-wide page leaves 110.
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

            pageNo = 0

            ' Rewinding makes printing begin at the first record.
            Me.Zastavarna2BindingSource.MoveFirst()

            Me.PrintDocument1.PrinterSettings.Copies = 2
            Me.PrintDocument1.Print()

        End If
    End Sub

End Class
