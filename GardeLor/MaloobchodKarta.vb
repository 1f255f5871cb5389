' Loads the user's permission, the settings, and the in-stock and sold retail rows into the shared
' dataset, then lets an "Admin" reprice every in-stock item. Repricing takes one gross unit price,
' splits it into VAT and net using the VAT rate from settings, and writes both per-unit and
' per-quantity values into each bound row. Those rows are then saved, and the second in-stock
' table is reloaded. The fills filter on SklademStav, which the loaders set before filling, and on
' SklademPredmet.
Imports System.Data.SqlServerCe
Public Class MaloobchodKarta
    Dim PrecenenaCastak As Double
    Dim VypocetDPHMensi As Double
    Dim VypocetKusu As Double
    Dim KoeficientDPH As Double
    Dim ProdejMalDPHKopyMal As Double
    Dim ProdejMalBezDPHKopyMal As Double
    Dim ProdejMalSPDHKopyMal As Double
    Dim ProdejMalSDPHcKopyMal As Double
    Dim ProdejMalDPHcKopyMal As Double
    Dim ProdejMalBezDPHcKopyMal As Double

    Sub NahrejNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            NastaveniTableAdapter.Fill(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Both in-stock adapters get a new connection and are filled with the same filter, so the two
    ''' tables start from the same rows.
    ''' </summary>
    Sub NahrejSkladem()
        MaloobchodSklademTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        MaloobchodSkladem1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        SklademStav = "Skladem"
        Try
            MaloobchodSklademTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodSkladem, SklademStav, SklademPredmet)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try


            MaloobchodSkladem1TableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodSkladem1, SklademStav, SklademPredmet)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub NahrejSklad2()
        SklademStav = "Skladem"
        MaloobchodSkladem1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        Try
            MaloobchodSkladem1TableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodSkladem1, SklademStav, SklademPredmet)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub NahrejProdej()
        MaloobchodProdejTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        MaloobchodProdej1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        SklademStav = "Prodáno"
        Try
            MaloobchodProdejTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodProdej, SklademStav, SklademPredmet)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Try


            MaloobchodProdej1TableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodProdej1, SklademStav, SklademPredmet)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opravneni is overwritten only when the matched row's column is not DBNull; otherwise it
    ''' keeps its earlier value.
    ''' </summary>
    Sub KontrolaOpravneni()
        OpravneniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        OpravneniTableAdapter.Fill(_MyDatabase_1DataSet.Opravneni)
        OpravneniBindingSource.Position = OpravneniBindingSource.Find("Jmeno", Uctuje)
        If OpravneniBindingSource.Current("Opravneni") IsNot DBNull.Value Then
            Opravneni = OpravneniBindingSource.Current("Opravneni")
        End If
    End Sub


    Private Sub MaloobchodKarta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The permission check runs first because the Admin test below reads Opravneni.
        KontrolaOpravneni()
        NahrejNastaveni()
        NahrejSkladem()
        NahrejProdej()
        If Opravneni = "Admin" Then
            tlPrecenit.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' EndEdit commits the pending row edit before Update writes changes back. Validation failure
    ''' skips the save, and exceptions are swallowed.
    ''' </summary>
    Sub UlozitMal()
        If Me.Validate Then
            Try
                MaloobchodSklademTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
                MaloobchodSklademBindingSource.EndEdit()
                MaloobchodSklademTableAdapter.Update(_MyDatabase_1DataSet.MaloobchodSkladem)
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub tlPrecenit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlPrecenit.Click

        TopMost = False

        Try

            ' A reply that cannot be converted to Double throws, and the empty Catch then ends the
            ' reprice without changing any row.
            PrecenenaCastak = InputBox("Zadajte novou prodejní částku.", "Přecenění")

            NacteniNastaveni2()

            ' Walks the binding source once per row from the first position. Only rows whose
            ' StavMal is "Skladem" get recomputed and written.
            MaloobchodSklademBindingSource.MoveFirst()
            For i As Integer = 1 To MaloobchodSklademBindingSource.Count()
                If MaloobchodSklademBindingSource.Current("StavMal") = "Skladem" Then
                    VypocetProdeje3()
                    ZapisVypocetProdeje3()
                End If
                MaloobchodSklademBindingSource.MoveNext()
            Next
            ' Saving happens once after the loop, and then the second in-stock table is refilled
            ' from the database.
            UlozitMal()

            NahrejSklad2()

        Catch ex As Exception

        End Try
    End Sub

    Sub NacteniNastaveni2()
        NahrejNastaveni()
        ' With no VAT rate in settings, the user is warned and 20 is used instead.
        If NastaveniBindingSource.Current("ODPHVetsiNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení určené DPH.", "Upozornění")
            VypocetDPHMensi = 20
        Else : VypocetDPHMensi = NastaveniBindingSource.Current("ODPHVetsiNastaveni")
        End If
    End Sub

    ''' <summary>
    ''' The quantity falls back to 0 when KusuMal isn't numeric, which zeroes the per-quantity
    ''' totals.
    ''' </summary>
    Sub VypocetProdeje3()
        If IsNumeric(MaloobchodSklademBindingSource.Current("KusuMal")) Then
            VypocetKusu = MaloobchodSklademBindingSource.Current("KusuMal")
        Else
            VypocetKusu = 0
        End If

        ' This coefficient is the VAT share of a gross price. For example, at 21: round(21/121, 4)
        ' = 0.1736. A price of 121 then gives VAT round(21.0056, 1) = 21.0 and net 100.0.
        KoeficientDPH = Math.Round(VypocetDPHMensi / (VypocetDPHMensi + 100), 4)

        ProdejMalDPHKopyMal = Math.Round(PrecenenaCastak * KoeficientDPH, 1)
        ProdejMalBezDPHKopyMal = Math.Round(PrecenenaCastak - (ProdejMalDPHKopyMal), 1)
        ProdejMalSPDHKopyMal = PrecenenaCastak

        ' The per-quantity totals round the gross total and the net total to whole units, while
        ' the VAT total is the per-unit VAT, rounded to one decimal, times the quantity. For 3
        ' pieces at 121: gross 363, VAT 63.0, net 300.
        ProdejMalSDPHcKopyMal = Math.Round((PrecenenaCastak * VypocetKusu))
        ProdejMalDPHcKopyMal = Math.Round((PrecenenaCastak * KoeficientDPH), 1)
        ProdejMalDPHcKopyMal = (ProdejMalDPHcKopyMal * VypocetKusu)
        ProdejMalBezDPHcKopyMal = Math.Round(ProdejMalSDPHcKopyMal - (ProdejMalDPHcKopyMal))
    End Sub

    ''' <summary>
    ''' Writes the values computed by VypocetProdeje3 into the current row. The gross unit column
    ''' gets PrecenenaCastak directly.
    ''' </summary>
    Sub ZapisVypocetProdeje3()
        MaloobchodSklademBindingSource.Current("ProdejMalBezDPH") = ProdejMalBezDPHKopyMal
        MaloobchodSklademBindingSource.Current("ProdejMalDPH") = ProdejMalDPHKopyMal
        MaloobchodSklademBindingSource.Current("ProdejMalSPDH") = PrecenenaCastak


        MaloobchodSklademBindingSource.Current("ProdejMalBezDPHc") = ProdejMalBezDPHcKopyMal
        MaloobchodSklademBindingSource.Current("ProdejMalDPHc") = ProdejMalDPHcKopyMal
        MaloobchodSklademBindingSource.Current("ProdejMalSDPHc") = ProdejMalSDPHcKopyMal
        MaloobchodSklademBindingSource.EndEdit()

    End Sub

End Class
