' Reads the List1 sheet of an Excel workbook into a grid through the Jet OLE DB provider. It then
' copies each grid row, field by field, into a new row of a binding source. The bound tables are
' written to the database through their table adapters. The workbook path goes from a text box
' into the shared PrmPathExcelFile before a loader runs, so the path must be set first. The import
' loops share cisloRadku (grid row index), cisloRadkuID (next ID) and KonecImportu, a flag that
' the row writer sets to "ano" to stop the loop. Nothing is stored until UlozitZ or UlozitVaP
' runs.
Imports System.Data.OleDb
Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the sheet the same way as nactiexcel, but binds the result to DataGridView1 instead of
    ''' dgViewSample.
    ''' </summary>
    Public Sub nactiexcel2()
        'cesta k excel. souboru

        Dim connetionString As String 'vyvolani pripojeneho retezce pro spojeni s excelem
        Dim myConnection As OleDbConnection

        ' Jet 4.0 with "Excel 8.0" opens the workbook whose path is in PrmPathExcelFile. That
        ' variable must already hold the path when this runs.
        connetionString = "provider=Microsoft.Jet.OLEDB.4.0; " & _
        "data source='" & PrmPathExcelFile & " '; " & _
        "Extended Properties=Excel 8.0;"

        'vytvoreni spojeni s excelem
        myConnection = New OleDbConnection(connetionString)

        'provedeni sql prikazu Select ktery vybere pozadovana data
        Dim myCommand As New OleDbDataAdapter("select * from [List1$]", myConnection)
        ' The mapping renames the source table "Table" in the DataSet. Tables(0) below takes the
        ' single filled table whatever it is called.
        myCommand.TableMappings.Add("Table", "Attendence")

        'naplneni Datasetu 
        Dim myDataSet As New DataSet
        ' Fill opens the connection itself when it is closed. A missing file or a missing List1
        ' sheet throws from here, because nothing in this method catches it.
        myCommand.Fill(myDataSet, "Table")

        DataGridView1.DataSource = myDataSet.Tables(0)
        'reprezentace dat v podobe tabulky

        myConnection.Close()
    End Sub

    ''' <summary>
    ''' Only stores the chosen path in txPredmet. Loading waits until tlVraceniZastay is clicked. If
    ''' the dialog is cancelled, the text box keeps its old value.
    ''' </summary>
    Private Sub tlNovaZastava_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlNovaZastava.Click
        Dim ofdInput As New OpenFileDialog
        Dim strOutput As String
        If ofdInput.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strOutput = ofdInput.FileName
            txPredmet.Text = strOutput
        End If
    End Sub

    ''' <summary>
    ''' Fills dgViewSample, which is the grid that ZapisRadekZas reads cell by cell.
    ''' </summary>
    Public Sub nactiexcel()
        'cesta k excel. souboru

        Dim connetionString As String 'vyvolani pripojeneho retezce pro spojeni s excelem
        Dim myConnection As OleDbConnection

        connetionString = "provider=Microsoft.Jet.OLEDB.4.0; " & _
        "data source='" & PrmPathExcelFile & " '; " & _
        "Extended Properties=Excel 8.0;"

        'vytvoreni spojeni s excelem
        myConnection = New OleDbConnection(connetionString)

        'provedeni sql prikazu Select ktery vybere pozadovana data
        Dim myCommand As New OleDbDataAdapter("select * from [List1$]", myConnection)
        myCommand.TableMappings.Add("Table", "Attendence")

        'naplneni Datasetu 
        Dim myDataSet As New DataSet
        myCommand.Fill(myDataSet, "Table")

        'reprezentace dat v podobe tabulky
        dgViewSample.DataSource = myDataSet.Tables(0)


        myConnection.Close()
    End Sub

    ''' <summary>
    ''' Runs the whole import: load the sheet into dgViewSample, then append one ZastavarnaImport
    ''' row per grid row.
    ''' </summary>
    Private Sub tlVraceniZastay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlVraceniZastay.Click
        KonecImportu = "ne"
        ' The loader reads the shared path variable, so it is copied from the text box before
        ' nactiexcel is called.
        PrmPathExcelFile = txPredmet.Text
        nactiexcel()
        ' The next ID starts one above the current row count. ZapisRadekZas adds one more before
        ' writing, so with 5 existing rows the first imported row gets ID 7.
        cisloRadkuID = ZastavarnaImportBindingSource.Count + 1
        ' Starts at -1 because ZapisRadekZas reads cisloRadku only after the loop has incremented
        ' it, so the first sheet row is read at index 0.
        cisloRadku = -1
        ' Runs once per sheet row and stops at the grid's new-row line.
        For index = 0 To dgViewSample.RowCount - 1
            If dgViewSample.Rows(index).IsNewRow Then Exit For
            cisloRadku = cisloRadku + 1
            ' AddNew appends an empty row. MoveLast makes sure Current is that row, because
            ' ZapisRadekZas writes every field through Current.
            ZastavarnaImportBindingSource.AddNew()
            ZastavarnaImportBindingSource.MoveLast()
            ZapisRadekZas()
            ' Stops the loop when the ID write has failed. The flag is reset so the next import
            ' starts clear.
            If (KonecImportu = "ano") Then
                KonecImportu = "ne"
                Return

            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies grid row cisloRadku into the binding source's current row. Sheet columns are taken by
    ''' position (0 to 26, skipping 3 and 4), so the sheet's column order must match. Each field has
    ''' its own Try, so a bad cell leaves only that field unset. Empty Excel cells arrive as DBNull:
    ''' ToString turns them into an empty string, while the fields assigned .Value directly receive
    ''' DBNull.
    ''' </summary>
    Public Sub ZapisRadekZas()

        Try
            ' The ID is incremented even when the write below fails.
            cisloRadkuID = cisloRadkuID + 1

            Try

                ' This is the only write whose failure stops the whole import, through KonecImportu.
                ZastavarnaImportBindingSource.Current("ID-Zastavarna") = cisloRadkuID
            Catch ex As Exception
                KonecImportu = "ano"
                Exit Sub
            End Try

            Try
                ' Columns 0 to 2 are assigned as raw cell values, so the bound column's type
                ' decides whether the assignment is accepted.
                ZastavarnaImportBindingSource.Current("DokladZastavarna") = dgViewSample.Item(0, cisloRadku).Value
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("DatumZastavyZastavarna") = dgViewSample.Item(1, cisloRadku).Value
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("DatumVyplaceniZastavarna") = dgViewSample.Item(2, cisloRadku).Value
            Catch ex As Exception

            End Try
            Dim StavZastavcý As String


            Try
                ' The status in column 12 selects which extra date is filled. If the cell value is
                ' Nothing, ToString throws and both date branches are skipped.
                StavZastavcý = dgViewSample.Item(12, cisloRadku).Value.ToString()

                If StavZastavcý = "Zrušeno" Then
                    Try

                        ' The cancellation date is taken from column 2, the same cell used for
                        ' DatumVyplaceniZastavarna.
                        ZastavarnaImportBindingSource.Current("DatumZruseniZastavarna") = dgViewSample.Item(2, cisloRadku).Value
                    Catch ex As Exception

                    End Try

                End If
            Catch ex As Exception

            End Try
            Try
                StavZastavcý = dgViewSample.Item(12, cisloRadku).Value.ToString()

                ' The transfer date is also taken from column 2. Only one of the two status
                ' branches can match for a given row.
                If StavZastavcý = "Převedené do VaP" Then

                    Try

                        ZastavarnaImportBindingSource.Current("DatumPrevedeniZastavarna") = dgViewSample.Item(2, cisloRadku).Value
                    Catch ex As Exception

                    End Try

                End If
            Catch ex As Exception

            End Try
            Try

                ZastavarnaImportBindingSource.Current("PredmetZastavarna") = dgViewSample.Item(5, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Dim StavSkupiny As Integer


            Try
                ' The cell text is converted to Integer. Text that does not convert throws, and
                ' KodSkupinyZastavarna is then left unset.
                StavSkupiny = dgViewSample.Item(6, cisloRadku).Value.ToString()

                ' Translates the sheet's group code to the stored group code, for example 126
                ' becomes 1 and 136 becomes 12. Any code not listed becomes 9.
                If StavSkupiny = 126 Then
                    StavSkupiny = 1
                ElseIf StavSkupiny = 128 Then
                    StavSkupiny = 2
                ElseIf StavSkupiny = 129 Then
                    StavSkupiny = 3
                ElseIf StavSkupiny = 130 Then
                    StavSkupiny = 4
                ElseIf StavSkupiny = 131 Then
                    StavSkupiny = 5
                ElseIf StavSkupiny = 133 Then
                    StavSkupiny = 6
                ElseIf StavSkupiny = 136 Then
                    StavSkupiny = 12
                ElseIf StavSkupiny = 137 Then
                    StavSkupiny = 7
                ElseIf StavSkupiny = 138 Then
                    StavSkupiny = 8
                ElseIf StavSkupiny = 139 Then
                    StavSkupiny = 9
                ElseIf StavSkupiny = 142 Then
                    StavSkupiny = 13
                ElseIf StavSkupiny = 151 Then
                    StavSkupiny = 10
                ElseIf StavSkupiny = 152 Then
                    StavSkupiny = 11
                Else
                    StavSkupiny = 9
                End If



                ZastavarnaImportBindingSource.Current("KodSkupinyZastavarna") = StavSkupiny
            Catch ex As Exception

            End Try
            Try

                ZastavarnaImportBindingSource.Current("SerioveCisloZastavarna") = dgViewSample.Item(7, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("PrislusenstviZastavarna") = dgViewSample.Item(8, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("PoznamkaZastavarna") = dgViewSample.Item(9, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("Poznamka2Zastavarna") = dgViewSample.Item(10, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("KodAdresareZastavarna") = dgViewSample.Item(11, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ' Stores the raw status text from column 12, the same cell that picked the date
                ' branches above.
                ZastavarnaImportBindingSource.Current("StavZastavarna") = dgViewSample.Item(12, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("ProdlouzeniZastavarna") = dgViewSample.Item(13, cisloRadku).Value
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("GramuZastavarna") = dgViewSample.Item(14, cisloRadku).Value
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("KcZaGramZastavarna") = dgViewSample.Item(15, cisloRadku).Value
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("RyzostZastavarna") = dgViewSample.Item(16, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("ZastavenoZaZastavarna") = dgViewSample.Item(17, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("PoplatekZastavarna") = dgViewSample.Item(18, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("VracenoZastavarna") = dgViewSample.Item(19, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("ProdejZastavarna") = dgViewSample.Item(20, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("DnuZastavarna") = dgViewSample.Item(21, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("OstatniZastavarna") = dgViewSample.Item(22, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("VIPZastavarna") = dgViewSample.Item(23, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("SmlouvaZastavarna") = dgViewSample.Item(24, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("UctovalZastavrna") = dgViewSample.Item(25, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            Try

                ZastavarnaImportBindingSource.Current("PocetKovuZastavarna") = dgViewSample.Item(26, cisloRadku).Value.ToString()
            Catch ex As Exception

            End Try

            ' Commits the edits to the current row in the bound table, which is still only in
            ' memory at this point.
            ZastavarnaImportBindingSource.EndEdit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the imported ZastavarnaImport rows to the database. Validate must succeed first.
    ''' </summary>
    Public Sub UlozitZ()
        If Me.Validate Then
            Try
                ZastavarnaImportBindingSource.EndEdit()

                ' Update writes every added or changed row in the table, not only the rows from
                ' the latest import.
                ZastavarnaImportTableAdapter.Update(_MyDatabase_1DataSet.ZastavarnaImport)

            Catch ex As Exception
                ' On any save error the user gets a message and the form closes.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try

        End If
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        UlozitZ()
    End Sub

    ''' <summary>
    ''' Picks a workbook, copies its path into PrmPathExcelFile, and loads it immediately through
    ''' nactiexcel3.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim ofdInput As New OpenFileDialog
        Dim strOutput As String
        If ofdInput.ShowDialog() = Windows.Forms.DialogResult.OK Then
            strOutput = ofdInput.FileName
            TextBox2.Text = strOutput
            PrmPathExcelFile = TextBox2.Text
            nactiexcel3()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        KonecImportu = "ne"

        ' Same ID scheme as the Zastavarna import, counted from the VaPImport binding source.
        cisloRadkuID = VaPImportBindingSource.Count + 1
        cisloRadku = -1
        ' Runs RowCount + 1 times; ZapisRadekVaP1 can end the loop early by setting KonecImportu to
        ' "ano".
        For index = 0 To DataGridView3.RowCount
            cisloRadku = cisloRadku + 1
            ZapisRadekVaP1()
            If (KonecImportu = "ano") Then
                KonecImportu = "ne"
                Return

            End If
        Next

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        UlozitVaP()
    End Sub
    ''' <summary>
    ''' Saves the VaPImport rows to the database. Validate must succeed first.
    ''' </summary>
    Public Sub UlozitVaP()
        If Me.Validate Then
            Try
                ' With ContinueUpdateOnError set, a row that fails gets its RowError set and the
                ' remaining rows are still sent. Row failures therefore do not reach the catch
                ' block below.
                Me.VaPImportTableAdapter.Adapter.ContinueUpdateOnError = True
                VaPImportBindingSource.EndEdit()

                VaPImportTableAdapter.Update(_MyDatabase_1DataSet.VaPImport)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try

        End If
    End Sub
End Class
