' Copies the company header (name, address, identifiers, contacts and bank details) from the
' current row of InfoFyBindingSource into the form's Fy fields. A null column becomes the text
' "Nothing" rather than being left empty. A separate toolbar click handler runs VypocetMalNakup3
' and reports any failure in a message box. HlavickaFirmny must run before any code reads the Fy
' fields.
Partial Public Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads all values from the row at the binding source's current position, so a header for a
    ''' different company needs the position moved first; with no current row, indexing Current
    ''' fails.
    ''' </summary>
    Public Sub HlavickaFirmny()


        ' "Nothing" here is a literal string, not the Visual Basic Nothing value, so a null Nazev
        ' ends up printed or shown as that word.
        If IsDBNull(InfoFyBindingSource.Current("Nazev")) = True Then
            FyNazev = "Nothing"
        Else
            FyNazev = InfoFyBindingSource.Current("Nazev")
        End If
        If IsDBNull(InfoFyBindingSource.Current("Ulice")) = True Then
            FyUlice = "Nothing"
        Else
            FyUlice = InfoFyBindingSource.Current("Ulice")
        End If

        If IsDBNull(InfoFyBindingSource.Current("Mesto")) = True Then
            FyMesto = "Nothing"
        Else
            FyMesto = InfoFyBindingSource.Current("Mesto")
        End If

        If IsDBNull(InfoFyBindingSource.Current("PSC")) = True Then
            FyPsc = "Nothing"
        Else
            FyPsc = InfoFyBindingSource.Current("PSC")
        End If

        ' ICO and DIC follow the same null rule as the address columns, so a missing DIC yields
        ' "Nothing".
        If IsDBNull(InfoFyBindingSource.Current("ICO")) = True Then
            FyIco = "Nothing"
        Else
            FyIco = InfoFyBindingSource.Current("ICO")
        End If

        If IsDBNull(InfoFyBindingSource.Current("DIC")) = True Then
            FyDic = "Nothing"
        Else
            FyDic = InfoFyBindingSource.Current("DIC")
        End If

        If IsDBNull(InfoFyBindingSource.Current("Email")) = True Then
            FyEmail = "Nothing"
        Else
            FyEmail = InfoFyBindingSource.Current("Email")
        End If
        If IsDBNull(InfoFyBindingSource.Current("Telefon")) = True Then
            FyTelefon = "Nothing"
        Else
            FyTelefon = InfoFyBindingSource.Current("Telefon")
        End If
        If IsDBNull(InfoFyBindingSource.Current("Web")) = True Then
            FyWeb = "Nothing"
        Else
            FyWeb = InfoFyBindingSource.Current("Web")
        End If
        If IsDBNull(InfoFyBindingSource.Current("Banka")) = True Then
            FyBanka = "Nothing"
        Else
            FyBanka = InfoFyBindingSource.Current("Banka")
        End If
        If IsDBNull(InfoFyBindingSource.Current("Ucet")) = True Then
            FyUcet = "Nothing"
        Else
            FyUcet = InfoFyBindingSource.Current("Ucet")
        End If
        ' KodBanky is the last of the twelve columns, each handled with an identical IsDBNull test
        ' and fallback.
        If IsDBNull(InfoFyBindingSource.Current("KodBanky")) = True Then
            FyKodBanky = "Nothing"
        Else
            FyKodBanky = InfoFyBindingSource.Current("KodBanky")
        End If


    End Sub

    Private Sub tlNSDPH_Click(sender As System.Object, e As System.EventArgs) Handles tlNSDPH.Click
        ' Any exception from the recalculation is shown to the user in a message box.
        Try
            ' The exception is caught here, so the form stays open after a failed recalculation.
            VypocetMalNakup3()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
