' Reassigns the customer on a purchase contract. The entered birth number is looked up in the
' address book, and that customer's ID is written into every row loaded for the entered contract
' number, which are then saved. Loading and saving go through NahratVaP and UlozitSmlouvuVaP,
' which share the VaP2 table adapter, binding source and dataset table. Closing the form resets
' the shared mode flags and re-enables the main window.
Imports System.Data.SqlServerCe
Public Class ZmenaZakaznika

    Private Sub tCisloSNZ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCisloSNZ.TextChanged

    End Sub

    Private Sub tRcN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tRcN.TextChanged

    End Sub

    Private Sub tlZmenit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlZmenit.Click

        Dim IDAdresar As Integer
        Dim CisVaP As String = tCisloSNZ.Text
        Dim RCcko As String = tRcN.Text

        Dim KodAdresareClenaVaP As Integer

        Try
            Me.AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' The birth number is passed as the first filter and "%" as the second. A failed fill
            ' only shows the message, and the count check below still runs.
            Me.AdresarTableAdapter.Fill(Me._MyDatabase_1DataSet.Adresar, RCcko, "%")

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        ' When no customer matches, the handler stops here and nothing is loaded or saved.
        If AdresarBindingSource.Count < 1 Then
            MessageBox.Show("Toto rodné číslo není v databázi zákazníku. Nejprve v adresáři vytvořte tohoto zákazníka a poté jej vyměňte na výkupní smlouvě.")
        Else

            ' The ID text of the current address row is implicitly converted to Integer.
            IDAdresar = AdresarBindingSource.Current.Item("ID-Adresar").ToString

            NahratVaP(CisVaP)

            ' An unknown contract number loads no rows, so nothing is saved and the form stays open.
            If VaP2BindingSource.Count > 0 Then
                ' Each pass edits the current row and advances by one, so the number of passes
                ' equals the number of loaded rows.
                For OpakovackaVaP = 1 To VaP2BindingSource.Count
                    KodAdresareClenaVaP = VaP2BindingSource.Current.Item("KodAdresareVaP").ToString
                    'UPDATE VaP Data
                    VaP2BindingSource.Current("KodAdresareVaP") = IDAdresar

                    VaP2BindingSource.MoveNext()
                Next

                UlozitSmlouvuVaP()
                Me.Close()
            Else
                MessageBox.Show("Smlouva s tímto číslem nebyla nalezena nebo ji nelze načíst. Zákazník nebyl změněn.")
            End If
        End If
    End Sub

    Sub NahratVaP(ByVal cislo As String)
        Try
            VaP2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.VaP2TableAdapter.Fill(Me._MyDatabase_1DataSet.VaP2, cislo, "%")

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
            ' Clearing the table after a failed load makes the count zero, so the click handler
            ' reports the contract as not found instead of editing stale rows.
            Me._MyDatabase_1DataSet.VaP2.Clear()
        End Try
    End Sub

    Sub UlozitSmlouvuVaP()
        ' If validation fails, nothing is saved and the form stays open. A failed update shows a
        ' message and closes the form.
        If Me.Validate() Then
            Try
                VaP2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                ' EndEdit commits the pending edit on the current row so that Update sees it.
                VaP2BindingSource.EndEdit()
                Me.VaP2TableAdapter.Update(Me._MyDatabase_1DataSet.VaP2)

            Catch ex As System.Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If

    End Sub

    Private Sub ZmenaZakaznika_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every close, including after a save, so the shared flags are reset and the
        ' main window is unlocked whichever path closed the form.
        NovaVaP = "ne"
        NahledVaP = "ne"
        ZavriVaP = "ano"
        ProvestZruseni = "ne"
        ProdejVaP = "ne"
        ReklamaceVaP = "ne"

        HlavniOkno.TopMost = False
        HlavniOkno.Enabled = True
    End Sub

    Private Sub ZmenaZakaznika_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
