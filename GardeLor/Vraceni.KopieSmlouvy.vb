' Creates replacement copies of a pawn contract's rows and posts the matching cash movements, and
' recomputes what the customer owes as the form's checkboxes and text change. KopieSmlouvy and
' KopieSmlouvyBez add new contract rows built from the copy rows. KopieSmlouvy2 and
' KopieSmlouvyBez2 rewrite the existing rows in step with the copy rows. The contract is saved and
' its sum reloaded, and VypocetMin enforces the minimum fee. The variants other than
' KopieSmlouvyBez2 then write a "Vklad" cash record and update settings through the shared fields
' CastkaNaPokladne and CisloPDPokladna.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO.Ports
Imports System.Linq
Imports JADU.Devices.CashDrawers

Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

#Region " VLASTNI PROMENE "

    'promenne pro ztratu zaruky
    'promenne pro prodlouzeni

#End Region

#Region "UKLADANI CRUSLA"

    ''' <summary>
    ''' Builds one cash record. The new ID is the loaded IDPokladny1 plus one, with null counting as
    ''' 0. The receipt number and running balance both continue from their current field values.
    ''' </summary>
    Public Sub ZapsatPromenePokladnaZtraty()
        NahrejIDPokladny()
        If IDPokladny1BindingSource.Current("IDPokladny1") Is System.DBNull.Value Then
            IDPokladny = 0
        Else
            IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        End If
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        PoznamkaPokladna = PoznamkaPokladny
        PokladnaDatum = Now()
        TypPokladna = ""
        StavPokladna = "Vklad"
        ' The balance accumulates here, so PohybNaPokladne must already hold this movement's
        ' amount before the call.
        CastkaNaPokladne = CastkaNaPokladne + PohybNaPokladne
        CisloSmlouvyPokladna = SmlouvaCisloZasDetail
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Zastavárna"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = KopieCisla2
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = PokladnaDatum
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna
        ' When the setting is null, only a message is shown, and Uctuje keeps whatever value it
        ' had from earlier; that value is still written below.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is System.DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna

        PokladnaBindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Must run after ZapsatPromenePokladnaZtraty, because it reads the balance and receipt number
    ''' which that method has just advanced.
    ''' </summary>
    Public Sub ZapsatPromenneNastaveniZtraty()
        ' Store the new balance and receipt number so the next cash record continues from them.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OPrijmovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Saves the cash table first, then settings, so the stored counters match the saved cash row.
    ''' </summary>
    Public Sub UlozitVseZtraty()
        UlozitPokladnu()
        UlozitNastaveni()
    End Sub
#End Region
#Region "PLATEBNI METODY A PŘEPOČTY"
    'pri zmene checkboxu reaguj
    Private Sub chZtrataSmlouvy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chZtrataSmlouvy.CheckedChanged
        ProvestPrepocetZaplaceni()
    End Sub
    Private Sub chPoplatekZaplacen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chPoplatekZaplacen.CheckedChanged
        ProvestPrepocetZaplaceni()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ProvestPrepocetZaplaceni()
    End Sub
    'vlasntni funkce pro prepocet plateb
    Public Sub ProvestPrepocetZaplaceni()
        If ChProdlouzeni.Checked Then
            If chPoplatekZaplacen.Checked = True Then
                If chZtrataSmlouvy.Checked = True Then
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek + ZtrataSmluvy
                Else
                    PordlouzitZastaveno = CelkemZastaveno
                    ZakaznikZaplati = CelkemPolplatek
                End If
            Else
                If chZtrataSmlouvy.Checked = True Then
                    PordlouzitZastaveno = CelkemVratit
                    PordlouzitZastaveno = PordlouzitZastaveno + ZtrataSmluvy
                    ' An unpaid fee is rolled into the extended pledge, so nothing is collected
                    ' now.
                    ZakaznikZaplati = 0
                Else
                    PordlouzitZastaveno = CelkemVratit
                    ZakaznikZaplati = 0
                End If
            End If

            VyplnitProdlozeni()
        Else
            ZakaznikZaplati = CelkemVratit
            If chZtrataSmlouvy.Checked = True Then
                ZakaznikZaplati = ZakaznikZaplati + ZtrataSmluvy
            Else
                ZakaznikZaplati = ZakaznikZaplati
            End If
            EnableFalse()
        End If
        tZaplatit.Text = FormatCurrency(ZakaznikZaplati)

    End Sub
#End Region
#Region "UKLADANI DAT"
    ''' <summary>
    ''' Adds one new contract row per copy row, then adds the fee to whichever Zastavarna2 row is
    ''' current after the loop. It then saves, applies the minimum fee, posts cash and saves cash
    ''' and settings.
    ''' </summary>
    Public Sub KopieSmlouvyBez()
        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        SmlouvaZastavarnaForm = SmlouvaCisloZasDetail
        NahratSmlouvu()
        NahrejIDZastavarny()
        ' A null maximum means the table is empty, so IDZastavarny starts from 0.
        If IDZastavarna1BindingSource.Current("IDZastavarna1") Is System.DBNull.Value Then
            IDZastavarny = 0
        Else
            IDZastavarny = IDZastavarna1BindingSource.Current("IDZastavarna1")
        End If
        ' The loop runs Count times and advances the copy source itself, so every copy row is read
        ' exactly once.
        For a As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            NovyZaznam()
            ZapisPromenneKopie()
            ZastavarnaKopieBindingSource.MoveNext()
        Next
        PripoctiPoplatek()
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()
        PokladnaZauctovaniMinus()
        UlozitVseZtraty()
    End Sub
    ''' <summary>
    ''' Overwrites existing rows instead of adding them. Both sources advance together, so the nth
    ''' copy row is written onto the nth contract row. No cash record is written here.
    ''' </summary>
    Public Sub KopieSmlouvyBez2()
        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        NahratSmlouvu()
        For a As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            ZapisPromenneKopie2()
            ZastavarnaKopieBindingSource.MoveNext()
            Zastavarna2BindingSource.MoveNext()
        Next
        PripoctiPoplatek()
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()
    End Sub
    ''' <summary>
    ''' Re-reads the copy values, then raises the pledged amount by the fee and by any loss charge.
    ''' For example, 1000 + 50 + 100 = 1150; at 10 percent the fee becomes 115 and the returned
    ''' amount 1265.
    ''' </summary>
    Public Sub PripoctiPoplatek()
        NacistPromenneKopie()
        If chZtrataSmlouvy.Checked Then
            KopieZastavenoZa = KopieZastavenoZa + ZtrataSmluvy
        End If
        KopieZastavenoZa = KopieZastavenoZa + CelkemPolplatek
        Zastavarna2BindingSource.Current("ZastavenoZaZastavarna") = KopieZastavenoZa
        KopiePoplatek = Math.Round(KopieZastavenoZa * (PordlouzitProcent / 100))
        Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek
        KopieVraceno = KopiePoplatek + KopieZastavenoZa
        Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno
        Zastavarna2BindingSource.EndEdit()

    End Sub
    ''' <summary>
    ''' Posts the loss charge to the cash register before copying, but only when the loss box is
    ''' checked. Unlike KopieSmlouvyBez, it adds no fee to the pledged amount.
    ''' </summary>
    Public Sub KopieSmlouvy()
        If chZtrataSmlouvy.Checked Then
            PokladnaZauctovaniZtraty()
        End If
        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        SmlouvaZastavarnaForm = SmlouvaCisloZasDetail
        NahratSmlouvu()
        NahrejIDZastavarny()
        If IDZastavarna1BindingSource.Current("IDZastavarna1") Is System.DBNull.Value Then
            IDZastavarny = 0
        Else
            IDZastavarny = IDZastavarna1BindingSource.Current("IDZastavarna1")
        End If
        For a As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            NovyZaznam()
            ZapisPromenneKopie()
            ZastavarnaKopieBindingSource.MoveNext()
        Next
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()
        PokladnaZauctovaniMinus()
        UlozitVseZtraty()
    End Sub
    Public Sub KopieSmlouvy2()
        If chZtrataSmlouvy.Checked Then
            PokladnaZauctovaniZtraty()
        End If
        Zastavarna2BindingSource.MoveFirst()
        NahratKopii()
        NahratSmlouvu()
        For a As Integer = 1 To ZastavarnaKopieBindingSource.Count
            NacistPromenneKopie()
            ZapisPromenneKopie2()
            ZastavarnaKopieBindingSource.MoveNext()
            Zastavarna2BindingSource.MoveNext()
        Next
        UlozitSmlouvuZastavarny()
        NahrejSoucet()
        NacteniPromenneSouctu2()
        VypocetMin()
        ' Reloads the extension values after the minimum-fee step, immediately before the cash
        ' posting that uses them.
        NacteniPromenneProdl()
        PokladnaZauctovaniMinus()
        UlozitVseZtraty()
    End Sub
    ''' <summary>
    ''' Reads the summed pledge and fee from the sum row; null and non-positive values both become
    ''' 0. FormatCurrency yields a string, which is converted back to the numeric field on
    ''' assignment.
    ''' </summary>
    Public Sub NacteniPromenneSouctu2()
        NacteniPromenneProdl()
        If ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") Is System.DBNull.Value Then
            PohybNaPokladne = 0
        Else
            If ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") <= 0 Then
                PohybNaPokladne = 0
            Else
                PohybNaPokladne = FormatCurrency(ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1"))
            End If
        End If
        If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") Is System.DBNull.Value Then
            ProveritMinPoplatek = 0
        Else
            If ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2") <= 0 Then
                ProveritMinPoplatek = 0
            Else
                ProveritMinPoplatek = FormatCurrency(ZastavarnaSoucetBindingSource.Current("PoplatekZastavarna2"))
            End If
        End If
    End Sub
    ''' <summary>
    ''' If the summed fee is below the configured minimum, the difference goes onto the current
    ''' row's fee. For example, a minimum of 100 with a sum of 60 adds 40.
    ''' </summary>
    Public Sub VypocetMin()

        If NastaveniMinimalniPoplatek > ProveritMinPoplatek Then
            ' ProveritMinPoplatek briefly holds the difference; the reload at the end replaces it
            ' with the new sum.
            ProveritMinPoplatek = NastaveniMinimalniPoplatek - ProveritMinPoplatek
            KopiePoplatek = Math.Round(KopiePoplatek + ProveritMinPoplatek)
            Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek
            KopieVraceno = KopiePoplatek + KopieZastavenoZa
            Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno
            Zastavarna2BindingSource.EndEdit()
            ' Saving and reloading the sum keeps PohybNaPokladne and ProveritMinPoplatek in line
            ' with the raised fee for the cash posting that follows.
            UlozitSmlouvuZastavarny()
            NahrejSoucet()
            NacteniPromenneSouctu2()
        End If

    End Sub
#End Region
End Class
