' Imports rows from an Excel sheet into three import tables of the form's dataset: retail
' (Maloobchod), cash register (Pokladna) and attendance (Dochazka). For each table, a button picks
' a file and stores its path in PrmPathExcelFile. An nactiexcel routine then reads sheet List1$
' through Jet OLE DB into a grid. An import button walks the grid, adding one binding-source row
' per grid row and calling a ZapisRadek routine to copy the cells, and a save button pushes the
' table through its table adapter. The import loop and the ZapisRadek routines share the
' form-level fields cisloRadku (grid row index), cisloRadkuID (last ID used) and KonecImportu
' (stop flag, "ano" or "ne"), so the loop must set them before each write.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies grid row cisloRadku of DataGridView7 into the current row of
    ''' MaloobchodImportBindingSource; column 0 is not read, and columns 1 to 26 map in order onto
    ''' the fields below. The caller must already have added the new row and made it Current.
    ''' </summary>
    Public Sub ZapisRadekMaloobchod()
        Try

            ' cisloRadkuID is incremented before it is stored, so each row gets the previous value
            ' plus one. A failure here is the only case that sets KonecImportu to "ano", which
            ' tells the caller's loop to stop.
            Try
                cisloRadkuID = cisloRadkuID + 1
                MaloobchodImportBindingSource.Current("ID-Mal") = cisloRadkuID
            Catch ex As Exception
                KonecImportu = "ano"
                Exit Sub
            End Try

            ' Each field sits in its own Try, so a cell that cannot be converted or assigned
            ' leaves only that field unset and the rest still copy. Columns 1 to 5 are assigned as
            ' raw cell values, so dates keep their type.
            Try
                MaloobchodImportBindingSource.Current("DatumNakupuMal") = DataGridView7(1, cisloRadku).Value
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("DatumProdejeMal") = DataGridView7(2, cisloRadku).Value
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("DatumZruseniMal") = DataGridView7(3, cisloRadku).Value
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("PredmetMal") = DataGridView7(4, cisloRadku).Value
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("PoznamkaMal") = DataGridView7(5, cisloRadku).Value
            Catch ex As Exception
            End Try

            ' From here on values pass through ToString: a DBNull cell becomes an empty string,
            ' while a cell whose Value is Nothing throws, and that field is skipped.
            Try
                MaloobchodImportBindingSource.Current("Poznamka2Mal") = DataGridView7(6, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("StavMal") = DataGridView7(7, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("KodSkupinyMal") = DataGridView7(8, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("KodDodavateleMal") = DataGridView7(9, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("FaCisloMal") = DataGridView7(10, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("UctovalMal") = DataGridView7(11, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("DokladMal") = DataGridView7(12, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("NakupMalBezDPH") = DataGridView7(13, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("NakupMalDPH") = DataGridView7(14, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("NakupMalSDPH") = DataGridView7(15, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("NakupMalBezDPHc") = DataGridView7(16, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("NakupMalDPHc") = DataGridView7(17, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("NakupMalSDPHc") = DataGridView7(18, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("KusuMal") = DataGridView7(19, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("ProdejMalBezDPH") = DataGridView7(20, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("ProdejMalDPH") = DataGridView7(21, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("ProdejMalSPDH") = DataGridView7(22, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("ProdejMalBezDPHc") = DataGridView7(23, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("ProdejMalDPHc") = DataGridView7(24, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("ProdejMalSDPHc") = DataGridView7(25, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                MaloobchodImportBindingSource.Current("DokladMalNakup") = DataGridView7(26, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            ' EndEdit commits the row to the underlying DataTable. The outer Try swallows any
            ' failure, so the caller is not told about it.
            MaloobchodImportBindingSource.EndEdit()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads every row of sheet List1$ from the file at PrmPathExcelFile and binds it to
    ''' DataGridView7. Fill opens and closes the connection itself. The mapping renames the source
    ''' table, but the grid takes Tables(0), so the name does not matter.
    ''' </summary>
    Public Sub nactiexcel5()
        Dim myconnection5 As OleDbConnection = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; data source='" & PrmPathExcelFile & " '; Extended Properties=Excel 8.0;")
        Dim CustomerData5 As OleDbDataAdapter = New OleDbDataAdapter("select * from [List1$]", myconnection5)
        CustomerData5.TableMappings.Add("Table", "Attendence")
        Dim MyDataSet5 As New System.Data.DataSet
        CustomerData5.Fill(MyDataSet5, "Table")
        DataGridView7.DataSource = MyDataSet5.Tables(0)
        myconnection5.Close()
    End Sub

    ''' <summary>
    ''' Lets the user choose the cash-register file, keeps its path in TextBox5 and
    ''' PrmPathExcelFile, then loads it into DataGridView9 via nactiexcel6.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Dim fileName19 As String
        Dim openFileDialog19 As New OpenFileDialog()

        If openFileDialog19.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            fileName19 = openFileDialog19.FileName
            TextBox5.Text = fileName19
            PrmPathExcelFile = TextBox5.Text
            nactiexcel6()
        End If

    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        KonecImportu = "ne"
        ' The ID is incremented again inside ZapisRadekPokladna before use, so with 5 existing
        ' rows this starts at 6 and the first imported row gets ID 7.
        cisloRadkuID = (PokladnaImportBindingSource.Count) + 1
        ' Starts at -1 and is incremented before each write, so it always equals the loop index i
        ' when ZapisRadekPokladna reads the grid.
        cisloRadku = -1
        For i = 0 To (DataGridView9.RowCount) - 1
            ' The grid's empty new-row placeholder ends the data, so it is never imported.
            If DataGridView9.Rows(i).IsNewRow Then Exit For
            cisloRadku = cisloRadku + 1
            PokladnaImportBindingSource.AddNew()
            ' MoveLast makes the just-added row Current, because ZapisRadekPokladna writes only to
            ' Current.
            PokladnaImportBindingSource.MoveLast()
            ZapisRadekPokladna()
            ' The flag is reset so the next import starts with "ne"; rows added earlier in this
            ' run stay in the table.
            If KonecImportu = "ano" Then
                KonecImportu = "ne"
                Exit Sub
            End If
        Next

    End Sub


    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        UlozitPokladna()
    End Sub

    ''' <summary>
    ''' Commits any pending edit and writes the added and changed PokladnaImport rows to the
    ''' database. Validate returning False skips the save entirely.
    ''' </summary>
    Public Sub UlozitPokladna()
        If Me.Validate() Then
            Try
                Me.PokladnaImportBindingSource.EndEdit()

                Me.PokladnaImportTableAdapter.Update(Me._MyDatabase_1DataSet.PokladnaImport)

            Catch ex As Exception
                ' On any save error the user is told the data will be reset, and the form closes,
                ' discarding the unsaved rows.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try

        End If
    End Sub


    ''' <summary>
    ''' Copies grid row cisloRadku of DataGridView9 into the current PokladnaImport row. Columns 0
    ''' to 2 are stored as raw values, columns 3 and 9 combine into the payment date, column 4 is
    ''' the amount, and columns 5 to 7 are stored as text. Column 8 is not read.
    ''' </summary>
    Public Sub ZapisRadekPokladna()
        Try

            Dim Cas As Date
            Dim Hodina As Integer
            Dim Minuty As Integer
            Dim Sekundy As Integer
            Try
                cisloRadkuID = cisloRadkuID + 1
                PokladnaImportBindingSource.Current("ID-Pokladny") = cisloRadkuID
            Catch ex As Exception
                KonecImportu = "ano"
                Exit Sub
            End Try

            Try
                PokladnaImportBindingSource.Current("TypPlatbyPokladna") = DataGridView9(0, cisloRadku).Value
            Catch ex As Exception
            End Try

            Try
                PokladnaImportBindingSource.Current("CisloDokladuPokladna") = DataGridView9(1, cisloRadku).Value
            Catch ex As Exception
            End Try

            Try
                PokladnaImportBindingSource.Current("CisloSmluvPokladna") = DataGridView9(2, cisloRadku).Value
            Catch ex As Exception
            End Try

            ' Column 9 supplies only the time of day. If it cannot be converted to Date, the hour,
            ' minute and second stay 0 and the payment date keeps column 3 unchanged.
            Try
                Cas = DataGridView9(9, cisloRadku).Value
                Hodina = Cas.Hour
                Minuty = Cas.Minute
                Sekundy = Cas.Second
            Catch ex As Exception
            End Try

            ' The time is added, not substituted: a column 3 value at midnight plus 14:30:05 from
            ' column 9 gives that day at 14:30:05, but a column 3 value already at 08:00 would end
            ' at 22:30:05.
            Try
                Dim CasZaplaceni As Date = DataGridView9(3, cisloRadku).Value
                CasZaplaceni = CasZaplaceni.AddHours(Hodina)
                CasZaplaceni = CasZaplaceni.AddMinutes(Minuty)
                CasZaplaceni = CasZaplaceni.AddSeconds(Sekundy)
                PokladnaImportBindingSource.Current("DatumZaplaceniPokladna") = CasZaplaceni
            Catch ex As Exception
            End Try

            ' Stays 0 if column 4 cannot be converted, which then classifies the row as "Výběr".
            Dim Vybranych As Double

            ' Both assignments share one Try, so if the cell does not convert to Double,
            ' CastkaPokladna is not written either.
            Try
                Vybranych = DataGridView9(4, cisloRadku).Value
                PokladnaImportBindingSource.Current("CastkaPokladna") = DataGridView9(4, cisloRadku).Value
            Catch ex As Exception
            End Try

            Try
                PokladnaImportBindingSource.Current("NaPokladnePokladna") = DataGridView9(5, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                PokladnaImportBindingSource.Current("PoznamkaPokladna") = DataGridView9(6, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            Try
                PokladnaImportBindingSource.Current("UctovalPokladna") = DataGridView9(7, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try

            ' The sign of the amount picks the status: -250 and 0 give "Výběr", and 1200 gives
            ' "Vklad".
            Try
                Dim Typ_dokladu As String
                If Vybranych <= 0.0 Then
                    Typ_dokladu = "Výběr"

                Else
                    Typ_dokladu = "Vklad"
                End If
                PokladnaImportBindingSource.Current("StavPokladna") = Typ_dokladu
            Catch ex As Exception
            End Try

            PokladnaImportBindingSource.EndEdit()

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Same as nactiexcel5, but binds the sheet to DataGridView9 for the cash-register import.
    ''' </summary>
    Public Sub nactiexcel6()
        Dim myconnection6 As OleDbConnection = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; data source='" & PrmPathExcelFile & " '; Extended Properties=Excel 8.0;")
        Dim CustomerData6 As OleDbDataAdapter = New OleDbDataAdapter("select * from [List1$]", myconnection6)
        CustomerData6.TableMappings.Add("Table", "Attendence")
        Dim MyDataSet6 As New System.Data.DataSet
        CustomerData6.Fill(MyDataSet6, "Table")
        DataGridView9.DataSource = MyDataSet6.Tables(0)
        myconnection6.Close()
    End Sub

    ''' <summary>
    ''' Lets the user choose the attendance file, keeps its path in TextBox6 and PrmPathExcelFile,
    ''' then calls nactiexcel7.
    ''' </summary>
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        Dim fileName19 As String
        Dim openFileDialog19 As New OpenFileDialog()

        If openFileDialog19.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            fileName19 = openFileDialog19.FileName
            TextBox6.Text = fileName19
            PrmPathExcelFile = TextBox6.Text
            nactiexcel7()
        End If
    End Sub

    ''' <summary>
    ''' Attendance import, following the same ID numbering, row indexing, placeholder stop and early
    ''' exit as Button16_Click, but over DataGridView11 via ZapisRadekDochazku.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        KonecImportu = "ne"
        cisloRadkuID = DochazkaImportBindingSource.Count + 1
        cisloRadku = -1
        For i = 0 To DataGridView11.RowCount - 1
            If DataGridView11.Rows(i).IsNewRow Then Exit For
            cisloRadku = cisloRadku + 1
            DochazkaImportBindingSource.AddNew()
            DochazkaImportBindingSource.MoveLast()

            ZapisRadekDochazku()
            If KonecImportu = "ano" Then
                KonecImportu = "ne"
                Exit Sub
            End If
        Next

    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        UlozitDochazku()
    End Sub

    ''' <summary>
    ''' Same commit-and-update flow as UlozitPokladna, applied to the DochazkaImport table; a
    ''' failure likewise shows the message and closes the form.
    ''' </summary>
    Public Sub UlozitDochazku()
        If Me.Validate() Then
            Try
                Me.DochazkaImportBindingSource.EndEdit()

                Me.DochazkaImportTableAdapter.Update(Me._MyDatabase_1DataSet.DochazkaImport)

            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try

        End If
    End Sub
End Class
