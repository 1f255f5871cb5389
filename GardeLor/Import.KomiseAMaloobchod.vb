' Moves spreadsheet data into two import tables of the form's dataset and saves them to the
' database. An Excel sheet is read through OLE DB into a grid. The import loop then adds a new
' binding-source row for each grid row and calls a row-writer that copies cells into the current
' record. The row-writers and the import loop share form-level state: cisloRadku is the grid row
' being read, cisloRadkuID is the next record ID, and KonecImportu is the stop flag. The Ulozit
' methods then commit pending edits and push the table to the database through its table adapter.
Imports System.Data.OleDb

Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the Komise import rows only when form validation passes; EndEdit must come first so
    ''' the row still being edited is part of the table the adapter updates.
    ''' </summary>
    Sub UlozitKomise()
        If Me.Validate Then
            Try     'zjištění zda je text spravného formátu
                KomiseImportBindingSource.EndEdit()
                KomiseImportTableAdapter.Update(Me._MyDatabase_1DataSet.KomiseImport)
            Catch ex As Exception
                ' Any failure in commit or update shows the message and closes the whole form
                ' instead of leaving it open for a retry.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the binding source's current row from grid row cisloRadku of DataGridView5, so the
    ''' caller must have added the row, moved to it and set cisloRadku first. Grid column 0 is never
    ''' copied; columns 1 to 28 map in order to the named fields.
    ''' </summary>
    Sub ZapisRadekKomise()
        Try
            Try
                ' Only a failure in this step stops the import. KonecImportu set to "ano" is the
                ' signal the caller's loop checks.
                cisloRadkuID = cisloRadkuID + 1
                ' The ID is raised before it is written, so a caller that starts cisloRadkuID at 6
                ' gives the first row ID 7.
                KomiseImportBindingSource.Current("ID-Komise") = cisloRadkuID
            Catch ex As Exception
                KonecImportu = "ano"
                Exit Sub
            End Try
            ' Each field has its own Try, so a bad or missing cell leaves just that field unset
            ' and the remaining fields are still copied.
            Try
                KomiseImportBindingSource.Current("SmlouvaKomise") = DataGridView5(1, cisloRadku).Value
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DokladKomise") = DataGridView5(2, cisloRadku).Value
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DatumKomise") = DataGridView5(3, cisloRadku).Value
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DatumProdejeKomise") = DataGridView5(4, cisloRadku).Value
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DatumVyplaceniKomise") = DataGridView5(5, cisloRadku).Value
            Catch ex As Exception
            End Try
            ' From column 6 onward the value goes through ToString, so an empty cell holding
            ' Nothing throws and that field is skipped, while columns 1 to 5 pass the raw cell
            ' value.
            Try
                KomiseImportBindingSource.Current("DadumZruseniKomise") = DataGridView5(6, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DatumReklamaceKomise") = DataGridView5(7, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DatumPrevoduKomise") = DataGridView5(8, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("KodSkupinyKomise") = DataGridView5(9, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("KodAdresareKomise") = DataGridView5(10, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("PredmetKomise") = DataGridView5(11, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("PoznamkaKomise") = DataGridView5(12, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("Poznamka2Komise") = DataGridView5(13, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("PrislusenstviKomise") = DataGridView5(14, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("SerioveCisloKomise") = DataGridView5(15, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("StavKomise") = DataGridView5(16, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("NakupKomise") = DataGridView5(17, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("RabatKomise") = DataGridView5(18, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("ProdejKomise") = DataGridView5(19, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DoporucenyKomise") = DataGridView5(20, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("GramuKomise") = DataGridView5(21, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("KcZaGramKomise") = DataGridView5(22, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("RyzostKomise") = DataGridView5(23, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("OstatniKomise") = DataGridView5(24, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("PocetKovuKomise") = DataGridView5(25, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("UctovalKomise") = DataGridView5(26, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("DnuKomise") = DataGridView5(27, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            Try
                KomiseImportBindingSource.Current("VIPKomise") = DataGridView5(28, cisloRadku).Value.ToString
            Catch ex As Exception
            End Try
            ' The outer Try silently drops any error from committing the row, so the loop goes on
            ' with the next row.
            KomiseImportBindingSource.EndEdit()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole sheet named List1 from the workbook at PrmPathExcelFile through the Jet
    ''' provider, and shows it in DataGridView5, the grid that ZapisRadekKomise copies from.
    ''' </summary>
    Public Sub nactiexcel4()
        Dim cn4 As OleDbConnection
        Dim da4 As OleDbDataAdapter
        Dim dt4 As DataSet

        cn4 = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; " _
                                 & "data source='" + PrmPathExcelFile + " '; " _
                                 & "Extended Properties=Excel 8.0;")
        'Vyplnění objektu OleDbAdapater SQL dotazem
        da4 = New OleDbDataAdapter("select * from [List1$]", cn4)
        ' The mapping renames the source table "Table" that Fill creates, so the DataTable is
        ' looked up by position below, not by name.
        da4.TableMappings.Add("Table", "Attendence")
        dt4 = New DataSet
        da4.Fill(dt4, "Table")

        DataGridView5.DataSource = dt4.Tables(0)

        ' Fill opens and closes a closed connection on its own, so the grid keeps working from the
        ' filled DataSet after this point.
        cn4.Close()
    End Sub

    ''' <summary>
    ''' Stores the chosen file path in both TextBox4 and PrmPathExcelFile before calling
    ''' nactiexcel5, so the loader sees the new path; a cancelled dialog leaves both unchanged.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'načtení Excel opendialog
        Dim Afile As OpenFileDialog = New OpenFileDialog
        If Afile.ShowDialog = DialogResult.OK Then
            Dim _fn As String 'full file name
            _fn = Afile.FileName
            TextBox4.Text = _fn
            PrmPathExcelFile = TextBox4.Text
            nactiexcel5()
        End If
    End Sub

    ''' <summary>
    ''' Imports every filled row of DataGridView7 as a new Maloobchod record, stopping early when
    ''' the row-writer sets KonecImportu to "ano".
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim iii As Integer
        ' KonecImportu is reset at the start so a stop signal left over from an earlier run does not
        ' end this import at once.
        KonecImportu = "ne"
        ' IDs continue past the rows already bound; with 5 existing records cisloRadkuID starts at
        ' 6.
        cisloRadkuID = MaloobchodImportBindingSource.Count + 1
        ' Starting at -1 and raising the value before each write makes the first grid row read
        ' index 0, keeping cisloRadku equal to iii.
        cisloRadku = -1
        For iii = 0 To DataGridView7.RowCount - 1
            ' The grid's empty new-row placeholder marks the end of real data, so it is never
            ' imported.
            If DataGridView7.Rows(iii).IsNewRow Then Exit For
            cisloRadku = cisloRadku + 1
            MaloobchodImportBindingSource.AddNew()
            ' MoveLast makes the just-added row Current, which is the row the row-writer fills.
            MaloobchodImportBindingSource.MoveLast()
            ZapisRadekMaloobchod()
            If KonecImportu = "ano" Then
                ' KonecImportu is set back to "ne" before leaving, so the next import starts clean.
                KonecImportu = "ne"
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        UlozitMaloobchod()
    End Sub


    ''' <summary>
    ''' Same commit-then-update sequence as UlozitKomise, applied to the Maloobchod import table.
    ''' </summary>
    Sub UlozitMaloobchod()
        If Me.Validate Then
            Try     'zjištění zda je text spravného formátu
                MaloobchodImportBindingSource.EndEdit()
                MaloobchodImportTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodImport)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub


End Class
