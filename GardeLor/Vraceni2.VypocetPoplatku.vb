' Works out the fee for extending a pledge. The rate loaders read the percentage from the current
' DnuZastavy row, and one of them also reads the days. The VIP rate is picked only when the OVIP
' setting is "ANO" and the client's VIPAdresar is "ano". The day-search methods move the
' DnuZastavy position and then call the loaders, so the rate comes from whichever row is current
' at that moment. Results pass through form fields and Module1.ProcentDnuZastavy, which a loader
' writes and the caller copies straight away.
Imports System.Data.SqlServerCe

Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ProvedNacteniProcentC compares these two values with "ANO" and "ano" respectively.
    ''' </summary>
    Sub NacteniPromenneVIPJeC()
        ' A client saved without a VIP mark (NULL) counts as not VIP.
        AdresarVIPJeProcent = AdresarBindingSource.Current("VIPAdresar").ToString
        PocitatVIP2 = NastaveniBindingSource.Current("OVIP")
    End Sub
    Sub NactgeniObycProcentC()
        ' The DBNull test comes first because the next branch compares the value with zero, which
        ' would throw on DBNull.
        If DnuZastavyBindingSource.Current("Procent") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadané procenta za půjčku", "Upozornění")
            ' Close does not end this method or its caller, so the calculation carries on with the
            ' rate left from before.
            Me.Close()
        ElseIf DnuZastavyBindingSource.Current("Procent") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadané procenta za půjčku", "Upozornění")
            Me.Close()
        Else
            Module1.ProcentDnuZastavy = DnuZastavyBindingSource.Current("Procent")
        End If
    End Sub

    ''' <summary>
    ''' Stores the current row's rate and days in PrvniProcenta and PrvniDnu, which
    ''' VzpocetDnuSplatnostiC adds repeatedly once the table runs out. A NULL or non-positive value
    ''' leaves the matching field unchanged.
    ''' </summary>
    Sub NactgeniObycProcent1C()
        If DnuZastavyBindingSource.Current("Procent") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadané procenta za půjčku", "Upozornění")
            Me.Close()
        ElseIf DnuZastavyBindingSource.Current("Procent") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadané procenta za půjčku", "Upozornění")
            Me.Close()
        Else
            PrvniProcenta = DnuZastavyBindingSource.Current("Procent")
        End If
        If DnuZastavyBindingSource.Current("Dnu") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadané dny půjčky.", "Upozornění")
            Me.Close()
        ElseIf DnuZastavyBindingSource.Current("Dnu") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadané dny půjčky.", "Upozornění")
            Me.Close()
        Else
            PrvniDnu = DnuZastavyBindingSource.Current("Dnu")
        End If
    End Sub


    Sub NactgeniVIPProcentC()
        If DnuZastavyBindingSource.Current("ProcentVIP") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadané procenta za půjčku", "Upozornění")
            Me.Close()
        ElseIf DnuZastavyBindingSource.Current("ProcentVIP") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadané procenta za půjčku", "Upozornění")
            Me.Close()
        Else
            Module1.ProcentDnuZastavy = DnuZastavyBindingSource.Current("ProcentVIP")
        End If
    End Sub

    Sub ProvedNacteniProcentC()
        ' Any exception shows the settings message and closes the form.
        Try
            NacteniPromenneVIPJeC()
            ' Any other combination uses the ordinary rate, including an empty VIPAdresar.
            If PocitatVIP2 = "ANO" Then
                If AdresarVIPJeProcent = "ano" Then
                    NactgeniVIPProcentC()
                Else
                    NactgeniObycProcentC()
                End If
            Else
                NactgeniObycProcentC()
            End If

        Catch ex As Exception
            MessageBox.Show("Nemáte v nastavení zadané procenta za půjčku", "Upozornění")
            Me.Close()
        End Try
    End Sub


    Sub VzpocetDnuDoSplatnostiC()
        DnuZastavyBindingSource.MoveFirst()
        ' Finds the first row in binding order whose Dnu reaches DnuDoSplatnosti. After a match
        ' the position returns to 0, so later passes find the same row again. If no row matches,
        ' UctovanoDnuDo and ProcentaDo keep their earlier values. For example, rows with Dnu 7, 14
        ' and 30 and 10 days give 14 days at that row's rate.
        For i As Integer = 1 To DnuZastavyBindingSource.Count
            DnuNastaveni = DnuZastavyBindingSource.Current("Dnu")
            If DnuNastaveni >= DnuDoSplatnosti Then
                UctovanoDnuDo = DnuZastavyBindingSource.Current("Dnu")
                ' This must run while the matching row is current, because the rate is read from
                ' Current.
                ProvedNacteniProcentC()
                ProcentaDo = Module1.ProcentDnuZastavy
                DnuZastavyBindingSource.Position = 0
            Else
                DnuZastavyBindingSource.MoveNext()
            End If
        Next
    End Sub
    Sub VzpocetDnuPoSplatnostiC()
        DnuZastavyBindingSource.MoveFirst()
        ' Uses the first row's Dnu and rate as the base period after the due date.
        DnuNastaveni = DnuZastavyBindingSource.Current("Dnu")
        ProvedNacteniProcentC()
        Procenta = Module1.ProcentDnuZastavy
        UctovanoDnuPo = DnuNastaveni
        ProcentaPo = Procenta
        ' The first row's days and rate are repeated until RozdilVeDnech is covered. With Dnu 30,
        ' rate 5 and 70 days, this gives 90 days and 15 percent. A first row with Dnu of zero or
        ' less stops without adding anything.
        Do
            If UctovanoDnuPo >= RozdilVeDnech OrElse DnuNastaveni <= 0 Then
                Exit Do
            End If
            UctovanoDnuPo = UctovanoDnuPo + DnuNastaveni
            ProcentaPo = ProcentaPo + Procenta
        Loop While 1 = 1
    End Sub

    Sub VzpocetDnuSplatnostiC()
        ' This runs before MoveFirst, so PrvniDnu and PrvniProcenta come from the row current on
        ' entry.
        NactgeniObycProcent1C()
        DnuZastavyBindingSource.MoveFirst()
        For i As Integer = 1 To DnuZastavyBindingSource.Count
            DnuNastaveni = DnuZastavyBindingSource.Current("Dnu")
            If DnuNastaveni >= RozdilDnu Then
                UctovanoDnuDo = DnuZastavyBindingSource.Current("Dnu")
                ProvedNacteniProcentC()
                ProcentaDo = Module1.ProcentDnuZastavy
                DnuZastavyBindingSource.Position = 0
            Else
                ' Position is zero-based, so adding one equals Count only on the last row, and
                ' that happens only when no row has covered RozdilDnu. For example, a last row
                ' with Dnu 60 and rate 10, PrvniDnu 30, PrvniProcenta 5 and RozdilDnu 100 gives 90
                ' and then 120 days, and 15 and then 20 percent.
                Dim UmisteniProcent As Integer = DnuZastavyBindingSource.Position + 1
                Dim KolikProcent As Integer = DnuZastavyBindingSource.Count
                If UmisteniProcent = KolikProcent Then
                    ProvedNacteniProcentC()
                    ' This loop stops at once if PrvniDnu is not positive, and NactgeniObycProcent1C
                    ' sets it only when Dnu is above zero.
                    Do
                        If DnuNastaveni >= RozdilDnu OrElse PrvniDnu <= 0 Then
                            DnuZastavyBindingSource.Position = 0
                            Exit Do
                        End If
                        DnuNastaveni = DnuNastaveni + PrvniDnu
                        UctovanoDnuDo = DnuNastaveni
                        Module1.ProcentDnuZastavy = Module1.ProcentDnuZastavy + PrvniProcenta
                        ProcentaDo = Module1.ProcentDnuZastavy
                    Loop While 1 = 1
                Else
                    DnuZastavyBindingSource.MoveNext()
                End If
            End If
        Next
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        ' ShortDate follows the current culture. Setting the text box fires its TextChanged
        ' handler, which reruns ProvestPrepocetZaplaceni3.
        DatumProdlouzeniJe = FormatDateTime(DateTimePicker1.Value, DateFormat.ShortDate)
        tVystaveniProdlouzeni.Text = DatumProdlouzeniJe
        NahrejDny()
        NahratSmlouvu()
        NahrejSoucet()

        NacistPromenneZastavy2()

        ProdlouzeniZmenaData1a()
        ProdlouzeniZmenaData2a()
        ' Resets the position so the later calculations start from the first DnuZastavy row.
        DnuZastavyBindingSource.MoveFirst()
        ZadatZastaveno()
        ProvestPrepocetZaplaceni()
        EnableTrue()
        If chPoplatekZaplacen.Checked Then
            ' When the fee is marked paid, this shows the pledge date moved on by UctovanoDnu
            ' days. The Date is converted to text, which fires TextChanged again.
            tVystaveniProdlouzeni.Text = KopieDatumZastavy2.AddDays(UctovanoDnu)
        End If
    End Sub

    Private Sub tVystaveniProdlouzeni_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tVystaveniProdlouzeni.TextChanged
        ProvestPrepocetZaplaceni3()
    End Sub
End Class
