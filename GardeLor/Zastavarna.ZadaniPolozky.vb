' Handles entry of one pawned item on the Zastavarna form: its name, group, group-specific details
' and loan, from which the fee, return amount and due date follow. Typing in txPredmet or
' txSkupina searches LbPredmet or LbSkupina, and a matching item name copies an earlier item's
' values from ZastavarnaDetailBindingSource into the boxes. Enter moves focus along a fixed chain
' of boxes. Numeric boxes insert digits themselves and pass other keys on through the shared ch,
' pismeno, textboxNeutral and CisloUniversal fields. VypocetZastavyZl and VypocetPoplatku
' recompute amounts, and ObnovitPolozku refreshes the unbound boxes when the current row changes.
Imports System.Data.SqlServerCe

Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form

#Region "DETAIL DAT"
    ''' <summary>
    ''' Loads the current detail row into the ZasDetail fields. Null or non-positive numbers give 0,
    ''' a null or non-positive group code gives 9, and null or empty texts give "".
    ''' </summary>
    Public Sub NactiDetailZastavarny()
        If ZastavarnaDetailBindingSource.Current("PocetKovuZastavarna") Is DBNull.Value Then PocetKsKovuZasDetail = 0 Else If ZastavarnaDetailBindingSource.Current("PocetKovuZastavarna") <= 0 Then PocetKsKovuZasDetail = 0 Else PocetKsKovuZasDetail = ZastavarnaDetailBindingSource.Current("PocetKovuZastavarna")
        If ZastavarnaDetailBindingSource.Current("ProdejZastavarna") Is DBNull.Value Then ProdejZasDetail = 0 Else If ZastavarnaDetailBindingSource.Current("ProdejZastavarna") <= 0 Then ProdejZasDetail = 0 Else ProdejZasDetail = ZastavarnaDetailBindingSource.Current("ProdejZastavarna")
        If ZastavarnaDetailBindingSource.Current("VracenoZastavarna") Is DBNull.Value Then VracenoZasDetail = 0 Else If ZastavarnaDetailBindingSource.Current("VracenoZastavarna") <= 0 Then VracenoZasDetail = 0 Else VracenoZasDetail = ZastavarnaDetailBindingSource.Current("VracenoZastavarna")
        If ZastavarnaDetailBindingSource.Current("PoplatekZastavarna") Is DBNull.Value Then PoplatekZasDetail = 0 Else If ZastavarnaDetailBindingSource.Current("PoplatekZastavarna") <= 0 Then PoplatekZasDetail = 0 Else PoplatekZasDetail = ZastavarnaDetailBindingSource.Current("PoplatekZastavarna")
        If ZastavarnaDetailBindingSource.Current("ZastavenoZaZastavarna") Is DBNull.Value Then ZastavenoZaZasDetail = 0 Else If ZastavarnaDetailBindingSource.Current("ZastavenoZaZastavarna") <= 0 Then ZastavenoZaZasDetail = 0 Else ZastavenoZaZasDetail = ZastavarnaDetailBindingSource.Current("ZastavenoZaZastavarna")
        If ZastavarnaDetailBindingSource.Current("KcZaGramZastavarna") Is DBNull.Value Then KcZaGramZasDetail = 0 Else If ZastavarnaDetailBindingSource.Current("KcZaGramZastavarna") <= 0 Then KcZaGramZasDetail = 0 Else KcZaGramZasDetail = ZastavarnaDetailBindingSource.Current("KcZaGramZastavarna")
        If ZastavarnaDetailBindingSource.Current("GramuZastavarna") Is DBNull.Value Then GramuZasDetail = 0 Else If ZastavarnaDetailBindingSource.Current("GramuZastavarna") <= 0 Then GramuZasDetail = 0 Else GramuZasDetail = ZastavarnaDetailBindingSource.Current("GramuZastavarna")
        If ZastavarnaDetailBindingSource.Current("KodSkupinyZastavarna") Is DBNull.Value Then KodSkupinyZasDetail = 9 Else If ZastavarnaDetailBindingSource.Current("KodSkupinyZastavarna") <= 0 Then KodSkupinyZasDetail = 9 Else KodSkupinyZasDetail = ZastavarnaDetailBindingSource.Current("KodSkupinyZastavarna")
        ' Each Else If is a nested If, so a text is compared with "" only after the null test has
        ' passed.
        If ZastavarnaDetailBindingSource.Current("RyzostZastavarna") Is DBNull.Value Then RyzostZasDetail = "" Else If ZastavarnaDetailBindingSource.Current("RyzostZastavarna") = "" Then RyzostZasDetail = "" Else RyzostZasDetail = ZastavarnaDetailBindingSource.Current("RyzostZastavarna")
        If ZastavarnaDetailBindingSource.Current("SerioveCisloZastavarna") Is DBNull.Value Then SerioveCisloZasDetail = "" Else If ZastavarnaDetailBindingSource.Current("SerioveCisloZastavarna") = "" Then SerioveCisloZasDetail = "" Else SerioveCisloZasDetail = ZastavarnaDetailBindingSource.Current("SerioveCisloZastavarna")
        If ZastavarnaDetailBindingSource.Current("PrislusenstviZastavarna") Is DBNull.Value Then PrislusenstviZasDetail = "" Else If ZastavarnaDetailBindingSource.Current("PrislusenstviZastavarna") = "" Then PrislusenstviZasDetail = "" Else PrislusenstviZasDetail = ZastavarnaDetailBindingSource.Current("PrislusenstviZastavarna")
        If ZastavarnaDetailBindingSource.Current("PoznamkaZastavarna") Is DBNull.Value Then PoznamkaZasDetail = "" Else If ZastavarnaDetailBindingSource.Current("PoznamkaZastavarna") = "" Then PoznamkaZasDetail = "" Else PoznamkaZasDetail = ZastavarnaDetailBindingSource.Current("PoznamkaZastavarna")
        If ZastavarnaDetailBindingSource.Current("Poznamka2Zastavarna") Is DBNull.Value Then Poznamka2ZasDetail = "" Else If ZastavarnaDetailBindingSource.Current("Poznamka2Zastavarna") = "" Then Poznamka2ZasDetail = "" Else Poznamka2ZasDetail = ZastavarnaDetailBindingSource.Current("Poznamka2Zastavarna")
        If ZastavarnaDetailBindingSource.Current("Skupiny") Is DBNull.Value Then SkupinyZasDetail = "" Else If ZastavarnaDetailBindingSource.Current("Skupiny") = "" Then SkupinyZasDetail = "" Else SkupinyZasDetail = ZastavarnaDetailBindingSource.Current("Skupiny")
    End Sub
    ''' <summary>
    ''' The boxes get the loaded values, then VypocetZastavy recomputes the fee, return amount and
    ''' due date from the loan and the current days. Those boxes can therefore end up differing from
    ''' the stored values.
    ''' </summary>
    Public Sub ZapisDetailZastavarny()
        txSkupina.Text = SkupinyZasDetail
        txPoznamka.Text = PoznamkaZasDetail
        txPrislusenstvi.Text = PrislusenstviZasDetail
        txVyrobniCislo.Text = SerioveCisloZasDetail
        txPujceno.Text = ZastavenoZaZasDetail
        txDoporucenyProdej.Text = ProdejZasDetail
        txPoplatek.Text = PoplatekZasDetail
        txVratit.Text = VracenoZasDetail
        RyzostZlato.SelectedItem = RyzostZasDetail
        txGramu.Text = GramuZasDetail
        txKcZaGram.Text = KcZaGramZasDetail
        txKusuKovu.Text = PocetKsKovuZasDetail
        VypocetZastavy()
    End Sub
    ''' <summary>
    ''' The four metal groups share the gold tab, phones have their own tab, and every other group
    ''' uses the accessories tab.
    ''' </summary>
    Public Sub OtevriDetailZastavrny()
        If SkupinyZasDetail = "Zlato" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyZasDetail = "Zlato zlomky" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyZasDetail = "Stříbro" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyZasDetail = "Stříbro zlomky" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyZasDetail = "Mobilní telefony" Then
            TabControl1.SelectedTab = TabMobil
        Else
            TabControl1.SelectedTab = TabPrislusenstvi
        End If
    End Sub
    ''' <summary>
    ''' Walks the detail rows from the first. NajdiDetailPredmetu moves on only when a row does not
    ''' match, so once row 2 of 5 matches, the remaining passes find and load that same row again.
    ''' </summary>
    Public Sub ProjdiDetail()
        If ZastavarnaDetailBindingSource.Count.ToString > 0 Then
            ZastavarnaDetailBindingSource.MoveFirst()
            For i = 1 To ZastavarnaDetailBindingSource.Count
                NajdiDetailPredmetu()
            Next
        End If
        ' With no matching row, PredmetZasDetail holds the last row's name, or its earlier value
        ' when the list is empty. The group list is then opened so a group can be picked by hand.
        If PredmetZasDetail = txPredmet.Text Then
        Else
            LbSkupina.DroppedDown = True
            Cursor.Current = Cursors.Default
        End If
    End Sub
    Public Sub NajdiDetailPredmetu()
        If ZastavarnaDetailBindingSource.Count > 0 Then
            ' Stores the row's item name in PredmetZasDetail, which ProjdiDetail compares
            ' afterwards.
            If ZastavarnaDetailBindingSource.Current("PredmetZastavarna") Is DBNull.Value Then PredmetZasDetail = "" Else If ZastavarnaDetailBindingSource.Current("PredmetZastavarna") = "" Then PredmetZasDetail = "" Else PredmetZasDetail = ZastavarnaDetailBindingSource.Current("PredmetZastavarna")
            If PredmetZasDetail = txPredmet.Text Then
                NactiDetailZastavarny()
                ZapisDetailZastavarny()
                ' Clears the group list selection after the group name has been written into
                ' txSkupina.
                LbSkupina.SelectedIndex = -1
            Else
                ZastavarnaDetailBindingSource.MoveNext()
            End If
        End If
    End Sub
    Public Sub PotvrditVyberPredmetu()
        ' Copies the list text only when something is selected.
        If LbPredmet.SelectedIndex >= 0 Then txPredmet.Text = LbPredmet.Text
    End Sub
    ''' <summary>
    ''' Enter in the item list: the chosen item is looked up, then the group box takes over.
    ''' </summary>
    Public Sub PrejitNaSkupinu()
        ProjdiDetail()
        txSkupina.Focus()
    End Sub
#End Region
#Region "NAPOVIDY PREDMETU"
    Private Sub LbPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LbPredmet.MouseClick
        ' zmena is set to "ano" by mouse and focus on the list and to "ne" by arrow keys in
        ' txPredmet. txPredmet_TextChanged uses it to skip the detail lookup once.
        zmena = "ano"
    End Sub
    Private Sub LbPredmet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbPredmet.GotFocus
        zmena = "ano"
    End Sub
    Private Sub LbPredmet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbPredmet.LostFocus
        ' Leaving the item list sends focus to the group box.
        txSkupina.Focus()
    End Sub
    Private Sub LbPredmet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbPredmet.SelectedIndexChanged
        ' Acts only while the list itself has focus. txPredmet_TextChanged changes SelectedIndex
        ' while txPredmet has focus, and this test keeps that change from writing the text back.
        If LbPredmet.Focused Then txPredmet.Text = LbPredmet.SelectedValue
    End Sub
    Private Sub LbPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LbPredmet.KeyPress
        If e.KeyChar = Chr(13) Then PrejitNaSkupinu()
    End Sub
#End Region
#Region "VYBER PREDMETU"
    Private Sub txPredmet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txPredmet.KeyDown
        ' Arrow keys step through LbPredmet without the resulting text change running the detail
        ' lookup: with zmena "ne", txPredmet_TextChanged only flips it back to "ano".
        zmena = "ne"
        Dim index As Integer = LbPredmet.SelectedIndex
        If e.KeyCode = Keys.Up Then
            ' Up stops at the first item and Down at the last. From no selection (-1), Down goes
            ' to item 0.
            If index > 0 Then
                LbPredmet.SelectedIndex = index - 1
                txPredmet.Text = LbPredmet.SelectedValue
                ' Also refreshes txSkupina and SkupinyZasDetail from LbSkupina.
                PotvrditVyberSkupinu()
            End If
        End If
        If e.KeyCode = Keys.Down Then
            If index < LbPredmet.Items.Count - 1 Then
                LbPredmet.SelectedIndex = index + 1
                txPredmet.Text = LbPredmet.SelectedValue
                PotvrditVyberSkupinu()
            End If
        End If
    End Sub
    Private Sub txPredmet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPredmet.LostFocus
        If LbPredmet.Enabled Then
            ' Errors from closing the list are caught and ignored.
            Try
                LbPredmet.DroppedDown = False
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub txPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txPredmet.MouseClick
        If LbPredmet.Enabled Then
            ' A click on the box opens the list with nothing selected and selects all the text, so
            ' typing replaces the name.
            If LbPredmet.DroppedDown Then
            Else
                LbPredmet.SelectedIndex = -1
                LbPredmet.DroppedDown = True
                txPredmet.Focus()
                txPredmet.SelectionStart = 0
                txPredmet.SelectionLength = txPredmet.Text.Length
            End If
        End If
    End Sub
    Private Sub txPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPredmet.KeyPress
        If LbPredmet.Enabled Then
            If e.KeyChar = Chr(13) Then
                ' Empty text clears the selection, so no lookup runs below.
                If txPredmet.Text = "" Then LbPredmet.SelectedIndex = -1
                ' With nothing selected, no lookup runs, but the tab still opens for the current
                ' SkupinyZasDetail.
                If LbPredmet.SelectedValue = Nothing Then
                Else
                    txPredmet.Text = LbPredmet.SelectedValue
                    ProjdiDetail()
                End If
                OtevriDetailZastavrny()
                LbSkupina.DroppedDown = True 'otevre seznam
                txSkupina.Focus() 'nastavi focus
            End If
        End If
    End Sub
    Private Sub txPredmet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPredmet.TextChanged
        If LbPredmet.Enabled = True Then
            ' Setting Text from code moves the caret to 0, so only typed text, with the caret
            ' after it, searches the list.
            If txPredmet.SelectionStart = 0 Then 'kursor na 0
            Else 'jinak
                Dim zadanyText As String = txPredmet.Text
                Dim index As Integer
                ' An exact match wins; otherwise the first item that starts with the text,
                ' ignoring case, is selected; with neither, the selection is cleared. Typing "Pr"
                ' selects the first item beginning with "Pr".
                index = LbPredmet.FindStringExact(zadanyText)
                If index >= 0 Then
                    LbPredmet.SelectedIndex = index
                Else
                    index = LbPredmet.FindString(zadanyText)
                    If index >= 0 Then
                        LbPredmet.SelectedIndex = index
                    Else
                        LbPredmet.SelectedItem = Nothing
                    End If
                End If
            End If
        End If
        If txPredmet.Text = "" Then
        Else
            ' When the text equals the selected item, the first such change after an arrow key
            ' only resets zmena. Any later one looks the item up and opens its tab.
            If txPredmet.Text = LbPredmet.SelectedValue Then
                If zmena = "ne" Then
                    zmena = "ano"
                Else
                    ProjdiDetail()
                    OtevriDetailZastavrny()
                    txPredmet.Focus()
                End If
            End If
        End If
        Dim PocetZnaku As Integer = txPredmet.Text.Length()
        If PocetZnaku > 100 Then
            MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & PocetZnaku, "Upozornění")
            ' Drops the last characters, so the first 100 are kept. For example, of 130 characters
            ' it keeps characters 0 to 99.
            txPredmet.Text = txPredmet.Text.Substring(0, 100)
        End If
    End Sub
#End Region
#Region "NAPOVIDY SKUPINY"
    ''' <summary>
    ''' The list text is taken only when something is selected, but SkupinyZasDetail always follows
    ''' the box, even for a name that is not in the list.
    ''' </summary>
    Public Sub PotvrditVyberSkupinu()
        If LbSkupina.SelectedIndex >= 0 Then txSkupina.Text = LbSkupina.Text
        SkupinyZasDetail = txSkupina.Text
    End Sub
    Public Sub OtevriSkupinuDetail()
        ' Only the gold and silver groups set the configured price per gram, in txKcZaGram and in the item row.
        ' Other groups leave it as it was.
        If SkupinyZasDetail = "Zlato" Then
            TabControl1.SelectedTab = TabZlato
            txKcZaGram.Text = NastaveniZaZlato
            Zastavarna2BindingSource.Current("KcZaGramZastavarna") = NastaveniZaZlato
            ' Commits the pending edit on Zastavarna2BindingSource before the first VecZlato item is
            ' selected and focused.
            Zastavarna2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyZasDetail = "Zlato zlomky" Then
            TabControl1.SelectedTab = TabZlato
            txKcZaGram.Text = NastaveniZlatoZlomky
            Zastavarna2BindingSource.Current("KcZaGramZastavarna") = NastaveniZlatoZlomky
            Zastavarna2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyZasDetail = "Stříbro" Then
            TabControl1.SelectedTab = TabZlato
            txKcZaGram.Text = NastaveniZaStribro
            Zastavarna2BindingSource.Current("KcZaGramZastavarna") = NastaveniZaStribro
            Zastavarna2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyZasDetail = "Stříbro zlomky" Then
            TabControl1.SelectedTab = TabZlato
            ' Silver fragments use the silver price NastaveniZaStribro.
            txKcZaGram.Text = NastaveniZaStribro
            Zastavarna2BindingSource.Current("KcZaGramZastavarna") = NastaveniZaStribro
            Zastavarna2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyZasDetail = "Mobilní telefony" Then
            ' Phones and all other groups set no price per gram; focus goes to the accessories
            ' box.
            TabControl1.SelectedTab = TabMobil
            txPrislusenstvi.Focus()
        Else
            TabControl1.SelectedTab = TabPrislusenstvi
            txPrislusenstvi.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Confirms first so that OtevriSkupinuDetail sees the new SkupinyZasDetail.
    ''' </summary>
    Public Sub PrejitNaDetail()
        PotvrditVyberSkupinu()
        OtevriSkupinuDetail()
    End Sub
    Private Sub LbSkupina_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbSkupina.SelectedIndexChanged
        ' Acts only when the list has focus, so selections made by txSkupina_KeyUp or
        ' txSkupina_TextChanged do not apply the group. Here the group also gets its code through
        ' ZapisSkupinu.
        If LbSkupina.Focused Then
            If LbSkupina.SelectedIndex >= 0 Then
                txSkupina.Text = LbSkupina.Text
                SkupinyZasDetail = LbSkupina.Text
                OtevriSkupinuDetail()
                ZapisSkupinu()
            End If
        End If
    End Sub
    Private Sub LbSkupina_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LbSkupina.KeyPress
        If e.KeyChar = Chr(13) Then PrejitNaDetail()
    End Sub
#End Region
#Region "VYBER SKUPINY"
    Private Sub txSkupina_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txSkupina.GotFocus
    End Sub
    Private Sub txSkupina_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txSkupina.KeyPress
        If LbSkupina.Enabled Then
            If e.KeyChar = Chr(13) Then
                PrejitNaDetail()
                ' The list is closed after the group has been applied.
                If LbSkupina.DroppedDown Then LbSkupina.DroppedDown = False
            End If
        End If
    End Sub
    Private Sub txSkupina_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txSkupina.KeyUp
        ' Arrow keys move the group selection only while the box is editable.
        If txSkupina.ReadOnly = False Then
            Try
                Dim index As Integer = LbSkupina.SelectedIndex
                If e.KeyCode = Keys.Up Then
                    If index > 0 Then
                        LbSkupina.SelectedIndex = index - 1
                        PotvrditVyberSkupinu()
                    End If
                End If
                If e.KeyCode = Keys.Down Then
                    ' Down needs a selection. From the last item, index + 1 is out of range, the
                    ' exception is caught and nothing changes. Unlike the item box, Down from no
                    ' selection does nothing.
                    If index >= 0 Then
                        LbSkupina.SelectedIndex = index + 1
                        PotvrditVyberSkupinu()
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub
    Private Sub txSkupina_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txSkupina.LostFocus
        If LbSkupina.Enabled Then
            If LbSkupina.DroppedDown Then LbSkupina.DroppedDown = False
        End If
    End Sub
    Private Sub txSkupina_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txSkupina.MouseClick
        ' A click opens the list and selects all the text, as in txPredmet.
        If LbSkupina.Enabled Then
            LbSkupina.DroppedDown = True
            txSkupina.Focus()
            txSkupina.SelectionStart = 0
            txSkupina.SelectionLength = txSkupina.Text.Length
        End If
    End Sub
#End Region
    Private Sub txSkupina_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txSkupina.TextChanged
        If LbSkupina.Enabled = True Then
            Dim what As String
            Dim which As Integer
            ' Same search as txPredmet_TextChanged: only typed text searches, an exact match comes
            ' first, then a prefix match, else the selection is cleared. Nothing is applied here;
            ' PrejitNaDetail or the list does that.
            If txSkupina.SelectionStart <> 0 Then
                what = txSkupina.Text
                which = LbSkupina.FindStringExact(what)
                If which >= 0 Then
                    LbSkupina.SelectedIndex = which
                Else
                    which = LbSkupina.FindString(what)
                    If which >= 0 Then
                        LbSkupina.SelectedIndex = which
                    Else
                        LbSkupina.SelectedItem = Nothing
                    End If
                End If
            Else
            End If
        End If
    End Sub

#Region "Zápis skupiny"
    ''' <summary>
    ''' Walks the whole group list and copies the ID-Skupin of each row whose name equals
    ''' txSkupina.Text into KodSkupinyZastavarna. With duplicate names the last match wins, and with no
    ''' match the code is left unchanged. The position of SkupinyBindingSource ends on the last row.
    ''' </summary>
    Public Sub ZapisSkupinu()
        SkupinaProZapis = txSkupina.Text
        SkupinyBindingSource.MoveFirst()
        For i As Integer = 1 To SkupinyBindingSource.Count
            NactenaSkupina = SkupinyBindingSource.Current("Skupiny")
            If NactenaSkupina = SkupinaProZapis Then
                ZapisKoduSkupiny = SkupinyBindingSource.Current("ID-Skupin")
                Zastavarna2BindingSource.Current("KodSkupinyZastavarna") = ZapisKoduSkupiny
                Zastavarna2BindingSource.EndEdit()
            End If
            SkupinyBindingSource.MoveNext()
        Next
    End Sub
#End Region

#Region "Adresa v záhlaví vpravo"

    ''' <summary>
    ''' Enter walks the address boxes in the order A4, A5, A6, A7, A71, A72, A8, A9, A10, A12, and
    ''' A12 opens the item list.
    ''' </summary>
    Private Sub A4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A4.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A5.Focus()
        End If
    End Sub

    Private Sub A4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.TextChanged

    End Sub


    Private Sub A5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A6.Focus()
        End If
    End Sub

    Private Sub A5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.TextChanged

    End Sub



    Private Sub A6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A6.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A7.Focus()
        End If
    End Sub

    Private Sub A6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.TextChanged

    End Sub


    Private Sub A7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A7.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A71.Focus()
        End If
    End Sub

    Private Sub A7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.TextChanged

    End Sub
    Private Sub A71_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A71.KeyPress
        ' Digits are inserted at the caret here and marked handled so the box does not add them a
        ' second time. Other keys go to DesetinnaCarka2 with the box and its text in the shared
        ' fields. Control keys such as Backspace and Enter then pass on, and every other key is
        ' dropped.
        If A71.ReadOnly = False Then
            Dim znak As Char
            If e.KeyChar = ChrW(Keys.Return) Then
                A72.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = A71
                CisloUniversal = textboxNeutral.Text
                DesetinnaCarka2()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = A71
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub A71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A71.TextChanged

    End Sub

    Private Sub A72_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A72.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A8.Focus()
        End If
    End Sub

    Private Sub A72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A72.TextChanged

    End Sub


    Private Sub A8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A8.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A9.Focus()
        End If
    End Sub

    Private Sub A8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A8.TextChanged

    End Sub


    Private Sub A9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A9.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A10.Focus()
        End If
    End Sub

    Private Sub A9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A9.TextChanged

    End Sub

    Private Sub A10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A10.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            A12.Focus()
        End If
    End Sub

    Private Sub A10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A10.TextChanged

    End Sub


    Private Sub A12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles A12.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Enter on the last address box opens the item list and restores the normal cursor
            ' before the item name gets focus.
            LbPredmet.DroppedDown = True
            System.Windows.Forms.Cursor.Current = Cursors.Default
            txPredmet.Focus()
        End If
    End Sub

    Private Sub A12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A12.TextChanged

    End Sub


#End Region

#Region "Poznamka"
    Private Sub txPoznamka_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPoznamka.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txVyrobniCislo.Focus()
            ' Handled keeps the Enter key out of the note box after focus has moved.
            e.Handled = True
        End If
    End Sub
    Private Sub txPoznamka_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPoznamka.LostFocus
        ' Selecting 500 characters from 0 and writing the selection back cuts the note to its
        ' first 500 characters. SelectionLength is clamped to the text, so shorter notes stay as
        ' they are; a 620-character note keeps 500.
        txPoznamka.SelectionStart = 0
        txPoznamka.SelectionLength = 500
        txPoznamka.Text = txPoznamka.SelectedText
    End Sub


    Private Sub txPoznamka_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPoznamka.TextChanged

    End Sub

#End Region

#Region "přislušenství"
    Private Sub txPrislusenstvi_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPrislusenstvi.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPoznamka.Focus()
            e.Handled = True
        End If
    End Sub
    Private Sub txPrislusenstvi_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPrislusenstvi.LostFocus
        ' Same cut as the note box, to 500 characters.
        txPrislusenstvi.SelectionStart = 0
        txPrislusenstvi.SelectionLength = 500
        txPrislusenstvi.Text = txPrislusenstvi.SelectedText
    End Sub
    Private Sub txPrislusenstvi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPrislusenstvi.TextChanged

    End Sub
#End Region

#Region "Výrobní číslo"
    Private Sub txVyrobniCislo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txVyrobniCislo.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Enter goes on to the term list and opens it.
            LbDnyZastavy.Focus()
            LbDnyZastavy.DroppedDown = True
        End If
    End Sub
    Private Sub txVyrobniCislo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVyrobniCislo.LostFocus
        ' Cuts the text to its first 100 characters.
        txVyrobniCislo.SelectionStart = 0
        txVyrobniCislo.SelectionLength = 100
        txVyrobniCislo.Text = txVyrobniCislo.SelectedText
    End Sub


    Private Sub txVyrobniCislo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txVyrobniCislo.TextChanged

    End Sub
#End Region

#Region "Výkup"
    Private Sub txPujceno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPujceno.KeyPress
        ' Same digit filter as A71, but other keys go to ciselnePole.
        If txPujceno.ReadOnly = False Then
            Dim znak As Char
            If e.KeyChar = ChrW(Keys.Return) Then
                txDoporucenyProdej.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txPujceno
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txPujceno
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub txPujceno_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPujceno.LostFocus

    End Sub

    Private Sub txPujceno_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPujceno.TextChanged
        ' Only typing recomputes. VypocetZastavyZl sets this box from code and then calls
        ' VypocetPoplatku itself.
        If txPujceno.Focused Then
            VypocetZastavy()
        End If
    End Sub
#End Region

#Region " doporučený prodej"

    ''' <summary>
    ''' Return moves to the save button.
    ''' </summary>
    Private Sub txDoporucenyProdej_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txDoporucenyProdej.KeyPress
        If txDoporucenyProdej.ReadOnly = False Then
            Dim znak As Char
            If e.KeyChar = ChrW(Keys.Return) Then
                tlUlozit.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txDoporucenyProdej
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            Else
                znak = e.KeyChar
                ch = znak.ToString
                pismeno = ch
                textboxNeutral = txDoporucenyProdej
                textboxNeutral.SelectedText = ch
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txDoporucenyProdej_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txDoporucenyProdej.TextChanged

    End Sub

#End Region

#Region "VecZlato"
    Private Sub VecZlato_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VecZlato.GotFocus
    End Sub
    Private Sub VecZlato_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VecZlato.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Enter picks the first fineness and moves to it.
            RyzostZlato.SelectedIndex = 0
            RyzostZlato.Focus()
        End If
    End Sub
    Private Sub VecZlato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VecZlato.SelectedIndexChanged
        If VecZlato.Focused Then
            txPredmet.Text = VecZlato.SelectedItem
            ' EndEdit pushes the new item name into the current Zastavarna2 row straight away.
            Zastavarna2BindingSource.EndEdit()
        End If
    End Sub
#End Region

#Region "RyzostZlato"
    Private Sub RyzostZlato_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RyzostZlato.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Enter selects the first detail entry and moves to it.
            DetailZlato.SelectedIndex = 0
            DetailZlato.Focus()
        End If
    End Sub
    Private Sub RyzostZlato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RyzostZlato.SelectedIndexChanged

    End Sub
#End Region

#Region "Detail zlato"

    Private Sub DetailZlato_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles DetailZlato.ItemCheck
        ' Only clicks in the list itself change the price, and only for the "Zlato" group.
        ' Checking "Č. punc" or "VIP Klient" adds 20 to the price per gram, "Kamen(y)" takes 20
        ' off, and unchecking reverses the change. For example, 1000 becomes 1020 with punc
        ' checked, then 1000 again with stones checked. The test uses the selected item, not
        ' e.Index.
        If DetailZlato.Focused Then
            If txSkupina.Text = "Zlato" Then
                ' A negative price is first reset to 0.
                If CDbl(txKcZaGram.Text) < 0 Then
                    txKcZaGram.Text = 0
                End If
                If e.NewValue = CheckState.Checked Then
                    If DetailZlato.SelectedItem = "Č. punc" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) + 20
                    End If
                    If DetailZlato.SelectedItem = "Kamen(y)" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) - 20
                    End If
                    If DetailZlato.SelectedItem = "VIP Klient" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) + 20
                    End If
                Else
                    If DetailZlato.SelectedItem = "Č. punc" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) - 20
                    End If
                    If DetailZlato.SelectedItem = "Kamen(y)" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) + 20
                    End If
                    If DetailZlato.SelectedItem = "VIP Klient" Then
                        txKcZaGram.Text = Val(txKcZaGram.Text) - 20
                    End If
                End If
            End If
            ' txKcZaGram recomputes on TextChanged only while it has focus, so the loan is
            ' recomputed here explicitly.
            VypocetZastavyZl()
        End If
    End Sub

    Private Sub DetailZlato_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DetailZlato.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txGramu.Focus()
        End If
    End Sub

    Private Sub DetailZlato_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailZlato.SelectedIndexChanged

    End Sub

    Private Sub txGramu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txGramu.KeyPress
        ' Digits are inserted here and other keys go to ciselnePole; this box has no ReadOnly
        ' test.
        Dim znak As Char
        If e.KeyChar = ChrW(Keys.Return) Then
            txKcZaGram.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txGramu
            CisloUniversal = textboxNeutral.Text
            ciselnePole()
            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            End If
            e.Handled = True
        Else
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txGramu
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub
    Private Sub txGramu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txGramu.TextChanged
        ' Only typing recomputes the loan from weight and price.
        If txGramu.Focused Then
            VypocetZastavyZl()
        End If
    End Sub
    Private Sub txKcZaGram_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKcZaGram.KeyPress
        Dim znak As Char
        If e.KeyChar = ChrW(Keys.Return) Then
            txKusuKovu.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txKcZaGram
            CisloUniversal = textboxNeutral.Text
            ciselnePole()
            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            End If
            e.Handled = True
        Else
            znak = e.KeyChar
            ch = znak.ToString
            pismeno = ch
            textboxNeutral = txKcZaGram
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub
    Private Sub txKcZaGram_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txKcZaGram.TextChanged
        If txKcZaGram.Focused Then
            VypocetZastavyZl()
        End If
    End Sub

    Private Sub txKusuKovu_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKusuKovu.KeyPress
        Dim znak As Char
        ' Enter goes to the accessories box; the digit filter is the same as for txGramu.
        If e.KeyChar = ChrW(Keys.Return) Then
            txPrislusenstvi.Focus()
        End If
        If Not Char.IsDigit(e.KeyChar) Then
            znak = e.KeyChar
            ch = znak.ToString
            textboxNeutral = txKusuKovu
            CisloUniversal = textboxNeutral.Text
            ciselnePole()
            If Char.IsControl(e.KeyChar) Then
                Exit Sub
            End If
            e.Handled = True
        Else
            znak = e.KeyChar
            ch = znak.ToString
            textboxNeutral = txKusuKovu
            textboxNeutral.SelectedText = ch
            e.Handled = True
        End If
    End Sub

    Private Sub txKusuKovu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txKusuKovu.TextChanged

    End Sub

#End Region

#Region "Zadáni telefonu"

    Private Sub txCisloMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txCisloMobil.KeyPress
        ' Enter walks number, PIN, credit, the detail list and then accessories. Handled keeps the
        ' key out of the boxes.
        If e.KeyChar = ChrW(Keys.Return) Then
            txPinMobil.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub txCisloMobil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txCisloMobil.TextChanged

    End Sub

    Private Sub txPinMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPinMobil.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txKreditMobil.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub txPinMobil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPinMobil.TextChanged

    End Sub

    Private Sub txKreditMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txKreditMobil.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            DetailMobil.Focus()
            ' Selects the first entry so the list has a current item.
            DetailMobil.SelectedIndex = 0
            e.Handled = True
        End If
    End Sub

    Private Sub txKreditMobil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txKreditMobil.TextChanged

    End Sub

    Private Sub DetailMobil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DetailMobil.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPrislusenstvi.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub DetailMobil_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailMobil.SelectedIndexChanged

    End Sub

#End Region


#Region "Dny, poplatek"
    Private Sub txDny_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txDny.KeyPress
        ' Digits are left to the box itself. Only other keys go to ciselnePole, and control keys
        ' pass on.
        If txDny.ReadOnly = False Then
            If e.KeyChar = ChrW(Keys.Return) Then
                txPujceno.Focus()
            End If
            If Not Char.IsDigit(e.KeyChar) Then
                ch = e.KeyChar.ToString
                pismeno = ch
                textboxNeutral = txDny
                CisloUniversal = textboxNeutral.Text
                ciselnePole()
                If Char.IsControl(e.KeyChar) Then
                    Exit Sub
                End If
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txDny_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txDny.TextChanged
        ' Typed days recompute the fee.
        If txDny.Focused Then
            VypocetZastavy()
        End If
    End Sub

    Private Sub LbDnyZastavy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LbDnyZastavy.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then txPujceno.Focus()
    End Sub

    Private Sub LbDnyZastavy_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbDnyZastavy.LostFocus
        ' Leaving the term list closes it.
        If LbDnyZastavy.DroppedDown Then LbDnyZastavy.DroppedDown = False
    End Sub

    Private Sub LbDnyZastavy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbDnyZastavy.SelectedIndexChanged
        ' Acts only on a choice made in the list: the days go to txDny and to the row. txDny
        ' recomputes only while it has focus, so the fee is computed here. Val takes the leading
        ' number of the list text.
        If LbDnyZastavy.Focused And LbDnyZastavy.SelectedIndex >= 0 Then
            txDny.Text = LbDnyZastavy.Text
            Zastavarna2BindingSource.Current("DnuZastavarna") = Val(LbDnyZastavy.Text)
            VypocetZastavy()
        End If
    End Sub

    Private Sub CheckedListBox5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckedListBox5.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            txPrislusenstvi.Focus()
            e.Handled = True
        End If
    End Sub

    Private Sub CheckedListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox5.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Other handlers call this; it only runs VypocetPoplatku.
    ''' </summary>
    Public Sub VypocetZastavy()
        VypocetPoplatku()
    End Sub

    ''' <summary>
    ''' Fee of the item: the first DnuZastavy tier that covers the days (the last tier above all of
    ''' them), its Procent or, for a VIP item, ProcentVIP, at least ZPoplatekNastaveni. Vrátit is the
    ''' loan plus the fee, the due date the pledge date plus the days.
    ''' </summary>
    Public Sub VypocetPoplatku()
        ' There is nothing to compute without a current item or a tier table.
        If Zastavarna2BindingSource.Count = 0 Or DnuZastavyBindingSource.Count = 0 Then Exit Sub
        ' A non-numeric loan counts as 0; the fee is then 0 and the minimum below is not applied.
        If IsNumeric(txPujceno.Text) Then ZastavenoZaZasVypocet = CDbl(txPujceno.Text) Else ZastavenoZaZasVypocet = 0
        Dim dnu As Integer = Val(txDny.Text)
        Dim sloupec As String = "Procent"
        If Zastavarna2BindingSource.Current("VIPZastavarna").ToString = "ano" Then sloupec = "ProcentVIP"
        Dim procent As Double = 0
        ' Tiers are read in list order, so they must be sorted by Dnu ascending for the first
        ' covering tier to be the shortest. With tiers of 7, 14 and 30 days at 5, 8 and 12
        ' percent, 10 days stops at the 14-day tier with 8 percent, while 40 days passes all of
        ' them and keeps the 30-day tier's 12 percent.
        For i As Integer = 0 To DnuZastavyBindingSource.Count - 1
            Dim r As DataRowView = DnuZastavyBindingSource.Item(i)
            procent = Val(r(sloupec).ToString)
            If Val(r("Dnu").ToString) >= dnu Then Exit For
        Next
        ' A loan of 2000 at 8 percent gives 160; with a minimum fee of 200 the fee becomes 200 and
        ' the return amount 2200. Math.Round rounds halves to even.
        PoplatekZasVypocet = Math.Round(ZastavenoZaZasVypocet * (procent / 100))
        If ZastavenoZaZasVypocet > 0 And PoplatekZasVypocet < NastaveniMinimalniPoplatek Then PoplatekZasVypocet = NastaveniMinimalniPoplatek
        VracenoZasVypocet = ZastavenoZaZasVypocet + PoplatekZasVypocet
        ' A box text that is not a date leaves DatumZastavyJe at its earlier value. The due date
        ' is that date plus the days, for example the pledge date plus 14.
        If IsDate(txDatumZastavy.Text) Then DatumZastavyJe = CDate(txDatumZastavy.Text)
        DatumVyplaceniJe = DatumZastavyJe.AddDays(dnu)
        ' The row and the display boxes both get the results, so OveritZastavarnu then finds the
        ' fee and the return amount non-null.
        Zastavarna2BindingSource.Current("PoplatekZastavarna") = PoplatekZasVypocet
        Zastavarna2BindingSource.Current("VracenoZastavarna") = VracenoZasVypocet
        Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") = DatumVyplaceniJe
        txPoplatek.Text = PoplatekZasVypocet
        txVratit.Text = VracenoZasVypocet
        txDatumVyplaceni.Text = DatumVyplaceniJe
    End Sub

    ''' <summary>
    ''' Gold and silver: the loan is weight times the price per gram, which may not exceed
    ''' ZZlatoMaxNastaveni; the recommended sale is weight times the sale price per gram.
    ''' </summary>
    Public Sub VypocetZastavyZl()
        SkupinaProZapis = txSkupina.Text
        ' Only the four metal groups compute the loan from weight.
        If SkupinaProZapis <> "Zlato" And SkupinaProZapis <> "Zlato zlomky" And SkupinaProZapis <> "Stříbro" And SkupinaProZapis <> "Stříbro zlomky" Then Exit Sub
        If IsNumeric(txGramu.Text) Then GramuZasVypocet = CDbl(txGramu.Text) Else GramuZasVypocet = 0
        If IsNumeric(txKcZaGram.Text) Then KcZaGramZasVypocet = CDbl(txKcZaGram.Text) Else KcZaGramZasVypocet = 0
        ' Only the gold groups, "Zlato" and "Zlato zlomky", are capped, and only when a maximum
        ' above 0 is set. If txKcZaGram has focus, writing it re-enters this method through its
        ' TextChanged; that run sees the capped price and shows no second message.
        If SkupinaProZapis.StartsWith("Zlato") And NastaveniMaxZaZlato > 0 And KcZaGramZasVypocet > NastaveniMaxZaZlato Then
            MessageBox.Show("Cena za gram nesmí přesáhnout " & NastaveniMaxZaZlato, "Upozornění")
            KcZaGramZasVypocet = NastaveniMaxZaZlato
            txKcZaGram.Text = KcZaGramZasVypocet
        End If
        If SkupinaProZapis.StartsWith("Zlato") Then
            ' The sale uses NastaveniZlatoProdej for gold and NastaveniStribroVaP for silver. For
            ' example, 12.5 g at a sale price of 1000 per gram gives 12500.
            ProdejZasVypocet = Math.Round(GramuZasVypocet * NastaveniZlatoProdej)
        Else
            ProdejZasVypocet = Math.Round(GramuZasVypocet * NastaveniStribroVaP)
        End If
        ' 12.5 g at 900 per gram gives a loan of 11250. txPujceno recomputes only while it has
        ' focus, so VypocetPoplatku runs explicitly below.
        txPujceno.Text = Math.Round(GramuZasVypocet * KcZaGramZasVypocet)
        txDoporucenyProdej.Text = ProdejZasVypocet
        VypocetPoplatku()
    End Sub
#End Region

#Region "Pozice smlouvy"
    ''' <summary>
    ''' CurrentChanged and PositionChanged can both fire for one move; the position key in
    ''' ObnovitPolozku makes the second call return early.
    ''' </summary>
    Private Sub Zastavarna2BindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zastavarna2BindingSource.CurrentChanged
        ObnovitPolozku()
    End Sub

    Private Sub Zastavarna2BindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Zastavarna2BindingSource.PositionChanged
        ObnovitPolozku()
    End Sub

    ''' <summary>
    ''' The unbound boxes follow the current item: its group name, tab, fineness and term.
    ''' </summary>
    Public Sub ObnovitPolozku()
        If Zastavarna2BindingSource.Position < 0 Or Zastavarna2BindingSource.Position >= Zastavarna2BindingSource.Count Then Exit Sub
        ' Only a move to another row refreshes; edits of the current row keep what is typed.
        If ZmenaPoziceZastavarny = Zastavarna2BindingSource.Position & "/" & Zastavarna2BindingSource.Count Then Exit Sub
        ' The key is position and count, for example "2/5", so adding or removing a row refreshes
        ' even at the same position.
        ZmenaPoziceZastavarny = Zastavarna2BindingSource.Position & "/" & Zastavarna2BindingSource.Count
        Dim kod As Object = Zastavarna2BindingSource.Current("KodSkupinyZastavarna")
        SkupinyZasDetail = ""
        If kod IsNot DBNull.Value Then
            ' The group name is looked up by its ID in the group list. A null or unknown code
            ' leaves txSkupina empty.
            Dim pozice As Integer = SkupinyBindingSource.Find("ID-Skupin", kod)
            If pozice >= 0 Then SkupinyZasDetail = CType(SkupinyBindingSource.Item(pozice), DataRowView)("Skupiny").ToString
        End If
        txSkupina.Text = SkupinyZasDetail
        OtevriDetailZastavrny()
        ' ToString turns a null fineness into "".
        RyzostZlato.SelectedItem = Zastavarna2BindingSource.Current("RyzostZastavarna").ToString
        ' Only an exact match of the stored days selects a term; otherwise the list keeps its
        ' earlier selection. The term list writes to the row only while it has focus.
        Dim dny As Integer = LbDnyZastavy.FindStringExact(Zastavarna2BindingSource.Current("DnuZastavarna").ToString)
        If dny >= 0 Then LbDnyZastavy.SelectedIndex = dny
    End Sub
#End Region

End Class
