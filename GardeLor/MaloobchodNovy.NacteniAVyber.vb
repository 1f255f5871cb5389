' Drives a Windows Forms window for entering and browsing MaloobchodNovy rows: on load it fills
' the lookup lists, then either restores a read-only view of existing rows or starts a new record,
' depending on the shared flags NactiNahledMaloobchodu and NovyZaznamMaloobchodu. A new record is
' added through MaloobchodNovyBindingSource and prefilled by ZapisNoveUdaje from shared values
' such as IDMaloobchodu, VypocetStav and Uctuje. Three text-box and combo-box pairs
' (tDodavatel/CDodavatel, tSkupina/CSkupina, tPredmet/CPredmet) work as type-ahead pickers that
' share the flag zmena. The supplier and group pairs write the chosen ID into the current row.
' Saving pushes the bound table back to the SQL Server Compact database through
' MaloobchodNovyTableAdapter.
Partial Public Class MaloobchodNovy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves only when Validate succeeds, so a control whose validation fails blocks the save. Any
    ''' exception from the connection or the Update is shown in a message box and not rethrown, so
    ''' callers cannot tell whether the save succeeded.
    ''' </summary>
    Sub UlozitMal()
        If Me.Validate() Then
            Try
                MaloobchodNovyTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection( _
                    "Data Source=|DataDirectory|\Data.sdf;" & _
                    "Password=YOUR_DATABASE_PASSWORD")
                ' EndEdit commits the pending edit of the bound row into the DataTable; without it
                ' the last edited values would not be part of the Update.
                Me.MaloobchodNovyBindingSource.EndEdit()
                ' Update sends the table's added, modified and deleted rows to the database
                ' through the connection assigned just above.
                Me.MaloobchodNovyTableAdapter.Update(Me._MyDatabase_1DataSet.MaloobchodNovy)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Resets the shared flags on close, so the next time the form opens it neither restores a view
    ''' nor starts a new record unless other code sets the flags again; fillMal is set for code
    ''' elsewhere to read.
    ''' </summary>
    Private Sub MaloobchodNovy_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        NovyZaznamMaloobchodu = "ne"
        NactiNahledMaloobchodu = "ne"
        NactiNahledMaloobchodu2 = "ne"
        fillMal = "ano"
    End Sub
    ''' <summary>
    ''' Order matters: the group and supplier lists are filled first, so the lookups run by
    ''' NactiNahledMal and by PositionChanged have rows to match against, and NovyZaznam runs last
    ''' so its new row is the current one.
    ''' </summary>
    Private Sub MaloobchodNovy_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        NahrejSkupiny()
        NahrejDodavatele()
        NactiNahledMal()
        NovyZaznam()
    End Sub
    Sub NactiNahledMal() ' zobrazím v tom tvaru v jakýv jsem opustil MaloobchodNovy okno
        ' Runs only when the shared flag is "ano"; otherwise the form opens without loading rows
        ' here.
        If NactiNahledMaloobchodu = "ano" Then
            ' Both values are set before NahratMal and NahratMalSum so that those loads see them;
            ' NovyZaznam sets FilterStavMal to "Novy" instead.
            CisloFakturyDod = "%"
            FilterStavMal = "%"
            NahratMal()
            NahratMalSum()
            MalDataGridView.Enabled = True
            ' The two branches do the same Admin work; the only difference is that Precenit is
            ' enabled when NactiNahledMaloobchodu2 is "ano".
            If NactiNahledMaloobchodu2 = "ano" Then
                If Opravneni = "Admin" Then
                    NacteniNastaveni3()
                    ReadFalseMal()
                End If
                Precenit.Enabled = True
            Else
                If Opravneni = "Admin" Then
                    NacteniNastaveni3()
                    ReadFalseMal()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads settings and the last ID, then fills the shared values that ZapisNoveUdaje later
    ''' writes into a new row. NastaveniBindingSource and IDMal1BindingSource must each have a
    ''' current row after their loads, because Current is indexed directly.
    ''' </summary>
    Sub NacteniNastaveni3()
        NahrejNastaveni()

        ' A missing setting shows a warning and falls back to 20, so the form stays usable without
        ' a value in the settings table.
        If NastaveniBindingSource.Current("ODPHVetsiNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení určené DPH.", "Upozornění")
            VypocetDPHMensi = 20
        Else
            VypocetDPHMensi = NastaveniBindingSource.Current("ODPHVetsiNastaveni")
        End If

        If NastaveniBindingSource.Current("MProvizeProdej") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení určené DPH.", "Upozornění")
            VypocetProvize = 20
        Else
            VypocetProvize = NastaveniBindingSource.Current("MProvizeProdej")
        End If

        NahrejIDMal()
        ' IDMaloobchodu becomes the base for the next new record: with IDMal1 = 41, ZapisNoveUdaje
        ' later assigns 42; with DBNull it starts at 0 and the first record gets 1.
        If IDMal1BindingSource.Current("IDMal1") Is DBNull.Value Then
            IDMaloobchodu = 0
        Else
            IDMaloobchodu = IDMal1BindingSource.Current("IDMal1")
        End If

        ' Defaults for a new row: today's date, the status "Skladem" and empty document and
        ' invoice numbers.
        VypocetVystaveni = Today
        VypocetStav = "Skladem"
        ProdejniDokladC = ""
        FakturaC = ""
    End Sub
    ''' <summary>
    ''' Unlocks the editable fields and shows the save button for Admin users while the form shows
    ''' existing rows. Unlike EnableTrue it clears no text.
    ''' </summary>
    Sub ReadFalseMal()
        tN1.ReadOnly = False
        tFaktura.ReadOnly = False
        tP3.ReadOnly = False
        tDodavatel.ReadOnly = False
        tSkupina.ReadOnly = False
        CSkupina.Enabled = True
        CPredmet.Enabled = True
        tPoznamka.ReadOnly = False
        tlUlozMal.Visible = True
        tKs.ReadOnly = False
        tP1.ReadOnly = False
    End Sub
    ''' <summary>
    ''' The save button only delegates to UlozitMal, which does the validation and error handling.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles tlUlozMal.Click
        UlozitMal()
    End Sub
    ''' <summary>
    ''' Walks MaloobchodDodavateleBindingSource by moving its Position, so the supplier list's
    ''' current row changes as a side effect. IDDodavatele reads that current row. If no ID
    ''' matches, tDodavatel keeps its previous text.
    ''' </summary>
    Sub NacistDetailDodavatele()
        ' Does nothing when there are no rows or the row has no supplier code, so tDodavatel keeps
        ' whatever it showed before.
        If MaloobchodNovyBindingSource.Count > 0 Then
            If MaloobchodNovyBindingSource.Current("KodDodavateleMal") Is DBNull.Value Then
            Else
                MaloobchodDodavateleBindingSource.MoveFirst()
                Dod = MaloobchodNovyBindingSource.Current("KodDodavateleMal")
                ' The loop runs exactly Count times and tests every supplier row. If several rows
                ' share the ID, the last one wins.
                For x As Integer = 1 To MaloobchodDodavateleBindingSource.Count
                    Dod2 = MaloobchodDodavateleBindingSource.Current("ID-Dod")
                    If Dod = Dod2 Then
                        tDodavatel.Text = (MaloobchodDodavateleBindingSource.Current("NazevDod"))
                    End If
                    MaloobchodDodavateleBindingSource.MoveNext()
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same walk as NacistDetailDodavatele, over the group list: it matches KodSkupinyMal against
    ''' ID-Skupiny, writes Nazev into tSkupina and moves MaloobchodSkupinyBindingSource as a side
    ''' effect.
    ''' </summary>
    Sub NacistDetailSkupiny()
        If MaloobchodNovyBindingSource.Count > 0 Then
            If MaloobchodNovyBindingSource.Current("KodSkupinyMal") Is DBNull.Value Then
            Else
                MaloobchodSkupinyBindingSource.MoveFirst()
                Dod = MaloobchodNovyBindingSource.Current("KodSkupinyMal")
                For x As Integer = 1 To MaloobchodSkupinyBindingSource.Count
                    Dod2 = MaloobchodSkupinyBindingSource.Current("ID-Skupiny")
                    If Dod = Dod2 Then
                        tSkupina.Text = (MaloobchodSkupinyBindingSource.Current("Nazev"))
                    End If
                    MaloobchodSkupinyBindingSource.MoveNext()
                Next
            End If
        End If
    End Sub
    Sub NovyZaznam()
        ' Runs only when the shared flag NovyZaznamMaloobchodu is "ano".
        If NovyZaznamMaloobchodu = "ano" Then
            CisloFakturyDod = "%"
            FilterStavMal = "Novy"
            NacteniNastaveni()
            ' The rows are loaded with the "Novy" status filter before the new row is added, so
            ' the grid and the sums reflect that filter.
            NahratMal()
            NahratMalSum()
            EnableTrue()
            ' AddNew must come before ZapisNoveUdaje, because ZapisNoveUdaje writes into the
            ' current row, and the added row becomes the current one.
            NovyZaznamMal()
            ZapisNoveUdaje()
            ' Copying the combo box text into tDodavatel fires tDodavatel_TextChanged. If the text
            ' equals the selected value, that handler writes the supplier ID into the new row
            ' through IDDodavatele.
            tDodavatel.Text = CDodavatel.Text
            tDodavatel.Select()
        End If
    End Sub
    Sub NovyZaznamPokl()
        ' EndEdit commits the current register row before AddNew starts a new one; any error is
        ' only shown in a message box.
        Try
            Me.PokladnaBindingSource.EndEdit()
            Me.PokladnaBindingSource.AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub NovyZaznamMal()
        ' Same commit-then-add sequence as NovyZaznamPokl, applied to MaloobchodNovyBindingSource.
        Try
            Me.MaloobchodNovyBindingSource.EndEdit()
            Me.MaloobchodNovyBindingSource.AddNew()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prepares the form for a new record: it reloads the subject list through NahrejPredmet2,
    ''' unlocks every input and action control used for entry, and clears the price fields tP1–tP6
    ''' and the group text.
    ''' </summary>
    Sub EnableTrue()
        NahrejPredmet2()
        tDodavatel.ReadOnly = False
        CDodavatel.Enabled = True
        tFaktura.ReadOnly = False
        tSkupina.ReadOnly = False
        CSkupina.Enabled = True
        tPredmet.ReadOnly = False
        CPredmet.Enabled = True
        tPoznamka.ReadOnly = False
        tKs.ReadOnly = False
        tN1.ReadOnly = False
        tP1.ReadOnly = False
        tP3.ReadOnly = False
        tlNaskladnit.Visible = True
        tlVymazatPolozku.Visible = True
        ChRabat.Enabled = True
        DateTimePicker1.Enabled = True
        tP1.Text = ""
        tP2.Text = ""
        tP3.Text = ""
        tP4.Text = ""
        tP5.Text = ""
        tP6.Text = ""
        tSkupina.Text = ""
    End Sub
    ''' <summary>
    ''' Fills the newly added row from shared values and commits it. IDMaloobchodu, ProdejniDokladC,
    ''' FakturaC, VypocetVystaveni and VypocetStav must already be set, for example by
    ''' NacteniNastaveni3.
    ''' </summary>
    Sub ZapisNoveUdaje()
        ' The counter is incremented and reused as the purchase document number: with
        ' IDMaloobchodu = 41 the row gets ID-Mal 42 and DokladMalNakup "42".
        IDMaloobchodu = IDMaloobchodu + 1
        CisloFakturyDod = IDMaloobchodu.ToString
        MaloobchodNovyBindingSource.Current("ID-Mal") = IDMaloobchodu
        MaloobchodNovyBindingSource.Current("DokladMalNakup") = CisloFakturyDod
        MaloobchodNovyBindingSource.Current("DokladMal") = ProdejniDokladC
        MaloobchodNovyBindingSource.Current("FaCisloMal") = FakturaC
        MaloobchodNovyBindingSource.Current("DatumNakupuMal") = VypocetVystaveni
        MaloobchodNovyBindingSource.Current("StavMal") = VypocetStav
        ' When the setting is DBNull, only a message is shown and Uctuje keeps its previous value,
        ' which is still written into UctovalMal below.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        MaloobchodNovyBindingSource.Current("UctovalMal") = Uctuje
        MaloobchodNovyBindingSource.EndEdit()
    End Sub
    Private Sub MaloobchodNovyBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) Handles MaloobchodNovyBindingSource.CurrentChanged
    End Sub
    ''' <summary>
    ''' Each time the selected row changes, the supplier and group text boxes are refreshed from
    ''' that row's codes. The loops move only the lookup binding sources, so this handler does not
    ''' fire again from them.
    ''' </summary>
    Private Sub MaloobchodNovyBindingSource_PositionChanged(sender As System.Object, e As System.EventArgs) Handles MaloobchodNovyBindingSource.PositionChanged
        NacistDetailDodavatele()
        NacistDetailSkupiny()
    End Sub
#Region "Dodavatel"
    ''' <summary>
    ''' zmena = "ano" marks interaction with the combo box itself; the text box's KeyDown sets it
    ''' back to "ne".
    ''' </summary>
    Private Sub CDodavatel_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CDodavatel.MouseClick
        zmena = "ano"
    End Sub
    Private Sub CDodavatel_GotFocus(sender As Object, e As System.EventArgs) Handles CDodavatel.GotFocus
        zmena = "ano"
    End Sub
    Private Sub CDodavatel_LostFocus(sender As Object, e As System.EventArgs) Handles CDodavatel.LostFocus
        ' Leaving the combo box hands focus to the next entry field.
        tFaktura.Focus()
    End Sub
    Private Sub CDodavatel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CDodavatel.SelectedIndexChanged
        ' The Focused guard limits this to changes the user makes in the list, so index changes
        ' set from tDodavatel's handlers do not write text back here.
        If Me.CDodavatel.Focused Then
            Me.tDodavatel.Text = Me.CDodavatel.SelectedValue
            IDDodavatele()
        End If
    End Sub
    ''' <summary>
    ''' Copies the supplier list's current ID-Dod into KodDodavateleMal of the current row and
    ''' commits it. MaloobchodNovyBindingSource must have a current row, such as the one added by
    ''' NovyZaznamMal.
    ''' </summary>
    Sub IDDodavatele()
        If MaloobchodDodavateleBindingSource.Count > 0 Then
            If MaloobchodDodavateleBindingSource.Current("ID-Dod") Is DBNull.Value Then
                ' A supplier row without an ID stores code 1, so the row never keeps a DBNull
                ' supplier code from this path.
                MaloobchodNovyBindingSource.Current("KodDodavateleMal") = 1
            Else
                MaloobchodNovyBindingSource.Current("KodDodavateleMal") = MaloobchodDodavateleBindingSource.Current("ID-Dod")
            End If
            MaloobchodNovyBindingSource.EndEdit()
        End If
    End Sub
    Private Sub CDodavatel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CDodavatel.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
        End If
    End Sub
    ''' <summary>
    ''' The arrow keys step through the combo box without opening it and copy the new value into the
    ''' text box. Example: with SelectedIndex -1, Down selects item 0; Up at index 0 does nothing.
    ''' </summary>
    Private Sub tDodavatel_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tDodavatel.KeyDown
        zmena = "ne"

        Dim idx As Integer

        idx = CDodavatel.SelectedIndex

        If e.KeyCode = Keys.Up Then
            If idx > 0 Then
                CDodavatel.SelectedIndex = idx - 1
                tDodavatel.Text = CDodavatel.SelectedValue
            End If
        End If

        If e.KeyCode = Keys.Down Then
            If idx < CDodavatel.Items.Count - 1 Then
                CDodavatel.SelectedIndex = idx + 1
                tDodavatel.Text = CDodavatel.SelectedValue
            End If
        End If
    End Sub
    Private Sub tDodavatel_LostFocus(sender As Object, e As System.EventArgs) Handles tDodavatel.LostFocus
        ' Closes the list when the text box loses focus; any exception while closing it is
        ' swallowed.
        If CDodavatel.Enabled Then
            Try
                CDodavatel.DroppedDown = False
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub tDodavatel_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tDodavatel.MouseClick
        ' A click opens the list unless it is already open. It clears the selection so no item is
        ' highlighted, keeps focus in the text box and selects all of its text so that typing
        ' replaces it.
        If CDodavatel.Enabled Then
            If CDodavatel.DroppedDown Then
                Return
            End If
            CDodavatel.SelectedIndex = -1

            CDodavatel.DroppedDown = True
            tDodavatel.Focus()

            tDodavatel.SelectionStart = 0
            tDodavatel.SelectionLength = tDodavatel.Text.Length

        End If
    End Sub
    Private Sub tDodavatel_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tDodavatel.KeyPress
        If CDodavatel.Enabled Then
            ' On Enter, an empty box clears the selection. Otherwise the text is replaced by the
            ' selected value, and then focus moves on to tFaktura.
            If Asc(e.KeyChar) = Keys.Enter Then
                If tDodavatel.Text = "" Then
                    CDodavatel.SelectedIndex = -1
                End If

                ' In Visual Basic a comparison with vbNullString is also true for Nothing, so with
                ' no selection the typed text is left as it is.
                If CDodavatel.SelectedValue = vbNullString Then
                Else
                    tDodavatel.Text = CDodavatel.SelectedValue
                End If

                tFaktura.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Type-ahead: typed text selects the matching combo item; when the text equals the selected
    ''' value, the ID is written into the row; and the length is capped at 100 characters.
    ''' </summary>
    Private Sub tDodavatel_TextChanged(sender As Object, e As System.EventArgs) Handles tDodavatel.TextChanged
        Dim Pozice As Integer
        Dim p2 As String
        Dim nL As Integer
        Dim zp As Integer

        If CDodavatel.Enabled Then
            ' The search runs only when the caret is past the start of the box.
            If tDodavatel.SelectionStart <> 0 Then
                p2 = tDodavatel.Text
                nL = CDodavatel.FindStringExact(p2)
                If nL >= 0 Then
                    CDodavatel.SelectedIndex = nL
                Else
                    ' With no exact match, FindString takes the first item that begins with the
                    ' typed text, ignoring case; when nothing matches, the selection is cleared.
                    nL = CDodavatel.FindString(p2)
                    If nL >= 0 Then
                        CDodavatel.SelectedIndex = nL
                    Else
                        CDodavatel.SelectedItem = Nothing
                    End If
                End If
            Else
            End If
        End If

        If tDodavatel.Text = "" Then
        Else
            ' A full match writes the supplier ID into the row. zmena only decides whether focus
            ' is forced back to the text box: "ne" (set by KeyDown) just rearms the flag.
            If tDodavatel.Text = CDodavatel.SelectedValue Then
                If zmena = "ne" Then
                    zmena = "ano"
                Else
                    tDodavatel.Focus()
                End If
                IDDodavatele()
            End If
        End If

        Pozice = tDodavatel.Text.Length

        ' Keeps the last 100 characters: for a text of 105, zp = 5 and Substring(5) drops the
        ' first five. Setting Text fires this handler again, but that pass is already within the
        ' limit.
        If Pozice > 100 Then
            MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & Pozice, "Upozornění")
            zp = Pozice - 100
            tDodavatel.Text = tDodavatel.Text.Substring(zp)
        End If
    End Sub
#End Region
#Region "Skupina"
    ''' <summary>
    ''' The Skupina region mirrors the Dodavatel region, with CSkupina, tSkupina and IDSkupiny in
    ''' place of the supplier controls.
    ''' </summary>
    Private Sub CSkupina_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CSkupina.MouseClick
        zmena = "ano"
    End Sub
    Private Sub CSkupina_GotFocus(sender As Object, e As System.EventArgs) Handles CSkupina.GotFocus
        zmena = "ano"
    End Sub
    Private Sub CSkupina_LostFocus(sender As Object, e As System.EventArgs) Handles CSkupina.LostFocus
        tPredmet.Focus()
    End Sub
    Private Sub CSkupina_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CSkupina.SelectedIndexChanged
        ' Only selections the user makes in the list write tSkupina and the group code.
        If Me.CSkupina.Focused Then
            Me.tSkupina.Text = Me.CSkupina.SelectedValue
            IDSkupiny()
        End If
    End Sub
    ''' <summary>
    ''' Writes ID-Skupiny of the group list's current row into KodSkupinyMal, stores 1 when that ID
    ''' is DBNull, and commits the row.
    ''' </summary>
    Sub IDSkupiny()
        If MaloobchodSkupinyBindingSource.Count > 0 Then
            If MaloobchodSkupinyBindingSource.Current("ID-Skupiny") Is DBNull.Value Then
                MaloobchodNovyBindingSource.Current("KodSkupinyMal") = 1
            Else
                MaloobchodNovyBindingSource.Current("KodSkupinyMal") = MaloobchodSkupinyBindingSource.Current("ID-Skupiny")
            End If
            MaloobchodNovyBindingSource.EndEdit()
        End If
    End Sub
    Private Sub CSkupina_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CSkupina.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
        End If
    End Sub
    Private Sub tSkupina_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tSkupina.KeyDown
        zmena = "ne"

        Dim idx As Integer

        idx = CSkupina.SelectedIndex

        If e.KeyCode = Keys.Up Then
            If idx > 0 Then
                CSkupina.SelectedIndex = idx - 1
                tSkupina.Text = CSkupina.SelectedValue
            End If
        End If

        If e.KeyCode = Keys.Down Then
            If idx < CSkupina.Items.Count - 1 Then
                CSkupina.SelectedIndex = idx + 1
                tSkupina.Text = CSkupina.SelectedValue
            End If
        End If
    End Sub
    Private Sub tSkupina_LostFocus(sender As Object, e As System.EventArgs) Handles tSkupina.LostFocus
        If CSkupina.Enabled Then
            Try
                CSkupina.DroppedDown = False
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub tSkupina_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tSkupina.MouseClick
        If CSkupina.Enabled Then
            If CSkupina.DroppedDown Then
                Return
            End If
            CSkupina.SelectedIndex = -1

            CSkupina.DroppedDown = True
            tSkupina.Focus()

            tSkupina.SelectionStart = 0
            tSkupina.SelectionLength = tSkupina.Text.Length

        End If
    End Sub
    Private Sub tSkupina_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tSkupina.KeyPress
        If CSkupina.Enabled Then
            If Asc(e.KeyChar) = Keys.Enter Then
                If tSkupina.Text = "" Then
                    CSkupina.SelectedIndex = -1
                End If
                If CSkupina.SelectedValue = vbNullString Then
                Else
                    tSkupina.Text = CSkupina.SelectedValue
                End If

                ' Unlike the supplier box, Enter here opens the subject list before moving focus
                ' to tPredmet, so the next choice is shown at once.
                CPredmet.DroppedDown = True
                tPredmet.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same type-ahead, ID write-back and 100-character trimming as tDodavatel_TextChanged, applied
    ''' to the group controls.
    ''' </summary>
    Private Sub tSkupina_TextChanged(sender As Object, e As System.EventArgs) Handles tSkupina.TextChanged
        Dim Pozice As Integer
        Dim p2 As String
        Dim nL As Integer
        Dim zp As Integer

        If CSkupina.Enabled Then
            If tSkupina.SelectionStart <> 0 Then
                p2 = tSkupina.Text
                nL = CSkupina.FindStringExact(p2)
                If nL >= 0 Then
                    CSkupina.SelectedIndex = nL
                Else
                    nL = CSkupina.FindString(p2)
                    If nL >= 0 Then
                        CSkupina.SelectedIndex = nL
                    Else
                        CSkupina.SelectedItem = Nothing
                    End If
                End If
            Else
            End If
        End If

        If tSkupina.Text = "" Then
        Else
            If tSkupina.Text = CSkupina.SelectedValue Then
                If zmena = "ne" Then
                    zmena = "ano"
                Else
                    tSkupina.Focus()
                End If
                IDSkupiny()
            End If
        End If

        Pozice = tSkupina.Text.Length

        If Pozice > 100 Then
            MessageBox.Show("Maximální délka poznámky je 100 znaků váš text má" & Pozice, "Upozornění")
            zp = Pozice - 100
            tSkupina.Text = tSkupina.Text.Substring(zp)
        End If
    End Sub
#End Region
#Region "Predmet"
    ''' <summary>
    ''' The Predmet region follows the same picker pattern, but a choice only sets tPredmet's text
    ''' and writes no code into the row.
    ''' </summary>
    Private Sub CPredmet_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CPredmet.MouseClick
        zmena = "ano"
    End Sub
    Private Sub CPredmet_GotFocus(sender As Object, e As System.EventArgs) Handles CPredmet.GotFocus
        zmena = "ano"
    End Sub
    Private Sub CPredmet_LostFocus(sender As Object, e As System.EventArgs) Handles CPredmet.LostFocus
        ' Leaving the subject list moves focus to tPoznamka.
        tPoznamka.Focus()
    End Sub
    Private Sub CPredmet_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CPredmet.SelectedIndexChanged
        If Me.CPredmet.Focused Then
            Me.tPredmet.Text = Me.CPredmet.SelectedValue
        End If
    End Sub
    Private Sub CPredmet_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CPredmet.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
        End If
    End Sub
    Private Sub tPredmet_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles tPredmet.KeyDown
        ' Arrow keys step through CPredmet within its bounds, in the same way as for the supplier
        ' box.
        zmena = "ne"

        Dim idx As Integer

        idx = CPredmet.SelectedIndex

        If e.KeyCode = Keys.Up Then
            If idx > 0 Then
                CPredmet.SelectedIndex = idx - 1
                tPredmet.Text = CPredmet.SelectedValue
            End If
        End If

        If e.KeyCode = Keys.Down Then
            If idx < CPredmet.Items.Count - 1 Then
                CPredmet.SelectedIndex = idx + 1
                tPredmet.Text = CPredmet.SelectedValue
            End If
        End If
    End Sub
    Private Sub tPredmet_LostFocus(sender As Object, e As System.EventArgs) Handles tPredmet.LostFocus
        If CPredmet.Enabled Then
            Try
                CPredmet.DroppedDown = False
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub tPredmet_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles tPredmet.MouseClick
        ' Opens the subject list with nothing selected and selects all of the text, as for the
        ' other two pickers.
        If CPredmet.Enabled Then
            If CPredmet.DroppedDown Then
                Return
            End If
            CPredmet.SelectedIndex = -1

            CPredmet.DroppedDown = True
            tPredmet.Focus()

            tPredmet.SelectionStart = 0
            tPredmet.SelectionLength = tPredmet.Text.Length

        End If
    End Sub
    Private Sub tPredmet_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tPredmet.KeyPress
        If CPredmet.Enabled Then
            ' Enter takes the selected subject if there is one and then moves focus on to
            ' tPoznamka.
            If Asc(e.KeyChar) = Keys.Enter Then
                If tPredmet.Text = "" Then
                    CPredmet.SelectedIndex = -1
                End If
                If CPredmet.SelectedValue = vbNullString Then
                Else
                    tPredmet.Text = CPredmet.SelectedValue
                End If

                tPoznamka.Focus()
            End If
        End If
    End Sub
#End Region
End Class
