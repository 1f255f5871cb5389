' Copies a pawnshop record into the VaP table, marks overdue pledges with a new status, and builds
' the filter patterns and date range for reloading the pawnshop lists. For the copy,
' KopiePropadlychZastav reads the current ZastavarnaPrevodVaPBindingSource row into shared Kopie*
' fields. NovyZaznamVaP then adds a VaP2 row, VlozitDataDoVaP fills that row from those fields,
' and ZapsatPromenneNastaveniVaP writes the numbering counters back to the settings row, so the
' calls must run in that order. For filtering, text boxes become prefix patterns, a date range is
' chosen, and then NahratZastavarnu and NahratZastavarnu2 are called.
Imports System.Data.SqlServerCe
Imports System.IO.Compression
Imports Ionic.Zip

Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces each DBNull with a default instead of failing. Amounts, codes and metal count
    ''' default to 1, grams and price per gram to 0, the date to today, and text to an empty string.
    ''' If both amount columns are null, each becomes 1, so the RabatVaP later computed from them is
    ''' 0.
    ''' </summary>
    Public Sub KopiePropadlychZastav()
        If ZastavarnaPrevodVaPBindingSource.Current("ZastavenoZaZastavarna") Is DBNull.Value Then
            KopieZastavenoZaZas = 1
        Else
            KopieZastavenoZaZas = ZastavarnaPrevodVaPBindingSource.Current("ZastavenoZaZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("ProdejZastavarna") Is DBNull.Value Then
            KopieProdejZas = 1
        Else
            KopieProdejZas = ZastavarnaPrevodVaPBindingSource.Current("ProdejZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("GramuZastavarna") Is DBNull.Value Then
            KopieGramuZas = 0
        Else
            KopieGramuZas = ZastavarnaPrevodVaPBindingSource.Current("GramuZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
            KopieKcZaGramZaZas = 0
        Else
            KopieKcZaGramZaZas = ZastavarnaPrevodVaPBindingSource.Current("KcZaGramZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("DatumZastavyZastavarna") Is DBNull.Value Then
            KopieDatumVykupuZas = Today
        Else
            KopieDatumVykupuZas = ZastavarnaPrevodVaPBindingSource.Current("DatumZastavyZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("KodSkupinyZastavarna") Is DBNull.Value Then
            KopieKodSkupinyZas = 1
        Else
            KopieKodSkupinyZas = ZastavarnaPrevodVaPBindingSource.Current("KodSkupinyZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("KodAdresareZastavarna") Is DBNull.Value Then
            KopieKodAdresareZas = 1
        Else
            KopieKodAdresareZas = ZastavarnaPrevodVaPBindingSource.Current("KodAdresareZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("PocetKovuZastavarna") Is DBNull.Value Then
            KopieKovuZas = 1
        Else
            KopieKovuZas = ZastavarnaPrevodVaPBindingSource.Current("PocetKovuZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("SmlouvaZastavarna") Is DBNull.Value Then
            KopieSmlouvyZas = ""
        Else
            KopieSmlouvyZas = ZastavarnaPrevodVaPBindingSource.Current("SmlouvaZastavarna")
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("PredmetZastavarna") Is DBNull.Value Then
            KopiePredmetZas = ""
        Else
            KopiePredmetZas = ZastavarnaPrevodVaPBindingSource.Current("PredmetZastavarna").ToString
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            KopiePrislusenstviZas = ""
        Else
            KopiePrislusenstviZas = ZastavarnaPrevodVaPBindingSource.Current("PrislusenstviZastavarna").ToString
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            KopiePoznamkyZas = ""
        Else
            KopiePoznamkyZas = ZastavarnaPrevodVaPBindingSource.Current("PoznamkaZastavarna").ToString
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
            KopieSerioveZas = ""
        Else
            KopieSerioveZas = ZastavarnaPrevodVaPBindingSource.Current("SerioveCisloZastavarna").ToString
        End If

        If ZastavarnaPrevodVaPBindingSource.Current("VIPZastavarna") Is DBNull.Value Then
            KopieVIPZas = ""
        Else
            KopieVIPZas = ZastavarnaPrevodVaPBindingSource.Current("VIPZastavarna").ToString
        End If
        ' When the settings value is missing, only a message is shown and Uctuje keeps whatever
        ' value it already held, which is then copied into KopieUctovalZas.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        KopieUctovalZas = Uctuje
        If ZastavarnaPrevodVaPBindingSource.Current("RyzostZastavarna") Is DBNull.Value Then
            KopieRyzostZas = ""
        Else
            KopieRyzostZas = ZastavarnaPrevodVaPBindingSource.Current("RyzostZastavarna").ToString
        End If
    End Sub
    ''' <summary>
    ''' EndEdit commits any pending edit before AddNew starts a row. Exceptions are only shown, not
    ''' rethrown, so a following VlozitDataDoVaP would write into whichever row is current.
    ''' </summary>
    Public Sub NovyZaznamVaP()
        Try
            VaP2BindingSource.EndEdit()
            VaP2BindingSource.AddNew()
            ' Mono leaves Position on the old row after a second AddNew; the new row is the last.
            VaP2BindingSource.MoveLast()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Needs the Kopie* fields filled by KopiePropadlychZastav and the new row made current by
    ''' NovyZaznamVaP. The ID, contract and document counters are raised by one before use, so a
    ''' VlozitVaPSmlouva of 41 stores "42". The counters persist only through
    ''' ZapsatPromenneNastaveniVaP.
    ''' </summary>
    Public Sub VlozitDataDoVaP()
        IDVaP += 1
        VaP2BindingSource.Current("ID-VaP") = IDVaP
        VlozitVaPSmlouva += 1
        VaP2BindingSource.Current("SmlouvaVaP") = VlozitVaPSmlouva.ToString
        VlozitVaPDoklad += 1
        VaP2BindingSource.Current("DokladVaP") = VlozitVaPDoklad.ToString
        VaP2BindingSource.Current("SmlouvaPrevodVaP") = KopieSmlouvyZas
        VaP2BindingSource.Current("PredmetVaP") = KopiePredmetZas
        VaP2BindingSource.Current("PrislusenstviVaP") = KopiePrislusenstviZas
        VaP2BindingSource.Current("PoznamkaVaP") = KopiePoznamkyZas
        VaP2BindingSource.Current("SerioveCisloVaP") = KopieSerioveZas
        VaP2BindingSource.Current("VIPVaP") = KopieVIPZas
        VaP2BindingSource.Current("UctovalVaP") = KopieUctovalZas
        VaP2BindingSource.Current("RyzostVaP") = KopieRyzostZas
        VaP2BindingSource.Current("KodSkupinyVaP") = KopieKodSkupinyZas
        VaP2BindingSource.Current("KodAdresareVaP") = KopieKodAdresareZas
        VaP2BindingSource.Current("PocetKovuVaP") = KopieKovuZas
        ' The VaP date is the day of the copy, not the pledge date that was read.
        VaP2BindingSource.Current("DatumVykupuVaP") = Today
        VaP2BindingSource.Current("NakupVaP") = KopieZastavenoZaZas
        VaP2BindingSource.Current("ProdejVaP") = KopieProdejZas
        ' The discount is sale price minus pledged amount, for example 1500 - 1000 = 500.
        VaP2BindingSource.Current("RabatVaP") = KopieProdejZas - KopieZastavenoZaZas
        VaP2BindingSource.Current("DoporucenyVaP") = KopieProdejZas
        VaP2BindingSource.Current("GramuVaP") = KopieGramuZas
        VaP2BindingSource.Current("KcZaGramVaP") = KopieKcZaGramZaZas
        VaP2BindingSource.Current("StavVaP") = "Skladem ze zastavárny"
        ' Commits the filled row so its values are held by the binding source before the next
        ' AddNew.
        VaP2BindingSource.EndEdit()

    End Sub
    ''' <summary>
    ''' Stores the advanced counters in the settings row so the next numbering continues from them.
    ''' Only EndEdit is called here; nothing is saved to the database.
    ''' </summary>
    Public Sub ZapsatPromenneNastaveniVaP()
        NastaveniBindingSource.Current("VSmlouvaNastaveni") = VlozitVaPSmlouva
        NastaveniBindingSource.Current("VDokladNastaveni") = VlozitVaPDoklad
        NastaveniBindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Settings are loaded before the marking pass, and the changed rows are saved after it.
    ''' </summary>
    Public Sub PropadZastav()
        NacteniNastaveniPropadu()
        ProvesPropadZastav()
        UlozitPropadZastavarny()
    End Sub

    ''' <summary>
    ''' Visits each row once by position. A VB For loop evaluates Count only once at the start, and
    ''' the loop moves with MoveNext rather than indexing.
    ''' </summary>
    Public Sub ProvesPropadZastav()
        ZastavarnaPropadBindingSource.MoveFirst() 'nastaví se na první nový záznam

        For i As Integer = 1 To ZastavarnaPropadBindingSource.Count

            DatumVyplaceni = ZastavarnaPropadBindingSource.Current("DatumVyplaceniZastavarna")
            ' The due date is the payout date plus PropadZastavDnu. For example, the 1st plus 30
            ' days gives the 31st.
            DatumVyplaceni = DatumVyplaceni.AddDays(PropadZastavDnu)
            ' A row is marked only when the due date is strictly earlier than denPropadnuti. A due
            ' date equal to or later than it leaves the row unchanged.
            If DatumVyplaceni >= denPropadnuti Then
            Else
                ZastavarnaPropadBindingSource.Current("StavZastavarna") = "Aktivní propadlé"
                ZastavarnaPropadBindingSource.EndEdit()
            End If
            ZastavarnaPropadBindingSource.MoveNext()
        Next
    End Sub

    ''' <summary>
    ''' Resets every pattern to "%", which matches any value, and clears all filter boxes, including
    ''' ZObdobi.
    ''' </summary>
    Public Sub vyplnitFiltrZastavarny()
        SmlouvaZastavarna = "%"
        RCZastavarna = "%"
        PrijmeniZastavarna = "%"
        PredmetZastavarna = "%"
        StavZastavarna = "%"
        UctujeZastavarna = "%"
        VIPZastavarna = "%"
        SkupinyZastavarna = "%"
        ZSmluva.Text = ""
        ZRC.Text = ""
        ZPrijmeni.Text = ""
        ZPredmet.Text = ""
        ZStav.Text = ""
        ZUctoval.Text = ""
        ZSkupina.Text = ""
        ZVIP.Text = ""
        ZObdobi.Text = ""

    End Sub
    ''' <summary>
    ''' Each filled box becomes a prefix pattern with the SQL LIKE wildcard, so "Nov" becomes
    ''' "Nov%". An empty box becomes "%", which applies no restriction for that field.
    ''' </summary>
    Public Sub vyplnitFiltrZastavarny2()

        If ZSmluva.Text = "" Then
            SmlouvaZastavarna = "%"
        Else
            SmlouvaZastavarna = ZSmluva.Text & "%"
        End If
        If ZRC.Text = "" Then
            RCZastavarna = "%"
        Else
            RCZastavarna = ZRC.Text & "%"
        End If

        If ZPrijmeni.Text = "" Then
            PrijmeniZastavarna = "%"
        Else
            PrijmeniZastavarna = ZPrijmeni.Text & "%"
        End If

        If ZPredmet.Text = "" Then
            PredmetZastavarna = "%"
        Else
            PredmetZastavarna = ZPredmet.Text & "%"
        End If

        If ZStav.Text = "" Then
            StavZastavarna = "%"
        Else
            StavZastavarna = ZStav.Text & "%"
        End If

        If ZUctoval.Text = "" Then
            UctujeZastavarna = "%"
        Else
            UctujeZastavarna = ZUctoval.Text & "%"
        End If


        If ZSkupina.Text = "" Then
            SkupinyZastavarna = "%"
        Else
            SkupinyZastavarna = ZSkupina.Text & "%"
        End If

        If ZVIP.Text = "" Then
            VIPZastavarna = "%"
        Else
            VIPZastavarna = ZVIP.Text & "%"
        End If
    End Sub
    ''' <summary>
    ''' Picks the date range. If any of contract, RC, surname or item is filled, a 100-year range is
    ''' used and the date pickers are ignored. Otherwise, if status, booked-by or group is filled,
    ''' or every box is empty, the user's pickers apply. If only VIP is filled, the 100-year range
    ''' is used.
    ''' </summary>
    Public Sub ProveritPrazdne()
        If ZSmluva.Text = "" Then
            If ZRC.Text = "" Then
                If ZPrijmeni.Text = "" Then
                    If ZPredmet.Text = "" Then
                        If ZStav.Text = "" Then
                            If ZUctoval.Text = "" Then
                                If ZSkupina.Text = "" Then
                                    If ZVIP.Text = "" Then
                                        vyplnitFiltrDatumZastavy()
                                    Else
                                        vyplnitFiltrDatumZastavy2()
                                    End If
                                Else
                                    vyplnitFiltrDatumZastavy()
                                End If
                            Else
                                vyplnitFiltrDatumZastavy()
                            End If
                        Else
                            vyplnitFiltrDatumZastavy()
                        End If
                    Else
                        vyplnitFiltrDatumZastavy2()
                    End If
                Else
                    vyplnitFiltrDatumZastavy2()
                End If
            Else
                vyplnitFiltrDatumZastavy2()
            End If
        Else
            vyplnitFiltrDatumZastavy2()
        End If
    End Sub
    Public Sub vyplnitFiltrDatumZastavy()
        DatumZastavarna1 = ZDatumOd.Value
        ' FormatDateTime returns a string, and assigning it back to the date drops the time. A
        ' "From" value of 14:20 on the 5th therefore becomes midnight on the 5th.
        DatumZastavarna1 = FormatDateTime(DatumZastavarna1, DateFormat.ShortDate)
        DatumZastavarna2 = FormatDateTime(ZDatumDo.Value, DateFormat.ShortDate)
        ' The end is the chosen day at 23:00. A "To" value on the 10th gives 23:00 on the 10th.
        DatumZastavarna2 = DatumZastavarna2.AddHours(23)
    End Sub
    Public Sub vyplnitFiltrDatumZastavy2()
        DatumZastavarna1 = Now.AddYears(-100)
        DatumZastavarna2 = Now
        ' Writes the range back into the pickers so the screen shows the dates actually used.
        ZDatumOd.Value = DatumZastavarna1
        ZDatumDo.Value = DatumZastavarna2
    End Sub
    Public Sub vyplnitFiltrDatumZastavy3()
        DatumZastavarna1 = Now.AddDays(-3)
        ' Gives midnight three days ago. At 15:00 on the 10th, the range runs from 00:00 on the
        ' 7th to 15:00 on the 10th.
        DatumZastavarna1 = FormatDateTime(DatumZastavarna1, DateFormat.ShortDate)
        DatumZastavarna2 = Now
        ZDatumOd.Value = DatumZastavarna1
        ZDatumDo.Value = DatumZastavarna2
    End Sub
    Public Sub vyplnitFiltrDatumZastavy4()
        ' The pickers are set first because the range is then read back from them, using the same
        ' midnight-to-23:00 truncation as vyplnitFiltrDatumZastavy.
        ZDatumOd.Value = Now.AddYears(-10)
        ZDatumDo.Value = Today
        DatumZastavarna1 = ZDatumOd.Value
        DatumZastavarna1 = FormatDateTime(DatumZastavarna1, DateFormat.ShortDate)
        DatumZastavarna2 = FormatDateTime(ZDatumDo.Value, DateFormat.ShortDate)
        DatumZastavarna2 = DatumZastavarna2.AddHours(23)
    End Sub
    Private Sub ZasFiltrovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasFiltrovat.Click
        ' A typed contract number clears the status box so that status cannot hide the contract
        ' being searched for.
        If ZSmluva.Text = "" Then
        Else
            ZStav.Text = ""
        End If
        PotrditFiltrZastavarny()
    End Sub
    ''' <summary>
    ''' The patterns must be built before ProveritPrazdne, because both the range choice and the two
    ''' loads depend on the current box contents.
    ''' </summary>
    Public Sub PotrditFiltrZastavarny()
        vyplnitFiltrZastavarny2()
        ProveritPrazdne()
        NahratZastavarnu()
        NahratZastavarnu2()

    End Sub
    ''' <summary>
    ''' After the reset, status defaults to the "Aktivní" prefix. The status pattern is set directly
    ''' because vyplnitFiltrZastavarny2 is not called on this path.
    ''' </summary>
    Private Sub ZasVamazFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasVamazFiltr.Click
        vyplnitFiltrZastavarny()
        ZStav.Text = "Aktivní"
        StavZastavarna = "Aktivní%"
        vyplnitFiltrDatumZastavy4()
        NahratZastavarnu()
        NahratZastavarnu2()
    End Sub
    Private Sub ZObdobi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZObdobi.SelectedIndexChanged
        ' Reacts only while the combo box has focus. This ignores changes made in code, such as
        ' vyplnitFiltrZastavarny clearing ZObdobi while the reset button holds focus.
        If ZObdobi.Focused Then

            vyplnitFiltrZastavarny2()

            ' The period choice sets the date range here, in place of ProveritPrazdne.
            FiltrObdobiZastavarna()


            NahratZastavarnu()
            NahratZastavarnu2()

        End If
    End Sub


End Class
