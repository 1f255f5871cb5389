' Builds a commission contract one item at a time, then finishes it and prints it.
' PridatPolozkuNaSmlouvu clears the previous item's inputs and checks that the settings row holds
' OOstatniNastaveni. It then adds a row, stamping it with incremented ID and document counters and
' the current address code. DokonciSmlouvu saves the contract, records the counters in the
' settings row, prints and closes the form. SubTiskSklad02 is the print routine shared with the
' TiskSmlouvy button; it prints only if the page setup dialog is confirmed.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Partial Public Class Komise
    Inherits System.Windows.Forms.Form

    Public Sub PridatPolozkuNaSmlouvu()
        ZrusitOznaceni()
        ' The guard runs before NovyZaznam, so on DBNull no row is added and neither counter
        ' moves.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
            Exit Sub
        End If
        NovyZaznam()
        ' Both counters are kept in memory per item, so a counter at 41 stamps 42 on the new row;
        ' only ZapisKomisi copies the document counter into the settings row.
        IDKomise = IDKomise + 1
        Komise2BindingSource.Current("ID-Komise") = IDKomise
        ' DBNull was ruled out at the start, so Uctuje always takes the current setting.
        Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        Komise2BindingSource.Current("UctovalKomise") = Uctuje
        Komise2BindingSource.Current("VIPKomise") = "ne"
        Komise2BindingSource.Current("KodAdresareKomise") = IDAdresare
        DokladCisloKomiseDetail = DokladCisloKomiseDetail + 1
        Komise2BindingSource.Current("DokladKomise") = DokladCisloKomiseDetail
        ' Commits the stamped values to the new row before the text boxes are filled and the
        ' null-filling helpers run.
        Komise2BindingSource.EndEdit()
        txSmlouvaZastavarny.Text = SmlouvaCisloKomiseDetail
        txDatumZastavy.Text = (DatumZastavyJe)
        txStavZastavarna.Text = StavKomiseDetail
        txSkupina.Text = ""
        Komise2BindingSource.EndEdit()
        VyplnitNullPromenne()
        VyplnitNull()
        Komise2BindingSource.EndEdit()
        ' Opens the item list and focuses the item box so typing can start on the new row at once.
        LbPredmet.DroppedDown = True
        txPredmet.Select()
        txPredmet.Focus()
    End Sub
    ''' <summary>
    ''' Clears the phone text boxes and unchecks every checked entry in the three checklists, so
    ''' nothing carries over to the next item.
    ''' </summary>
    Public Sub ZrusitOznaceni()

        txCisloMobil.Text = ""
        txPinMobil.Text = ""
        txKreditMobil.Text = ""


        For Each oznaceno As Integer In CheckedListBox5.CheckedIndices
            CheckedListBox5.SetItemChecked(oznaceno, False)
        Next
        For Each oznaceno As Integer In DetailMobil.CheckedIndices
            DetailMobil.SetItemChecked(oznaceno, False)
        Next
        For Each oznaceno As Integer In DetailZlato.CheckedIndices
            DetailZlato.SetItemChecked(oznaceno, False)
        Next
    End Sub
    ''' <summary>
    ''' The contract is saved first; then SmlouvaKomiseForm is set to the contract number and
    ''' DokladKomiseForm to "%" before NahrejSoucet. The form closes even if printing is cancelled
    ''' in page setup.
    ''' </summary>
    Public Sub DokonciSmlouvu()
        UlozitSmlouvuKomise()
        DokladKomiseForm = "%"
        SmlouvaKomiseForm = txSmlouvaZastavarny.Text
        NahrejSoucet()
        ZapisKomisi()
        NahrejInfoFy()
        SubTiskSklad02()
        Me.Close()
    End Sub
    ''' <summary>
    ''' EndEdit commits the copied contract and document numbers to the settings row before
    ''' UlozitNastaveni is called.
    ''' </summary>
    Public Sub ZapisKomisi()
        NacteniPromenneSouctu()
        NastaveniBindingSource.Current("KSmlouvaNastaveni") = SmlouvaCisloKomiseDetail
        NastaveniBindingSource.Current("KDokladNastaveni") = DokladCisloKomiseDetail
        NastaveniBindingSource.EndEdit()
        UlozitNastaveni()
        UlozitAdresar()
    End Sub

    Private Sub TiskSmlouvy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiskSmlouvy.Click
        ' Printing starts only after OK; Cancel does nothing.
        Dim vysledek As DialogResult = MessageBox.Show("Přejete si vytisknout smlouvu?", "Dotaz", MessageBoxButtons.OKCancel)
        If vysledek = DialogResult.OK Then
            NahrejInfoFy()
            SubTiskSklad02()
        End If
    End Sub
    Sub SubTiskSklad02()

        ' Fresh default page settings replace any earlier choice on each call, and orientation
        ' cannot be changed in the dialog.
        PrintDocument1.DefaultPageSettings = New Printing.PageSettings
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
        PageSetupDialog1.AllowOrientation = False
        If PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            ' The fonts from an earlier print are disposed before being recreated, so repeated
            ' prints release the old font objects.
            If tableFont IsNot Nothing Then tableFont.Dispose()
            If TitleFont IsNot Nothing Then TitleFont.Dispose()
            If TitleFont01 IsNot Nothing Then TitleFont01.Dispose()
            If TitleFont02 IsNot Nothing Then TitleFont02.Dispose()
            If TitleFont03 IsNot Nothing Then TitleFont03.Dispose()
            If TitleFont05 IsNot Nothing Then TitleFont05.Dispose()
            tableFont = New Font("Arial", 9)
            TitleFont = New Font("Arial", 9, FontStyle.Bold)
            TitleFont01 = New Font("Arial", 8)
            TitleFont02 = New Font("Arial", 10)
            TitleFont03 = New Font("Arial", 8, FontStyle.Bold)
            TitleFont05 = New Font("Arial", 18, FontStyle.Bold)
            x1 = PrintDocument1.DefaultPageSettings.Margins.Left
            With PrintDocument1.DefaultPageSettings
                pageWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                pageHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            End With
            ' These fields are increased from their current values, not assigned, so each print
            ' call moves them another 100 further.
            x00 = x00 + 100
            x01 = x01 + 100
            x02 = x02 + 100
            x03 = x03 + 100
            x04 = x04 + 100
            x1 = x1 + 20
            ' Column edges chain from the left margin plus 20. With a margin of 100, x1 = 120, x2
            ' = 220 and x3 = 270.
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
            ' A second set of column edges starts at the same margin plus 20. It uses steps of 80,
            ' 80, 40 and so on, and its last edge is the 100 after x11a.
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

            w0 = w0 + 100
            ' Each width is the gap between two edges: w1 = 100, w2 = 50. w1 to w8 add up to 540,
            ' so w9 gets pageWidth minus 540.
            w1 = x2 - x1
            w2 = x3 - x2
            w3 = x4 - x3
            w4 = x5 - x4
            w5 = x6 - x5
            w6 = x7 - x6
            w7 = x8 - x7
            w8 = x9 - x8
            w9 = pageWidth - w1 - w2 - w3 - w4 - w5 - w6 - w7 - w8

            ' pageNo restarts at zero for each job, and the printer is told to make two copies.
            pageNo = 0
            PrintDocument1.PrinterSettings.Copies = 2
            PrintDocument1.Print()

        End If
    End Sub
End Class
