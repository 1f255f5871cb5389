' Copies the current record of the copy data source into form-level Kopie* fields, then writes
' those values into the current row of Zastavarna2BindingSource, either as a full new record or as
' an extension of an existing one. NacistPromenneKopie must run before ZapisPromenneKopie, because
' the writer reads only the Kopie* fields and never the source row. Both writers recompute the fee
' and the total returned from KopieZastavenoZa, PordlouzitProcent and PordlouzitDnu, and end with
' EndEdit. PokladnaZauctovani2 then runs three other routines in a fixed order.
Option Explicit On

Imports System
Imports System.Data.SqlClient
Imports System.Data.Sql

Imports Ionic.Zip

Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every Kopie* field from ZastavarnaKopieBindingSource.Current, so that no field keeps a
    ''' value from an earlier record. Text columns that are DBNull or empty become "". Numeric
    ''' columns that are DBNull or not positive become 0, except the group code.
    ''' </summary>
    Public Sub NacistPromenneKopie()
        ' The DBNull test must come before the comparison with "", because comparing DBNull to a
        ' string would throw under late binding.
        If ZastavarnaKopieBindingSource.Current("PredmetZastavarna") Is DBNull.Value Then
            KopiePredmet = ""
        Else
            If ZastavarnaKopieBindingSource.Current("PredmetZastavarna") = "" Then
                KopiePredmet = ""
            Else
                KopiePredmet = ZastavarnaKopieBindingSource.Current("PredmetZastavarna")
            End If
        End If

        If ZastavarnaKopieBindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
            KopieSeriove = ""
        Else
            If ZastavarnaKopieBindingSource.Current("SerioveCisloZastavarna") = "" Then
                KopieSeriove = ""
            Else
                KopieSeriove = ZastavarnaKopieBindingSource.Current("SerioveCisloZastavarna")
            End If
        End If

        If ZastavarnaKopieBindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            KopiePrislusenstvi = ""
        Else
            If ZastavarnaKopieBindingSource.Current("PrislusenstviZastavarna") = "" Then
                KopiePrislusenstvi = ""
            Else
                KopiePrislusenstvi = ZastavarnaKopieBindingSource.Current("PrislusenstviZastavarna")
            End If
        End If

        If ZastavarnaKopieBindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            KopiePoznamka = ""
        Else
            If ZastavarnaKopieBindingSource.Current("PoznamkaZastavarna") = "" Then
                KopiePoznamka = ""
            Else
                KopiePoznamka = ZastavarnaKopieBindingSource.Current("PoznamkaZastavarna")
            End If
        End If

        If ZastavarnaKopieBindingSource.Current("RyzostZastavarna") Is DBNull.Value Then
            KopieRyzost = ""
        Else
            If ZastavarnaKopieBindingSource.Current("RyzostZastavarna") = "" Then
                KopieRyzost = ""
            Else
                KopieRyzost = ZastavarnaKopieBindingSource.Current("RyzostZastavarna")
            End If
        End If

        If ZastavarnaKopieBindingSource.Current("OstatniZastavarna") Is DBNull.Value Then
            KopieOstatni = ""
        Else
            If ZastavarnaKopieBindingSource.Current("OstatniZastavarna") = "" Then
                KopieOstatni = ""
            Else
                KopieOstatni = ZastavarnaKopieBindingSource.Current("OstatniZastavarna")
            End If
        End If

        If ZastavarnaKopieBindingSource.Current("VIPZastavarna") Is DBNull.Value Then
            KopieVIP = ""
        Else
            If ZastavarnaKopieBindingSource.Current("VIPZastavarna") = "" Then
                KopieVIP = ""
            Else
                KopieVIP = ZastavarnaKopieBindingSource.Current("VIPZastavarna")
            End If
        End If


        ' Negative or zero amounts are turned into 0, so a stored value of -5 grams is copied as
        ' 0.
        If ZastavarnaKopieBindingSource.Current("GramuZastavarna") Is DBNull.Value Then
            KopieGramu = 0
        Else
            If ZastavarnaKopieBindingSource.Current("GramuZastavarna") <= 0 Then
                KopieGramu = 0
            Else
                KopieGramu = ZastavarnaKopieBindingSource.Current("GramuZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
            KopieKcZaG = 0
        Else
            If ZastavarnaKopieBindingSource.Current("KcZaGramZastavarna") <= 0 Then
                KopieKcZaG = 0
            Else
                KopieKcZaG = ZastavarnaKopieBindingSource.Current("KcZaGramZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("ZastavenoZaZastavarna") Is DBNull.Value Then
            KopieZastavenoZa = 0
        Else
            If ZastavarnaKopieBindingSource.Current("ZastavenoZaZastavarna") <= 0 Then
                KopieZastavenoZa = 0
            Else
                KopieZastavenoZa = ZastavarnaKopieBindingSource.Current("ZastavenoZaZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("PoplatekZastavarna") Is DBNull.Value Then
            KopiePoplatek = 0
        Else
            If ZastavarnaKopieBindingSource.Current("PoplatekZastavarna") <= 0 Then
                KopiePoplatek = 0
            Else
                KopiePoplatek = ZastavarnaKopieBindingSource.Current("PoplatekZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("VracenoZastavarna") Is DBNull.Value Then
            KopieVraceno = 0
        Else
            If ZastavarnaKopieBindingSource.Current("VracenoZastavarna") <= 0 Then
                KopieVraceno = 0
            Else
                KopieVraceno = ZastavarnaKopieBindingSource.Current("VracenoZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("ProdejZastavarna") Is DBNull.Value Then
            KopieProdej = 0
        Else
            If ZastavarnaKopieBindingSource.Current("ProdejZastavarna") <= 0 Then
                KopieProdej = 0
            Else
                KopieProdej = ZastavarnaKopieBindingSource.Current("ProdejZastavarna")
            End If
        End If
        ' A missing or non-positive group code becomes 9, not 0 as the other numbers do.
        If ZastavarnaKopieBindingSource.Current("KodSkupinyZastavarna") Is DBNull.Value Then
            KopieKodSkupiny = 9
        Else
            If ZastavarnaKopieBindingSource.Current("KodSkupinyZastavarna") <= 0 Then
                KopieKodSkupiny = 9
            Else
                KopieKodSkupiny = ZastavarnaKopieBindingSource.Current("KodSkupinyZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("KodAdresareZastavarna") Is DBNull.Value Then
            KopieKodAdresare = 0
        Else
            If ZastavarnaKopieBindingSource.Current("KodAdresareZastavarna") <= 0 Then
                KopieKodAdresare = 0
            Else
                KopieKodAdresare = ZastavarnaKopieBindingSource.Current("KodAdresareZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("DnuZastavarna") Is DBNull.Value Then
            KopieDnu = 0
        Else
            If ZastavarnaKopieBindingSource.Current("DnuZastavarna") <= 0 Then
                KopieDnu = 0
            Else
                KopieDnu = ZastavarnaKopieBindingSource.Current("DnuZastavarna")
            End If
        End If
        If ZastavarnaKopieBindingSource.Current("PocetKovuZastavarna") Is DBNull.Value Then
            KopiePocetKovu = 0
        Else
            If ZastavarnaKopieBindingSource.Current("PocetKovuZastavarna") <= 0 Then
                KopiePocetKovu = 0
            Else
                KopiePocetKovu = ZastavarnaKopieBindingSource.Current("PocetKovuZastavarna")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Writes a complete record into the current Zastavarna2 row from the Kopie* fields that
    ''' NacistPromenneKopie filled. The contract number, state, dates, days and extension come from
    ''' other form fields rather than from the copied row.
    ''' </summary>
    Public Sub ZapisPromenneKopie()
        ' The counter goes up before it is written, so each call takes a new ID. If IDZastavarny
        ' is 41, this row gets 42, and the counter stays at 42 for the next call.
        IDZastavarny += 1
        Zastavarna2BindingSource.Current("SmlouvaZastavarna") = SmlouvaCisloZasDetail
        Zastavarna2BindingSource.Current("ID-Zastavarna") = IDZastavarny
        ' When the setting is DBNull, only a message is shown and the method goes on. Uctuje then
        ' keeps whatever value it already had and is written to the row unchanged.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        Zastavarna2BindingSource.Current("UctovalZastavrna") = Uctuje

        Zastavarna2BindingSource.Current("StavZastavarna") = StavSmlouvyZastavarny

        ' The pledge date includes the current time. The payout date below starts from Today at
        ' midnight, so PordlouzitDnu = 30 gives midnight thirty days from now.
        Zastavarna2BindingSource.Current("DatumZastavyZastavarna") = Now
        Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") = Today.AddDays(PordlouzitDnu)


        Zastavarna2BindingSource.Current("PredmetZastavarna") = KopiePredmet
        Zastavarna2BindingSource.Current("SerioveCisloZastavarna") = KopieSeriove
        Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = KopiePrislusenstvi
        Zastavarna2BindingSource.Current("PoznamkaZastavarna") = KopiePoznamka
        Zastavarna2BindingSource.Current("RyzostZastavarna") = KopieRyzost
        Zastavarna2BindingSource.Current("OstatniZastavarna") = KopieOstatni

        Zastavarna2BindingSource.Current("VIPZastavarna") = KopieVIP


        Zastavarna2BindingSource.Current("GramuZastavarna") = KopieGramu
        Zastavarna2BindingSource.Current("KcZaGramZastavarna") = KopieKcZaG
        Zastavarna2BindingSource.Current("ZastavenoZaZastavarna") = KopieZastavenoZa

        ' The fee loaded from the copied row is replaced here by a new calculation. For example,
        ' 2000 at 15 percent gives 300. Math.Round rounds halves to even by default, so 250 at 5
        ' percent gives 12.5, which becomes 12.
        KopiePoplatek = Math.Round(KopieZastavenoZa * (PordlouzitProcent / 100))
        Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek

        ' The amount to return is the principal plus the fee just computed, so 2000 + 300 = 2300.
        ' The Vraceno value loaded earlier is not used.
        KopieVraceno = KopiePoplatek + KopieZastavenoZa
        Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno

        Zastavarna2BindingSource.Current("ProdejZastavarna") = KopieProdej

        Zastavarna2BindingSource.Current("KodSkupinyZastavarna") = KopieKodSkupiny
        Zastavarna2BindingSource.Current("KodAdresareZastavarna") = KopieKodAdresare

        ' The day count written here is PordlouzitDnu, not the KopieDnu value read from the copied
        ' row, so it matches the payout date set above.
        Zastavarna2BindingSource.Current("DnuZastavarna") = PordlouzitDnu
        Zastavarna2BindingSource.Current("PocetKovuZastavarna") = KopiePocetKovu

        Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") = KopieProdlouzeni3

        ' EndEdit commits the pending edits of the current item into the bound list. Without it,
        ' the values stay as an open edit on the row.
        Zastavarna2BindingSource.EndEdit()

    End Sub

    ''' <summary>
    ''' Updates the existing current Zastavarna2 row for an extension. It rewrites only the state,
    ''' payout date, fee, total, days and extension fields, and stamps DatumProdlouzeni.
    ''' KopieZastavenoZa must already hold the principal, because the fee is computed from it.
    ''' </summary>
    Public Sub ZapisPromenneKopie2()
        ' Uctuje is refreshed here but, unlike in ZapisPromenneKopie, it is not written to any
        ' column of the row.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        Zastavarna2BindingSource.Current("StavZastavarna") = StavSmlouvyZastavarny
        Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") = Today.AddDays(PordlouzitDnu)

        ' This uses the same formula as the full write: 1000 at 10 percent gives a fee of 100 and
        ' a total of 1100.
        KopiePoplatek = Math.Round(KopieZastavenoZa * (PordlouzitProcent / 100))
        Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek

        KopieVraceno = KopiePoplatek + KopieZastavenoZa
        Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno

        Zastavarna2BindingSource.Current("DnuZastavarna") = PordlouzitDnu
        Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") = KopieProdlouzeni3
        Zastavarna2BindingSource.Current("DatumProdlouzeni") = Now
        Zastavarna2BindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' Runs three routines one after another in a fixed order. Each call finishes before the next
    ''' one starts.
    ''' </summary>
    Public Sub PokladnaZauctovani2()
        NacisNastaveniPokladny()
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveni()
    End Sub

End Class
