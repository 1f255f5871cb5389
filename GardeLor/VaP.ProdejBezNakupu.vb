' Sells items from the VaP2 grid without a prior purchase. The click handler asks for confirmation
' and then validates every grid row with OveritZastavarnu2, adding OveritZlato for gold and silver
' groups. It stops at the first row that fails. It then finishes the contract with
' DokonciSmlouvuN, and if vPoradku is still "ano" it saves, posts the cash entry and closes the
' form. vPoradku is the shared flag that carries each validation result.
Option Strict Off

Imports System.Data.SqlServerCe

Partial Public Class VaP
    Inherits System.Windows.Forms.Form

    Private Sub tlProdetBezNakupu_Click(sender As Object, e As EventArgs) Handles tlProdetBezNakupu.Click
        eet_class.KontrolaNeodeslanych()

        ' Resets the flag before the dialog, whatever the answer.
        PridaniPolozky = "ne"
        Dim Zprava As String = "Přejete si prodat položku bez předešlého nákupu?"
        Dim Zaznam As String = "Upozornění"
        Dim ZpravaSoubor As DialogResult = MessageBox.Show(Zprava, Zaznam, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        NahrejNastaveni()
        If ZpravaSoubor = DialogResult.Yes Then

            VaP2DataGridView.Enabled = True
            PridaniPolozky = "ne"
            PotvrditZapis()
            VaP2BindingSource.MoveFirst()
            ' An empty grid leaves the handler without saving or posting anything.
            If VaP2BindingSource.Count > 0 Then
                VaP2BindingSource.EndEdit()
                ' Walks every row once from the first, advancing only after a row passes, so the
                ' first failing row stays current for the user to fix.
                For p = 1 To VaP2BindingSource.Count
                    SkupinaProZapis = txSkupina.Text

                    ' Only these four groups need OveritZlato first, and the general check runs
                    ' only when it passed.
                    If SkupinaProZapis = "Zlato" Or SkupinaProZapis = "Zlato zlomky" Or SkupinaProZapis = "Stříbro" Or SkupinaProZapis = "Stříbro zlomky" Then

                        OveritZlato()
                        If vPoradku = "ano" Then OveritZastavarnu2()
                    Else

                        OveritZastavarnu2()
                    End If
                    If vPoradku = "ano" Then
                        VaP2BindingSource.MoveNext()
                    Else
                        Exit Sub
                    End If
                Next p
            Else
                Exit Sub
            End If
            ' Runs even if the final row set vPoradku, so the check below uses the flag as left by
            ' the validation and the calls in between.
            DokonciSmlouvuN()
            If vPoradku = "ano" Then
                UlozitSmlouvuVaP()
                NahrejSoucet()
                NahrejInfoFy()
                PokladnaZauctovaniPD()
                Close()
            End If
        End If
        If ZpravaSoubor = DialogResult.No Then

        End If
    End Sub
    ''' <summary>
    ''' Saves the contract, sets the form filters, loads the totals and posts them to the cash
    ''' register before the full save, so the posting sees current sums.
    ''' </summary>
    Public Sub DokonciSmlouvuN()

        UlozitSmlouvuVaP()

        DokladVaPForm = "%"
        SmlouvaVaPForm = txSmlouvaZastavarny.Text

        NahrejSoucet()

        PokladnaZauctovaniN()
        UlozitVse()
    End Sub
    Public Sub PokladnaZauctovaniN()

        NacisNastaveniPokladny()
        ' An unconfigured cash register skips posting silently.
        If Not PokladnaNastavena Then Exit Sub

        NacteniPromenneSouctu()
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveni()
    End Sub

    Public Sub OveritZastavarnu2()
        ' The row is stamped as sold before validation, so these fields stay written even when a
        ' check fails.
        vPoradku = "ne"
        VaP2BindingSource.Current("KodAdresareVaP") = 0
        VaP2BindingSource.Current("StavVaP") = "Prodáno"
        Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        VaP2BindingSource.Current("UctovalVaP") = Uctuje
        VaP2BindingSource.Current("VIPVaP") = "ne"
        VaP2BindingSource.Current("DatumProdejeVaP") = Now
        ' OrElse keeps a DBNull value from being compared with an empty string.
        If VaP2BindingSource.Current("PredmetVaP") Is DBNull.Value OrElse VaP2BindingSource.Current("PredmetVaP") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txPredmet.Focus()
        ElseIf VaP2BindingSource.Current("NakupVaP") Is DBNull.Value OrElse VaP2BindingSource.Current("NakupVaP") < 0 Then
            MessageBox.Show("Nákupní cenu musíte zadat, protože musí být zapsána do pokladny před prodejem.", "Upozornění")
            txVykup.Focus()

        Else
            SkupinyBindingSource.MoveFirst()
            Dim PravdaAneSkupina As String
            Dim NastaveniSkupiny As String
            PravdaAneSkupina = "ne"
            ' Scans the whole group list without stopping at a match, leaving its position past
            ' the end.
            For d As Integer = 1 To SkupinyBindingSource.Count
                NastaveniSkupiny = SkupinyBindingSource.Current("Skupiny")

                If txSkupina.Text = NastaveniSkupiny Then
                    PravdaAneSkupina = "ano"
                End If
                SkupinyBindingSource.MoveNext()
            Next d

            If PravdaAneSkupina = "ne" Then
                MessageBox.Show("Vyberte skupinu.", "Upozornění")
                txSkupina.Focus()
            ElseIf VaP2BindingSource.Current("ProdejVaP") Is DBNull.Value OrElse VaP2BindingSource.Current("ProdejVaP") < 0 Then
                MessageBox.Show("Nezadali jste potřební údaje. Zkuste vystavit smlouvu opakovaně.", "Upozornění")
                txVratit.Focus()
            Else
                vPoradku = "ano"
            End If

        End If

        ' Commits the stamped fields whether or not validation passed.
        VaP2BindingSource.EndEdit()
    End Sub

End Class
