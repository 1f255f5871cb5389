' Keeps a supplier's retail invoice lines in a WinForms grid backed by a local SQL Server Compact
' database, and recalculates VAT amounts and quantity totals when certain grid cells change. Load
' reads the user's permission, the settings row and the invoice rows filtered by supplier. An edit
' in column 6, 7, 9, 13 or 15 runs a Vypocet routine that reloads the VAT rate, reads the current
' row into class fields, computes, writes back, saves and refills the second invoice table. Each
' Nacist and Proved step shares data only through DPHJe, KusuJe, n1–n6 and p1–p6, so they must run
' as a pair in that order.
Imports System.Data.SqlServerCe

Public Class MaloobchodDodavatel
    Public Sub NahrejNastaveni()
        Try
            Me.NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' Fills the settings table that NacistPromenneNastaveni later reads through
            ' NastaveniBindingSource.Current, so this must run before any calculation.
            Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub KontrolaOpravneni()
        Me.OpravneniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.OpravneniTableAdapter.Fill(Me._MyDatabase_1DataSet.Opravneni)
        ' Moves the binding source to the row whose Jmeno matches the global Uctuje, so Current
        ' below refers to that user's permission row.
        Me.OpravneniBindingSource.Position = Me.OpravneniBindingSource.Find("Jmeno", Uctuje)

        ' A null permission leaves Opravneni unchanged rather than clearing it, so the value it
        ' held before this call still applies.
        If Me.OpravneniBindingSource.Current("Opravneni") Is System.DBNull.Value Then
        Else
            Opravneni = Me.OpravneniBindingSource.Current("Opravneni")
        End If
    End Sub

    Public Sub NahrejDodFakturu()
        Me.MaloobchodFakturaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.MaloobchodFaktura1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Try
            ' Both invoice tables are filled with the same supplier filter, IDDOdavateleFiltr
            ' converted to a nullable Integer, and NovyFakturaMal; each fill has its own Try so
            ' one failing does not stop the other.
            Me.MaloobchodFakturaTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodFaktura, New System.Nullable(Of Integer)(CType(IDDOdavateleFiltr, Integer)), NovyFakturaMal)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            Me.MaloobchodFaktura1TableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodFaktura1, New System.Nullable(Of Integer)(CType(IDDOdavateleFiltr, Integer)), NovyFakturaMal)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Refills only MaloobchodFaktura1, leaving the edited MaloobchodFaktura table and its grid
    ''' position as they are; every calculation and the closing handler call it after saving.
    ''' </summary>
    Public Sub NahrejDodFakturu2()
        Me.MaloobchodFaktura1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Try
            Me.MaloobchodFaktura1TableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodFaktura1, New System.Nullable(Of Integer)(CType(IDDOdavateleFiltr, Integer)), NovyFakturaMal)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub UlozitFakturu()
        ' Validate first so a cell still being edited in the grid is checked before the save.
        If Me.Validate Then
            Try
                Me.MaloobchodFakturaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                ' EndEdit pushes the pending row edit into the DataSet; without it Update would
                ' not see the values the Proved routines just wrote.
                Me.MaloobchodFakturaBindingSource.EndEdit()

                Me.MaloobchodFakturaTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodFaktura)
            Catch ex As Exception


                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                ' When the save fails, the form closes, except while FormClosing is already
                ' running, where Zavira is True and a second Close call is avoided.
                If Not Zavira Then Me.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' True only for the duration of FormClosing; UlozitFakturu reads it to decide whether a failed
    ''' save may close the form.
    ''' </summary>
    Dim Zavira As Boolean
    Private Sub MaloobchodDodavatel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        fillMal = "ano"

        Zavira = True
        Try

            ' Any exception from saving or reloading is swallowed here, so the form always
            ' finishes closing.
            UlozitFakturu()
            NahrejDodFakturu2()
        Catch ex As Exception

        End Try
        Zavira = False

    End Sub
    Private Sub MaloobchodDodavatel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs first because Opravneni, which it sets, decides below whether the grid is editable.
        Call KontrolaOpravneni()
        Call NahrejNastaveni()
        Call NahrejDodFakturu()
        ' Clears the flag that CellValueChanged checks, so cell edits trigger recalculation from
        ' now on.
        NeupravovatMal = "ne"


        If Opravneni = "Admin" Then
        Else
            Me.MaloobchodFakturaDataGridView.ReadOnly = True
        End If
    End Sub
    Dim DPHJe As Double
    Dim KusuJe As Double
    Dim n1 As Double
    Dim n2 As Double
    Dim n3 As Double
    Dim n4 As Double
    Dim n5 As Double
    Dim n6 As Double

    ''' <summary>
    ''' Unit purchase price without VAT to per-unit VAT and price with VAT, plus totals for the
    ''' quantity; does nothing when no invoice rows are loaded.
    ''' </summary>
    Public Sub VypocetNakupBezDPH()
        If MaloobchodFakturaBindingSource.Count > 0 Then
            Call NacistPromenneNastaveni()
            Call NacistPromenne()
            Call ProvedVypocet()
        End If

    End Sub

    Public Sub NacistPromenneNastaveni()
        ' A missing rate shows a warning and falls back to 20 percent; this must be reread before
        ' each Proved step because those overwrite DPHJe with a fraction.
        If NastaveniBindingSource.Current("ODPHVetsiNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení určené DPH.", "Upozornění")
            DPHJe = 20
        Else
            DPHJe = NastaveniBindingSource.Current("ODPHVetsiNastaveni")
        End If
    End Sub
    Public Sub NacistPromenne()
        ' A null quantity or unit price is treated as 1, so the totals still get a value.
        If MaloobchodFakturaBindingSource.Current("KusuMal") Is System.DBNull.Value Then
            KusuJe = 1
        Else
            KusuJe = MaloobchodFakturaBindingSource.Current("KusuMal")
        End If
        If MaloobchodFakturaBindingSource.Current("NakupMalBezDPH") Is System.DBNull.Value Then
            n1 = 1
        Else
            n1 = MaloobchodFakturaBindingSource.Current("NakupMalBezDPH")
        End If
    End Sub
    Public Sub ProvedVypocet()
        ' With DPHJe 20, n1 100 and KusuJe 3: DPHJe becomes 0.2, n2 20, n3 120, n4 300, n5 60, n6
        ' 360.
        DPHJe = DPHJe / 100
        n2 = Math.Round((DPHJe * n1), 2)
        n3 = Math.Round((n1 + n2), 2)
        n4 = Math.Round((KusuJe * n1), 2)
        n5 = Math.Round((KusuJe * n2), 2)
        n6 = Math.Round((n4 + n5), 2)
        ' Only the current row gets the results, and they are saved at once.
        MaloobchodFakturaBindingSource.Current("NakupMalDPH") = n2
        MaloobchodFakturaBindingSource.Current("NakupMalSDPH") = n3
        MaloobchodFakturaBindingSource.Current("NakupMalBezDPHc") = n4
        MaloobchodFakturaBindingSource.Current("NakupMalDPHc") = n5
        MaloobchodFakturaBindingSource.Current("NakupMalSDPHc") = n6

        Call UlozitFakturu()
        Call NahrejDodFakturu2()
    End Sub


    Public Sub VypocetNakupsDPH()
        If MaloobchodFakturaBindingSource.Count > 0 Then
            Call NacistPromenneNastaveni()
            Call NacistPromenne2()
            Call ProvedVypocet2()
        End If
    End Sub

    Public Sub NacistPromenne2()
        If MaloobchodFakturaBindingSource.Current("KusuMal") Is System.DBNull.Value Then
            KusuJe = 1
        Else
            KusuJe = MaloobchodFakturaBindingSource.Current("KusuMal")
        End If
        If MaloobchodFakturaBindingSource.Current("NakupMalSDPH") Is System.DBNull.Value Then
            n3 = 1
        Else
            n3 = MaloobchodFakturaBindingSource.Current("NakupMalSDPH")
        End If
    End Sub
    Public Sub ProvedVypocet2()
        ' Reverse calculation from the price with VAT: the VAT share of a gross price is
        ' rate/(rate+100), rounded to 4 places. With 20 percent this is 0.1667; n3 120 gives n2
        ' 20.00 and n1 100.00.
        DPHJe = Math.Round((DPHJe / (DPHJe + 100)), 4)
        n2 = Math.Round((DPHJe * n3), 2)
        n1 = Math.Round((n3 - n2), 2)
        n4 = Math.Round((KusuJe * n1), 2)
        n5 = Math.Round((KusuJe * n2), 2)
        ' This total keeps 2 decimals, like the other values. Math.Round
        ' rounds halves to the even number.
        n6 = Math.Round((n4 + n5), 2)
        MaloobchodFakturaBindingSource.Current("NakupMalBezDPH") = n1
        MaloobchodFakturaBindingSource.Current("NakupMalDPH") = n2
        MaloobchodFakturaBindingSource.Current("NakupMalBezDPHc") = n4
        MaloobchodFakturaBindingSource.Current("NakupMalDPHc") = n5
        MaloobchodFakturaBindingSource.Current("NakupMalSDPHc") = n6
        Call UlozitFakturu()
        Call NahrejDodFakturu2()
    End Sub

    Dim p1 As Double
    Dim p2 As Double
    Dim p3 As Double
    Dim p4 As Double
    Dim p5 As Double
    Dim p6 As Double

    Public Sub VypocetProdejBezDPH()
        If MaloobchodFakturaBindingSource.Count > 0 Then
            Call NacistPromenneNastaveni()
            Call NacistPromenne3()
            Call ProvedVypocet3()
        End If
    End Sub

    Public Sub NacistPromenne3()
        If MaloobchodFakturaBindingSource.Current("KusuMal") Is System.DBNull.Value Then
            KusuJe = 1
        Else
            KusuJe = MaloobchodFakturaBindingSource.Current("KusuMal")
        End If
        If MaloobchodFakturaBindingSource.Current("ProdejMalBezDPH") Is System.DBNull.Value Then
            p1 = 1
        Else
            p1 = MaloobchodFakturaBindingSource.Current("ProdejMalBezDPH")
        End If
    End Sub
    Public Sub ProvedVypocet3()
        DPHJe = DPHJe / 100
        ' Same forward calculation as ProvedVypocet, applied to the sale price fields and the p
        ' fields.
        p2 = Math.Round((DPHJe * p1), 2)
        p3 = Math.Round((p1 + p2), 2)
        p4 = Math.Round((KusuJe * p1), 2)
        p5 = Math.Round((KusuJe * p2), 2)
        p6 = Math.Round((p4 + p5), 2)
        MaloobchodFakturaBindingSource.Current("ProdejMalDPH") = p2
        MaloobchodFakturaBindingSource.Current("ProdejMalSPDH") = p3
        MaloobchodFakturaBindingSource.Current("ProdejMalBezDPHc") = p4
        MaloobchodFakturaBindingSource.Current("ProdejMalDPHc") = p5
        MaloobchodFakturaBindingSource.Current("ProdejMalSDPHc") = p6

        Call UlozitFakturu()
        Call NahrejDodFakturu2()
    End Sub

    Public Sub VypocetProdejsDPH()
        If MaloobchodFakturaBindingSource.Count > 0 Then
            Call NacistPromenneNastaveni()
            Call NacistPromenne4()
            Call ProvedVypocet4()

        End If
    End Sub

    Public Sub NacistPromenne4()
        If MaloobchodFakturaBindingSource.Current("KusuMal") Is System.DBNull.Value Then
            KusuJe = 1
        Else
            KusuJe = MaloobchodFakturaBindingSource.Current("KusuMal")
        End If
        If MaloobchodFakturaBindingSource.Current("ProdejMalSPDH") Is System.DBNull.Value Then
            p3 = 1
        Else
            p3 = MaloobchodFakturaBindingSource.Current("ProdejMalSPDH")
        End If
    End Sub
    Public Sub ProvedVypocet4()
        ' Same reverse calculation as ProvedVypocet2, applied to the sale price, except that the
        ' sale total with VAT is rounded to whole units, as the till and the stock receipt do.
        DPHJe = Math.Round((DPHJe / (DPHJe + 100)), 4)
        p2 = Math.Round((DPHJe * p3), 2)
        p1 = Math.Round((p3 - p2), 2)
        p4 = Math.Round((KusuJe * p1), 2)
        p5 = Math.Round((KusuJe * p2), 2)
        ' Math.Round without a digit count gives a whole number and rounds halves to the even
        ' number. With a gross price of 99.99 and KusuJe 1, p2 is 16.67 and p1 83.32, but p6
        ' becomes 100.
        p6 = Math.Round((p4 + p5))
        MaloobchodFakturaBindingSource.Current("ProdejMalBezDPH") = p1
        MaloobchodFakturaBindingSource.Current("ProdejMalDPH") = p2
        MaloobchodFakturaBindingSource.Current("ProdejMalBezDPHc") = p4
        MaloobchodFakturaBindingSource.Current("ProdejMalDPHc") = p5
        MaloobchodFakturaBindingSource.Current("ProdejMalSDPHc") = p6

        Call UlozitFakturu()
        Call NahrejDodFakturu2()
    End Sub

    Public Sub VypocetKusu()
        Try


            ' Exceptions from this path are swallowed, so a failed recalculation after a quantity
            ' change shows no message.
            If MaloobchodFakturaBindingSource.Count > 0 Then
                Call NacistPromenneNastaveni()
                Call NacistPromenne5()
                Call ProvedVypocet5()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Dim DPHK As Double
    Public Sub NacistPromenne5()
        ' Unlike the other readers, a null VAT or gross value defaults to 0 here, while a null net
        ' price still defaults to 1.
        If MaloobchodFakturaBindingSource.Current("KusuMal") Is System.DBNull.Value Then
            KusuJe = 1
        Else
            KusuJe = MaloobchodFakturaBindingSource.Current("KusuMal")
        End If

        If MaloobchodFakturaBindingSource.Current("NakupMalBezDPH") Is System.DBNull.Value Then
            n1 = 1
        Else
            n1 = MaloobchodFakturaBindingSource.Current("NakupMalBezDPH")
        End If
        If MaloobchodFakturaBindingSource.Current("NakupMalDPH") Is System.DBNull.Value Then
            n2 = 0
        Else
            n2 = MaloobchodFakturaBindingSource.Current("NakupMalDPH")
        End If
        If MaloobchodFakturaBindingSource.Current("NakupMalSDPH") Is System.DBNull.Value Then
            n3 = 0
        Else
            n3 = MaloobchodFakturaBindingSource.Current("NakupMalSDPH")
        End If

        If MaloobchodFakturaBindingSource.Current("ProdejMalBezDPH") Is System.DBNull.Value Then
            p1 = 1
        Else
            p1 = MaloobchodFakturaBindingSource.Current("ProdejMalBezDPH")
        End If
        If MaloobchodFakturaBindingSource.Current("ProdejMalDPH") Is System.DBNull.Value Then
            p2 = 0
        Else
            p2 = MaloobchodFakturaBindingSource.Current("ProdejMalDPH")
        End If
        If MaloobchodFakturaBindingSource.Current("ProdejMalSPDH") Is System.DBNull.Value Then
            p3 = 0
        Else
            p3 = MaloobchodFakturaBindingSource.Current("ProdejMalSPDH")
        End If
    End Sub
    Public Sub ProvedVypocet5()
        n4 = Math.Round((KusuJe * n1), 2)
        n5 = Math.Round((KusuJe * n2), 2)
        ' Purchase totals multiply the stored per-unit values as they are; the purchase VAT is not
        ' recalculated from the rate.
        n6 = Math.Round((KusuJe * n3), 2)
        MaloobchodFakturaBindingSource.Current("NakupMalBezDPHc") = n4
        MaloobchodFakturaBindingSource.Current("NakupMalDPHc") = n5
        MaloobchodFakturaBindingSource.Current("NakupMalSDPHc") = n6
        DPHJe = DPHJe / 100
        ' Sale VAT and gross are recomputed from the net sale price, but only the three totals are
        ' written back, not p2 or p3 into the unit columns.
        p2 = Math.Round((DPHJe * p1), 2)
        p3 = Math.Round((p1 + p2), 2)
        p4 = Math.Round((KusuJe * p1), 2)
        p5 = Math.Round((KusuJe * p2), 2)
        p6 = Math.Round((KusuJe * p3), 2)
        MaloobchodFakturaBindingSource.Current("ProdejMalBezDPHc") = p4
        MaloobchodFakturaBindingSource.Current("ProdejMalDPHc") = p5
        MaloobchodFakturaBindingSource.Current("ProdejMalSDPHc") = p6

        Call UlozitFakturu()
        Call NahrejDodFakturu2()
    End Sub

    Private Sub MaloobchodFakturaDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MaloobchodFakturaDataGridView.CellValueChanged
        ' Reapplies the read-only state for non-Admin users on every cell change.
        If Opravneni = "Admin" Then
        Else
            Me.MaloobchodFakturaDataGridView.ReadOnly = True
        End If
        ' When NeupravovatMal is "ano", no calculation runs.
        If NeupravovatMal = "ano" Then
        Else
            Dim sloupec As Integer = e.ColumnIndex

            ' Dispatch goes by grid column position, so reordering or adding columns changes which
            ' calculation a cell edit triggers; other columns trigger nothing.
            If e.ColumnIndex = 6 Then
                Call VypocetKusu()
            ElseIf e.ColumnIndex = 7 Then
                Call VypocetNakupBezDPH()
            ElseIf e.ColumnIndex = 9 Then
                Call VypocetNakupsDPH()
            ElseIf e.ColumnIndex = 13 Then
                Call VypocetProdejBezDPH()
            ElseIf e.ColumnIndex = 15 Then
                Call VypocetProdejsDPH()

            Else
            End If

        End If
    End Sub
End Class
