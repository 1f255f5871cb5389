''' <summary>
''' Lets the user correct stored records of three kinds, Zastavarna2, VaP2 and Komise2, and stamps
''' each saved correction into the record's note. For each kind a search button fills the typed
''' dataset from a prefix pattern, and a save button runs a fixed chain: OvereniUctuje starts the
''' change text with user and time, the OveritZmeny method reloads the row and logs each differing
''' field, the ZapsatPoznamku method prepends that log to the note, and the Ulozit method writes the
''' row back. The textZmeny field carries the log between these steps, and settings are loaded on
''' form load for the user name.
''' </summary>
Public Class Opravy

    ''' <summary>
    ''' Change log built during one save: OvereniUctuje starts it, the OveritZmeny methods append ",
    ''' Oprava ..." entries, and the ZapsatPoznamku methods copy it into the note.
    ''' </summary>
    Dim textZmeny As String

    Public Sub NahrejNastaveni()
        Try
            ' Every Fill and Update in this form is preceded by assigning a new connection like
            ' this one, so each adapter always works on the same local database file under the
            ' application's data directory.
            NastaveniTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Opravy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before any save, since OvereniUctuje reads the logged-in user from the current
        ' Nastaveni row.
        NahrejNastaveni()
    End Sub

    '###################################################
    '### NAHRANI PRIJMUTYCH A VYDANYCH POHLEDAVEK
    '###################################################
    Public Sub NahratZastavu()
        Try

            Zastavarna2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            ' SmlouvaZastavarnaForm is the pattern built in tlOk_Click and is reused unchanged
            ' when OveritZmeny reloads; a failure only shows the error message.
            Me.Zastavarna2TableAdapter.Fill(Me._MyDatabase_1DataSet.Zastavarna2, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    '###################################################
    '### AKTUALIZACE PENEZENKY NEBO POHLEDAVEK
    '###################################################
    Public Sub UlozitSmlouvuZastavarny()
        ' Validate returns False when the focused control's validation cancels, in which case
        ' nothing is written and the row keeps its edits in memory.
        If Validate() Then
            Try
                Zastavarna2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
                ' EndEdit commits the pending binding edit into the DataRow so that Update sees it
                ' as modified.
                Zastavarna2BindingSource.EndEdit()
                Zastavarna2TableAdapter.Update(Me._MyDatabase_1DataSet.Zastavarna2)
            Catch ex As Exception
                ' Any save error ends the attempt by closing the form, and the message tells the
                ' user the data will be reset.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub
    Public Sub ZapsatPoznamku()
        ' The shared note variable is rebuilt from scratch each time, and a null note counts as
        ' empty.
        PridanaPoznakaZastavy2 = ""
        If Zastavarna2BindingSource.Current("Poznamka2Zastavarna") Is DBNull.Value Then
        Else
            PridanaPoznakaZastavy2 = Zastavarna2BindingSource.Current("Poznamka2Zastavarna")
        End If
        ' The new change text goes in front, joined by ", ". Example: note "A" and textZmeny
        ' "Zmenu provedl: X, <time>, Oprava stavu: S" give "Zmenu provedl: X, <time>, Oprava
        ' stavu: S, A".
        If PridanaPoznakaZastavy2 = "" Then
            PridanaPoznakaZastavy2 = textZmeny
        Else
            PridanaPoznakaZastavy2 = textZmeny + ", " + PridanaPoznakaZastavy2
        End If
        ' The text box cuts the note: selecting from 0 with length 500 selects at most the first
        ' 500 characters, so when the note is longer the oldest entries at its end are dropped.
        textBOxLenght.Text = PridanaPoznakaZastavy2
        textBOxLenght.SelectionStart = 0
        textBOxLenght.SelectionLength = 500
        PridanaPoznakaZastavy2 = textBOxLenght.SelectedText
        ' Writes the note back and commits it, so UlozitSmlouvuZastavarny saves it together with
        ' the restored fields.
        Zastavarna2BindingSource.Current("Poznamka2Zastavarna") = PridanaPoznakaZastavy2
        Zastavarna2BindingSource.EndEdit()
    End Sub
    '###################################################
    '### OVERENI ZMEN
    '###################################################
    Public Sub OveritZmeny()
        ' Snapshot of the user's edited values as strings; & "" turns a DBNull field into "", so
        ' null and empty compare equal.
        Dim PuvodniStav, PuvodniPoplatek, PuvodniVraceno, PuvodniDatumVyplaceni, PuvodniDatumZastaveni As String
        PuvodniStav = Zastavarna2BindingSource.Current("StavZastavarna") & ""
        PuvodniPoplatek = Zastavarna2BindingSource.Current("PoplatekZastavarna") & ""
        PuvodniVraceno = Zastavarna2BindingSource.Current("VracenoZastavarna") & ""
        PuvodniDatumVyplaceni = Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") & ""
        PuvodniDatumZastaveni = Zastavarna2BindingSource.Current("DatumZastavyZastavarna") & ""
        ' The row's key is kept so the same record can be found again after the reload resets the
        ' position.
        Dim zaznam = Zastavarna2BindingSource.Current("ID-Zastavarna")
        ' Reloads with the current search pattern; the values read after this are taken as the
        ' stored ones, and the snapshot above is what carries the edits across.
        NahratZastavu()
        ' If the record is not among the reloaded rows, Find returns -1 and Current no longer
        ' refers to this record.
        Zastavarna2BindingSource.Position = Zastavarna2BindingSource.Find("ID-Zastavarna", zaznam)
        Dim AktualniStav, AktualniPoplatek, AktualniVraceno, AktualniDatumVyplaceni, AktualniDatumZastaveni As String
        AktualniStav = Zastavarna2BindingSource.Current("StavZastavarna") & ""
        AktualniPoplatek = Zastavarna2BindingSource.Current("PoplatekZastavarna") & ""
        AktualniVraceno = Zastavarna2BindingSource.Current("VracenoZastavarna") & ""
        AktualniDatumVyplaceni = Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") & ""
        AktualniDatumZastaveni = Zastavarna2BindingSource.Current("DatumZastavyZastavarna") & ""

        ' Each field that differs from the stored value gets the edited value written back and the
        ' stored value logged. Example: stored state "A", edited "B": the row gets "B" and
        ' textZmeny gains ", Oprava stavu: A".
        If AktualniStav = PuvodniStav Then
        Else
            Zastavarna2BindingSource.Current("StavZastavarna") = PuvodniStav
            textZmeny = textZmeny + ", Oprava stavu: " & AktualniStav
        End If
        If AktualniPoplatek = PuvodniPoplatek Then
        Else
            ' An edited empty string is stored as DBNull, undoing the & "" conversion; the state
            ' column, in contrast, is always written as a string.
            Zastavarna2BindingSource.Current("PoplatekZastavarna") = IIf(PuvodniPoplatek = "", DBNull.Value, PuvodniPoplatek)
            textZmeny = textZmeny + ", Oprava poplatku: " & AktualniPoplatek
        End If
        If AktualniVraceno = PuvodniVraceno Then
        Else
            Zastavarna2BindingSource.Current("VracenoZastavarna") = IIf(PuvodniVraceno = "", DBNull.Value, PuvodniVraceno)
            textZmeny = textZmeny + ", Oprava vraceno: " & AktualniVraceno
        End If
        If AktualniDatumVyplaceni = PuvodniDatumVyplaceni Then
        Else
            Zastavarna2BindingSource.Current("DatumVyplaceniZastavarna") = IIf(PuvodniDatumVyplaceni = "", DBNull.Value, PuvodniDatumVyplaceni)
            textZmeny = textZmeny + ", Oprava vyplaceni: " & AktualniDatumVyplaceni
        End If
        If AktualniDatumZastaveni = PuvodniDatumZastaveni Then
        Else
            Zastavarna2BindingSource.Current("DatumZastavyZastavarna") = IIf(PuvodniDatumZastaveni = "", DBNull.Value, PuvodniDatumZastaveni)
            textZmeny = textZmeny + ", Oprava zastaveno: " & AktualniDatumZastaveni
        End If
    End Sub
    Private Sub tlOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlOk.Click
        ' Appending % turns the typed number into a prefix pattern for the adapter query, e.g.
        ' "12" becomes "12%", and an empty box gives "%".
        SmlouvaZastavarnaForm = tCisloS.Text & "%"
        NahratZastavu()
    End Sub

    Private Sub tlUlozit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlUlozit.Click
        ' With no loaded rows Current is Nothing and every field read below would fail, so nothing
        ' is done.
        If Zastavarna2BindingSource.Count = 0 Then Exit Sub
        ' Order matters: OvereniUctuje resets textZmeny, OveritZmeny restores the edits and
        ' appends to it, ZapsatPoznamku uses it, and only then is the row saved.
        OvereniUctuje()
        OveritZmeny()
        ZapsatPoznamku()
        UlozitSmlouvuZastavarny()
    End Sub


    '###################################################
    '### NAHRANI PRIJMUTYCH A VYDANYCH POHLEDAVEK
    '###################################################
    Public Sub NahratVaP()
        Try

            VaP2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            ' Filters by two patterns at once, contract and document, both set in tlOkVaP_Click.
            Me.VaP2TableAdapter.Fill(Me._MyDatabase_1DataSet.VaP2, SmlouvaVaPForm, DokladVaPForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    '###################################################
    '### AKTUALIZACE PENEZENKY NEBO POHLEDAVEK
    '###################################################
    Public Sub UlozitSmlouvuVaP()
        If Validate() Then
            Try

                VaP2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
                VaP2BindingSource.EndEdit()
                VaP2TableAdapter.Update(Me._MyDatabase_1DataSet.VaP2)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same note building as ZapsatPoznamku, on the Poznamka2VaP column, cut to 500 characters.
    ''' </summary>
    Public Sub ZapsatPoznamkuVaP()
        PridanaPoznakaZastavy2 = ""
        If VaP2BindingSource.Current("Poznamka2VaP") Is DBNull.Value Then
        Else
            PridanaPoznakaZastavy2 = VaP2BindingSource.Current("Poznamka2VaP")
        End If
        If PridanaPoznakaZastavy2 = "" Then
            PridanaPoznakaZastavy2 = textZmeny
        Else
            PridanaPoznakaZastavy2 = textZmeny + ", " + PridanaPoznakaZastavy2
        End If
        textBOxLenght.Text = PridanaPoznakaZastavy2
        textBOxLenght.SelectionStart = 0
        textBOxLenght.SelectionLength = 500
        PridanaPoznakaZastavy2 = textBOxLenght.SelectedText
        VaP2BindingSource.Current("Poznamka2VaP") = PridanaPoznakaZastavy2
        VaP2BindingSource.EndEdit()
    End Sub
    '###################################################
    '### OVERENI ZMEN
    '###################################################
    Public Sub OveritZmenyVaP()
        ' Same snapshot, reload, find and restore as OveritZmeny, over the VaP2 columns.
        Dim PuvodniStav, PuvodniRabat, PuvodniProdej, PuvodniNakup As String
        PuvodniStav = VaP2BindingSource.Current("StavVaP") & ""
        PuvodniRabat = VaP2BindingSource.Current("RabatVaP") & ""
        PuvodniProdej = VaP2BindingSource.Current("ProdejVaP") & ""
        PuvodniNakup = VaP2BindingSource.Current("NakupVaP") & ""

        Dim zaznam = VaP2BindingSource.Current("ID-VaP")
        NahratVaP()
        VaP2BindingSource.Position = VaP2BindingSource.Find("ID-VaP", zaznam)

        Dim AktualniStav, AktualniRabat, AktualniProdej, AktualniNakup As String
        AktualniStav = VaP2BindingSource.Current("StavVaP") & ""
        AktualniRabat = VaP2BindingSource.Current("RabatVaP") & ""
        AktualniProdej = VaP2BindingSource.Current("ProdejVaP") & ""
        AktualniNakup = VaP2BindingSource.Current("NakupVaP") & ""
        If AktualniStav = PuvodniStav Then
        Else
            VaP2BindingSource.Current("StavVaP") = PuvodniStav
            textZmeny = textZmeny + ", Oprava stavu: " & AktualniStav
        End If
        If AktualniRabat = PuvodniRabat Then
        Else
            VaP2BindingSource.Current("RabatVaP") = IIf(PuvodniRabat = "", DBNull.Value, PuvodniRabat)
            textZmeny = textZmeny + ", Oprava rabatu: " & AktualniRabat
        End If
        If AktualniProdej = PuvodniProdej Then
        Else
            VaP2BindingSource.Current("ProdejVaP") = IIf(PuvodniProdej = "", DBNull.Value, PuvodniProdej)
            textZmeny = textZmeny + ", Oprava prodeje: " & AktualniProdej
        End If
        If AktualniNakup = PuvodniNakup Then
        Else
            VaP2BindingSource.Current("NakupVaP") = IIf(PuvodniNakup = "", DBNull.Value, PuvodniNakup)

        End If
    End Sub
    Private Sub tlOkVaP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlOkVaP.Click
        ' Each box gets % appended independently, so an empty box becomes "%".
        SmlouvaVaPForm = tCisloSmlVaP.Text & "%"
        DokladVaPForm = tCisloDokladuVaP.Text & "%"

        NahratVaP()

    End Sub

    Private Sub tlUlozVaP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlUlozVaP.Click
        ' Same guard and step order as tlUlozit_Click, on the VaP2 rows.
        If VaP2BindingSource.Count = 0 Then Exit Sub
        OvereniUctuje()
        OveritZmenyVaP()
        ZapsatPoznamkuVaP()
        UlozitSmlouvuVaP()
    End Sub

    Private Sub Opravy_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Sets both shared flags to "ano" whenever this form closes, including the close that
        ' follows a failed save.
        ZavriVaP = "ano"
        ZavriKomise = "ano"
    End Sub
    '###################################################
    '### NAHRANI PRIJMUTYCH A VYDANYCH POHLEDAVEK
    '###################################################
    Public Sub NahratKomise()
        Try

            Komise2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            ' Filtered by contract and document patterns, both set in tlOkKomise_Click.
            Me.Komise2TableAdapter.Fill(Me._MyDatabase_1DataSet.Komise2, SmlouvaKomiseForm, DokladKomiseForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    '###################################################
    '### AKTUALIZACE PENEZENKY NEBO POHLEDAVEK
    '###################################################
    Public Sub UlozitSmlouvuKomise()
        If Validate() Then
            Try

                Komise2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
                Komise2BindingSource.EndEdit()
                Komise2TableAdapter.Update(Me._MyDatabase_1DataSet.Komise2)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same note building as ZapsatPoznamku, on the Poznamka2Komise column, cut to 500 characters.
    ''' </summary>
    Public Sub ZapsatPoznamkuKom()
        PridanaPoznakaZastavy2 = ""
        If Komise2BindingSource.Current("Poznamka2Komise") Is DBNull.Value Then
        Else
            PridanaPoznakaZastavy2 = Komise2BindingSource.Current("Poznamka2Komise")
        End If
        If PridanaPoznakaZastavy2 = "" Then
            PridanaPoznakaZastavy2 = textZmeny
        Else
            PridanaPoznakaZastavy2 = textZmeny + ", " + PridanaPoznakaZastavy2
        End If
        textBOxLenght.Text = PridanaPoznakaZastavy2
        textBOxLenght.SelectionStart = 0
        textBOxLenght.SelectionLength = 500
        PridanaPoznakaZastavy2 = textBOxLenght.SelectedText
        Komise2BindingSource.Current("Poznamka2Komise") = PridanaPoznakaZastavy2
        Komise2BindingSource.EndEdit()
    End Sub
    '###################################################
    '### OVERENI ZMEN
    '###################################################
    Public Sub OveritZmenyKom()
        ' Same check as OveritZmeny for three Komise2 columns; each difference is restored from
        ' the snapshot and logged.
        Dim PuvodniStav, PuvodniRabat, PuvodniProdej As String
        PuvodniStav = Komise2BindingSource.Current("StavKomise") & ""
        PuvodniRabat = Komise2BindingSource.Current("RabatKomise") & ""
        PuvodniProdej = Komise2BindingSource.Current("ProdejKomise") & ""

        Dim zaznam = Komise2BindingSource.Current("ID-Komise")
        NahratKomise()
        Komise2BindingSource.Position = Komise2BindingSource.Find("ID-Komise", zaznam)
        Dim AktualniStav, AktualniRabat, AktualniProdej As String
        AktualniStav = Komise2BindingSource.Current("StavKomise") & ""
        AktualniRabat = Komise2BindingSource.Current("RabatKomise") & ""
        AktualniProdej = Komise2BindingSource.Current("ProdejKomise") & ""
        If AktualniStav = PuvodniStav Then
        Else
            Komise2BindingSource.Current("StavKomise") = PuvodniStav
            textZmeny = textZmeny + ", Oprava stavu: " & AktualniStav
        End If

        If AktualniRabat = PuvodniRabat Then
        Else
            Komise2BindingSource.Current("RabatKomise") = IIf(PuvodniRabat = "", DBNull.Value, PuvodniRabat)
            textZmeny = textZmeny + ", Oprava rabatu: " & AktualniRabat
        End If

        If AktualniProdej = PuvodniProdej Then
        Else
            Komise2BindingSource.Current("ProdejKomise") = IIf(PuvodniProdej = "", DBNull.Value, PuvodniProdej)
            textZmeny = textZmeny + ", Oprava prodeje: " & AktualniProdej
        End If
    End Sub
    ''' <summary>
    ''' Same guard and step order as the other save buttons.
    ''' </summary>
    Private Sub tlUlozKomise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlUlozKomise.Click
        If Komise2BindingSource.Count = 0 Then Exit Sub
        OvereniUctuje()
        OveritZmenyKom()
        ZapsatPoznamkuKom()
        UlozitSmlouvuKomise()
    End Sub

    Private Sub tlOkKomise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlOkKomise.Click
        SmlouvaKomiseForm = tCisloSmlKom.Text & "%"
        DokladKomiseForm = tCisloDoklKom.Text & "%"
        NahratKomise()
    End Sub
    ''' <summary>
    ''' Starts the change text for a save from scratch; Uctuje comes from the settings row loaded in
    ''' NahrejNastaveni.
    ''' </summary>
    Public Sub OvereniUctuje()
        ' With a null setting the user is asked to log in again, yet the method goes on and builds
        ' textZmeny with whatever value Uctuje already held.
        If NastaveniBindingSource.Current("OOstatniNastaveni") Is DBNull.Value Then
            MessageBox.Show("Znova se přihlašte do programu.")
        Else
            Uctuje = NastaveniBindingSource.Current("OOstatniNastaveni")
        End If
        ' The & operator formats Now with the current culture's date and time format.
        textZmeny = "Zmenu provedl: " & Uctuje & ", " & Now
    End Sub

End Class
