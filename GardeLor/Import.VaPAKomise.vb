' Imports goods records from an Excel sheet into the import form's bound tables, one sheet row per
' new record. ZapisRadekVaP copies one row of DataGridView3 into the current VaP import record,
' using loadZasIm to find a matching pawn-shop record and LoadDoch2 to find the staff on duty. The
' form fields cisloRadku, cisloRadkuID and KonecImportu carry the row index, running ID and stop
' flag between the loop and the row writer. StavJe, KodAdrJe, PredmetJe, odDoch and doDoch must be
' set before the two loaders run. The buttons pick the file, run the Komise import loop and save.
Imports System.Data
Imports System.Data.SqlServerCe
Imports JADU
Imports System.Math
Imports System.Data.OleDb
Imports Ionic.Zip
Partial Public Class Import
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the sheet row at cisloRadku into the current VaPImportBindingSource record and
    ''' commits it with EndEdit. The caller must have added and selected a new record first. Each
    ''' field sits in its own Try, so an unreadable cell leaves only that field unset.
    ''' </summary>
    Public Sub ZapisRadekVaP()

        ' Both start empty, so a failed read leaves "". On a transferred row that falls into the
        ' "Chyba" branch; otherwise it matches no listed state.
        Dim StavVaP As String = ""
        Dim StavZastavy As String = ""
        Dim myDate As Date
        Try

            ' The running ID is raised before the write. If the current record cannot take it,
            ' KonecImportu "ano" tells the import loop to stop.
            cisloRadkuID = cisloRadkuID + 1
            VaPImportBindingSource.Current("ID-VaP") = cisloRadkuID
        Catch ex As System.Exception
            KonecImportu = "ano"
            Exit Sub
        End Try

        'nejrpve zaevidojeme z co je VaP
        Try
            ' Column 13 feeds both variables. StavVaP is remapped below, while StavZastavy keeps
            ' the raw text for the pawn-shop branch.
            StavVaP = DataGridView3.Item(13, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try
            StavZastavy = DataGridView3.Item(13, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try
            myDate = DataGridView3.Item(3, cisloRadku).Value
        Catch ex As Exception

        End Try

        Dim Poznamka As String

        ' This Try encloses every step down to EndEdit. If reading column 9 throws, none of the
        ' later fields are written and EndEdit is not reached.
        Try

            Poznamka = DataGridView3.Item(9, cisloRadku).Value.ToString
            VaPImportBindingSource.Current("PoznamkaVaP") = DataGridView3.Item(9, cisloRadku).Value.ToString
            ' A note marking a transfer from the pawn shop gives a "ze zastavárny" status. For
            ' example, "Aktivní" becomes "Skladem ze zastavárny", and any unlisted state becomes
            ' "Chyba".
            If Poznamka.Contains("Převedeno ze zastavárny smlouvou") Then
                If StavVaP = "Prodáno" Then
                    StavVaP = "Prodáno ze zastavárny"
                ElseIf StavVaP = "Aktivní" Then
                    StavVaP = "Skladem ze zastavárny"
                ElseIf StavVaP = "Aktivní ze zastavárny" Then
                    StavVaP = "Skladem ze zastavárny"
                ElseIf StavVaP = "Aktivní Reklamace" Then
                    StavVaP = "Skladem ze zastavárny"
                ElseIf StavVaP = "Zrušeno" Then
                    StavVaP = "Zrušeno ze zastavárny"
                ElseIf StavVaP = "Prodáno v záruce ze zastavárny" Then
                    StavVaP = "Prodáno ze zastavárny"
                ElseIf StavVaP = "Vrácení zástavy majiteli" Then
                    StavVaP = "Vrácení zástavy majiteli"
                Else
                    StavVaP = "Chyba"

                End If
        Else
                Try
                    Try
                        ' For other rows, StavJe, the item text from column 8 and the address code
                        ' from column 7 are the filter values loadZasIm passes to its Fill.
                        StavJe = "Převedené do VaP"
                        PredmetJe = DataGridView3.Item(8, cisloRadku).Value.ToString
                        KodAdrJe = DataGridView3.Item(7, cisloRadku).Value.ToString
                        Call loadZasIm()


                        ' A match means the item came from the pawn shop, so the contract is
                        ' stored and the status follows the pawn-shop state. A StavZastavy outside
                        ' the three listed leaves StavVaP as read. Without a match the item's own
                        ' status is normalized, e.g. "Aktivní Reklamace" becomes "Skladem".
                        If ZastavarnaImport2BindingSource.Count > 0 Then
                            Dim VyberSmlouva As String = ZastavarnaImport2BindingSource.Current("SmlouvaZastavarna")
                            VaPImportBindingSource.Current("SmlouvaPrevodVaP") = VyberSmlouva


                            If StavZastavy = "Prodáno" Then
                                StavVaP = "Prodáno ze zastavárny"


                            ElseIf StavZastavy = "Aktivní" Then
                                StavVaP = "Skladem ze zastavárny"
                            ElseIf StavZastavy = "Zrušeno" Then
                                StavVaP = "Zrušeno ze zastavárny"

                            End If

                        Else
                            If StavVaP = "Prodáno" Then
                                StavVaP = "Prodáno"


                            ElseIf StavVaP = "Aktivní" Then
                                StavVaP = "Skladem"
                            ElseIf StavVaP = "Aktivní ze zastavárny" Then
                                StavVaP = "Skladem ze zastavárny"
                            ElseIf StavVaP = "Aktivní Reklamace" Then
                                StavVaP = "Skladem"
                            ElseIf StavVaP = "Zrušeno" Then
                                StavVaP = "Zrušeno"
                            ElseIf StavVaP = "Prodáno v záruce ze zastavárny" Then
                                StavVaP = "Prodáno"

                            Else

                            End If
                        End If

                    Catch ex As Exception

                    End Try
                Catch ex As Exception

                End Try
            End If

        Try
            VaPImportBindingSource.Current("StavVaP") = StavVaP
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("SmlouvaVaP") = DataGridView3.Item(0, cisloRadku).Value
        Catch ex As Exception

        End Try

        Try
            ' DokladVaP gets the same running number as ID-VaP.
            VaPImportBindingSource.Current("DokladVaP") = cisloRadkuID
        Catch ex As Exception

        End Try

        ' This stays at DateTime's default value when column 2 cannot be read. That value is still
        ' used for the staff lookup further down.
        Dim DatumVykupuVaP As System.DateTime = New System.DateTime

        Try

            DatumVykupuVaP = DataGridView3.Item(2, cisloRadku).Value
            VaPImportBindingSource.Current("DatumVykupuVaP") = DatumVykupuVaP
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("DatumProdejeVaP") = DataGridView3.Item(3, cisloRadku).Value
        Catch ex As Exception

        End Try

        Try

            ' Column 4 overwrites the contract number stored from the pawn lookup whenever this
            ' read succeeds.
            VaPImportBindingSource.Current("SmlouvaPrevodVaP") = DataGridView3.Item(4, cisloRadku).Value
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("DatumZruseniVaP") = DataGridView3.Item(5, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        ' The sheet's item code maps to a group number: 136 gives 12 and 142 gives 13. An unlisted
        ' code, or a cell that cannot become an Integer, falls back to group 9.
        Dim KodVaP As Integer
        Dim KodSkupinyVaP As Integer
        Try
            KodVaP = DataGridView3.Item(6, cisloRadku).Value.ToString
            If KodVaP = 126 Then
                KodSkupinyVaP = 1
            ElseIf KodVaP = 128 Then
                KodSkupinyVaP = 2
            ElseIf KodVaP = 129 Then
                KodSkupinyVaP = 3
            ElseIf KodVaP = 130 Then
                KodSkupinyVaP = 4
            ElseIf KodVaP = 131 Then
                KodSkupinyVaP = 5
            ElseIf KodVaP = 133 Then
                KodSkupinyVaP = 6
            ElseIf KodVaP = 136 Then
                KodSkupinyVaP = 12
            ElseIf KodVaP = 137 Then
                KodSkupinyVaP = 7
            ElseIf KodVaP = 138 Then
                KodSkupinyVaP = 8
            ElseIf KodVaP = 139 Then
                KodSkupinyVaP = 9
            ElseIf KodVaP = 142 Then
                KodSkupinyVaP = 13
            ElseIf KodVaP = 151 Then
                KodSkupinyVaP = 10
            ElseIf KodVaP = 152 Then
                KodSkupinyVaP = 11
            Else
                KodSkupinyVaP = 9
            End If
            VaPImportBindingSource.Current("KodSkupinyVaP") = KodSkupinyVaP
        Catch ex As Exception
            KodSkupinyVaP = 9
            VaPImportBindingSource.Current("KodSkupinyVaP") = KodSkupinyVaP
        End Try

        Try

            ' KodAdrJe serves only as the lookup filter for loadZasIm, and 0 or a failed read sets
            ' it to 109. KodAdresareVaP is written straight from column 7.
            If KodAdrJe = 0 Then
                KodAdrJe = 109
            End If
            VaPImportBindingSource.Current("KodAdresareVaP") = DataGridView3.Item(7, cisloRadku).Value.ToString
        Catch ex As Exception
            KodAdrJe = 109

        End Try


        Try

            VaPImportBindingSource.Current("PredmetVaP") = DataGridView3.Item(8, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("Poznamka2VaP") = DataGridView3.Item(10, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try
        Try

            VaPImportBindingSource.Current("PrislusenstviVaP") = DataGridView3.Item(11, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("SerioveCisloVaP") = DataGridView3.Item(12, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Dim NakupVaP As Double
        Try
            ' The text is converted to Double implicitly under the current culture. A failed
            ' conversion leaves the variable at 0 and the field unset.
            NakupVaP = DataGridView3.Item(14, cisloRadku).Value.ToString
            VaPImportBindingSource.Current("NakupVaP") = NakupVaP
        Catch ex As Exception

        End Try

        Dim ProdejVaP As Double


        Try
            ProdejVaP = DataGridView3.Item(16, cisloRadku).Value.ToString
            VaPImportBindingSource.Current("ProdejVaP") = ProdejVaP
        Catch ex As Exception

        End Try
        Dim RabatVaP As Double
        Try
            ' The margin is sale minus purchase, e.g. 1500 − 1200 = 300. If either read failed,
            ' that side counts as 0.
            RabatVaP = ProdejVaP - NakupVaP
            VaPImportBindingSource.Current("RabatVaP") = RabatVaP
        Catch ex As Exception

        End Try


        Try

            VaPImportBindingSource.Current("DoporucenyVaP") = DataGridView3.Item(17, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try

            ' Weight and price per gram are written only when IsNumeric accepts the cell.
            ' Non-numeric text leaves the field unset instead of raising.
            If IsNumeric(DataGridView3.Item(18, cisloRadku).Value) Then


                Dim GramuVaP As Double = DataGridView3.Item(18, cisloRadku).Value.ToString
                VaPImportBindingSource.Current("GramuVaP") = GramuVaP
            Else

            End If
        Catch ex As Exception

        End Try

        Try

            If IsNumeric(DataGridView3.Item(19, cisloRadku).Value) Then


                Dim KcZaGramVaP As Double = DataGridView3.Item(19, cisloRadku).Value
                VaPImportBindingSource.Current("KcZaGramVaP") = KcZaGramVaP
            Else

            End If
        Catch ex As Exception

        End Try



        Try

            VaPImportBindingSource.Current("RyzostVaP") = DataGridView3.Item(20, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("OstatniVaP") = DataGridView3.Item(21, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("VIPVaP") = DataGridView3.Item(22, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Dim UctovalVaP As String

        Try
            UctovalVaP = DataGridView3.Item(23, cisloRadku).Value.ToString

            ' An empty or single-space cashier falls back to attendance. LoadDoch2 is filled for
            ' the 23 hours starting at DatumVykupuVaP, and the Jmeno of the binding source's
            ' current row is taken. If nothing is found, Current is Nothing, the read throws, and
            ' the field stays unset.
            If UctovalVaP = " " Then

                odDoch = DatumVykupuVaP
                doDoch = DatumVykupuVaP.AddHours(23)
                Call LoadDoch2()
                UctovalVaP = DochazkaImport2BindingSource.Current("Jmeno")

            ElseIf UctovalVaP = "" Then
                odDoch = DatumVykupuVaP
                doDoch = DatumVykupuVaP.AddHours(23)
                Call LoadDoch2()
                UctovalVaP = DochazkaImport2BindingSource.Current("Jmeno")

            ElseIf UctovalVaP = Nothing Then
                odDoch = DatumVykupuVaP
                doDoch = DatumVykupuVaP.AddHours(23)
                Call LoadDoch2()
                UctovalVaP = DochazkaImport2BindingSource.Current("Jmeno")

            Else

            End If

            VaPImportBindingSource.Current("UctovalVaP") = UctovalVaP
        Catch ex As Exception

        End Try


        Try

            VaPImportBindingSource.Current("PocetKovuVaP") = DataGridView3.Item(24, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("DatumPrevoduVaP") = DataGridView3.Item(25, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        Try

            VaPImportBindingSource.Current("DatumReklamaceVaP") = DataGridView3.Item(26, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try

        ' This commits the pending edit to the bound row. Nothing here writes the dataset back to
        ' the database.
        VaPImportBindingSource.EndEdit()
        Catch ex As Exception

        End Try
    End Sub


    Public Sub loadZasIm()

        Try
            ' Each call fills from a fresh SqlCe connection, using the shared StavJe, KodAdrJe and
            ' PredmetJe as filter values. Errors only raise a message box, and ZapisRadekVaP then
            ' reads whatever the table holds.
            ZastavarnaImport2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ZastavarnaImport2TableAdapter.Fill(_MyDatabase_1DataSet.ZastavarnaImport2, StavJe, KodAdrJe, PredmetJe)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Public Sub LoadDoch2()
        Try

            ' The attendance table is filled for the odDoch to doDoch window that ZapisRadekVaP
            ' sets just before the call.
            DochazkaImport2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            DochazkaImport2TableAdapter.Fill(_MyDatabase_1DataSet.DochazkaImport2, odDoch, doDoch)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub nactiexcel3()

        ' The .xls file at PrmPathExcelFile is opened through the Jet OLE DB provider, and sheet
        ' List1 is read into DataGridView3. ZapisRadekVaP reads that grid by column index, so the
        ' sheet's column order decides which field each value lands in.
        Dim conni As OleDbConnection = New OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; data source='" & _
         PrmPathExcelFile & " '; " & _
         "Extended Properties=Excel 8.0;")

        Dim cmd As OleDbDataAdapter = New OleDbDataAdapter("select * from [List1$]", conni)

        ' The mapping renames the source table "Table" to "Attendence" in the DataSet. The grid
        ' binds to the first table either way.
        cmd.TableMappings.Add("Table", "Attendence")

        Dim ds As DataSet = New DataSet()

        ' Fill opens the closed connection itself and closes it again when done.
        cmd.Fill(ds, "Table")
        DataGridView3.DataSource = ds.Tables(0)
        conni.Close()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Dim obji As OpenFileDialog = New OpenFileDialog()
        Dim res As DialogResult = obji.ShowDialog()
        Dim strPath As String

        ' Only a confirmed choice updates TextBox3, which Button10 later reads as the path.
        If res = DialogResult.OK Then
            strPath = obji.FileName
            TextBox3.Text = strPath
        End If

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        ' The stop flag is cleared and the path handed to the loader before the sheet is read.
        KonecImportu = "ne"
        PrmPathExcelFile = TextBox3.Text


        Call nactiexcel4()

        ' The running ID is seeded from the existing record count; with 40 Komise records it
        ' starts at 41. The row writer receives it through shared state.
        cisloRadkuID = KomiseImportBindingSource.Count + 1

        ' This starts at -1 because it is raised before each row, so the first sheet row is read
        ' at index 0.
        cisloRadku = -1


        ' Runs once per sheet row and stops at the grid's new-row line. It exits early when
        ' KonecImportu comes back as "ano", after resetting the flag for the next run.
        For i As Integer = 0 To DataGridView5.RowCount - 1
            If DataGridView5.Rows(i).IsNewRow Then Exit For

            cisloRadku = cisloRadku + 1
            ' AddNew followed by MoveLast makes the new empty record current, and the row writer
            ' fills it through Current.
            KomiseImportBindingSource.AddNew()
            KomiseImportBindingSource.MoveLast()

            ZapisRadekKomise()
            If KonecImportu = "ano" Then
                KonecImportu = "ne"

                Exit Sub


            End If

        Next

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click


        ' Saving the imported records is handed to UlozitKomise.
        Call UlozitKomise()


    End Sub

End Class
