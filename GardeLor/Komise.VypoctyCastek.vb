' Computes the purchase, fee, payout and per-gram amounts shown on the form and copies summary and
' settings values to and from their binding sources. The numeric text boxes are read into shared
' calculation fields, with non-numeric text read as 0. The field values are then computed and
' written back to the text boxes. VypocetCastek starts from the purchase amount and adds a
' percentage fee. VypocetCastekZl starts from grams and price per gram and takes the fee as the
' difference from a configured sale price. Each path's read, compute and write steps must run in
' that order because they share the same fields.
Partial Public Class Komise
    Inherits System.Windows.Forms.Form


Public Sub NacteniPromenneSouctuVD()
    ' A null or non-positive ProdejKomise3 gives 0. Otherwise the currency-formatted value is
    ' stored.
    If KomiseSoucetBindingSource.Current("ProdejKomise3") Is DBNull.Value Then
        PohybNaPokladne = 0
    ElseIf KomiseSoucetBindingSource.Current("ProdejKomise3") <= 0 Then
        PohybNaPokladne = 0
    Else
        PohybNaPokladne = FormatCurrency(KomiseSoucetBindingSource.Current("ProdejKomise3"))
    End If

    If Komise2BindingSource.Current("SmlouvaKomise") Is DBNull.Value Then
        CisloSmlouvyPokladna = ""
    ElseIf Komise2BindingSource.Current("SmlouvaKomise") = "" Then
        CisloSmlouvyPokladna = ""
    Else
        CisloSmlouvyPokladna = Komise2BindingSource.Current("SmlouvaKomise")
    End If
    PoznamkaPokladna = "Reklamace - vrácení částky reklamujícímu."
End Sub

Public Sub ZapsatPromenneNastaveniVD()
    ' EndEdit commits both values to the current settings row. Without it, a later save could miss
    ' the pending edit.
    NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
    NastaveniBindingSource.Current("OVydajovyNastaveni") = CisloPDPokladna
    NastaveniBindingSource.EndEdit()
End Sub

Public Sub UlozitVseVD()

    UlozitNastaveni()
    UlozitPokladnu()

End Sub

''' <summary>
''' Text that IsNumeric rejects becomes 0, so the calculations never see blank or invalid input.
''' </summary>
Public Sub NacteniVstupnichHodnot()
    If IsNumeric(txVykup.Text) = True Then
        NakupKomiseVypocet = txVykup.Text
    Else
        NakupKomiseVypocet = 0
    End If

    If IsNumeric(txDoporucenyProdej.Text) = True Then
        DoporucenyKomiseVypocet = txDoporucenyProdej.Text
    Else
        DoporucenyKomiseVypocet = 0
    End If

    If IsNumeric(txVratit.Text) = True Then
        ProdejKomiseVypocet = txVratit.Text
    Else
        ProdejKomiseVypocet = 0
    End If
End Sub

Public Sub NacteniVstupnichHodnotZ()
    If IsNumeric(txGramu.Text) = True Then
        GramuKomiseVypocet = txGramu.Text
    Else
        GramuKomiseVypocet = 0
    End If

    If IsNumeric(txKcZaGram.Text) = True Then
        KcZaGramKomiseVypocet = txKcZaGram.Text
    Else
        KcZaGramKomiseVypocet = 0
    End If
End Sub

Public Sub NacteniVstupnichHodnotS()
    If IsNumeric(txGramu.Text) = True Then
        GramuKomiseVypocet = txGramu.Text
    Else
        GramuKomiseVypocet = 0
    End If

    If IsNumeric(txKcZaGram.Text) = True Then
        KcZaGramKomiseVypocet = txKcZaGram.Text
    Else
        KcZaGramKomiseVypocet = 0
    End If
End Sub

''' <summary>
''' Every branch reads the general inputs before computing and writing. The two gold groups share
''' one path and the two silver groups share another. Mobile phones and all other groups use the
''' plain percentage path.
''' </summary>
Public Sub VypocetCastek()
    If txSkupina.Text = "Zlato" Then
        NacteniVstupnichHodnot()
        NacteniVstupnichHodnotZ()
        VypocetCastekZlato()
        ZapisCastek()
    ElseIf txSkupina.Text = "Zlato zlomky" Then
        NacteniVstupnichHodnot()
        NacteniVstupnichHodnotZ()
        VypocetCastekZlato()
        ZapisCastek()
    ElseIf txSkupina.Text = "Stříbro" Then
        NacteniVstupnichHodnot()
        NacteniVstupnichHodnotS()
        VypocetCastekStribro()
        ZapisCastek()
    ElseIf txSkupina.Text = "Stříbro zlomky" Then
        NacteniVstupnichHodnot()
        NacteniVstupnichHodnotS()
        VypocetCastekStribro()
        ZapisCastek()
    ElseIf txSkupina.Text = "Mobilní telefony" Then
        NacteniVstupnichHodnot()
        VypocetCastekOstatni()
        ZapisCastek()
    Else
        NacteniVstupnichHodnot()
        VypocetCastekOstatni()
        ZapisCastek()
    End If
End Sub

Public Sub VypocetCastekOstatni()

    ' Math.Round rounds halves to even by default. With a purchase of 1000 and ProvizeKomise 15,
    ' the fee is 150 and the payout is 1150.
    RabatKomiseVypocet = Math.Round(NakupKomiseVypocet * (ProvizeKomise / 100))
    ProdejKomiseVypocet = Math.Round(NakupKomiseVypocet + RabatKomiseVypocet)
    DoporucenyKomiseVypocet = 0
    PocetKsKovuKomiseVypocet = 0
    KcZaGramKomiseVypocet = 0
    GramuKomiseVypocet = 0
End Sub

Public Sub VypocetCastekZlato()
    VypocetPoplatku()

    ' A gram count of 0 yields a per-gram price of 0, which avoids division by zero.
    If GramuKomiseVypocet = 0 Then
        KcZaGramKomiseVypocet = 0
    Else
        KcZaGramKomiseVypocet = Math.Round(NakupKomiseVypocet / GramuKomiseVypocet)
    End If

    ' If the per-gram price is over the cap, the purchase is rebuilt from the capped price. For
    ' example, 10 g bought for 15000 with a cap of 1200 gives 1200 per gram and a purchase of
    ' 12000. With a 15% fee, the fee is 1800 and the payout is 13800.
    If NastaveniMaxZaZlato >= KcZaGramKomiseVypocet Then
    Else
        MessageBox.Show("Cena za gram nesmí přesáhnout " & NastaveniMaxZaZlato, "Upozornění")
        KcZaGramKomiseVypocet = NastaveniMaxZaZlato
        NakupKomiseVypocet = KcZaGramKomiseVypocet * GramuKomiseVypocet
        VypocetPoplatku()
        ZapisCastekZZl()
    End If
End Sub

Public Sub VypocetPoplatku()
    RabatKomiseVypocet = Math.Round(NakupKomiseVypocet * (ProvizeKomise / 100))
    ProdejKomiseVypocet = Math.Round(NakupKomiseVypocet + RabatKomiseVypocet)
    ' The recommended price uses the gold sale setting for every group that calls this method. It
    ' is shown only when ProdejKomise is not "ano".
    DoporucenyProdejVypocet = Math.Round(GramuKomiseVypocet * NastaveniZlatoProdej)
    If ProdejKomise = "ano" Then
    Else
        txDoporucenyProdej.Text = DoporucenyProdejVypocet
    End If

End Sub

''' <summary>
''' Unlike gold, silver has no per-gram cap check.
''' </summary>
Public Sub VypocetCastekStribro()
    VypocetPoplatku()

    If GramuKomiseVypocet = 0 Then
        KcZaGramKomiseVypocet = 0
    Else
        KcZaGramKomiseVypocet = Math.Round(NakupKomiseVypocet / GramuKomiseVypocet)
    End If

End Sub

Public Sub ZapisCastek()
    txPoplatek.Text = RabatKomiseVypocet
    txVratit.Text = ProdejKomiseVypocet
    txKcZaGram.Text = KcZaGramKomiseVypocet
    If ProdejKomise = "ano" Then
    Else
        ' This runs after VypocetPoplatku, so the box ends up showing the payout rather than the
        ' grams-based recommendation.
        txDoporucenyProdej.Text = ProdejKomiseVypocet
    End If
End Sub

Public Sub VypocetZastavy()
    VypocetCastek()
End Sub

''' <summary>
''' This path treats grams and price per gram as the inputs and derives the purchase from them.
''' Groups other than gold and silver change nothing.
''' </summary>
Public Sub VypocetCastekZl()
    If txSkupina.Text = "Zlato" Then
        NacteniVstupnichHodnotZZl()
        VypocetCastekZlatoZl()
        ZapisCastekZZl()
    ElseIf txSkupina.Text = "Zlato zlomky" Then
        NacteniVstupnichHodnotZZl()
        VypocetCastekZlatoZl()
        ZapisCastekZZl()
    ElseIf txSkupina.Text = "Stříbro" Then
        NacteniVstupnichHodnotSZl()
        VypocetCastekStribroZl()
        ZapisCastekSZl()
    ElseIf txSkupina.Text = "Stříbro zlomky" Then
        NacteniVstupnichHodnotSZl()
        VypocetCastekStribroZl()
        ZapisCastekSZl()
    Else

    End If
End Sub


Public Sub NacteniVstupnichHodnotZZl()
    If IsNumeric(txGramu.Text) = True Then
        GramuKomiseVypocet = txGramu.Text
    Else
        GramuKomiseVypocet = 0
    End If

    If IsNumeric(txKcZaGram.Text) = True Then
        KcZaGramKomiseVypocet = txKcZaGram.Text
    Else
        KcZaGramKomiseVypocet = 0
    End If
End Sub

Public Sub NacteniVstupnichHodnotSZl()
    If IsNumeric(txGramu.Text) = True Then
        GramuKomiseVypocet = txGramu.Text
    Else
        GramuKomiseVypocet = 0
    End If

    If IsNumeric(txKcZaGram.Text) = True Then
        KcZaGramKomiseVypocet = txKcZaGram.Text
    Else
        KcZaGramKomiseVypocet = 0
    End If
End Sub

Public Sub VypocetCastekZlatoZl()
    ' On overflow, the capped price is also written back to txKcZaGram so the form matches the
    ' calculation.
    If NastaveniMaxZaZlato >= KcZaGramKomiseVypocet Then
        VypocetMaxZaGram()
    Else
        MessageBox.Show("Cena za gram nesmí přesáhnout " & NastaveniMaxZaZlato, "Upozornění")
        KcZaGramKomiseVypocet = NastaveniMaxZaZlato
        VypocetMaxZaGram()
        txKcZaGram.Text = KcZaGramKomiseVypocet
    End If
End Sub

Public Sub VypocetMaxZaGram()
    ' Here the fee is a margin, not a percentage. For example, 10 g at 1000 per gram with
    ' NastaveniZlatoProdej 1300 gives a purchase of 10000, a payout of 13000 and a fee of 3000.
    NakupKomiseVypocet = Math.Round(KcZaGramKomiseVypocet * GramuKomiseVypocet)
    ProdejKomiseVypocet = Math.Round(NastaveniZlatoProdej * GramuKomiseVypocet)
    RabatKomiseVypocet = Math.Round(ProdejKomiseVypocet - NakupKomiseVypocet)
    DoporucenyProdejVypocet = Math.Round(GramuKomiseVypocet * NastaveniZlatoProdej)
    txDoporucenyProdej.Text = DoporucenyProdejVypocet
End Sub

Public Sub VypocetCastekStribroZl()
    NakupKomiseVypocet = Math.Round(KcZaGramKomiseVypocet * GramuKomiseVypocet)
    ' Silver uses NastaveniStribroVaP as the per-gram sale price.
    ProdejKomiseVypocet = Math.Round(NastaveniStribroVaP * GramuKomiseVypocet)
    RabatKomiseVypocet = Math.Round(ProdejKomiseVypocet - NakupKomiseVypocet)
    DoporucenyProdejVypocet = Math.Round(GramuKomiseVypocet * NastaveniStribroVaP)
    txDoporucenyProdej.Text = DoporucenyProdejVypocet
End Sub

Public Sub ZapisCastekZl()
    txPoplatek.Text = RabatKomiseVypocet
    txVratit.Text = ProdejKomiseVypocet
    txDoporucenyProdej.Text = ProdejKomiseVypocet
End Sub

Public Sub ZapisCastekZZl()
    ' The purchase is written back because these paths compute it rather than read it.
    txVykup.Text = NakupKomiseVypocet
    txPoplatek.Text = RabatKomiseVypocet
    txVratit.Text = ProdejKomiseVypocet
    txDoporucenyProdej.Text = ProdejKomiseVypocet
End Sub

Public Sub ZapisCastekSZl()
    txVykup.Text = NakupKomiseVypocet
    txPoplatek.Text = RabatKomiseVypocet
    txVratit.Text = ProdejKomiseVypocet
    txDoporucenyProdej.Text = ProdejKomiseVypocet
End Sub

Public Sub VypocetZastavyZl()
    VypocetCastekZl()
End Sub

End Class
