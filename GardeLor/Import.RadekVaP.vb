' Copies one row of DataGridView3, the one at index cisloRadku, into a new record of
' VaPImportBindingSource, but only when column 29 of that row reads "False". The caller sets
' cisloRadku before each call and reads KonecImportu afterwards. The form-level fields
' cisloRadkuID, KodAdrJe, odDoch and doDoch persist between calls. Each field is read by fixed
' column index inside its own Try, so a bad or empty cell leaves only that field unset. When
' column 23 is empty, the method sets odDoch and doDoch and calls LoadDoch2 before it commits the
' record with EndEdit.
Imports System.Data.SqlClient
Imports Ionic.Zip
Imports JADU.CType

Partial Public Class Import
    Inherits System.Windows.Forms.Form

    Sub ZapisRadekVaP1()
        Dim vazbaSmlouvy As String = ""
        Dim datumPrebiraniZeSmlouvy As Date
        Dim Radek As String = ""
        Try
            ' If the cell is Nothing, ToString throws and Radek stays "". That row is then
            ' skipped, because only the exact text "False" lets it through.
            Radek = DataGridView3.Item(29, cisloRadku).Value.ToString
        Catch ex As Exception

        End Try
        If Radek = "False" Then

            ' MoveLast keeps Current on the appended row, and every Current(...) assignment below
            ' writes to that row.
            VaPImportBindingSource.AddNew()
            VaPImportBindingSource.MoveLast()
            Try
                ' The counter goes up before the assignment. If the assignment throws, KonecImportu
                ' becomes "ano" and the method returns at once, which is the caller's signal to
                ' stop.
                cisloRadkuID = cisloRadkuID + 1
                VaPImportBindingSource.Current("ID-VaP") = cisloRadkuID
            Catch ex As Exception
                KonecImportu = "ano"
                Exit Sub
            End Try

            Try
                ' If this read fails, vazbaSmlouvy stays "" and StavVaP later receives an empty
                ' string.
                vazbaSmlouvy = DataGridView3.Item(27, cisloRadku).Value.ToString
            Catch ex As Exception

            End Try
            Try
                datumPrebiraniZeSmlouvy = DataGridView3.Item(3, cisloRadku).Value
            Catch ex As Exception

            End Try
            ' Any exception not caught by an inner Try lands here. It skips every later field and
            ' EndEdit.
            Try
                ' Convert.ToString gives "" for Nothing, so with both cells empty the note becomes
                ' ", ". For column 40 "A" and column 9 "B" it becomes "A, B".
                Dim PoznamkaVaP As String = Convert.ToString(DataGridView3.Item(9, cisloRadku).Value)
                Dim HlavniPoznamka As String = Convert.ToString(DataGridView3.Item(40, cisloRadku).Value)
                VaPImportBindingSource.Current("PoznamkaVaP") = HlavniPoznamka & ", " & PoznamkaVaP
                ' Only the codes "X" and "Y" are translated. Any other value is stored in StavVaP
                ' unchanged.
                If vazbaSmlouvy = "X" Then
                    vazbaSmlouvy = "Skladem ze zastavárny"
                ElseIf vazbaSmlouvy = "Y" Then
                    vazbaSmlouvy = "Skladem"
                Else

                End If
                Try
                    VaPImportBindingSource.Current("StavVaP") = vazbaSmlouvy
                Catch ex As Exception

                End Try
                Try
                    VaPImportBindingSource.Current("SmlouvaVaP") = DataGridView3.Item(0, cisloRadku).Value
                Catch ex As Exception

                End Try
                Try
                    ' DokladVaP gets the same counter value that was just written to ID-VaP.
                    VaPImportBindingSource.Current("DokladVaP") = cisloRadkuID
                Catch ex As Exception

                End Try
                Dim datVykup As New Date
                Try
                    ' If this conversion fails, datVykup keeps the default Date. That value is
                    ' still used below to set odDoch and doDoch.
                    datVykup = DataGridView3.Item(2, cisloRadku).Value
                    VaPImportBindingSource.Current("DatumVykupuVaP") = datVykup
                Catch ex As Exception

                End Try

                Dim KodSkupiny As Integer
                Try
                    ' The match is exact and case-sensitive. For example, "stříbro" gives 12 and
                    ' "zlato" gives 10. Several listed groups, any unlisted text and a Nothing
                    ' cell (through the Catch) all give 9.
                    Dim Skupina As String = DataGridView3.Item(6, cisloRadku).Value.ToString
                    If Skupina = "ostatní" Then
                        KodSkupiny = 9
                    ElseIf Skupina = "počítače" Then
                        KodSkupiny = 4
                    ElseIf Skupina = "zlato" Then
                        KodSkupiny = 10
                    ElseIf Skupina = "audio video" Then
                        KodSkupiny = 3
                    ElseIf Skupina = "kazety, CD" Then
                        KodSkupiny = 5
                    ElseIf Skupina = "nářadí" Then
                        KodSkupiny = 8
                    ElseIf Skupina = "hry" Then
                        KodSkupiny = 6
                    ElseIf Skupina = "elektro" Then
                        KodSkupiny = 2
                    ElseIf Skupina = "sportovní potřeby" Then
                        KodSkupiny = 7
                    ElseIf Skupina = "hodiny, hodinky" Then
                        KodSkupiny = 9
                    ElseIf Skupina = "jízdní kola" Then
                        KodSkupiny = 9
                    ElseIf Skupina = "stříbro" Then
                        KodSkupiny = 12
                    ElseIf Skupina = "mobilní telefony" Then
                        KodSkupiny = 1
                    ElseIf Skupina = "foto, digitální technika" Then
                        KodSkupiny = 9
                    ElseIf Skupina = "auto, moto" Then
                        KodSkupiny = 9
                    Else
                        KodSkupiny = 9
                    End If

                    VaPImportBindingSource.Current("KodSkupinyVaP") = KodSkupiny
                Catch ex As Exception
                    KodSkupiny = 9
                    VaPImportBindingSource.Current("KodSkupinyVaP") = KodSkupiny
                End Try
                Try
                    ' KodAdrJe is only given 109 here when it is zero. The stored KodAdresareVaP
                    ' value is the constant 1 and does not depend on KodAdrJe.
                    If KodAdrJe = 0 Then
                        KodAdrJe = 109
                    End If

                    VaPImportBindingSource.Current("KodAdresareVaP") = 1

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

                Dim NakupCena As Double
                Dim ProdejCena As Double
                Dim RozdilCeny As Double

                Try
                    ' The cell text is converted to Double through the current culture. On failure
                    ' NakupCena stays 0 and the price difference below is still computed.
                    NakupCena = DataGridView3.Item(14, cisloRadku).Value.ToString
                    VaPImportBindingSource.Current("NakupVaP") = NakupCena
                Catch ex As Exception

                End Try
                Try
                    ProdejCena = DataGridView3.Item(16, cisloRadku).Value.ToString
                    VaPImportBindingSource.Current("ProdejVaP") = ProdejCena
                Catch ex As Exception

                End Try
                Try
                    ' The difference is always stored, even if one price failed to load. With a
                    ' sale price of 500 and a purchase price of 300 it is 200. If the purchase
                    ' cell failed, it is 500.
                    RozdilCeny = ProdejCena - NakupCena
                    VaPImportBindingSource.Current("RabatVaP") = RozdilCeny
                Catch ex As Exception

                End Try
                Try
                    VaPImportBindingSource.Current("DoporucenyVaP") = DataGridView3.Item(17, cisloRadku).Value.ToString
                Catch ex As Exception

                End Try
                Dim gram As Double
                ' This read has no Try of its own, so an exception here goes to the outer Catch
                ' and skips every later field and EndEdit.
                Dim GramyStr As String = Convert.ToString(DataGridView3.Item(18, cisloRadku).Value)

                ' The dot is turned into a comma, so "12.5" becomes "12,5". This parses as 12.5
                ' only where the current culture uses a comma as the decimal separator. Otherwise
                ' IsNumeric may fail and 0 is stored.
                If GramyStr.Contains(".") Then
                    GramyStr = GramyStr.Replace(".", ",")
                End If

                If IsNumeric(GramyStr) Then
                    gram = GramyStr
                    VaPImportBindingSource.Current("GramuVaP") = gram
                Else
                    VaPImportBindingSource.Current("GramuVaP") = 0
                End If

                Try
                    ' A non-numeric or empty cell leaves KcZaGramVaP unset instead of storing 0,
                    ' unlike GramuVaP above.
                    If IsNumeric(DataGridView3.Item(19, cisloRadku).Value) Then
                        Dim cenadcd As Double
                        cenadcd = DataGridView3.Item(19, cisloRadku).Value
                        VaPImportBindingSource.Current("KcZaGramVaP") = cenadcd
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
                    ' VIPVaP is set to the fixed value "Ne" for every imported row.
                    VaPImportBindingSource.Current("VIPVaP") = "Ne"
                Catch ex As Exception

                End Try
                Try
                    ' An empty column 23 sets odDoch and doDoch to the span from datVykup to 23
                    ' hours later, calls LoadDoch2, and then falls back to a fixed name for
                    ' UctovalVaP.
                    Dim Ucetnictvi As String = DataGridView3.Item(23, cisloRadku).Value.ToString
                    If Ucetnictvi = "" Then
                        odDoch = datVykup
                        doDoch = datVykup.AddHours(23)
                        LoadDoch2()

                        Ucetnictvi = "Jana Nováková"
                    Else

                    End If
                    VaPImportBindingSource.Current("UctovalVaP") = Ucetnictvi
                Catch ex As Exception

                End Try
                ' EndEdit is reached only if no exception escaped to the outer Catch. Otherwise
                ' the added row stays in edit with whatever fields were already set.
                VaPImportBindingSource.EndEdit()

            Catch ex2 As Exception

            End Try

        End If


    End Sub


End Class
