' Builds numbered summaries of pledged items and computes the day counts used when a pledge
' contract is extended. databaze advances four counters, then appends data from the current
' Zastavarna2BindingSource row to four accumulated strings. The strings hold accessories, items,
' notes with gold details, and serial numbers, and each entry starts with its counter.
' NacistPromenneZastavy2 copies contract fields from the current row into Kopie* fields.
' ZapisPromenne2a or ZapisPromenne2b then show those fields, compute day differences and call
' VypocetDnuC, and the ProdlouzeniZmenaData methods follow with ProvedPrepocetSmlouvy and
' ZapisCelkemNaSmlouve.
Imports System.Data.SqlServerCe
Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

#Region "Databázové a systémové proměnné"
#End Region

#Region "Doplnění do deníku a číslování PD"
    ''' <summary>
    ''' Order matters: the counters must advance before the four appenders read pPr to pPr3, so each
    ''' call numbers the current row one higher than the previous call.
    ''' </summary>
    Public Sub databaze()
        NacteniPoradovychCisel()
        NacteniPrislusenstvi()
        NacteniPredmetu()
        NacteniZlata()
        NacteniSeriovehoCisla()
    End Sub

    ''' <summary>
    ''' Each counter goes to 1 from zero, or up by one otherwise, and is then copied into its pPr
    ''' field. The counters keep their values across calls, so when they start at zero the nth call
    ''' yields n.
    ''' </summary>
    Public Sub NacteniPoradovychCisel()
        If dPr = 0 Then : dPr = 1 : Else : dPr = dPr + 1 : End If : pPr = dPr
        If dPr1 = 0 Then : dPr1 = 1 : Else : dPr1 = dPr1 + 1 : End If : pPr1 = dPr1
        If dPr2 = 0 Then : dPr2 = 1 : Else : dPr2 = dPr2 + 1 : End If : pPr2 = dPr2
        If dPr3 = 0 Then : dPr3 = 1 : Else : dPr3 = dPr3 + 1 : End If : pPr3 = dPr3
    End Sub

    Public Sub NacteniPrislusenstvi()
        ' The first non-empty entry starts the string as "n. text", and later ones are appended
        ' after " ; ". A null or empty accessory adds nothing but still uses up its number, so
        ' accessories on only the first and third rows give "1. a ; 3. c".
        If PrPrisPre = "" Then
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
            Else
                PrPrisPre = pPr & ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
            End If
        Else
            If Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
            Else
                PrPrisPre = PrPrisPre & " ; " & pPr & ". " & Zastavarna2BindingSource.Current("PrislusenstviZastavarna")
            End If
        End If
    End Sub

    Public Sub NacteniPredmetu()
        If PrZastPre = "" Then
            ' Unlike the other appenders, this one makes no null or empty test, so every call adds
            ' an entry numbered pPr1.
            PrZastPre = pPr1 & ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        Else
            PrZastPre = PrZastPre & " ; " & pPr1 & ". " & Zastavarna2BindingSource.Current("PredmetZastavarna")
        End If
    End Sub

    Public Sub NacteniZlata()
        ' PrPozn joins entries with ", " rather than " ; ". Gold details are added only when
        ' GramuZastavarna and KcZaGramZastavarna are positive and RyzostZastavarna is not empty.
        If PrPozn = "" Then
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
            Else
                PrPozn = pPr2 & ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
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
                If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
                    ' With no note on this row, the gold details become the whole entry and carry
                    ' the number prefix. PrPozn was empty in this branch, so assigning here starts
                    ' the string.
                    PrPozn = pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                    PrPozn = pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                Else
                    ' The note for this row was just written above, so the gold details extend
                    ' that same entry without a new number. Example: pPr2 = 2, note "x", 5 grams,
                    ' 1000 per gram and purity 585 give "2. x, Gramů: 5, Kč/g: 1000, Ryzost: 585".
                    PrPozn = PrPozn & ", Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                End If
            End If
        Else
            ' Same layout as the first-entry branch, except each new entry is prefixed with ", "
            ' because PrPozn already holds earlier rows.
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
            Else
                PrPozn = PrPozn & ", " & pPr2 & ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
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
                If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
                    PrPozn = PrPozn & ", " & pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                ElseIf Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                    PrPozn = PrPozn & ", " & pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                Else
                    PrPozn = PrPozn & ", Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                End If
            End If
        End If
    End Sub

    Public Sub NacteniSeriovehoCisla()
        If PrSerCPre = "" Then
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
            Else
                PrSerCPre = pPr3 & ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
            End If
        Else
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
            ElseIf Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
            Else
                PrSerCPre = PrSerCPre & " ; " & pPr3 & ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
            End If
        End If
    End Sub
#End Region

#Region "Prodloužení"
    Private Sub cDnyProdlouzeni_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cDnyProdlouzeni.SelectedIndexChanged

    End Sub

    Public Sub ProdlouzeniZmenaData1a()
        ' Today is the paid date that ZapisPromenne2a displays. That method then replaces it with
        ' DatumProdlouzeniJe before the recalculation runs.
        prDatumZaplaceni = Today
        ZapisPromenne2a()
        ProvedPrepocetSmlouvy()
        ZapisCelkemNaSmlouve()
    End Sub

    Public Sub NacistPromenneZastavy2()
        If Zastavarna2BindingSource.Current("SmlouvaZastavarna") Is DBNull.Value Then
            KopieCisla2 = ""
        ElseIf Zastavarna2BindingSource.Current("SmlouvaZastavarna") = "" Then
            KopieCisla2 = ""
        Else
            KopieCisla2 = Zastavarna2BindingSource.Current("SmlouvaZastavarna")
        End If
        ' A null extension count and a non-positive one are both stored as 0.
        If Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") Is DBNull.Value Then
            KopieProdlouzeni2 = 0
        ElseIf Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") <= 0 Then
            KopieProdlouzeni2 = 0
        Else
            KopieProdlouzeni2 = Zastavarna2BindingSource.Current("ProdlouzeniZastavarna")
        End If
        ' The last extension date, when present, takes precedence over the pledge date as the
        ' start of the current period. With neither date set, the form is closed.
        If Zastavarna2BindingSource.Current("DatumProdlouzeni") Is DBNull.Value Then
            If Zastavarna2BindingSource.Current("DatumZastavyZastavarna") Is DBNull.Value Then
                Me.Close()
            Else
                KopieDatumZastavy2 = Zastavarna2BindingSource.Current("DatumZastavyZastavarna")
            End If
        Else
            KopieDatumZastavy2 = Zastavarna2BindingSource.Current("DatumProdlouzeni")
        End If
        chVPD.Text = "Příjmový pokladní doklad"
        ' The due date is required as well, and a null value closes the form.
        If Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") Is DBNull.Value Then
            Me.Close()
        Else
            KopieDatumVyplaceni2 = Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna")
        End If
    End Sub

    Public Sub ZapisPromenne2a()
        ' Passing the date through a short-date string keeps only its date part, so the DateDiff
        ' day counts below start from the day itself.
        KopieDatumZastavy2 = FormatDateTime(KopieDatumZastavy2, DateFormat.ShortDate)
        tCisloSmlouvy.Text = KopieCisla2
        tProdlouzeni.Text = KopieProdlouzeni2
        tVystaveni.Text = KopieDatumZastavy2
        tSplatnost.Text = KopieDatumVyplaceni2
        DnuDoSplatnosti = DateDiff(DateInterval.Day, KopieDatumZastavy2, KopieDatumVyplaceni2) 'Zjištění rozdílu dnů mezi vystavením a splatností PD
        tZaplaceno.Text = prDatumZaplaceni

        ' Days from the due date to DatumProdlouzeniJe, positive when past due. Example: issued 1
        ' March, due 31 March and DatumProdlouzeniJe 10 April give DnuDoSplatnosti 30,
        ' RozdilVeDnech 10 and RozdilDnu 40.
        RozdilVeDnech = DateDiff(DateInterval.Day, KopieDatumVyplaceni2, DatumProdlouzeniJe)
        tRozdil.Text = RozdilVeDnech
        RozdilDnu = (DateDiff(DateInterval.Day, KopieDatumZastavy2, DatumProdlouzeniJe))

        VypocetDnuC()

        UctovanoDnu = UctovanoDnuDo + UctovanoDnuPo
        tUctovano.Text = UctovanoDnu
        ' This is set after the display so that ProvedPrepocetSmlouvy, which
        ' ProdlouzeniZmenaData1a calls next, works with DatumProdlouzeniJe.
        prDatumZaplaceni = DatumProdlouzeniJe
    End Sub

    Public Sub ProdlouzeniZmenaData2a()
        ' UctovanoDnu here is the value left by the last VypocetDnuC run, because ZapisPromenne2b
        ' recomputes it only afterwards. Past due, the pay date becomes the issue date plus those
        ' days. Otherwise it is the due date, which makes RozdilVeDnech 0.
        If KopieDatumVyplaceni2 < Today Then
            prDatumZaplaceni = KopieDatumZastavy2.AddDays(UctovanoDnu)
        Else
            prDatumZaplaceni = KopieDatumVyplaceni2
        End If
        ZapisPromenne2b()
        ProvedPrepocetSmlouvy()
        ZapisCelkemNaSmlouve()
    End Sub

    Public Sub ZapisPromenne2b()
        KopieDatumZastavy2 = FormatDateTime(KopieDatumZastavy2, DateFormat.ShortDate)
        tCisloSmlouvy.Text = KopieCisla2
        tProdlouzeni.Text = KopieProdlouzeni2
        tVystaveni.Text = KopieDatumZastavy2
        tSplatnost.Text = KopieDatumVyplaceni2
        DnuDoSplatnosti = DateDiff(DateInterval.Day, KopieDatumZastavy2, KopieDatumVyplaceni2) 'Zjištění rozdílu dnů mezi vystavením a splatností PD
        ' Unlike ZapisPromenne2a, this shows Today as the paid date, while the day counts below
        ' use prDatumZaplaceni.
        tZaplaceno.Text = Today

        RozdilVeDnech = DateDiff(DateInterval.Day, KopieDatumVyplaceni2, prDatumZaplaceni)
        tRozdil.Text = RozdilVeDnech
        RozdilDnu = (DateDiff(DateInterval.Day, KopieDatumZastavy2, prDatumZaplaceni))

        VypocetDnuC()

        UctovanoDnu = UctovanoDnuDo + UctovanoDnuPo
        tUctovano.Text = UctovanoDnu
        ' Resets the payment date to the due date before ProdlouzeniZmenaData2a calls
        ' ProvedPrepocetSmlouvy.
        prDatumZaplaceni = KopieDatumVyplaceni2
    End Sub

    Public Sub VypocetDnuC()
        ' All three totals are zeroed first, so a branch that sets only some of them does not add
        ' values from an earlier run into UctovanoDnu.
        DnuNastaveni = 0 : UctovanoDnuDo = 0 : UctovanoDnuPo = 0
        ' The split into days before and after the due date happens only when NastaveniUzU is
        ' "ANO" and RozdilVeDnech is positive. Every other case uses VzpocetDnuSplatnosti.
        If NastaveniUzU = "ANO" Then
            If RozdilVeDnech > 0 Then
                VzpocetDnuDoSplatnostiC()
                VzpocetDnuPoSplatnostiC()
            Else
                VzpocetDnuSplatnosti()
            End If
        Else
            VzpocetDnuSplatnosti()
        End If
    End Sub
#End Region

End Class
