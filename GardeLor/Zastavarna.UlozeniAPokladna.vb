' Saves a pawn contract from the Zastavarna form. The save button asks whether another item
' follows, copies group-specific details from the unbound controls into the current Zastavarna2
' row, checks it, then opens a new item, only checks, or finishes the contract. Each check resets
' the shared vPoradku flag and sets it to "ano" only on success, and callers test that flag after
' every step. PridaniPolozky carries the chosen branch from the dialog into ProvesPridaniUkonceni.
' Finishing raises the customer's contract count, saves Adresar and Zastavarna2, books the payout
' as a new Pokladna row, writes the new balance and voucher number into Nastaveni, and prints.
Imports System.Data.SqlServerCe

Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form

#Region "Tlačítko Uložit"

    ''' <summary>
    ''' Yes, No and Cancel each set PridaniPolozky before PotvrditZapis runs, because
    ''' ProvesPridaniUkonceni later picks adding, finishing or nothing from that value.
    ''' </summary>
    Private Sub tlUlozit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlUlozit.Click

        PridaniPolozky = "ne"
        Dim message, title As String
        Dim style As MsgBoxStyle
        Dim response As DialogResult
        message = "Přejete si přidat novou položku?"
        title = "Upozornění"
        ' zobrazení dialogového okna
        response = MessageBox.Show(message, title, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)


        ' Yes: the current item is written and checked, and if it passes a new empty item is
        ' started. The grid is locked so the row being entered stays current.
        If response = DialogResult.Yes Then
            PridaniPolozky = "ano"
            PotvrditZapis()
            OveritUlozit()
            Zastavarna2DataGridView.Enabled = False
        End If

        ' No: every item is checked, starting from the first row, before the contract is finished,
        ' so one incomplete item anywhere stops the finish.
        If response = DialogResult.No Then
            Zastavarna2DataGridView.Enabled = True
            PridaniPolozky = "ne"
            PotvrditZapis()
            Zastavarna2BindingSource.MoveFirst()
            If Zastavarna2BindingSource.Count > 0 Then
                ' Each MoveNext raises PositionChanged, and ObnovitPolozku then puts the next
                ' row's group into txSkupina, which OveritUlozit2 reads to choose the gold checks
                ' or the general ones. On the first failing row the sub leaves with that row
                ' current and its missing box focused. With 3 valid rows the loop checks rows 0, 1
                ' and 2, and the last MoveNext stays on row 2.
                For i As Integer = 1 To Zastavarna2BindingSource.Count
                    OveritUlozit2()
                    If vPoradku = "ano" Then
                        Zastavarna2BindingSource.MoveNext()
                    Else
                        Exit Sub
                    End If
                Next i
            End If
            ' Reached only when every row passed. PridaniPolozky is "ne" here, so this finishes
            ' the contract.
            ProvesPridaniUkonceni()

        End If

        ' Cancel: "prohlidka" makes ProvesPridaniUkonceni do nothing, so the item is only written
        ' and checked.
        If response = DialogResult.Cancel Then
            Zastavarna2DataGridView.Enabled = True
            PridaniPolozky = "prohlidka"
            PotvrditZapis()
            OveritUlozit()
        End If

    End Sub

#Region "Potvrzení Zápisu"
    Public Sub PotvrditZapis()

        ' Commits what the bound boxes hold into the row before the unbound details are written
        ' over it.
        Zastavarna2BindingSource.EndEdit()

        SkupinaProZapis = txSkupina.Text

        ' The four metal groups store the fineness from RyzostZlato. The phone branch tests
        ' SkupinyZasDetail, not the box text, so it follows the last group set by the group list
        ' or by ObnovitPolozku.
        If SkupinaProZapis = "Zlato" Then
            Zastavarna2BindingSource.Current("RyzostZastavarna") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Zlato zlomky" Then
            Zastavarna2BindingSource.Current("RyzostZastavarna") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Stříbro" Then
            Zastavarna2BindingSource.Current("RyzostZastavarna") = RyzostZlato.SelectedItem
        ElseIf SkupinaProZapis = "Stříbro zlomky" Then
            Zastavarna2BindingSource.Current("RyzostZastavarna") = RyzostZlato.SelectedItem
        ElseIf SkupinyZasDetail = "Mobilní telefony" Then
            Call ZapsatMobil()
        Else
            Call ZapsatPrislusenstvi()
        End If
        ' Runs for every group, so KodSkupinyZastavarna is set from the name in txSkupina whenever
        ' that name is in the group list.
        Call ZapisSkupinu()
    End Sub

#End Region

#Region "Zapisat mobil"
    ''' <summary>
    ''' Joins the phone number, PIN, credit and checked DetailMobil items with ", " and appends the
    ''' result to the item's note. For example, number 123 and credit 50, with no PIN and nothing
    ''' checked, give "Tel. č.: 123, Kredit: 50"; an existing note "X" then becomes "X, Tel. č.:
    ''' 123, Kredit: 50".
    ''' </summary>
    Public Sub ZapsatMobil()
        TextMobilu = ""
        ' Switches to the phone tab before its boxes are read.
        TabControl1.SelectedTab = TabMobil
        If TextMobilu = "" Then
            If txCisloMobil.Text = "" Then
            Else
                TextMobilu = "Tel. č.: " & txCisloMobil.Text
            End If
        Else
            If txCisloMobil.Text = "" Then
            Else
                TextMobilu = TextMobilu & ", " & "Tel. č.: " & txCisloMobil.Text
            End If
        End If

        If TextMobilu = "" Then
            If txPinMobil.Text = "" Then
            Else
                TextMobilu = "Pin: " & txPinMobil.Text
            End If
        Else
            If txPinMobil.Text = "" Then
            Else
                TextMobilu = TextMobilu & ", " & "Pin:" & txPinMobil.Text
            End If
        End If

        If TextMobilu = "" Then
            If txKreditMobil.Text = "" Then
            Else
                TextMobilu = "Kredit: " & txKreditMobil.Text
                ' Setting SelectedIndex only selects the first item. Its text is joined below only
                ' if it is checked.
                Dim o As Integer = 0
                DetailMobil.SelectedIndex = o
            End If
        Else
            If txKreditMobil.Text = "" Then
            Else
                TextMobilu = TextMobilu & ", " & "Kredit: " & txKreditMobil.Text
                Dim o As Integer = 0
                DetailMobil.SelectedIndex = o
            End If
        End If

        For i As Integer = 0 To (DetailMobil.CheckedItems.Count - 1)
            If TextMobilu = "" Then
                TextMobilu = DetailMobil.CheckedItems(i)
            Else
                TextMobilu = TextMobilu + ", " + DetailMobil.CheckedItems(i)
            End If
        Next i
        ' A null or empty note takes the new text as it is; otherwise the new text goes after ",
        ' ". Calling this twice on the same row appends the details twice.
        If Zastavarna2BindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then
            Zastavarna2BindingSource.EndEdit()
            Zastavarna2BindingSource.Current("PoznamkaZastavarna") = TextMobilu
        Else
            If Zastavarna2BindingSource.Current("PoznamkaZastavarna") = "" Then
                Zastavarna2BindingSource.EndEdit()
                Zastavarna2BindingSource.Current("PoznamkaZastavarna") = TextMobilu
            Else
                Zastavarna2BindingSource.EndEdit()
                TextMobilu = Zastavarna2BindingSource.Current("PoznamkaZastavarna") & ", " & TextMobilu
                Zastavarna2BindingSource.Current("PoznamkaZastavarna") = TextMobilu
            End If
        End If

    End Sub



#End Region
#End Region


    ''' <summary>
    ''' Same scheme as ZapsatMobil, for accessories: checked CheckedListBox5 items "A" and "B"
    ''' become "A, B", and an existing value "C" becomes "C, A, B".
    ''' </summary>
    Public Sub ZapsatPrislusenstvi()

        TabControl1.SelectedTab = TabPrislusenstvi

        TextMobilu = ""

        For i As Integer = 0 To CheckedListBox5.CheckedItems.Count - 1
            If TextMobilu = "" Then
                TextMobilu = CheckedListBox5.CheckedItems(i)
            Else
                TextMobilu = TextMobilu.Trim + ", " + CheckedListBox5.CheckedItems(i)
            End If
        Next

        If Me.Zastavarna2BindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then
            Me.Zastavarna2BindingSource.EndEdit()
            Me.Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = TextMobilu
        ElseIf Me.Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = "" Then
            Me.Zastavarna2BindingSource.EndEdit()
            Me.Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = TextMobilu
        Else
            Me.Zastavarna2BindingSource.EndEdit()
            TextMobilu = Me.Zastavarna2BindingSource.Current("PrislusenstviZastavarna") & ", " & TextMobilu
            Me.Zastavarna2BindingSource.Current("PrislusenstviZastavarna") = TextMobilu
        End If

    End Sub

    ''' <summary>
    ''' Runs the same checks as OveritUlozit but never adds an item or
    ''' finishes a contract.
    ''' </summary>
    Public Sub OveritUlozit2()
        Me.Zastavarna2BindingSource.EndEdit()
        Me.AdresarBindingSource.EndEdit()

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

    ''' <summary>
    ''' Gold check first, then the customer, then the item. Each step runs only while vPoradku is
    ''' still "ano", so at most one message is shown.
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

    ''' <summary>
    ''' Items outside the metal groups skip the weight and price-per-gram check.
    ''' </summary>
    Public Sub Overit2a()
        Me.OveritAdresar()
        If vPoradku = "ano" Then
            Me.OveritZastavarnu()
        End If
    End Sub

    Public Sub OveritZlato()
        ' Reset first so that an "ano" left from an earlier check cannot let a failing row pass.
        vPoradku = "ne"
        ' The gold tab is shown so that the box receiving focus is visible.
        TabControl1.SelectedTab = TabZlato
        If Me.Zastavarna2BindingSource.Current("GramuZastavarna") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txGramu.Focus()
        ElseIf Me.Zastavarna2BindingSource.Current("GramuZastavarna") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txGramu.Focus()
        ElseIf Me.Zastavarna2BindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txKcZaGram.Focus()
        ElseIf Me.Zastavarna2BindingSource.Current("KcZaGramZastavarna") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txKcZaGram.Focus()
        Else
            vPoradku = "ano"
        End If
    End Sub

    Public Sub OveritAdresar()
        vPoradku = "ne"
        ' All null tests come before the empty-text tests, so a string comparison runs only once
        ' every field is non-null. OPPlatnostDoAdresar and MistoNarozeniAdresar are tested for
        ' null only.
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

    ''' <summary>
    ''' Same checks as OveritUlozit2, followed by the add, finish or nothing step when they pass.
    ''' </summary>
    Public Sub OveritUlozit()
        Me.Zastavarna2BindingSource.EndEdit()
        Me.AdresarBindingSource.EndEdit()
        SkupinaProZapis = txSkupina.Text
        If SkupinaProZapis = "Zlato" Or SkupinaProZapis = "Zlato zlomky" Or SkupinaProZapis = "Stříbro" Or SkupinaProZapis = "Stříbro zlomky" Then
            Overit1a()
        Else
            Overit2a()
        End If
        If vPoradku = "ano" Then ProvesPridaniUkonceni()
    End Sub

    Public Sub ProvesPridaniUkonceni()
        ' Any value other than "ano" or "prohlidka", including "ne", finishes the contract.
        If PridaniPolozky = "ano" Then
            Me.PridatPolozkuNaSmlouvu()
        ElseIf PridaniPolozky = "prohlidka" Then
        Else
            Me.DokonciSmlouvu()
        End If
    End Sub

    ''' <summary>
    ''' Fills the defaults of the current item, then requires item, group, loan, days and fee.
    ''' </summary>
    Sub OveritZastavarnu()
        vPoradku = "ne"
        Dim r As DataRowView = Zastavarna2BindingSource.Current
        ' Defaults are written into the row before the checks, so they stay even when a check then
        ' fails. A missing or non-positive customer code takes the current Adresar ID, and state,
        ' accountant and VIP get "Aktivní", Uctuje and "ne".
        If r("KodAdresareZastavarna") Is DBNull.Value OrElse r("KodAdresareZastavarna") <= 0 Then r("KodAdresareZastavarna") = AdresarBindingSource.Current("ID-Adresar")
        If r("StavZastavarna").ToString = "" Then r("StavZastavarna") = "Aktivní"
        If r("UctovalZastavrna").ToString = "" Then r("UctovalZastavrna") = Uctuje
        If r("VIPZastavarna").ToString = "" Then r("VIPZastavarna") = "ne"
        ' Null amounts become 0, so these columns hold a number instead of null.
        For Each sloupec As String In New String() {"GramuZastavarna", "KcZaGramZastavarna", "ProdejZastavarna", "PocetKovuZastavarna"}
            If r(sloupec) Is DBNull.Value Then r(sloupec) = 0
        Next
        If r("PredmetZastavarna").ToString = "" Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txPredmet.Focus()
        ElseIf r("KodSkupinyZastavarna") Is DBNull.Value OrElse r("KodSkupinyZastavarna") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txSkupina.Focus()
        ElseIf r("ZastavenoZaZastavarna") Is DBNull.Value OrElse r("ZastavenoZaZastavarna") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txPujceno.Focus()
        ElseIf r("DnuZastavarna") Is DBNull.Value OrElse r("DnuZastavarna") <= 0 Then
            MessageBox.Show("Nezadali jste potřební údaje.", "Upozornění")
            txDny.Focus()
        ElseIf r("PoplatekZastavarna") Is DBNull.Value Or r("VracenoZastavarna") Is DBNull.Value Then
            MessageBox.Show("Nezadali jste potřební údaje. Zkuste vystavit smlouvu opakovaně.", "Upozornění")
            txPujceno.Focus()
        Else
            vPoradku = "ano"
        End If
    End Sub

    Sub PridatPolozkuNaSmlouvu()
        ' Clears the unbound phone boxes and the check lists so the next item starts without the
        ' previous item's details.
        ZrusitOznaceni()
        NovaPolozka()
        LbPredmet.DroppedDown = True
        txPredmet.Select()
        txPredmet.Focus()
    End Sub

    Sub ZrusitOznaceni()
        txCisloMobil.Text = ""
        txPinMobil.Text = ""
        txKreditMobil.Text = ""
        For Each i As Integer In CheckedListBox5.CheckedIndices
            CheckedListBox5.SetItemChecked(i, False)
        Next
        For Each i As Integer In DetailMobil.CheckedIndices
            DetailMobil.SetItemChecked(i, False)
        Next
        For Each i As Integer In DetailZlato.CheckedIndices
            DetailZlato.SetItemChecked(i, False)
        Next
    End Sub

    ''' <summary>
    ''' Customer, items, the payout in Pokladna and the counters in Nastaveni, then the contract and
    ''' the voucher are printed.
    ''' </summary>
    Sub DokonciSmlouvu()
        ' A null count becomes 1; otherwise it grows by one, for example from 3 to 4.
        If AdresarBindingSource.Current("PocetSmluvAdresar") Is DBNull.Value Then
            AdresarBindingSource.Current("PocetSmluvAdresar") = 1
        Else
            AdresarBindingSource.Current("PocetSmluvAdresar") = AdresarBindingSource.Current("PocetSmluvAdresar") + 1
        End If
        ' Customer and items are saved before the cash booking. PokladnaZauctovani reads the total
        ' from ZastavarnaSoucetBindingSource, so NahrejSoucet is called first. Each save catches
        ' its own error and only shows a message, so a failed save does not stop the later steps.
        UlozitAdresar()
        UlozitSmlouvuZastavarny()
        SmlouvaZastavarnaForm = SmlouvaCisloZasDetail
        NahrejSoucet()
        PokladnaZauctovani()
        UlozitVse()
        NahrejInfoFy()
        SubTiskSklad02()
        SubTiskSklad03()
        Me.Close()
    End Sub

    Sub PokladnaZauctovani()
        ' Order matters: the balance and voucher number are loaded, the payout booking changes
        ' them, and only then are the changed values written back to Nastaveni.
        NacisNastaveniPokladny()
        NacteniPromenneSouctu()
        ZapsatPromenePokladna()
        ZapsatPromenneNastaveni()
    End Sub

    Sub NacisNastaveniPokladny()
        If NastaveniBindingSource.Current("ONaPokladne") Is DBNull.Value Then CastkaNaPokladne = 0 Else CastkaNaPokladne = NastaveniBindingSource.Current("ONaPokladne")
        If NastaveniBindingSource.Current("OVydajovyNastaveni") Is DBNull.Value Then CisloPDPokladna = 0 Else CisloPDPokladna = NastaveniBindingSource.Current("OVydajovyNastaveni")
    End Sub

    Sub NacteniPromenneSouctu()
        ' OrElse keeps Current from being read on an empty list. A missing total counts as a
        ' payout of 0.
        If ZastavarnaSoucetBindingSource.Count = 0 OrElse ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1") Is DBNull.Value Then
            PohybNaPokladne = 0
        Else
            PohybNaPokladne = ZastavarnaSoucetBindingSource.Current("ZastavenoZaZastavarna1")
        End If
    End Sub

    Sub ZapsatPromenePokladna()
        NahrejIDPokladny()
        ' The new cash ID is the value in IDPokladny1BindingSource plus 1, with null counting as
        ' 0, so 41 gives 42. The voucher number likewise grows by one.
        If IDPokladny1BindingSource.Current("IDPokladny1") Is DBNull.Value Then IDPokladny = 0 Else IDPokladny = IDPokladny1BindingSource.Current("IDPokladny1")
        IDPokladny = IDPokladny + 1
        CisloPDPokladna = CisloPDPokladna + 1
        StavPokladna = "Výběr"
        ' A payout lowers the balance: 10000 on hand and a total of 3000 leave 7000, and the row
        ' stores -3000 as the movement.
        CastkaNaPokladne = CastkaNaPokladne - PohybNaPokladne
        CisloSmlouvyPokladna = SmlouvaCisloZasDetail
        PoznamkaPokladna = "Smlouva o zápujčce č.:" & SmlouvaCisloZasDetail
        NovyZaznamPokl()
        PokladnaBindingSource.Current("ID-Pokladny") = IDPokladny
        ' Math.Round rounds halves to even, so 1234.5 becomes 1234 and 1235.5 becomes 1236.
        PokladnaBindingSource.Current("CastkaPokladna") = Math.Round(PohybNaPokladne * -1)
        PokladnaBindingSource.Current("NaPokladnePokladna") = Math.Round(CastkaNaPokladne)
        PokladnaBindingSource.Current("TypPlatbyPokladna") = "Zastavárna"
        PokladnaBindingSource.Current("CisloDokladuPokladna") = CisloPDPokladna
        PokladnaBindingSource.Current("CisloSmluvPokladna") = CisloSmlouvyPokladna
        PokladnaBindingSource.Current("DatumZaplaceniPokladna") = Now
        PokladnaBindingSource.Current("PoznamkaPokladna") = PoznamkaPokladna
        PokladnaBindingSource.Current("UctovalPokladna") = Uctuje
        PokladnaBindingSource.Current("StavPokladna") = StavPokladna
        PokladnaBindingSource.EndEdit()
    End Sub

    Sub ZapsatPromenneNastaveni()
        ' Stores the balance and voucher number just changed by ZapsatPromenePokladna, together
        ' with the contract number.
        NastaveniBindingSource.Current("ONaPokladne") = Math.Round(CastkaNaPokladne)
        NastaveniBindingSource.Current("OVydajovyNastaveni") = CisloPDPokladna
        NastaveniBindingSource.Current("ZSmlouvaNastaveni") = SmlouvaCisloZasDetail
        NastaveniBindingSource.EndEdit()
    End Sub

    Sub UlozitVse()
        UlozitNastaveni()
        UlozitPokladnu()
    End Sub

    Public Sub NovyZaznamPokl()
        ' Commits any pending edit before adding, then moves to the last row so that Current is
        ' the new record that ZapsatPromenePokladna fills.
        PokladnaBindingSource.EndEdit()
        PokladnaBindingSource.AddNew()
        PokladnaBindingSource.MoveLast()
    End Sub

    Public Sub UlozitSmlouvuZastavarny()
        ' Each save method gives its table adapter a new connection, commits pending edits, and
        ' then writes the changes of one table.
        Try
            Zastavarna2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Zastavarna2BindingSource.EndEdit()
            Zastavarna2TableAdapter.Update(_MyDatabase_1DataSet.Zastavarna2)
        Catch ex As Exception
            MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
        End Try
    End Sub

    Public Sub UlozitAdresar()
        Try
            AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            AdresarBindingSource.EndEdit()
            AdresarTableAdapter.Update(_MyDatabase_1DataSet.Adresar)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub UlozitPokladnu()
        Try
            PokladnaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            PokladnaBindingSource.EndEdit()
            PokladnaTableAdapter.Update(_MyDatabase_1DataSet.Pokladna)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení pokladny.")
        End Try
    End Sub

    Public Sub UlozitNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            NastaveniBindingSource.EndEdit()
            NastaveniTableAdapter.Update(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub

    Private Sub tlVymazatPolozku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlVymazatPolozku.Click
        ' Nothing to delete on an empty list.
        If Zastavarna2BindingSource.Count = 0 Then Exit Sub
        If MessageBox.Show("Opravdu chcete vymazat položku?", "Upozornění", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' CancelEdit drops pending edits first. A row that was just added and never committed
            ' is removed by cancelling, so Count is checked again before RemoveCurrent.
            Zastavarna2BindingSource.CancelEdit()
            If Zastavarna2BindingSource.Count > 0 Then Zastavarna2BindingSource.RemoveCurrent()
            ' The deletion is written at once and the total is reloaded.
            UlozitSmlouvuZastavarny()
            NahrejSoucet()
        End If
    End Sub

End Class
