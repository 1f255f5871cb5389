' Loads several import tables and an address table from a local SQL Server Compact database. It
' lets the user pick a file, stores its path in PrmPathExcelFile and calls nactiexcel2. It then
' copies rows of DataGridView1 into new Adresar1 rows and saves them. Button2 drives the copy
' through ZapisRadekAdr, using the shared counters cisloRadku and cisloRadkuID and the "ne"/"ano"
' flag KonecImportu. New rows reach the database only when Button3 later calls Ulozit.
Imports System.Data.SqlServerCe
Partial Public Class Import
    Inherits System.Windows.Forms.Form

    Private Sub Import_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' GardeLor is re-enabled on every close of this form, including the close forced by a
        ' failed save in Ulozit.
        HlavniOkno.Enabled = True
    End Sub


    ''' <summary>
    ''' Each of the seven adapters gets its own new connection to Data.sdf in the data directory
    ''' before its Fill, so every Fill reads through that connection.
    ''' </summary>
    Private Sub Import_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        DochazkaImportTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.DochazkaImportTableAdapter.Fill(Me._MyDatabase_1DataSet.DochazkaImport)
        PokladnaImportTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.PokladnaImportTableAdapter.Fill(Me._MyDatabase_1DataSet.PokladnaImport)
        MaloobchodImportTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.MaloobchodImportTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodImport)
        KomiseImportTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.KomiseImportTableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseImport)
        VaPImportTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.VaPImportTableAdapter.Fill(Me._MyDatabase_1DataSet.VaPImport)
        Adresar1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.Adresar1TableAdapter.Fill(Me._MyDatabase_1DataSet.Adresar1)
        ZastavarnaImportTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.ZastavarnaImportTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaImport)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        Dim Dialog1 As New OpenFileDialog()
        Dim FileToOpen As String

        ' If the dialog is cancelled, the text box, the path and the grid are left as they were.
        If Dialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            FileToOpen = Dialog1.FileName

            TextBox1.Text = FileToOpen
            ' The path is read back from TextBox1, so PrmPathExcelFile already holds it when
            ' nactiexcel2 runs.
            PrmPathExcelFile = TextBox1.Text
            nactiexcel2()
        End If

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try


        Catch ex As Exception

        End Try
        KonecImportu = "ne"
        ' This is read before any AddNew, so with 10 existing address rows the generated IDs start
        ' at 11.
        cisloRadkuID = Adresar1BindingSource.Count + 1
        ' Starting at -1 lets the first increment in the loop point at grid row 0.
        cisloRadku = -1
        Dim tt As Integer
        ' The loop bound covers RowCount + 1 passes. The loop stops early when ZapisRadekAdr sets
        ' KonecImportu to "ano" after failing to read column 1 of the current row.
        For tt = 0 To DataGridView1.RowCount

            cisloRadku = cisloRadku + 1
            ' MoveLast makes the newly added row Current, which is the row ZapisRadekAdr writes
            ' into.
            Adresar1BindingSource.AddNew()
            Adresar1BindingSource.MoveLast()
            ZapisRadekAdr()
            If KonecImportu = "ano" Then
                ' Clearing the flag lets the next run of Button2 start without stopping at once.
                KonecImportu = "ne"
                Return
            End If


        Next
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Ulozit()

    End Sub
    ''' <summary>
    ''' Validate must succeed before anything is saved. EndEdit commits the pending edit on the
    ''' current row, and then Update writes the added and changed Adresar1 rows to the database. Any
    ''' exception shows the message and closes the form.
    ''' </summary>
    Public Sub Ulozit()
        If Me.Validate Then
            Try

                Me.Adresar1BindingSource.EndEdit()
                Me.Adresar1TableAdapter.Update(Me._MyDatabase_1DataSet.Adresar1)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Copies grid columns 1 to 14 of row cisloRadku into the Current address row; column 0 is
    ''' never read. Apart from the ID step, each field is set in its own Try, so a failing cell
    ''' leaves that field unset and the copy goes on.
    ''' </summary>
    Public Sub ZapisRadekAdr()
        Try

            Try

                ' An empty ID cell takes the next value of cisloRadkuID. A failure here or in
                ' the final EndEdit sets KonecImportu.
                If DataGridView1.Item(1, cisloRadku).Value Is DBNull.Value Then
                    Adresar1BindingSource.Current("ID-Adresar") = cisloRadkuID
                    cisloRadkuID = cisloRadkuID + 1
                Else
                    Adresar1BindingSource.Current("ID-Adresar") = DataGridView1.Item(1, cisloRadku).Value
                End If
            Catch ex As Exception
                Adresar1BindingSource.CancelEdit()
                KonecImportu = "ano"
                Return
            End Try

            Try
                ' Column 1 is also copied as-is into KodAdresar, in addition to supplying the ID.
                Adresar1BindingSource.Current("KodAdresar") = DataGridView1.Item(1, cisloRadku).Value
            Catch ex As Exception
            End Try
            Try
                ' An empty date cell becomes today's date. For example, a DBNull in column 2
                ' stores Today.
                If DataGridView1.Item(2, cisloRadku).Value Is DBNull.Value Then
                    Adresar1BindingSource.Current("DatumAdresar") = Today
                Else
                    Adresar1BindingSource.Current("DatumAdresar") = DataGridView1.Item(2, cisloRadku).Value
                End If
            Catch ex As Exception
            End Try


            Try

                ' Calling ToString on a DBNull cell gives an empty string. A cell holding Nothing
                ' throws instead, and that exception is caught here, so the field stays unset.
                Adresar1BindingSource.Current("JmenoAdresar") = DataGridView1.Item(3, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("PrijmeniAdresar") = DataGridView1.Item(4, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("RCAdresar") = DataGridView1.Item(5, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("OPAdresar") = DataGridView1.Item(6, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("UliceAdresar") = DataGridView1.Item(7, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("MestoAdresar") = DataGridView1.Item(8, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try

                Adresar1BindingSource.Current("PSCAdresar") = DataGridView1.Item(9, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("PoznamkaAdresar") = DataGridView1.Item(10, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("Poznamka2Adresar") = DataGridView1.Item(11, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                ' These values are also passed as strings. If the column rejects the string, the
                ' exception is swallowed and the field is left unset.
                Adresar1BindingSource.Current("PocetSmluvAdresar") = DataGridView1.Item(12, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("VIPAdresar") = DataGridView1.Item(13, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try

                Adresar1BindingSource.Current("OPVydalAdresar") = DataGridView1.Item(14, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try

            ' Committing the filled row happens here. If it throws, the outer Catch discards the
            ' row and stops the import loop.
            Me.Adresar1BindingSource.EndEdit()



        Catch ex As Exception
            ' CancelEdit drops the pending new row, so a failed row is not kept half-filled in
            ' Adresar1.
            Adresar1BindingSource.CancelEdit()
            KonecImportu = "ano"
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
