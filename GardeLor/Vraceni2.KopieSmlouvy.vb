' Copies a pawn-contract record from one bound row into another. NacistPromenneKopie reads the
' current row of ZastavarnaKopieBindingSource into the form-level Kopie* variables and replaces
' null or empty values with defaults. ZapisPromenneKopie writes those variables into the current
' row of Zastavarna2BindingSource. It also adds a fresh ID, the contract number, the operator,
' dates taken from the extension text boxes and a recalculated fee. ZapisPromenneKopie2 changes
' only the status, due date, fee, returned total, days, extension marker and extension date on
' that row. Both writers depend on a prior read, since they compute the fee from KopieZastavenoZa,
' and both finish with EndEdit.
Imports System.Data.SqlClient
Imports JADU.Tools
Imports System.Data.SqlServerCe

Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every column is tested for DBNull first, so the comparison branch only ever sees a real
    ''' value. Text columns that are null or empty become "". Numeric columns that are null or not
    ''' positive become 0, except the group code.
    ''' </summary>
    Sub NacistPromenneKopie()

        If ZastavarnaKopieBindingSource.Current("PredmetZastavarna") Is DBNull.Value Then
            KopiePredmet = ""
        ElseIf ZastavarnaKopieBindingSource.Current("PredmetZastavarna") = "" Then
            KopiePredmet = ""
        Else : KopiePredmet = ZastavarnaKopieBindingSource.Current("PredmetZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then
            KopieSeriove = ""
        ElseIf ZastavarnaKopieBindingSource.Current("SerioveCisloZastavarna") = "" Then
            KopieSeriove = ""
        Else : KopieSeriove = ZastavarnaKopieBindingSource.Current("SerioveCisloZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            KopiePrislusenstvi = ""
        ElseIf ZastavarnaKopieBindingSource.Current("PrislusenstviZastavarna") = "" Then
            KopiePrislusenstvi = ""
        Else : KopiePrislusenstvi = ZastavarnaKopieBindingSource.Current("PrislusenstviZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            KopiePoznamka = ""
        ElseIf ZastavarnaKopieBindingSource.Current("PoznamkaZastavarna") = "" Then
            KopiePoznamka = ""
        Else : KopiePoznamka = ZastavarnaKopieBindingSource.Current("PoznamkaZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("RyzostZastavarna") Is DBNull.Value Then
            KopieRyzost = ""
        ElseIf ZastavarnaKopieBindingSource.Current("RyzostZastavarna") = "" Then
            KopieRyzost = ""
        Else : KopieRyzost = ZastavarnaKopieBindingSource.Current("RyzostZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("OstatniZastavarna") Is DBNull.Value Then
            KopieOstatni = ""
        ElseIf ZastavarnaKopieBindingSource.Current("OstatniZastavarna") = "" Then
            KopieOstatni = ""
        Else : KopieOstatni = ZastavarnaKopieBindingSource.Current("OstatniZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("VIPZastavarna") Is DBNull.Value Then
            KopieVIP = ""
        ElseIf ZastavarnaKopieBindingSource.Current("VIPZastavarna") = "" Then
            KopieVIP = ""
        Else : KopieVIP = ZastavarnaKopieBindingSource.Current("VIPZastavarna")
        End If

        ' Negative values are clamped as well as zero. For example, a GramuZastavarna value of -2
        ' is stored as 0.
        If ZastavarnaKopieBindingSource.Current("GramuZastavarna") Is DBNull.Value Then
            KopieGramu = 0
        ElseIf ZastavarnaKopieBindingSource.Current("GramuZastavarna") <= 0 Then
            KopieGramu = 0
        Else : KopieGramu = ZastavarnaKopieBindingSource.Current("GramuZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
            KopieKcZaG = 0
        ElseIf ZastavarnaKopieBindingSource.Current("KcZaGramZastavarna") <= 0 Then
            KopieKcZaG = 0
        Else : KopieKcZaG = ZastavarnaKopieBindingSource.Current("KcZaGramZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("ZastavenoZaZastavarna") Is DBNull.Value Then
            KopieZastavenoZa = 0
        ElseIf ZastavarnaKopieBindingSource.Current("ZastavenoZaZastavarna") <= 0 Then
            KopieZastavenoZa = 0
        Else : KopieZastavenoZa = ZastavarnaKopieBindingSource.Current("ZastavenoZaZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("PoplatekZastavarna") Is DBNull.Value Then
            KopiePoplatek = 0
        ElseIf ZastavarnaKopieBindingSource.Current("PoplatekZastavarna") <= 0 Then
            KopiePoplatek = 0
        Else : KopiePoplatek = ZastavarnaKopieBindingSource.Current("PoplatekZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("VracenoZastavarna") Is DBNull.Value Then
            KopieVraceno = 0
        ElseIf ZastavarnaKopieBindingSource.Current("VracenoZastavarna") <= 0 Then
            KopieVraceno = 0
        Else : KopieVraceno = ZastavarnaKopieBindingSource.Current("VracenoZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("ProdejZastavarna") Is DBNull.Value Then
            KopieProdej = 0
        ElseIf ZastavarnaKopieBindingSource.Current("ProdejZastavarna") <= 0 Then
            KopieProdej = 0
        Else : KopieProdej = ZastavarnaKopieBindingSource.Current("ProdejZastavarna")
        End If

        ' The group code falls back to 9 instead of 0. A null, 0 or -1 value therefore yields
        ' KopieKodSkupiny = 9, while 3 stays 3.
        If ZastavarnaKopieBindingSource.Current("KodSkupinyZastavarna") Is DBNull.Value Then
            KopieKodSkupiny = 9
        ElseIf ZastavarnaKopieBindingSource.Current("KodSkupinyZastavarna") <= 0 Then
            KopieKodSkupiny = 9
        Else : KopieKodSkupiny = ZastavarnaKopieBindingSource.Current("KodSkupinyZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("KodAdresareZastavarna") Is DBNull.Value Then
            KopieKodAdresare = 0
        ElseIf ZastavarnaKopieBindingSource.Current("KodAdresareZastavarna") <= 0 Then
            KopieKodAdresare = 0
        Else : KopieKodAdresare = ZastavarnaKopieBindingSource.Current("KodAdresareZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("DnuZastavarna") Is DBNull.Value Then
            KopieDnu = 0
        ElseIf ZastavarnaKopieBindingSource.Current("DnuZastavarna") <= 0 Then
            KopieDnu = 0
        Else : KopieDnu = ZastavarnaKopieBindingSource.Current("DnuZastavarna")
        End If

        If ZastavarnaKopieBindingSource.Current("PocetKovuZastavarna") Is DBNull.Value Then
            KopiePocetKovu = 0
        ElseIf ZastavarnaKopieBindingSource.Current("PocetKovuZastavarna") <= 0 Then
            KopiePocetKovu = 0
        Else : KopiePocetKovu = ZastavarnaKopieBindingSource.Current("PocetKovuZastavarna")
        End If
    End Sub

    ''' <summary>
    ''' Call this only after NacistPromenneKopie, because it writes the Kopie* values gathered
    ''' there. The shared IDZastavarny counter is incremented before it is stored, so each call
    ''' assigns the next value, for example 41 becomes 42.
    ''' </summary>
    Sub ZapisPromenneKopie()
        IDZastavarny += 1
        Zastavarna2BindingSource.Current("SmlouvaZastavarna") = SmlouvaCisloZasDetail
        Zastavarna2BindingSource.Current("ID-Zastavarna") = IDZastavarny

        ' If the setting is missing, the message is shown but execution continues. Uctuje then
        ' keeps whatever value it already held, and that value is still written below.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        Zastavarna2BindingSource.Current("UctovalZastavrna") = Uctuje

        Zastavarna2BindingSource.Current("StavZastavarna") = StavSmlouvyZastavarny

        ' Converting the text box string to Date follows VB string-to-date rules for the current
        ' culture. Text that cannot be parsed raises an exception here, before any date field is
        ' set.
        Dim Od As Date = tVystaveniProdlouzeni.Text

        Zastavarna2BindingSource.Current("DatumZastavyZastavarna") = Od

        ' The due date of the copy comes from the extension form rather than from the source row.
        Dim Do1 As Date = tSplatnostProdlouzeni.Text
        Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") = Do1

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
        ' The fee is recomputed from the pledged amount and the extension percentage; the copied
        ' KopiePoplatek is discarded. Math.Round defaults to banker's rounding. For example, 5000
        ' at 10 gives 500, while 125 at 2 gives 2.5, which rounds to 2.
        KopiePoplatek = Math.Round((KopieZastavenoZa * (PordlouzitProcent / 100)))
        Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek

        ' The returned total is pledged amount plus fee. Continuing the example above, 5000 + 500
        ' = 5500.
        KopieVraceno = KopiePoplatek + KopieZastavenoZa
        Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno

        Zastavarna2BindingSource.Current("ProdejZastavarna") = KopieProdej
        Zastavarna2BindingSource.Current("KodSkupinyZastavarna") = KopieKodSkupiny
        Zastavarna2BindingSource.Current("KodAdresareZastavarna") = KopieKodAdresare
        ' The day count written is the extension's PordlouzitDnu, not the KopieDnu value read from
        ' the source row.
        Zastavarna2BindingSource.Current("DnuZastavarna") = PordlouzitDnu
        Zastavarna2BindingSource.Current("PocetKovuZastavarna") = KopiePocetKovu

        ' Marks the row with the extension flag held in KopieProdlouzeni3.
        Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") = KopieProdlouzeni3


        ' EndEdit commits the pending field changes on the current item to the underlying data
        ' source. Without it, the assignments stay as an open edit.
        Zastavarna2BindingSource.EndEdit()

    End Sub

    ''' <summary>
    ''' Updates the current row in place. It leaves the ID, contract number, item description and
    ''' pledged amount untouched. The fee still uses KopieZastavenoZa, so NacistPromenneKopie must
    ''' have run for the matching record first.
    ''' </summary>
    Sub ZapisPromenneKopie2()

        ' As in ZapisPromenneKopie, a missing setting only shows the message. Here Uctuje is read
        ' but not written to the row.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If

        Zastavarna2BindingSource.Current("StavZastavarna") = StavSmlouvyZastavarny

        Dim Do1 As Date = tSplatnostProdlouzeni.Text
        Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") = Do1

        ' Same fee rule as in ZapisPromenneKopie. For example, 2000 at 5 gives 100, and the
        ' returned total becomes 2100.
        KopiePoplatek = Math.Round((KopieZastavenoZa * (PordlouzitProcent / 100)))
        Zastavarna2BindingSource.Current("PoplatekZastavarna") = KopiePoplatek

        KopieVraceno = KopiePoplatek + KopieZastavenoZa
        Zastavarna2BindingSource.Current("VracenoZastavarna") = KopieVraceno

        Zastavarna2BindingSource.Current("DnuZastavarna") = PordlouzitDnu
        Zastavarna2BindingSource.Current("ProdlouzeniZastavarna") = KopieProdlouzeni3

        ' The extension date is assigned the raw text, not a Date variable as the other dates are.
        Zastavarna2BindingSource.Current("DatumProdlouzeni") = tVystaveniProdlouzeni.Text

        ' Commits the updated fields to the underlying row, just as ZapisPromenneKopie does.
        Zastavarna2BindingSource.EndEdit()

    End Sub


End Class
