' Builds the print texts for the return form by appending data from the current row of
' Zastavarna2BindingSource to four growing strings: accessories, pledged items, notes with gold
' details, and serial numbers. Each method reads only the row that is current when it is called,
' so a caller must position the binding source on each row before calling. Each entry starts with
' the number held in pPr, pPr1, pPr2 or pPr3, followed by ". ". An empty string marks the first
' entry, which gets no separator; later entries are joined with " ; ", or with ", " for notes.
Imports System
Imports System.Data.SqlServerCe
Imports JADU

Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

    Public Sub NacteniPrislusenstvi()
        ' The empty accumulator decides the format. With pPr = 1, a first value "charger" gives
        ' "1. charger", and a later row with pPr = 2 and "case" gives "1. charger ; 2. case". Null
        ' and empty cells fall into the empty branches and change nothing, so the text can stay
        ' empty across several rows.
        If PrPrisPre = "" Then
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
            Else
                PrPrisPre = pPr + ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
            End If
        Else
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
            Else
                PrPrisPre = PrPrisPre + " ; " + pPr + ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
            End If
        End If
    End Sub

    Public Sub NacteniPredmetu()
        If PrZastPre = "" Then
            ' Unlike the other builders, this one appends on every call without a null or empty
            ' check, so every row adds a numbered entry.
            PrZastPre = pPr1 + ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        Else
            PrZastPre = PrZastPre + " ; " + pPr1 + ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        End If
    End Sub

    Public Sub NacteniZlata()
        If PrPozn = "" Then
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
            Else
                PrPozn = pPr2 + ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
            End If

            If Zastavarna2BindingSource.Current("GramuZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("GramuZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") = "" Then
            Else
                ' Gold details are added only when grams and price per gram are both positive and
                ' purity is non-empty. The values are kept as strings in ZGramu2, ZKcG2 and
                ' ZRyzost2.
                ZGramu2 = Zastavarna2BindingSource.Current("GramuZastavarna").ToString
                ZKcG2 = Zastavarna2BindingSource.Current("KcZaGramZastavarna").ToString
                ZRyzost2 = Zastavarna2BindingSource.Current("RyzostZastavarna").ToString

                ' When the row also has a note, the gold data continues that note without a second
                ' number. For example, pPr2 = 1, note "ring", 5 g at 1200 Kč/g and purity 585 give
                ' "1. ring, Gramů: 5, Kč/g: 1200, Ryzost: 585".
                If (Zastavarna2BindingSource.Current("PoznamkaZastavarna")) Is DBNull.Value Then
                    PrPozn = pPr2 + ". Gramů: " + ZGramu2 + ", Kč/g: " + ZKcG2 + ", Ryzost: " + ZRyzost2
                Else
                    If Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                        PrPozn = pPr2 + ". Gramů: " + ZGramu2 + ", Kč/g: " + ZKcG2 + ", Ryzost: " + ZRyzost2
                    Else
                        PrPozn = PrPozn + ", Gramů: " + ZGramu2 + ", Kč/g: " + ZKcG2 + ", Ryzost: " + ZRyzost2
                    End If
                End If
            End If
        Else
            ' Later rows are joined with ", " rather than " ; ", so notes from several rows form
            ' one comma-separated text.
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
            Else
                PrPozn = PrPozn + ", " + pPr2 + ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
            End If

            If Zastavarna2BindingSource.Current("GramuZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("GramuZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("KcZaGramZastavarna") <= 0 Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("RyzostZastavarna") = "" Then
            Else
                ZGramu2 = Zastavarna2BindingSource.Current("GramuZastavarna").ToString
                ZKcG2 = Zastavarna2BindingSource.Current("KcZaGramZastavarna").ToString
                ZRyzost2 = Zastavarna2BindingSource.Current("RyzostZastavarna").ToString

                If (Zastavarna2BindingSource.Current("PoznamkaZastavarna")) Is DBNull.Value Then
                    ' A record with gold but no note reads ", 2. Gramů: ..." here.
                    PrPozn = PrPozn + ", " + pPr2 + ". Gramů: " + ZGramu2 + ", Kč/g: " + ZKcG2 + ", Ryzost: " + ZRyzost2
                Else
                    If Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                        PrPozn = PrPozn + ", " + pPr2 + ". Gramů: " + ZGramu2 + ", Kč/g: " + ZKcG2 + ", Ryzost: " + ZRyzost2
                    Else
                        ' The note was just appended with its own number, so the gold data
                        ' attaches to it unnumbered.
                        PrPozn = PrPozn + ", Gramů: " + ZGramu2 + ", Kč/g: " + ZKcG2 + ", Ryzost: " + ZRyzost2
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same first-entry and skip rules as the accessories text, using pPr3 and
    ''' PrSerCPre.
    ''' </summary>
    Public Sub NacteniSeriovehoCisla()
        If PrSerCPre = "" Then
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
            Else
                PrSerCPre = pPr3 + ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
            End If
        Else
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
            Else
                PrSerCPre = PrSerCPre + " ; " + pPr3 + ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
            End If
        End If
    End Sub

    Private Sub cDnyProdlouzeni_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cDnyProdlouzeni.SelectedIndexChanged

    End Sub

    Private Sub chVPD_CheckedChanged(sender As Object, e As EventArgs) Handles chVPD.CheckedChanged

    End Sub

End Class
