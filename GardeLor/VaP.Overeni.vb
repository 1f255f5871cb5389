' Checks the record in VaP2BindingSource and the customer record in AdresarBindingSource before
' saving, and merges checked accessory items into the PrislusenstviVaP field. The checks share the
' vPoradku flag. Each check sets it to "ne" first and sets it back to "ano" only when all of its
' fields pass. Callers run the next check only while the flag is still "ano". The text of
' txSkupina picks the chain: four gold and silver groups put the weight and price check first.
' OveritUlozit chains end in ProvesPridaniUkonceni, while OveritUlozit2 chains stop after
' validation.
Imports Ionic.Zip

Partial Public Class VaP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Joins the checked items of CheckedListBox5 with ", " and appends the result to the stored
    ''' PrislusenstviVaP text, so each call adds to what is there. For example, checked "A" and "B"
    ''' with stored "C" gives "C, A, B".
    ''' </summary>
    Public Sub ZapsatPrislusenstvi()

        TabControl1.SelectedTab = TabPrislusenstvi

        TextMobilu = ""

        For i As Integer = 0 To CheckedListBox5.CheckedItems.Count - 1
            If TextMobilu = "" Then
                TextMobilu = CheckedListBox5.CheckedItems(i)
            Else
                ' Only the text built so far is trimmed before the separator; the item's own text
                ' is added as it is.
                TextMobilu = TextMobilu.Trim + ", " + CheckedListBox5.CheckedItems(i)
            End If
        Next

        ' The DBNull test must come before the string comparison in the next branch, because
        ' DBNull cannot be compared as a string.
        If Me.VaP2BindingSource.Current("PrislusenstviVaP") Is DBNull.Value Then
            Me.VaP2BindingSource.EndEdit()
            Me.VaP2BindingSource.Current("PrislusenstviVaP") = TextMobilu
        ElseIf Me.VaP2BindingSource.Current("PrislusenstviVaP") = "" Then
            Me.VaP2BindingSource.EndEdit()
            Me.VaP2BindingSource.Current("PrislusenstviVaP") = TextMobilu
        Else
            Me.VaP2BindingSource.EndEdit()
            ' If nothing is checked, the stored text is written back unchanged.
            If TextMobilu = "" Then
                TextMobilu = Me.VaP2BindingSource.Current("PrislusenstviVaP")
            Else
                TextMobilu = Me.VaP2BindingSource.Current("PrislusenstviVaP") & ", " & TextMobilu
            End If
            Me.VaP2BindingSource.Current("PrislusenstviVaP") = TextMobilu
        End If

    End Sub

    ''' <summary>
    ''' Uses the same group dispatch as OveritUlozit, but its chains end after validation without
    ''' adding an item or finishing.
    ''' </summary>
    Public Sub OveritUlozit2()
        Me.VaP2BindingSource.EndEdit()
        Me.AdresarBindingSource.EndEdit()

        SkupinaProZapis = txSkupina.Text
        ' Only these four exact texts get the weight check. Any other text, including an empty
        ' one, goes straight to the customer check.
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

    ''' <summary>
    ''' Each later check runs only if the one before it left vPoradku as "ano".
    ''' </summary>
    Public Sub Overit1a()
        Me.OveritZlato()
        If vPoradku = "ano" Then
            Me.OveritAdresar()
            If vPoradku = "ano" Then
                Me.OveritZastavarnu()
            End If
        End If
    End Sub

    Public Sub Overit2a()
        Me.OveritAdresar()
        If vPoradku = "ano" Then
            Me.OveritZastavarnu()
        End If
    End Sub

    Public Sub OveritUlozit()
        Me.VaP2BindingSource.EndEdit()
        Me.AdresarBindingSource.EndEdit()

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

    ''' <summary>
    ''' When ProdejVaPBezN is "ano", the customer check is skipped and OveritZastavarnu2 runs
    ''' instead of OveritZastavarnu.
    ''' </summary>
    Public Sub Overit1()
        Me.OveritZlato()
        If vPoradku = "ano" Then
            If ProdejVaPBezN = "ano" Then
                vPoradku = "ano"
            Else
                Me.OveritAdresar()
            End If
            If vPoradku = "ano" Then
                If ProdejVaPBezN = "ano" Then
                    Me.OveritZastavarnu2()
                Else
                    Me.OveritZastavarnu()
                End If
                If vPoradku = "ano" Then
                    Me.ProvesPridaniUkonceni()
                End If
            End If
        End If
    End Sub

    Public Sub Overit2()

        ' The flag has to be set here because this chain has no earlier check that would have set
        ' it.
        If ProdejVaPBezN = "ano" Then
            vPoradku = "ano"
        Else
            Me.OveritAdresar()
        End If
        If vPoradku = "ano" Then
            If ProdejVaPBezN = "ano" Then
                Me.OveritZastavarnu2()
            Else
                Me.OveritZastavarnu()
            End If
            If vPoradku = "ano" Then
                Me.ProvesPridaniUkonceni()
            End If
        End If

    End Sub

    ''' <summary>
    ''' "prohlidka" deliberately does nothing. Any other value than "ano", including an empty one,
    ''' finishes through DokonciSmlouvu.
    ''' </summary>
    Public Sub ProvesPridaniUkonceni()
        If PridaniPolozky = "ano" Then
            Me.PridatPolozkuNaSmlouvu()
        ElseIf PridaniPolozky = "prohlidka" Then

        Else
            Me.DokonciSmlouvu()
        End If
    End Sub

    ''' <summary>
    ''' Starts at "ne" so that every failing branch leaves the flag unset. Switches to TabZlato so
    ''' the focused box can be seen. Stops at the first missing or non-positive value. For example,
    ''' GramuVaP = 0 focuses txGramu without looking at KcZaGramVaP.
    ''' </summary>
    Public Sub OveritZlato()
        vPoradku = "ne"
        TabControl1.SelectedTab = TabZlato
        If Me.VaP2BindingSource.Current("GramuVaP") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txGramu.Focus()
        ElseIf Me.VaP2BindingSource.Current("GramuVaP") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txGramu.Focus()
        ElseIf Me.VaP2BindingSource.Current("KcZaGramVaP") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txKcZaGram.Focus()
        ElseIf Me.VaP2BindingSource.Current("KcZaGramVaP") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txKcZaGram.Focus()
        Else
            vPoradku = "ano"
        End If
    End Sub

    ''' <summary>
    ''' All DBNull tests run first, and string comparisons run only after every field has passed
    ''' them. The first field that fails gets the message and focus on its control.
    ''' </summary>
    Public Sub OveritAdresar()
        vPoradku = "ne"
        If Me.AdresarBindingSource.Current("RCAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A3.Focus()
        ElseIf Me.AdresarBindingSource.Current("PrijmeniAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A4.Focus()
        ElseIf Me.AdresarBindingSource.Current("JmenoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A5.Focus()
        ElseIf Me.AdresarBindingSource.Current("OPAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A6.Focus()
        ElseIf Me.AdresarBindingSource.Current("OPVydalAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A7.Focus()
        ElseIf Me.AdresarBindingSource.Current("OPPlatnostDoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A71.Focus()
        ElseIf Me.AdresarBindingSource.Current("MistoNarozeniAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A72.Focus()
        ElseIf Me.AdresarBindingSource.Current("UliceAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A8.Focus()
        ElseIf Me.AdresarBindingSource.Current("MestoAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A9.Focus()
        ElseIf Me.AdresarBindingSource.Current("PSCAdresar") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A10.Focus()
        ElseIf Me.AdresarBindingSource.Current("RCAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A3.Focus()
        ElseIf Me.AdresarBindingSource.Current("PrijmeniAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A4.Focus()
        ElseIf Me.AdresarBindingSource.Current("JmenoAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A5.Focus()
        ElseIf Me.AdresarBindingSource.Current("OPAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A6.Focus()
        ElseIf Me.AdresarBindingSource.Current("OPVydalAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A7.Focus()
        ElseIf Me.AdresarBindingSource.Current("UliceAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A8.Focus()
        ElseIf Me.AdresarBindingSource.Current("MestoAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A9.Focus()
        ElseIf Me.AdresarBindingSource.Current("PSCAdresar") = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            A10.Focus()
        Else
            vPoradku = "ano"
        End If

    End Sub

End Class
