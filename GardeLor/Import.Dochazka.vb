' Loads attendance rows from the first sheet of an Excel workbook into a grid, then copies one
' grid row into the current record of an attendance binding source. nactiexcel7 must run first so
' the grid holds data. ZapisRadekDochazku then reads the grid row at cisloRadku, a value it shares
' with the rest of the form.
Imports System.Data.OleDb

Partial Public Class Import
    Inherits System.Windows.Forms.Form


    Public Sub ZapisRadekDochazku()
        Try
            Dim pom As String
            Try
                pom = Convert.ToString(DataGridView11.Item(0, cisloRadku).Value)
                ' An empty name cell is filled with a fixed name that carries a marker suffix. A
                ' cell already holding that marked name is stored without the suffix, and any
                ' other value is copied unchanged.
                If pom = "" Then
                    DochazkaImportBindingSource.Current("Jmeno") = "Jan Novák * jednatel"
                ElseIf pom = "Jan Novák * jednatel" Then
                    pom = "Jan Novák"
                    DochazkaImportBindingSource.Current("Jmeno") = pom
                Else : DochazkaImportBindingSource.Current("Jmeno") = pom
                End If


            Catch ex As Exception
            End Try


            ' Each column is set in its own Try, so a failing cell leaves the earlier fields set
            ' and still lets the later ones run.
            Try
                DochazkaImportBindingSource.Current("Zacatek") = DataGridView11.Item(1, cisloRadku).Value
            Catch ex As Exception
            End Try
            Try
                DochazkaImportBindingSource.Current("Konec") = DataGridView11.Item(2, cisloRadku).Value
            Catch ex As Exception
            End Try
            Try
                DochazkaImportBindingSource.Current("Hodin") = DataGridView11.Item(3, cisloRadku).Value
            Catch ex As Exception
            End Try
            ' EndEdit commits the assigned values to the current record. Any failure here is
            ' caught and discarded by the outer Try.
            DochazkaImportBindingSource.EndEdit()
        Catch ex As Exception
        End Try

    End Sub

    Public Sub nactiexcel7()


        ' Jet 4.0 with Excel 8.0 properties reads .xls workbooks and exposes each sheet as a
        ' table. The query reads the sheet List1.
        Dim pripojeni As New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; data source='" & PrmPathExcelFile & " '; Extended Properties=Excel 8.0;")
        Dim Prikaz As New OleDbDataAdapter("select * from [List1$]", pripojeni)
        ' The mapping renames the filled table to Attendence. The grid still binds through
        ' Tables(0) because the DataSet holds only that one table.
        Prikaz.TableMappings.Add("Table", "Attendence")

        Dim sesit As New DataSet
        Prikaz.Fill(sesit, "Table")                 ' vepsani do tabulky
        DataGridView11.DataSource = sesit.Tables(0)
        pripojeni.Close()

    End Sub
End Class
