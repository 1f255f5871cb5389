' Builds text summaries of pledged items and computes a customer's rating and VIP flag for the
' pawnshop form, reading rows through its binding sources. NacteniZlata and NacteniSeriovehoCisla
' each add the current Zastavarna2BindingSource row to an accumulating string (PrPozn, PrSerCPre):
' an empty string starts a new list and a non-empty one is extended. SumHodnoceni drives the
' rating. It zeroes the totals, calls NahrajZastavaruSoucet once per contract state, stores each
' state's sum, fills the three total boxes and then calls VypocetHodnoceni. That method loads the
' VIP settings and six percentage thresholds, turns the totals into a percentage that sets
' TrackBar1 and a position, and may rewrite the customer's VIP flag.
Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form

    'nahrani zlata - pripadne prekopirovani do historie

    Public Sub NacteniZlata()
        ' An empty PrPozn means this is the first item, so its entry starts without a separator
        ' and is headed by pPr2 and ". ". The Else branch further down handles later items by
        ' prefixing ", ".
        If Me.PrPozn = "" Then
            'nic
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
                'nic net
            Else
                If Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                    'nic
                Else
                    PrPozn = pPr2 & ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
                End If

            End If

            ' Gold details are added only when grams and Kč/g are both above zero and purity is a
            ' non-empty string. If any check fails, the entry holds just the note, or nothing at
            ' all.
            If Zastavarna2BindingSource.Current("GramuZastavarna") Is DBNull.Value Then
                'nic
            Else
                If Zastavarna2BindingSource.Current("GramuZastavarna") <= 0 Then
                    'nic
                Else
                    If Zastavarna2BindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
                        'nic
                    Else
                        If Zastavarna2BindingSource.Current("KcZaGramZastavarna") <= 0 Then
                            'nic
                        Else
                            If Zastavarna2BindingSource.Current("RyzostZastavarna") Is DBNull.Value Then
                                'nic
                            Else
                                If Zastavarna2BindingSource.Current("RyzostZastavarna") = "" Then
                                    'nic
                                Else
                                    'sem to pijdw
                                    ZGramu2 = Zastavarna2BindingSource.Current("GramuZastavarna").ToString

                                    ZKcG2 = Zastavarna2BindingSource.Current("KcZaGramZastavarna").ToString

                                    ZRyzost2 = Zastavarna2BindingSource.Current("RyzostZastavarna").ToString

                                    If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
                                        ' With no note, the gold details open the entry and so
                                        ' carry the pPr2 prefix themselves. Example with pPr2 = 2,
                                        ' 5 g, 1200 Kč/g and purity 585: "2. Gramů: 5, Kč/g: 1200,
                                        ' Ryzost: 585".
                                        PrPozn = pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                                    Else
                                        If Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                                            PrPozn = pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                                        Else
                                            ' A note already opened the entry with the prefix, so
                                            ' the details follow it after a comma, e.g. "2. ring,
                                            ' Gramů: 5, Kč/g: 1200, Ryzost: 585".
                                            PrPozn = PrPozn & ", Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                                        End If
                                    End If

                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Else

            ' Later items are appended to the existing text after ", ", mirroring the first-item
            ' branch above.
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
                'nic net
            Else
                If Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                    'nic
                Else
                    PrPozn = PrPozn & ", " & pPr2 & ". " & Zastavarna2BindingSource.Current("PoznamkaZastavarna")
                End If

            End If

            If Zastavarna2BindingSource.Current("GramuZastavarna") Is DBNull.Value Then
                'nic
            Else
                If Zastavarna2BindingSource.Current("GramuZastavarna") <= 0 Then
                    'nic
                Else
                    If Zastavarna2BindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
                        'nic
                    Else
                        If Zastavarna2BindingSource.Current("KcZaGramZastavarna") <= 0 Then
                            'nic
                        Else
                            If Zastavarna2BindingSource.Current("RyzostZastavarna") Is DBNull.Value Then
                                'nic
                            Else
                                If Zastavarna2BindingSource.Current("RyzostZastavarna") = "" Then
                                    'nic
                                Else
                                    'sem to pijdw
                                    ZGramu2 = Zastavarna2BindingSource.Current("GramuZastavarna").ToString

                                    ZKcG2 = Zastavarna2BindingSource.Current("KcZaGramZastavarna").ToString

                                    ZRyzost2 = Zastavarna2BindingSource.Current("RyzostZastavarna").ToString

                                    If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
                                        ' Example: existing text "2. ring, Gramů: 5, …" plus item
                                        ' 3 with no note becomes "2. ring, Gramů: 5, …, 3. Gramů:
                                        ' …".
                                        PrPozn = PrPozn & ", " & pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                                    Else
                                        If Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                                            PrPozn = PrPozn & ", " & pPr2 & ". Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                                        Else
                                            PrPozn = PrPozn & ", Gramů: " & ZGramu2 & ", Kč/g: " & ZKcG2 & ", Ryzost: " & ZRyzost2
                                        End If
                                    End If

                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub NacteniSeriovehoCisla()
        ' Serial numbers accumulate the same way, but entries are separated by " ; " and headed by
        ' pPr3. A null or empty serial number adds nothing. Example: "1. AB12" followed by "1.
        ' AB12 ; 2. CD34".
        If Me.PrSerCPre = "" Then
            'nic
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
                'nic net
            Else
                If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
                    'nic
                Else
                    PrSerCPre = pPr3 & ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
                End If

            End If
        Else
            If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
                'nic net
            Else
                If Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = "" Then
                    'nic
                Else
                    PrSerCPre = PrSerCPre & " ; " & pPr3 & ". " & Zastavarna2BindingSource.Current("SerioveCisloZastavarna")
                End If

            End If
        End If
    End Sub

    'VIP

    Public Sub NacteniPromenneVIP()
        ' If any read fails, the assignments after it are skipped and those VIP variables keep the
        ' values they held before.
        Try

            PocitatVIP = NastaveniBindingSource.Current("OVIP")

            MinCastkaVIP = NastaveniBindingSource.Current("OVIPMinCastka")
            PoziceJeVIP = NastaveniBindingSource.Current("OVIPSkupina")
            PocetSmluvVIP = NastaveniBindingSource.Current("OVIPPocetSmluv")
            ' The contract count and current VIP flag come from the current AdresarBindingSource
            ' row, so that row must be the customer being rated.
            PocetSmluvVIP2 = AdresarBindingSource.Current("PocetSmluvAdresar")
            StavVIP = AdresarBindingSource.Current("VIPAdresar")

        Catch ex As Exception

        End Try
    End Sub

    'aktualizace dat a hodnoceni zakaznikovo

    Public Sub SumNull()
        ' Only these six totals are zeroed, and they are the ones the rating formula in
        ' VypocetHodnoceni reads.
        a1 = 0
        u = 0
        p = 0
        ub = 0
        up = 0
        vap = 0
    End Sub

    Public Sub PromenneHodnoceni()
        ' Reads the first six rating rows, in binding-source order, into Hodnoceni1 to Hodnoceni6.
        ' The ladder in VypocetHodnoceni tests them in that order, so the rows must run from the
        ' lowest to the highest percentage. With no rows, the thresholds keep their old values.
        HodnoceniBindingSource.MoveFirst()
        If HodnoceniBindingSource.Count > 0 Then
            Dim hod1 As String
            hod1 = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni1 = CInt(hod1)
            HodnoceniBindingSource.MoveNext()

            hod1 = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni2 = CInt(hod1)
            HodnoceniBindingSource.MoveNext()

            hod1 = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni3 = CInt(hod1)
            HodnoceniBindingSource.MoveNext()

            hod1 = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni4 = CInt(hod1)
            HodnoceniBindingSource.MoveNext()

            hod1 = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni5 = CInt(hod1)
            HodnoceniBindingSource.MoveNext()

            hod1 = HodnoceniBindingSource.Current("ProcentHodnoceni")
            Hodnoceni6 = CInt(hod1)
            HodnoceniBindingSource.MoveNext()
        End If
    End Sub

    Public Sub VypocetHodnoceni()

        NacteniPromenneVIP()

        PromenneHodnoceni()

        ' suma counts forfeited (p), transferred (vap) and ended (u) amounts in full, and the up
        ' and ub amounts at 7 %. dominusu counts p and vap in full and ub at 2 %.
        suma = p + vap + (u + ((up / 100) * 7)) + ((ub / 100) * 7)

        doplusu = u + ((up / 100) * 8)
        dominusu = ((ub / 100) * 2) + vap + p

        ' tick is the negative share in percent. Example: p=1000, vap=0, u=5000, up=2000 and
        ' ub=1000 give suma = 1000+0+5000+140+70 = 6210 and dominusu = 20+0+1000 = 1020, so tick ≈
        ' 16.4.
        tick = (dominusu / suma) * 100

        ' The first threshold that tick falls under picks a bar value from 0 to 5 and a position
        ' from 1 to 6. With Hodnoceni1 = 10 and Hodnoceni2 = 20, a tick of 16.4 gives
        ' TrackBar1.Value = 1 and PoziceJeVIP2 = 2. At or above Hodnoceni6 the bar goes to 6,
        ' while the position stays at 6.
        If tick < Hodnoceni1 Then
            TrackBar1.Value = 0
            PoziceJeVIP2 = 1
        Else
            If tick < Hodnoceni2 Then
                TrackBar1.Value = 1
                PoziceJeVIP2 = 2
            Else
                If tick < Hodnoceni3 Then
                    TrackBar1.Value = 2
                    PoziceJeVIP2 = 3
                Else
                    If tick < Hodnoceni4 Then
                        TrackBar1.Value = 3
                        PoziceJeVIP2 = 4
                    Else
                        If tick < Hodnoceni5 Then
                            TrackBar1.Value = 4
                            PoziceJeVIP2 = 5
                        Else
                            If tick < Hodnoceni6 Then
                                TrackBar1.Value = 5
                                PoziceJeVIP2 = 6
                            Else
                                ' Only a NaN tick lands in the Else. It sets the bar
                                ' to 0 and leaves PoziceJeVIP2 unchanged.
                                If tick >= Hodnoceni6 Then
                                    TrackBar1.Value = 6
                                    PoziceJeVIP2 = 6
                                Else
                                    TrackBar1.Value = 0
                                End If
                            End If
                        End If
                    End If
                End If
            End If

        End If

        Try
            ' The VIP flag is recalculated only when the OVIP setting is "ANO". It is set to "ne"
            ' when suma does not exceed MinCastkaVIP, when the customer has fewer contracts than
            ' PocetSmluvVIP, or when the computed position is higher than the allowed group
            ' PoziceJeVIP. Otherwise a "ne" flag is raised to "ano".
            If PocitatVIP = "ANO" Then
                If suma > MinCastkaVIP Then
                    If PocetSmluvVIP2 < PocetSmluvVIP Then
                        AdresarBindingSource.Current("VIPAdresar") = "ne"
                    Else
                        If PoziceJeVIP < PoziceJeVIP2 Then
                            AdresarBindingSource.Current("VIPAdresar") = "ne"
                        Else
                            If StavVIP = "ne" Then
                                AdresarBindingSource.Current("VIPAdresar") = "ano"
                            End If
                        End If
                    End If
                Else
                    AdresarBindingSource.Current("VIPAdresar") = "ne"
                End If

                ' EndEdit commits the changed flag into the underlying row. Any exception in this
                ' block is caught and ignored.
                AdresarBindingSource.EndEdit()

            Else
                'nic
            End If

        Catch ex As Exception
            'nic

        End Try
    End Sub


    'nacteni castek - aktivni, propadle, ukoncene
    '------nacteni hodnoty
    ''' <summary>
    ''' Adds the current sum to AktivniCelkem only when it is not null and above zero. Otherwise
    ''' summarum is 0.
    ''' </summary>
    Public Sub NactiCastku()

        summarum = 0
        If ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum") Is DBNull.Value Then
            'nic
        Else      ' nic
            If ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum") <= 0 Then
                'nic
            Else
                summarum = ZakaznikSouctyBindingSource.Current("ZastavenoZaZastavarnaSum")
                ' AktivniCelkem keeps growing across calls. SumHodnoceni resets it before each
                ' group of states, so each text box shows only that group's total.
                AktivniCelkem += summarum
            End If
        End If

    End Sub

    '------vypocet hodnoceni

    Public Sub SumHodnoceni()
        If AdresarBindingSource.Count > 0 Then
            SumNull()

            ' A missing or empty birth number shows a message and stops before any state is
            ' loaded. The totals stay at the zeros just set, and the text boxes and rating are
            ' left unchanged.
            If AdresarBindingSource.Current("RCAdresar") Is DBNull.Value Then
                MessageBox.Show("Není rodné číslo")
                Exit Sub
            Else
                If AdresarBindingSource.Current("RCAdresar") = "" Then
                    MessageBox.Show("Není rodné číslo")
                    Exit Sub
                Else
                    'nic
                End If
            End If

            ' RodneCisloVyhodnoceni, the birth number with a trailing "%", and stav are both set
            ' before every NahrajZastavaruSoucet call. The row count and sum are then read from
            ' ZakaznikSouctyBindingSource.
            RodneCisloVyhodnoceni = AdresarBindingSource.Current("RCAdresar") & "%"

            '-----vypocte pro stav
            AktivniCelkem = 0
            ' Every state follows the same steps: set stav, call NahrajZastavaruSoucet, and if
            ' ZakaznikSouctyBindingSource has rows, take its sum through NactiCastku into that
            ' state's variable.
            stav = "Aktivní"
            Call NahrajZastavaruSoucet()

            Dim ZKCountA As Integer

            ZKCountA = Me.ZakaznikSouctyBindingSource.Count

            ' A state with no rows leaves its variable at the zero set by SumNull.
            If ZKCountA > 0 Then
                Call NactiCastku()
                a1 = summarum
            Else
                'nic
                summarum = 0
            End If

            '----  podruhy
            stav = "Aktivní prodloužené"
            Call NahrajZastavaruSoucet()
            ZKCountA = Me.ZakaznikSouctyBindingSource.Count

            If ZKCountA > 0 Then
                Call NactiCastku()
                aP = summarum
            Else
                'nic
                summarum = 0
            End If

            '----  potretyrky
            stav = "Aktivní bez poplatku"
            Call NahrajZastavaruSoucet()
            ZKCountA = Me.ZakaznikSouctyBindingSource.Count

            If ZKCountA > 0 Then
                Call NactiCastku()
                aBP = summarum
            Else
                'nic
                summarum = 0
            End If

            ' The active box shows the sum of a1, aP and aBP as accumulated in AktivniCelkem. The
            ' rating formula reads none of these three.
            tAktivni1.Text = AktivniCelkem

            '--- stav ukoncene
            '-----vypocte pro stav
            AktivniCelkem = 0
            stav = "Ukončené"
            Call NahrajZastavaruSoucet()
            ZKCountA = Me.ZakaznikSouctyBindingSource.Count

            If ZKCountA > 0 Then
                Call NactiCastku()
                u = summarum
            Else
                'nic
                summarum = 0
            End If

            '---- podruhy
            stav = "Ukončené bez poplatku"
            Call NahrajZastavaruSoucet()
            ZKCountA = Me.ZakaznikSouctyBindingSource.Count
            If ZKCountA > 0 Then
                Call NactiCastku()
                ub = summarum
            Else
                'nic
                summarum = 0
            End If

            '----- potretyrky
            stav = "Ukončené prodloužené"
            Call NahrajZastavaruSoucet()
            ZKCountA = Me.ZakaznikSouctyBindingSource.Count
            If ZKCountA > 0 Then
                Call NactiCastku()
                up = summarum
            Else
                'nic
                summarum = 0
            End If

            ' Example: u=5000, ub=1000 and up=2000 show 8000 here, and all three also enter suma.
            tUkoncene1.Text = AktivniCelkem

            '--- stav propadle
            AktivniCelkem = 0
            stav = "Aktivní propadlé"
            Call NahrajZastavaruSoucet()

            ZKCountA = Me.ZakaznikSouctyBindingSource.Count

            If ZKCountA > 0 Then
                Call NactiCastku()
                p = summarum
            Else
                'nic
                summarum = 0
            End If

            '----- podruhy
            stav = "Převedené do VaP"
            Call NahrajZastavaruSoucet()
            ZKCountA = Me.ZakaznikSouctyBindingSource.Count
            If ZKCountA > 0 Then
                Call NactiCastku()
                vap = summarum
            Else
                'nic
                summarum = 0
            End If

            ' The forfeited box shows p + vap, the two amounts that dominusu counts in full.
            tPropadle1.Text = AktivniCelkem

            ' The rating runs only after all eight states are loaded, because it reads u, ub, up,
            ' p and vap.
            Call VypocetHodnoceni()

            bod = 1

            Timer1.Start()
        End If
    End Sub

End Class
