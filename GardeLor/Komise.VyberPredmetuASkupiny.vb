' Runs the commission form's two-step entry of a subject and then a group. Typing in txPredmet
' picks a match in LbPredmet. Confirming a subject searches KomiseDetailBindingSource for a row
' whose PredmetKomise equals the text. On a match, NactiDetailZastavarny copies that row into
' form-level fields and ZapisDetailZastavarny copies those fields into the controls. The group
' passes from txSkupina or LbSkupina into SkupinyKomiseDetail, which picks the tab and, for metal
' groups, the price per gram. The shared flag zmena is set to "ne" by keystrokes in txPredmet and
' to "ano" by mouse or focus on LbPredmet, and it gates whether a matching text change runs the
' lookup.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports GardeLor.Moduly
Imports JADU
Imports System.Net.Mail


Partial Public Class Komise
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Reads the current row of KomiseDetailBindingSource into the *Detail fields so that
   ''' ZapisDetailZastavarny can show them. Numeric columns that are DBNull or not positive become
   ''' 0, so a stored -5 is shown as 0. Text columns that are DBNull become "". A row must be
   ''' current, so callers only reach this when Count is above zero.
   ''' </summary>
   Public Sub NactiDetailZastavarny()
      If KomiseDetailBindingSource.Current("PocetKovuKomise") Is DBNull.Value Then
         PocetKsKovuKomiseDetail = 0
      Else
         If KomiseDetailBindingSource.Current("PocetKovuKomise") <= 0 Then
            PocetKsKovuKomiseDetail = 0
         Else
            PocetKsKovuKomiseDetail = KomiseDetailBindingSource.Current("PocetKovuKomise")
         End If
      End If


      If KomiseDetailBindingSource.Current("DoporucenyKomise") Is DBNull.Value Then
         DoporucenyKomiseDetail = 0
      Else
         If KomiseDetailBindingSource.Current("DoporucenyKomise") <= 0 Then
            DoporucenyKomiseDetail = 0
         Else
            DoporucenyKomiseDetail = KomiseDetailBindingSource.Current("DoporucenyKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("ProdejKomise") Is DBNull.Value Then
         ProdejKomiseDetail = 0
      Else
         If KomiseDetailBindingSource.Current("ProdejKomise") <= 0 Then
            ProdejKomiseDetail = 0
         Else
            ProdejKomiseDetail = KomiseDetailBindingSource.Current("ProdejKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("RabatKomise") Is DBNull.Value Then
         PoplatekKomiseDetail = 0
      Else
         If KomiseDetailBindingSource.Current("RabatKomise") <= 0 Then
            PoplatekKomiseDetail = 0
         Else
            PoplatekKomiseDetail = KomiseDetailBindingSource.Current("RabatKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("NakupKomise") Is DBNull.Value Then
         NakupKomiseDetail = 0
      Else
         If KomiseDetailBindingSource.Current("NakupKomise") <= 0 Then
            NakupKomiseDetail = 0
         Else
            NakupKomiseDetail = KomiseDetailBindingSource.Current("NakupKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("KcZaGramKomise") Is DBNull.Value Then
         KcZaGramKomiseDetail = 0
      Else
         If KomiseDetailBindingSource.Current("KcZaGramKomise") <= 0 Then
            KcZaGramKomiseDetail = 0
         Else
            KcZaGramKomiseDetail = KomiseDetailBindingSource.Current("KcZaGramKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("GramuKomise") Is DBNull.Value Then
         GramuKomiseDetail = 0
      Else
         If KomiseDetailBindingSource.Current("GramuKomise") <= 0 Then
            GramuKomiseDetail = 0
         Else
            GramuKomiseDetail = KomiseDetailBindingSource.Current("GramuKomise")
         End If
      End If

      ' The group code falls back to 9 rather than 0 when it is missing or not positive.
      If KomiseDetailBindingSource.Current("KodSkupinyKomise") Is DBNull.Value Then
         KodSkupinyKomiseDetail = 9
      Else
         If KomiseDetailBindingSource.Current("KodSkupinyKomise") <= 0 Then
            KodSkupinyKomiseDetail = 9
         Else
            KodSkupinyKomiseDetail = KomiseDetailBindingSource.Current("KodSkupinyKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("RyzostKomise") Is DBNull.Value Then
         RyzostKomiseDetail = ""
      Else
         If KomiseDetailBindingSource.Current("RyzostKomise") = "" Then
            RyzostKomiseDetail = ""
         Else
            RyzostKomiseDetail = KomiseDetailBindingSource.Current("RyzostKomise")
         End If
      End If


      If KomiseDetailBindingSource.Current("SerioveCisloKomise") Is DBNull.Value Then
         SerioveCisloKomiseDetail = ""
      Else
         If KomiseDetailBindingSource.Current("SerioveCisloKomise") = "" Then
            SerioveCisloKomiseDetail = ""
         Else
            SerioveCisloKomiseDetail = KomiseDetailBindingSource.Current("SerioveCisloKomise")
         End If
      End If


      If KomiseDetailBindingSource.Current("PrislusenstviKomise") Is DBNull.Value Then
         PrislusenstviKomiseDetail = ""
      Else
         If KomiseDetailBindingSource.Current("PrislusenstviKomise") = "" Then
            PrislusenstviKomiseDetail = ""
         Else
            PrislusenstviKomiseDetail = KomiseDetailBindingSource.Current("PrislusenstviKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("PoznamkaKomise") Is DBNull.Value Then
         PoznamkaKomiseDetail = ""
      Else
         If KomiseDetailBindingSource.Current("PoznamkaKomise") = "" Then
            PoznamkaKomiseDetail = ""
         Else
            PoznamkaKomiseDetail = KomiseDetailBindingSource.Current("PoznamkaKomise")
         End If
      End If

      If KomiseDetailBindingSource.Current("Poznamka2Komise") Is DBNull.Value Then
         Poznamka2KomiseDetail = ""
      Else
         If KomiseDetailBindingSource.Current("Poznamka2Komise") = "" Then
            Poznamka2KomiseDetail = ""
         Else
            Poznamka2KomiseDetail = KomiseDetailBindingSource.Current("Poznamka2Komise")
         End If
      End If

      If KomiseDetailBindingSource.Current("Skupiny") Is DBNull.Value Then
         SkupinyKomiseDetail = ""
      Else
         If KomiseDetailBindingSource.Current("Skupiny") = "" Then
            SkupinyKomiseDetail = ""
         Else
            SkupinyKomiseDetail = KomiseDetailBindingSource.Current("Skupiny")
         End If
      End If

   End Sub

   ''' <summary>
   ''' Pushes the fields filled by NactiDetailZastavarny into the edit controls, relying on implicit
   ''' conversion of the numbers to text, and then runs VypocetZastavy on the refreshed values. If
   ''' RyzostKomiseDetail is not one of the items in RyzostZlato, the combo's selection is not set
   ''' to it.
   ''' </summary>
   Public Sub ZapisDetailZastavarny()
      txSkupina.Text = SkupinyKomiseDetail
      txPoznamka.Text = PoznamkaKomiseDetail
      txPrislusenstvi.Text = PrislusenstviKomiseDetail
      txVyrobniCislo.Text = SerioveCisloKomiseDetail
      txVykup.Text = NakupKomiseDetail
      txDoporucenyProdej.Text = DoporucenyKomiseDetail
      txPoplatek.Text = PoplatekKomiseDetail
      txVratit.Text = ProdejKomiseDetail
      RyzostZlato.SelectedItem = RyzostKomiseDetail
      txGramu.Text = GramuKomiseDetail
      txKcZaGram.Text = KcZaGramKomiseDetail
      txKusuKovu.Text = PocetKsKovuKomiseDetail
      VypocetZastavy()
   End Sub

   ''' <summary>
   ''' Only switches the tab for the loaded group and leaves the controls' values alone. This
   ''' differs from OtevriSkupinuDetail, which also overwrites the price per gram, so a loaded
   ''' KcZaGramKomise value survives. The four metal groups share TabZlato, and any other text,
   ''' including "", falls through to TabPrislusenstvi.
   ''' </summary>
   Public Sub OtevriDetailZastavrny()
      If SkupinyKomiseDetail = "Zlato" Then
         TabControl1.SelectedTab = TabZlato
      ElseIf SkupinyKomiseDetail = "Zlato zlomky" Then
         TabControl1.SelectedTab = TabZlato
      ElseIf SkupinyKomiseDetail = "Stříbro" Then
         TabControl1.SelectedTab = TabZlato
      ElseIf SkupinyKomiseDetail = "Stříbro zlomky" Then
         TabControl1.SelectedTab = TabZlato
      ElseIf SkupinyKomiseDetail = "Mobilní telefony" Then
         TabControl1.SelectedTab = TabMobil
      Else
         TabControl1.SelectedTab = TabPrislusenstvi
      End If
   End Sub

   ''' <summary>
   ''' Scans the detail rows from the first one, calling NajdiDetailPredmetu once per row. Each call
   ''' either loads the current row on a match or moves to the next row. Once a row matches, the
   ''' position stays on it, so later iterations reload that same row. Example with 3 rows and the
   ''' subject in row 2: row 1 fails and moves on, and row 2 matches in iterations 2 and 3. With no
   ''' match, PredmetKomiseDetail ends holding the last row's subject.
   ''' </summary>
   Public Sub ProjdiDetail()

      ' The Count string is compared with 0 through VB's implicit conversion. An empty source
      ' skips the scan, and PredmetKomiseDetail then keeps its earlier value.
      If KomiseDetailBindingSource.Count.ToString > 0 Then
         KomiseDetailBindingSource.MoveFirst()

         For i As Integer = 1 To KomiseDetailBindingSource.Count
            NajdiDetailPredmetu()
         Next
      End If

      ' On a match the group list stays closed. Otherwise it drops open so the user can choose a
      ' group for the new subject.
      If PredmetKomiseDetail = txPredmet.Text Then
         Exit Sub
      End If

      LbSkupina.DroppedDown = True

      System.Windows.Forms.Cursor.Current = Cursors.Default
   End Sub

   ''' <summary>
   ''' Handles a single step of the scan. A DBNull or empty subject is normalised to "", so an empty
   ''' txPredmet matches such a row.
   ''' </summary>
   Public Sub NajdiDetailPredmetu()
      If KomiseDetailBindingSource.Count > 0 Then


         If KomiseDetailBindingSource.Current("PredmetKomise") Is DBNull.Value Then

            PredmetKomiseDetail = ""
         Else

            If KomiseDetailBindingSource.Current("PredmetKomise") = "" Then
               PredmetKomiseDetail = ""
            Else
               PredmetKomiseDetail = KomiseDetailBindingSource.Current("PredmetKomise")
            End If
         End If

         If PredmetKomiseDetail = txPredmet.Text Then

            NactiDetailZastavarny()
            ZapisDetailZastavarny()
            ' Clears the group list selection so that LbSkupina's SelectedIndexChanged code does
            ' not treat a stale item as chosen after the load.
            LbSkupina.SelectedIndex = -1
         Else
            KomiseDetailBindingSource.MoveNext()
         End If
      End If
   End Sub

   Public Sub PotvrditVyberPredmetu()
      If LbPredmet.SelectedIndex >= 0 Then
         txPredmet.Text = LbPredmet.Text
      End If
   End Sub

   Public Sub PrejitNaSkupinu()
      ProjdiDetail()
      txSkupina.Focus()
   End Sub

   ''' <summary>
   ''' The mouse click below and focus entering LbPredmet set zmena to "ano". The next text change
   ''' that equals the list selection then runs the lookup in txPredmet_TextChanged.
   ''' </summary>
   Private Sub LbPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LbPredmet.MouseClick
      zmena = "ano"

   End Sub

   Private Sub LbPredmet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbPredmet.GotFocus
      zmena = "ano"

   End Sub

   ''' <summary>
   ''' Moves focus on to the group box whenever the subject list loses focus.
   ''' </summary>
   Private Sub LbPredmet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbPredmet.LostFocus
        txSkupina.Focus()
   End Sub

   Private Sub LbPredmet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbPredmet.SelectedIndexChanged
        ' Copies the value only for changes the user makes in the focused list. Selections that
        ' txPredmet_TextChanged makes from code happen while the text box has focus, so they do
        ' not overwrite the typed text.
        If LbPredmet.Focused Then
            txPredmet.Text = LbPredmet.SelectedValue
        End If
   End Sub


   Private Sub LbPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LbPredmet.KeyPress
      If e.KeyChar = Chr(Keys.Return) Then
         PrejitNaSkupinu()
      End If
   End Sub

   ''' <summary>
   ''' Each keystroke sets zmena to "ne". The text change that follows and matches the selection is
   ''' then skipped once, so arrow-key browsing does not load details for every item passed. Up
   ''' stops at index 0 and Down stops at the last item. Both also reapply the current group list
   ''' selection through PotvrditVyberSkupinu.
   ''' </summary>
   Private Sub txPredmet_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txPredmet.KeyDown
      zmena = "ne"
      Dim dalsi As Integer = LbPredmet.SelectedIndex

      If e.KeyCode = Keys.Up Then
         If dalsi > 0 Then
            LbPredmet.SelectedIndex = dalsi - 1

            txPredmet.Text = LbPredmet.SelectedValue
            PotvrditVyberSkupinu()
         End If
      End If

      If e.KeyCode = Keys.Down Then
         If dalsi < LbPredmet.Items.Count - 1 Then
            LbPredmet.SelectedIndex = dalsi + 1

            txPredmet.Text = LbPredmet.SelectedValue
            PotvrditVyberSkupinu()
         End If
      End If
   End Sub

   ''' <summary>
   ''' Closes the subject list. Any exception from closing it is caught and ignored.
   ''' </summary>
   Private Sub txPredmet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txPredmet.LostFocus
      If LbPredmet.Enabled = True Then

         Try
            LbPredmet.DroppedDown = False
         Catch ex As Exception

         End Try
      End If

   End Sub

   ''' <summary>
   ''' Opens the list only if it is closed, starting with no item selected, then keeps the caret in
   ''' the text box with all its text selected so the next keystroke replaces it.
   ''' </summary>
   Private Sub txPredmet_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txPredmet.MouseClick
      If LbPredmet.Enabled = True Then
         If LbPredmet.DroppedDown = True Then
         Else
            LbPredmet.SelectedIndex = -1
            LbPredmet.DroppedDown = True

            txPredmet.Focus()

            txPredmet.SelectionStart = 0
            txPredmet.SelectionLength = txPredmet.Text.Length
         End If
      End If

   End Sub

   ''' <summary>
   ''' On Enter, an empty box clears the list selection, so SelectedValue becomes Nothing and the
   ''' lookup is skipped. Otherwise the selected value is written back and the detail rows are
   ''' scanned. Either way the tab is chosen from whatever SkupinyKomiseDetail now holds, and focus
   ''' passes to the group box with its list open.
   ''' </summary>
   Private Sub txPredmet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txPredmet.KeyPress
      If LbPredmet.Enabled = True Then

         If e.KeyChar = Chr(Keys.Return) Then
            If txPredmet.Text = "" Then
               LbPredmet.SelectedIndex = -1
            End If

            If LbPredmet.SelectedValue = Nothing Then

            Else
               txPredmet.Text = LbPredmet.SelectedValue
               ProjdiDetail()
            End If
            OtevriDetailZastavrny()
            LbSkupina.DroppedDown = True
            txSkupina.Focus()
         End If
      End If
   End Sub

   Private Sub txPredmet_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txPredmet.TextChanged
      If LbPredmet.Enabled = True Then
         ' With the caret at position 0, as in an emptied box, the search is skipped. An exact
         ' match wins and a prefix match is the fallback. For example, "Pr" with no item named
         ' "Pr" selects the first item that starts with "Pr".
         If txPredmet.SelectionStart = 0 Then
         Else
            Dim Vystup As String = txPredmet.Text
            Dim GetIndex As Integer = LbPredmet.FindStringExact(Vystup)
            If GetIndex < 0 Then
               GetIndex = LbPredmet.FindString(Vystup)
            End If
            If GetIndex >= 0 Then
               LbPredmet.SelectedIndex = GetIndex
            Else
               LbPredmet.SelectedItem = Nothing
            End If

         End If
      End If

      If Me.txPredmet.Text = "" Then
      Else
         ' The lookup runs only when the text equals the list's selected value and zmena is "ano".
         ' If zmena is "ne", it is switched to "ano" instead, so the next matching change will run
         ' the lookup.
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

      Dim delka As Integer
      delka = txPredmet.Text.Length
      ' The box is limited to 100 characters, and the warning reports the actual length.
      If delka > 100 Then
         MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & delka, "Upozornění")
         ' This keeps the first 100 characters. For example, 130 characters drop the last 30.
         ' Setting Text raises TextChanged again, but at length 100 this branch does not repeat.
         txPredmet.Text = txPredmet.Text.Substring(0, 100)
      End If

   End Sub

   ''' <summary>
   ''' SkupinyKomiseDetail is always taken from txSkupina, so typed text counts as the group even
   ''' when no list item is selected.
   ''' </summary>
   Public Sub PotvrditVyberSkupinu()
      If LbSkupina.SelectedIndex >= 0 Then
         txSkupina.Text = LbSkupina.Text

      End If

      SkupinyKomiseDetail = txSkupina.Text

   End Sub

   ''' <summary>
   ''' Metal groups show TabZlato, load a configured price per gram into txKcZaGram, commit pending
   ''' edits on Komise2BindingSource, and preselect the first VecZlato item. "Stříbro zlomky" uses
   ''' the same NastaveniZaStribro price as "Stříbro". Every other group lands on txPrislusenstvi,
   ''' on the phone tab or on the accessories tab.
   ''' </summary>
   Public Sub OtevriSkupinuDetail()
      If SkupinyKomiseDetail = "Zlato" Then
         TabControl1.SelectedTab = TabZlato
         txKcZaGram.Text = NastaveniZaZlato
         Komise2BindingSource.EndEdit()
         VecZlato.SelectedIndex = 0
         VecZlato.Focus()
      ElseIf SkupinyKomiseDetail = "Zlato zlomky" Then
         TabControl1.SelectedTab = TabZlato
         txKcZaGram.Text = NastaveniZlatoZlomky
         Komise2BindingSource.EndEdit()
         VecZlato.SelectedIndex = 0
         VecZlato.Focus()
      ElseIf SkupinyKomiseDetail = "Stříbro" Then
         TabControl1.SelectedTab = TabZlato
         txKcZaGram.Text = NastaveniZaStribro
         Komise2BindingSource.EndEdit()
         VecZlato.SelectedIndex = 0
         VecZlato.Focus()
      ElseIf SkupinyKomiseDetail = "Stříbro zlomky" Then
         TabControl1.SelectedTab = TabZlato
         txKcZaGram.Text = NastaveniZaStribro
         Komise2BindingSource.EndEdit()
         VecZlato.SelectedIndex = 0
         VecZlato.Focus()
      ElseIf SkupinyKomiseDetail = "Mobilní telefony" Then
         TabControl1.SelectedTab = TabMobil
         txPrislusenstvi.Focus()
      Else
         TabControl1.SelectedTab = TabPrislusenstvi
         txPrislusenstvi.Focus()
      End If
   End Sub

   ''' <summary>
   ''' Commits the group first, because OtevriSkupinuDetail branches on SkupinyKomiseDetail.
   ''' </summary>
   Public Sub PrejitNaDetail()
      PotvrditVyberSkupinu()
      OtevriSkupinuDetail()
   End Sub

   Private Sub LbSkupina_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbSkupina.SelectedIndexChanged
      ' Reacts only to selections the user makes in the focused list. Programmatic changes from
      ' txSkupina_KeyUp or NajdiDetailPredmetu do not reopen the group detail.
      If LbSkupina.Focused Then
         If LbSkupina.SelectedIndex >= 0 Then
            txSkupina.Text = LbSkupina.Text
            SkupinyKomiseDetail = LbSkupina.Text
            OtevriSkupinuDetail()
            ZapisSkupinu()
         End If

      End If
   End Sub

   Private Sub LbSkupina_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LbSkupina.KeyPress
      If e.KeyChar = Chr(Keys.Return) Then
         PrejitNaDetail()
      End If
   End Sub

   Private Sub txSkupina_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txSkupina.GotFocus
   End Sub

   ''' <summary>
   ''' Enter confirms the group and then closes the list if it is still open.
   ''' </summary>
   Private Sub txSkupina_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txSkupina.KeyPress
      If LbSkupina.Enabled = True Then
         If e.KeyChar = Chr(Keys.Return) Then
            PrejitNaDetail()
            If LbSkupina.DroppedDown = True Then
               LbSkupina.DroppedDown = False
            End If
         End If
      End If

   End Sub

   ''' <summary>
   ''' Arrow keys move through the group list and commit each step. Down does nothing while no item
   ''' is selected, and Up stops at index 0. Pressing Down on the last item sets an index past the
   ''' end, and the Try absorbs the resulting exception.
   ''' </summary>
   Private Sub txSkupina_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txSkupina.KeyUp
      Dim dalsi As Integer
      If txSkupina.ReadOnly = False Then
         Try
            dalsi = LbSkupina.SelectedIndex

            If e.KeyCode = Keys.Up Then
               If dalsi > 0 Then
                  LbSkupina.SelectedIndex = dalsi - 1
                  PotvrditVyberSkupinu()

               End If
            End If

            If e.KeyCode = Keys.Down Then

               If dalsi >= 0 Then
                  LbSkupina.SelectedIndex = dalsi + 1
                  PotvrditVyberSkupinu()

               End If
            End If
         Catch ex As Exception

         End Try
      End If
   End Sub

   ''' <summary>
   ''' Closes the group list when focus leaves the box, matching txPredmet_LostFocus.
   ''' </summary>
   Private Sub txSkupina_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txSkupina.LostFocus
      If LbSkupina.Enabled = True Then
         If LbSkupina.DroppedDown = True Then
            LbSkupina.DroppedDown = False
         End If
      End If
   End Sub

   ''' <summary>
   ''' Opens the group list on every click, unlike txPredmet_MouseClick, which checks whether the
   ''' list is already open. It then selects all of the box's text so typing replaces it.
   ''' </summary>
   Private Sub txSkupina_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txSkupina.MouseClick
      If LbSkupina.Enabled = True Then
         LbSkupina.DroppedDown = True

         txSkupina.Focus()

         txSkupina.SelectionStart = 0
         txSkupina.SelectionLength = txSkupina.Text.Length
      End If
   End Sub


End Class
