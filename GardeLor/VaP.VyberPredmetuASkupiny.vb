' Handles choosing an item name and then a group on the VaP form, each typed into a text box
' paired with a drop-down suggestion list. When the item text matches a row of
' VaPDetailBindingSource, ProjdiDetail walks the rows, NactiDetailZastavarny copies that row into
' the ...Detail fields, and ZapisDetailZastavarny pushes those fields into the form's text boxes.
' The group text, held in SkupinyVaPDetail, picks the tab to show and, for the four metal groups,
' the per-gram setting that fills txKcZaGram. The string flag zmena is set to "ne" by each key
' press in txPredmet and to "ano" by the list, so that TextChanged skips one row search after
' arrow-key browsing.
Partial Public Class VaP
    Inherits System.Windows.Forms.Form

#Region "DETAIL DAT"
    ''' <summary>
    ''' Copies the current row of VaPDetailBindingSource into the ...Detail fields. Numeric columns
    ''' become 0 when null or not above 0, the group code becomes 9 in those cases, and text columns
    ''' become "" when null. RabatVaP is stored in PoplatekVaPDetail. The caller must have
    ''' positioned the binding source on the wanted row first.
    ''' </summary>
    Public Sub NactiDetailZastavarny()
        If VaPDetailBindingSource.Current("PocetKovuVaP") Is DBNull.Value Then PocetKsKovuVaPDetail = 0 Else If VaPDetailBindingSource.Current("PocetKovuVaP") <= 0 Then PocetKsKovuVaPDetail = 0 Else PocetKsKovuVaPDetail = VaPDetailBindingSource.Current("PocetKovuVaP")
        If VaPDetailBindingSource.Current("DoporucenyVaP") Is DBNull.Value Then DoporucenyVaPDetail = 0 Else If VaPDetailBindingSource.Current("DoporucenyVaP") <= 0 Then DoporucenyVaPDetail = 0 Else DoporucenyVaPDetail = VaPDetailBindingSource.Current("DoporucenyVaP")
        If VaPDetailBindingSource.Current("ProdejVaP") Is DBNull.Value Then ProdejVaPDetail = 0 Else If VaPDetailBindingSource.Current("ProdejVaP") <= 0 Then ProdejVaPDetail = 0 Else ProdejVaPDetail = VaPDetailBindingSource.Current("ProdejVaP")
        If VaPDetailBindingSource.Current("RabatVaP") Is DBNull.Value Then PoplatekVaPDetail = 0 Else If VaPDetailBindingSource.Current("RabatVaP") <= 0 Then PoplatekVaPDetail = 0 Else PoplatekVaPDetail = VaPDetailBindingSource.Current("RabatVaP")
        If VaPDetailBindingSource.Current("NakupVaP") Is DBNull.Value Then NakupVaPDetail = 0 Else If VaPDetailBindingSource.Current("NakupVaP") <= 0 Then NakupVaPDetail = 0 Else NakupVaPDetail = VaPDetailBindingSource.Current("NakupVaP")
        If VaPDetailBindingSource.Current("KcZaGramVaP") Is DBNull.Value Then KcZaGramVaPDetail = 0 Else If VaPDetailBindingSource.Current("KcZaGramVaP") <= 0 Then KcZaGramVaPDetail = 0 Else KcZaGramVaPDetail = VaPDetailBindingSource.Current("KcZaGramVaP")
        If VaPDetailBindingSource.Current("GramuVaP") Is DBNull.Value Then GramuVaPDetail = 0 Else If VaPDetailBindingSource.Current("GramuVaP") <= 0 Then GramuVaPDetail = 0 Else GramuVaPDetail = VaPDetailBindingSource.Current("GramuVaP")
        If VaPDetailBindingSource.Current("KodSkupinyVaP") Is DBNull.Value Then KodSkupinyVaPDetail = 9 Else If VaPDetailBindingSource.Current("KodSkupinyVaP") <= 0 Then KodSkupinyVaPDetail = 9 Else KodSkupinyVaPDetail = VaPDetailBindingSource.Current("KodSkupinyVaP")
        If VaPDetailBindingSource.Current("RyzostVaP") Is DBNull.Value Then RyzostVaPDetail = "" Else If VaPDetailBindingSource.Current("RyzostVaP") = "" Then RyzostVaPDetail = "" Else RyzostVaPDetail = VaPDetailBindingSource.Current("RyzostVaP")
        If VaPDetailBindingSource.Current("SerioveCisloVaP") Is DBNull.Value Then SerioveCisloVaPDetail = "" Else If VaPDetailBindingSource.Current("SerioveCisloVaP") = "" Then SerioveCisloVaPDetail = "" Else SerioveCisloVaPDetail = VaPDetailBindingSource.Current("SerioveCisloVaP")
        If VaPDetailBindingSource.Current("PrislusenstviVaP") Is DBNull.Value Then PrislusenstviVaPDetail = "" Else If VaPDetailBindingSource.Current("PrislusenstviVaP") = "" Then PrislusenstviVaPDetail = "" Else PrislusenstviVaPDetail = VaPDetailBindingSource.Current("PrislusenstviVaP")
        If VaPDetailBindingSource.Current("PoznamkaVaP") Is DBNull.Value Then PoznamkaVaPDetail = "" Else If VaPDetailBindingSource.Current("PoznamkaVaP") = "" Then PoznamkaVaPDetail = "" Else PoznamkaVaPDetail = VaPDetailBindingSource.Current("PoznamkaVaP")
        If VaPDetailBindingSource.Current("Poznamka2VaP") Is DBNull.Value Then Poznamka2VaPDetail = "" Else If VaPDetailBindingSource.Current("Poznamka2VaP") = "" Then Poznamka2VaPDetail = "" Else Poznamka2VaPDetail = VaPDetailBindingSource.Current("Poznamka2VaP")
        If VaPDetailBindingSource.Current("Skupiny") Is DBNull.Value Then SkupinyVaPDetail = "" Else If VaPDetailBindingSource.Current("Skupiny") = "" Then SkupinyVaPDetail = "" Else SkupinyVaPDetail = VaPDetailBindingSource.Current("Skupiny")
    End Sub
    ''' <summary>
    ''' Fills the form from the fields loaded by NactiDetailZastavarny. It must run after that
    ''' method, because it reads only the fields and never the row. VypocetZastavy then runs on the
    ''' refreshed inputs.
    ''' </summary>
    Public Sub ZapisDetailZastavarny()
        txSkupina.Text = SkupinyVaPDetail
        txPoznamka.Text = PoznamkaVaPDetail
        txPrislusenstvi.Text = PrislusenstviVaPDetail
        txVyrobniCislo.Text = SerioveCisloVaPDetail
        txVykup.Text = NakupVaPDetail
        txDoporucenyProdej.Text = DoporucenyVaPDetail
        txPoplatek.Text = PoplatekVaPDetail
        txVratit.Text = ProdejVaPDetail
        ' Selection is by item value, so the purity string must equal one of the RyzostZlato items
        ' to be shown.
        RyzostZlato.SelectedItem = RyzostVaPDetail
        txGramu.Text = GramuVaPDetail
        txKcZaGram.Text = KcZaGramVaPDetail
        txKusuKovu.Text = PocetKsKovuVaPDetail
        VypocetZastavy()
    End Sub
    ''' <summary>
    ''' Picks the tab from the stored group alone, without moving focus. The four metal groups share
    ''' TabZlato, "Mobilní telefony" opens TabMobil, and any other text, including "", falls to
    ''' TabPrislusenstvi.
    ''' </summary>
    Public Sub OtevriDetailZastavrny()
        If SkupinyVaPDetail = "Zlato" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyVaPDetail = "Zlato zlomky" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyVaPDetail = "Stříbro" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyVaPDetail = "Stříbro zlomky" Then
            TabControl1.SelectedTab = TabZlato
        ElseIf SkupinyVaPDetail = "Mobilní telefony" Then
            TabControl1.SelectedTab = TabMobil
        Else
            TabControl1.SelectedTab = TabPrislusenstvi
        End If
    End Sub
    ''' <summary>
    ''' Linear search for the row whose item name equals txPredmet.Text. Once NajdiDetailPredmetu
    ''' matches, it stops moving, so the remaining passes reload the same row. For example, with 3
    ''' rows and a match in row 2: pass 1 moves on, pass 2 loads row 2, and pass 3 loads row 2
    ''' again.
    ''' </summary>
    Public Sub ProjdiDetail()
        If VaPDetailBindingSource.Count.ToString > 0 Then
            VaPDetailBindingSource.MoveFirst()
            For i = 1 To VaPDetailBindingSource.Count
                NajdiDetailPredmetu()
            Next
        End If
        ' PredmetVaPDetail holds the name of the last row read. If it still differs from the text,
        ' no row matched, so the group list opens for manual choice. With an empty source, the
        ' value is left over from an earlier search.
        If PredmetVaPDetail = txPredmet.Text Then
        Else
            LbSkupina.DroppedDown = True
            Cursor.Current = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' One search step: either load and show the current row when its name matches, or advance the
    ''' position by one.
    ''' </summary>
    Public Sub NajdiDetailPredmetu()
        If VaPDetailBindingSource.Count > 0 Then
            If VaPDetailBindingSource.Current("PredmetVaP") Is DBNull.Value Then PredmetVaPDetail = "" Else If VaPDetailBindingSource.Current("PredmetVaP") = "" Then PredmetVaPDetail = "" Else PredmetVaPDetail = VaPDetailBindingSource.Current("PredmetVaP")
            If PredmetVaPDetail = txPredmet.Text Then
                NactiDetailZastavarny()
                ZapisDetailZastavarny()
                ' Clears the group list selection so that a later Up/Down in txSkupina or a list
                ' choice starts without a preselected entry.
                LbSkupina.SelectedIndex = -1
            Else
                VaPDetailBindingSource.MoveNext()
            End If
        End If
    End Sub
    Public Sub PotvrditVyberPredmetu()
        If LbPredmet.SelectedIndex >= 0 Then txPredmet.Text = LbPredmet.Text
    End Sub
    ''' <summary>
    ''' Enter in the item list runs the row search, then hands focus to the group box.
    ''' </summary>
    Public Sub PrejitNaSkupinu()
        ProjdiDetail()
        txSkupina.Focus()
    End Sub
#End Region
#Region "NAPOVIDY PREDMETU"
    ''' <summary>
    ''' Clicking or focusing the list marks the next matching TextChanged as a real choice that
    ''' should trigger the row search.
    ''' </summary>
    Private Sub LbPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LbPredmet.MouseClick
        zmena = "ano"
    End Sub
    Private Sub LbPredmet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbPredmet.GotFocus
        zmena = "ano"
    End Sub
    ''' <summary>
    ''' Leaving the item list always moves focus on to the group box.
    ''' </summary>
    Private Sub LbPredmet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbPredmet.LostFocus
        txSkupina.Focus()
    End Sub
    Private Sub LbPredmet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbPredmet.SelectedIndexChanged
        ' The Focused check limits copying to changes the user makes in the list. Changes made
        ' from txPredmet_TextChanged happen while the text box has focus, so they do not write
        ' back into the text.
        If LbPredmet.Focused Then txPredmet.Text = LbPredmet.SelectedValue
    End Sub
    Private Sub LbPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LbPredmet.KeyPress
        If e.KeyChar = Chr(13) Then PrejitNaSkupinu()
    End Sub
#End Region
#Region "VYBER PREDMETU"
    Private Sub txPredmet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txPredmet.KeyDown
        ' Any key marks the change as typed. If the next TextChanged finds the text equal to the
        ' list value, it only resets the flag and skips the row search. Arrow browsing therefore
        ' does not reload details on each step.
        zmena = "ne"
        ' Up and Down move through the suggestion list without leaving the text box, and they stop
        ' at the first and last item.
        Dim index As Integer = LbPredmet.SelectedIndex
        If e.KeyCode = Keys.Up Then
            If index > 0 Then
                LbPredmet.SelectedIndex = index - 1
                txPredmet.Text = LbPredmet.SelectedValue
                ' Also re-confirms the group box against the group list and stores its text in
                ' SkupinyVaPDetail.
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
            Try
                ' Any exception from closing the drop-down is swallowed, so losing focus never
                ' interrupts the user.
                LbPredmet.DroppedDown = False
            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' A click on a closed list reopens it with nothing selected, returns focus to the text box and
    ''' selects all of its text, so typing replaces the previous name.
    ''' </summary>
    Private Sub txPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txPredmet.MouseClick
        If LbPredmet.Enabled Then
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
            ' Enter: an empty text clears the list selection. When the list has a value, the text
            ' takes it and the rows are searched. Either way the tab follows the current group,
            ' and the group step begins.
            If e.KeyChar = Chr(13) Then
                If txPredmet.Text = "" Then LbPredmet.SelectedIndex = -1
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
            ' Text typed by the user leaves the caret past position 0, so only then is the list
            ' synced. An exact match is tried first, then the first item that starts with the
            ' text, and otherwise the selection is cleared.
            If txPredmet.SelectionStart = 0 Then 'kursor na 0
            Else 'jinak
                Dim zadanyText As String = txPredmet.Text
                Dim index As Integer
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
        ' A non-empty text equal to the selected list value counts as a chosen item. The row
        ' search runs unless zmena shows that the change came from a key press.
        If txPredmet.Text = "" Then
        Else
            If txPredmet.Text = LbPredmet.SelectedValue Then
                If zmena = "ne" Then
                    zmena = "ano"
                Else
                    ProjdiDetail()
                    OtevriDetailZastavrny()
                    ' Focus is pulled back to the text box after the search, because the tab
                    ' switch can move it.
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
    ''' Takes the list entry when one is selected. Otherwise the text typed in the group box is
    ''' kept, and in both cases that text becomes SkupinyVaPDetail.
    ''' </summary>
    Public Sub PotvrditVyberSkupinu()
        If LbSkupina.SelectedIndex >= 0 Then txSkupina.Text = LbSkupina.Text
        SkupinyVaPDetail = txSkupina.Text
    End Sub
    ''' <summary>
    ''' Unlike OtevriDetailZastavrny, this also prepares input. For metal groups it loads the
    ''' per-gram rate, commits pending edits of VaP2BindingSource, selects the first VecZlato item
    ''' and focuses it. "Stříbro zlomky" takes the same rate as "Stříbro". Other groups focus
    ''' txPrislusenstvi.
    ''' </summary>
    Public Sub OtevriSkupinuDetail()
        If SkupinyVaPDetail = "Zlato" Then
            TabControl1.SelectedTab = TabZlato
            txKcZaGram.Text = NastaveniZaZlato
            VaP2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyVaPDetail = "Zlato zlomky" Then
            TabControl1.SelectedTab = TabZlato
            txKcZaGram.Text = NastaveniZlatoZlomky
            VaP2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyVaPDetail = "Stříbro" Then
            TabControl1.SelectedTab = TabZlato
            txKcZaGram.Text = NastaveniZaStribro
            VaP2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyVaPDetail = "Stříbro zlomky" Then
            TabControl1.SelectedTab = TabZlato
            txKcZaGram.Text = NastaveniZaStribro
            VaP2BindingSource.EndEdit()
            VecZlato.SelectedIndex = 0
            VecZlato.Focus()
        ElseIf SkupinyVaPDetail = "Mobilní telefony" Then
            TabControl1.SelectedTab = TabMobil
            txPrislusenstvi.Focus()
        Else
            TabControl1.SelectedTab = TabPrislusenstvi
            txPrislusenstvi.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Enter in either group control confirms the group and opens its detail in that order, because
    ''' OtevriSkupinuDetail reads SkupinyVaPDetail.
    ''' </summary>
    Public Sub PrejitNaDetail()
        PotvrditVyberSkupinu()
        OtevriSkupinuDetail()
    End Sub
    Private Sub LbSkupina_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbSkupina.SelectedIndexChanged
        ' Acts only on user selection in the focused list. It copies the group into both the text
        ' box and SkupinyVaPDetail before opening the detail.
        If LbSkupina.Focused Then
            If LbSkupina.SelectedIndex >= 0 Then
                txSkupina.Text = LbSkupina.Text
                SkupinyVaPDetail = LbSkupina.Text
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
                ' After confirming, the drop-down is closed if it is still open.
                If LbSkupina.DroppedDown Then LbSkupina.DroppedDown = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only when the group box is editable. Down needs an existing selection and may step past the
    ''' last item; the resulting exception is absorbed by the empty Catch, and the selection stays
    ''' put.
    ''' </summary>
    Private Sub txSkupina_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txSkupina.KeyUp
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
    ''' <summary>
    ''' Each click opens the group list and selects the whole text, so typing replaces the current
    ''' group.
    ''' </summary>
    Private Sub txSkupina_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txSkupina.MouseClick
        If LbSkupina.Enabled Then
            LbSkupina.DroppedDown = True
            txSkupina.Focus()
            txSkupina.SelectionStart = 0
            txSkupina.SelectionLength = txSkupina.Text.Length
        End If
    End Sub
#End Region
End Class
