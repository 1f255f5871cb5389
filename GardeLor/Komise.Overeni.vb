' Checks that the current consignment record and its linked address record are filled in before
' the consignment is saved, and merges the checked accessories into the record. The checks share
' one form field, vPoradku: each check sets it to "ne" first and to "ano" only if every test
' passes, and each later step runs only after reading "ano". For the groups "Zlato", "Zlato
' zlomky", "Stříbro" and "Stříbro zlomky", the weight and price-per-gram check runs first.
' OveritUlozit then goes on to ProvesPridaniUkonceni, while OveritUlozit2 stops after checking.
Partial Public Class Komise
    Inherits System.Windows.Forms.Form

    Sub ZapsatPrislusenstvi()
        ' The accessories tab is selected first, so the user sees the list whose checked items are
        ' about to be written.
        TabControl1.SelectedTab = TabPrislusenstvi
        ' TextMobilu is reused here as scratch space, so it is cleared first to stop text from an
        ' earlier use leaking into the list.
        TextMobilu = ""
        ' Joins the checked items in the order they appear, separated by ", ". With X, Y and Z
        ' checked, the result is "X, Y, Z". With nothing checked, the result stays "".
        For f As Integer = 0 To CheckedListBox5.CheckedItems.Count - 1
            If TextMobilu = "" Then
                TextMobilu = CheckedListBox5.CheckedItems(f)
            Else
                TextMobilu = TextMobilu.Trim + ", " + CheckedListBox5.CheckedItems(f)
            End If
        Next
        ' A null or empty field takes the new list as it is. Otherwise the new list is appended to
        ' the stored text, so repeated calls add to it rather than replace it.
        If Komise2BindingSource.Current("PrislusenstviKomise") Is DBNull.Value Then
            Komise2BindingSource.EndEdit()
            Komise2BindingSource.Current("PrislusenstviKomise") = TextMobilu
        ElseIf Komise2BindingSource.Current("PrislusenstviKomise") = "" Then
            Komise2BindingSource.EndEdit()
            Komise2BindingSource.Current("PrislusenstviKomise") = TextMobilu
        Else
            ' With nothing checked, the stored text is written back unchanged. With stored "X" and
            ' checked "Y", the field becomes "X, Y".
            Komise2BindingSource.EndEdit()
            If TextMobilu = "" Then
                TextMobilu = Komise2BindingSource.Current("PrislusenstviKomise")
            Else
                TextMobilu = Komise2BindingSource.Current("PrislusenstviKomise") & ", " & TextMobilu
            End If
            Komise2BindingSource.Current("PrislusenstviKomise") = TextMobilu
        End If
    End Sub
    Sub OveritUlozit2()
        ' Pending edits are committed to both sources, so the checks below read what the user just
        ' typed rather than stale row values.
        Komise2BindingSource.EndEdit()
        AdresarBindingSource.EndEdit()
        ' The group name is matched exactly and is case-sensitive. Any other text, including
        ' empty, skips the weight and price check.
        SkupinaProZapis = txSkupina.Text
        If SkupinaProZapis = "Zlato" Then
            Overit1a()
        ElseIf SkupinaProZapis = "Zlato zlomky" Then
            Overit1a()
        ElseIf SkupinaProZapis = "Stříbro" Then
            Overit1a()
        ElseIf SkupinaProZapis = "Stříbro zlomky" Then
            Overit1a()
        Else
            Overit2a()
        End If
    End Sub
    Sub Overit1a()
        OveritZlato()
        ' Each step runs only if the one before it left vPoradku at "ano". A failed step has
        ' already shown its message and moved the focus.
        If vPoradku = "ano" Then
            OveritAdresar()
            If vPoradku = "ano" Then
                OveritZastavarnu()
            End If
        End If
    End Sub
    Sub Overit2a()
        OveritAdresar()
        If vPoradku = "ano" Then
            OveritZastavarnu()
        End If
    End Sub
    ''' <summary>
    ''' Same routing as OveritUlozit2, except that once every check passes, the record is also added
    ''' to the contract or the contract is finished.
    ''' </summary>
    Sub OveritUlozit()
        Komise2BindingSource.EndEdit()
        AdresarBindingSource.EndEdit()
        SkupinaProZapis = txSkupina.Text
        If SkupinaProZapis = "Zlato" Then
            Overit1()
        ElseIf SkupinaProZapis = "Zlato zlomky" Then
            Overit1()
        ElseIf SkupinaProZapis = "Stříbro" Then
            Overit1()
        ElseIf SkupinaProZapis = "Stříbro zlomky" Then
            Overit1()
        Else
            Overit2()
        End If
    End Sub
    Sub Overit1()
        OveritZlato()
        If vPoradku = "ano" Then
            OveritAdresar()
            If vPoradku = "ano" Then
                OveritZastavarnu()
                If vPoradku = "ano" Then
                    ProvesPridaniUkonceni()
                End If
            End If
        End If
    End Sub
    Sub Overit2()
        OveritAdresar()
        If vPoradku = "ano" Then
            OveritZastavarnu()
            If vPoradku = "ano" Then
                ProvesPridaniUkonceni()
            End If
        End If
    End Sub
    Sub ProvesPridaniUkonceni()
        ' "ano" adds the item to the contract. "prohlidka" leaves the form as it is. Any other
        ' value, including empty, finishes the contract.
        If PridaniPolozky = "ano" Then
            PridatPolozkuNaSmlouvu()
        ElseIf PridaniPolozky = "prohlidka" Then
            'nedela nic
        Else
            DokonciSmlouvu()
        End If
    End Sub
    Sub OveritZlato()
        'overeni spravnosti vyplneni ------------------------------------
        vPoradku = "ne"
        ' The gold tab is shown, so the field that gets the focus on failure is visible.
        TabControl1.SelectedTab = TabZlato
        ' The null test must come before the numeric comparison, because comparing DBNull with 0
        ' would throw. A null, zero or negative value in either field fails the check.
        If Komise2BindingSource.Current("GramuKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txGramu.Focus()
        ElseIf Komise2BindingSource.Current("GramuKomise") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txGramu.Focus()
        ElseIf Komise2BindingSource.Current("KcZaGramKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txKcZaGram.Focus()
        ElseIf Komise2BindingSource.Current("KcZaGramKomise") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txKcZaGram.Focus()
        Else
            vPoradku = "ano"
        End If
    End Sub
    Sub OveritAdresar()
        'overeni spravnosti vyplneni ------------------------------------
        vPoradku = "ne"
        ' All the null tests come before the empty-string tests, because comparing DBNull with ""
        ' would throw. The first field that fails decides the message and which control gets the
        ' focus.
        If AdresarBindingSource.Current("RCAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A3.Focus()
        ElseIf AdresarBindingSource.Current("PrijmeniAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A4.Focus()
        ElseIf AdresarBindingSource.Current("JmenoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A5.Focus()
        ElseIf AdresarBindingSource.Current("OPAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A6.Focus()
        ElseIf AdresarBindingSource.Current("OPVydalAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A7.Focus()
        ElseIf AdresarBindingSource.Current("OPPlatnostDoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A71.Focus()
        ElseIf AdresarBindingSource.Current("MistoNarozeniAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A72.Focus()
        ElseIf AdresarBindingSource.Current("UliceAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A8.Focus()
        ElseIf AdresarBindingSource.Current("MestoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A9.Focus()
        ElseIf AdresarBindingSource.Current("PSCAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A10.Focus()
        ElseIf AdresarBindingSource.Current("RCAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A3.Focus()
        ElseIf AdresarBindingSource.Current("PrijmeniAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A4.Focus()
        ElseIf AdresarBindingSource.Current("JmenoAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A5.Focus()
        ElseIf AdresarBindingSource.Current("OPAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A6.Focus()
        ElseIf AdresarBindingSource.Current("OPVydalAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A7.Focus()
        ElseIf AdresarBindingSource.Current("UliceAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A8.Focus()
        ElseIf AdresarBindingSource.Current("MestoAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A9.Focus()
        ElseIf AdresarBindingSource.Current("PSCAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A10.Focus()
        Else
            vPoradku = "ano"
        End If
    End Sub
    Sub OveritZastavarnu()
        'overeni spravnosti vyplneni ------------------------------------
        vPoradku = "ne"
        ' The first four pairs of branches fill in a default instead of failing: the address ID,
        ' the state "Skladem", the user from the settings, or VIP "ne". Each call fills at most
        ' one of these and then ends with vPoradku still "ne", so the chain stops without a
        ' message. Later calls reach the tests after it.
        If Komise2BindingSource.Current("KodAdresareKomise") Is DBNull.Value Then
            Komise2BindingSource.Current("KodAdresareKomise") = AdresarBindingSource.Current("ID-Adresar")
        ElseIf Komise2BindingSource.Current("KodAdresareKomise") <= 0 Then
            Komise2BindingSource.Current("KodAdresareKomise") = AdresarBindingSource.Current("ID-Adresar")
        ElseIf Komise2BindingSource.Current("StavKomise") Is DBNull.Value Then
            Komise2BindingSource.Current("StavKomise") = "Skladem"
        ElseIf Komise2BindingSource.Current("StavKomise") = "" Then
            Komise2BindingSource.Current("StavKomise") = "Skladem"
        ElseIf Komise2BindingSource.Current("UctovalKomise") Is DBNull.Value Then
            ' If the settings row has no user, the message is shown, but UctovalKomise is still
            ' set to whatever Uctuje held from before.
            If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
                MessageBox.Show("Znova se přihlašte do programu.")
            Else
                Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
            End If
            Komise2BindingSource.Current("UctovalKomise") = Uctuje
        ElseIf Komise2BindingSource.Current("UctovalKomise") = "" Then
            If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
                MessageBox.Show("Znova se přihlašte do programu.")
            Else
                Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
            End If
            Komise2BindingSource.Current("UctovalKomise") = Uctuje
        ElseIf Komise2BindingSource.Current("VIPKomise") Is DBNull.Value Then
            Komise2BindingSource.Current("VIPKomise") = "ne"
        ElseIf Komise2BindingSource.Current("VIPKomise") = "" Then
            Komise2BindingSource.Current("VIPKomise") = "ne"
        ElseIf Komise2BindingSource.Current("PredmetKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txPredmet.Focus()
        ElseIf Komise2BindingSource.Current("KodSkupinyKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txSkupina.Focus()
        ElseIf Komise2BindingSource.Current("NakupKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txVykup.Focus()
        ElseIf Komise2BindingSource.Current("DoporucenyKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txVratit.Focus()
        ElseIf Komise2BindingSource.Current("PredmetKomise") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txPredmet.Focus()
        ElseIf Komise2BindingSource.Current("KodSkupinyKomise") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txSkupina.Focus()
        ElseIf Komise2BindingSource.Current("NakupKomise") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txVykup.Focus()
        ElseIf Komise2BindingSource.Current("DoporucenyKomise") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txVratit.Focus()
        ElseIf Komise2BindingSource.Current("RabatKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje. Zkuste vystavit smlouvu opakovaně.", "Upozornění")
            txVratit.Focus()
        ElseIf Komise2BindingSource.Current("ProdejKomise") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje. Zkuste vystavit smlouvu opakovaně.", "Upozornění")
            txVratit.Focus()
        Else
            vPoradku = "ano"
        End If
    End Sub
End Class
