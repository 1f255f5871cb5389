Imports System.Data.SqlServerCe
Imports System.IO
Imports Ionic.Zip

Partial Public Class HlavniOkno
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The filters are reset only after the login step returns, so the reset works on whatever
    ''' lists the login has left loaded.
    ''' </summary>
    Private Sub MPrihlaseni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MPrihlaseni.Click
        PrihlaseniUzivatele()
        VychoziFiltry()
    End Sub

    ''' <summary>
    ''' Refilled user and group lists put their first row into the filter boxes; the filters start again.
    ''' </summary>
    Sub VychoziFiltry()
        ' These handlers are called directly with Nothing for sender and e; ZasVamazFiltr_Click
        ' does not read either argument.
        ZasVamazFiltr_Click(Nothing, Nothing)
        VaPVamazFiltr_Click(Nothing, Nothing)
        KomiseVamazFiltr_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuAdresar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuAdresar.Click
        ' Show does not block, so the main window is disabled to stop input while the child is
        ' open. When it is enabled again, HlavniOkno_EnabledChanged reloads the lists.
        Adresar.Show()
        Me.Enabled = False
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Pokladna.Show()
        Me.Enabled = False
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        ' ShowDialog blocks until the dialog closes, and no list refresh follows it here.
        PokladnaEET.ShowDialog()
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        ' After the dialog closes, settings, company details, groups and permissions are reloaded.
        ' VychoziFiltry runs last, so the filters are rebuilt from the reloaded data.
        Nastaveni.ShowDialog()
        NahrejNastaveni()
        NahrejInfoFy()
        NahrejSkupiny()
        NahrejOpravneni()
        VychoziFiltry()
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        ' ShowDialog does not disable the window, so EnabledChanged never fires for this dialog
        ' and the lists are refreshed explicitly.
        Opravy.ShowDialog()
        ObnovitSeznamy()
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        ZmenaZakaznika.Show()
        Me.Enabled = False
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Import.Show()
        Me.Enabled = False
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        generovani.ShowDialog()
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        spojeni.Vymaz()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Napoveda.Show()
        Me.Enabled = False
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        MessageBox.Show("objednavky@vendor.example" & vbCrLf & "555 000 111", "Kontakt")
    End Sub

    Private Sub MAktualizace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MAktualizace.Click
        Aktualizace.Show()
    End Sub

    Private Sub MenuItem17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        ' The main form closes straight after the updater starts, without waiting for it to
        ' finish.
        Process.Start(Path.Combine(Application.StartupPath, "UpdateGardeLor.exe"))
        Me.Close()
    End Sub

    ''' <summary>
    ''' F2-F5 run the current tab's Nová / Vrácení / Náhled / Kopie button.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ' The three tests are independent, but only one tab can be selected, so at most one
        ' handler runs. On any other tab nothing happens.
        If TabForm.SelectedTab Is TabZas Then tlNovaZastava_Click(sender, e)
        If TabForm.SelectedTab Is TabVaP Then tlNovaVaP_Click(sender, e)
        If TabForm.SelectedTab Is TabK Then tlNovaKomise_Click(sender, e)
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        If TabForm.SelectedTab Is TabZas Then tlVraceniZastay_Click(sender, e)
        If TabForm.SelectedTab Is TabVaP Then tlVraceniVaP_Click(sender, e)
        If TabForm.SelectedTab Is TabK Then tlVraceniKomise_Click(sender, e)
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        If TabForm.SelectedTab Is TabZas Then tlNahledZastavy_Click(sender, e)
        If TabForm.SelectedTab Is TabVaP Then tlNahledVaP_Click(sender, e)
        If TabForm.SelectedTab Is TabK Then tlNahledKomise_Click(sender, e)
    End Sub

    Private Sub MenuItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        ' Only the pledge tab has a copy action, so F5 does nothing on the other tabs.
        If TabForm.SelectedTab Is TabZas Then tlKopieZastavy_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A child form re-enabling the window, or a modal one closing, refreshes the lists it may
    ''' have changed.
    ''' </summary>
    Private Sub HlavniOkno_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Disabling the window also raises this event, but the lists reload only on the change
        ' back to enabled.
        If Me.Enabled Then ObnovitSeznamy()
    End Sub

    Public Sub ObnovitSeznamy()
        ' Nothing is reloaded while TabForm is disabled.
        If Not TabForm.Enabled Then Exit Sub
        NahrejNastaveni()
        ' The pledge list is refiltered on every call. The stock and commission lists are
        ' refiltered only when their flag is "ano", and each flag is set back to "ne" first, so
        ' one request causes one refresh.
        PotrditFiltrZastavarny()
        If ZavriVaP = "ano" Then
            ZavriVaP = "ne"
            PotrditFiltrVaP()
        End If
        If ZavriKomise = "ano" Then
            ZavriKomise = "ne"
            PotrditFiltrKomise()
        End If
    End Sub

    Function CestaDatabaze() As String
        ' The folder comes from the AppDomain "DataDirectory" value. If that value is unset or is
        ' not a string, the startup folder is used instead.
        Dim slozka As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
        If slozka Is Nothing Then slozka = Application.StartupPath
        Return Path.Combine(slozka, "Data.sdf")
    End Function

    ''' <summary>
    ''' Zips Data.sdf into both backup folders from the settings (BackgroundWorker1).
    ''' </summary>
    Private Sub MZaloha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MZaloha.Click
        ' The settings are reloaded so that both backup folders come from the latest saved
        ' settings row.
        NahrejNastaveni()
        CestaZalohyDoJe = NastaveniBindingSource.Current("OCestaZalozyNastaveni").ToString
        CestaZalohyDoJe2 = NastaveniBindingSource.Current("OCestaZalohy2Nastaveni").ToString
        ' The format uses hyphens instead of colons, which Windows file names cannot contain. Both
        ' targets get the same file name.
        Dim jmeno As String = "GardeLor " & Now.ToString("yyyy-MM-dd HH-mm-ss") & ".zip"
        options = New WorkerOptions
        options.Soubor = CestaDatabaze()
        options.ZipName = Path.Combine(CestaZalohyDoJe, jmeno)
        options.ZipName2 = Path.Combine(CestaZalohyDoJe2, jmeno)
        ' The flag is cleared before each run because ZipPrubeh sets it and DoWork reads it to
        ' stop early.
        _saveCanceled = False
        ToolStripProgressBar1.Value = 0
        ' If a previous backup is still running, RunWorkerAsync throws because the worker is busy.
        BackgroundWorker1.RunWorkerAsync(options)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' This handler runs on the worker thread, so it touches no controls and passes its outcome
        ' back through e.Result.
        Dim o As WorkerOptions = e.Argument
        Dim zapsano As New List(Of String)
        ' Each target is handled on its own, so a failure writing the first zip still lets the
        ' second be attempted unless cancellation was flagged.
        For Each cil As String In New String() {o.ZipName, o.ZipName2}
            Try
                ' Missing backup folders are created first; CreateDirectory does nothing if the
                ' folder already exists.
                Directory.CreateDirectory(Path.GetDirectoryName(cil))
                Using zip As New ZipFile
                    AddHandler zip.SaveProgress, AddressOf ZipPrubeh
                    ' The empty archive path puts Data.sdf at the zip root, which is where
                    ' MNahratData_Click looks for it by name.
                    zip.AddFile(o.Soubor, "")
                    zip.Save(cil)
                End Using
                ' A path is added only after Save returns without an exception, so the list holds
                ' only zips that were actually written.
                zapsano.Add(cil)
            Catch ex As Exception
                ' Other errors are swallowed and the loop moves on to the next target. A cancel
                ' set in ZipPrubeh ends the loop instead.
                If _saveCanceled Then Exit For
            End Try
        Next
        e.Result = zapsano
    End Sub

    Private Sub ZipPrubeh(ByVal sender As Object, ByVal e As SaveProgressEventArgs)
        ' The percentage covers the single entry, e.g. 512 of 2048 bytes gives 25. The bar runs
        ' from 0 to 100 once for each target.
        If e.EventType = ZipProgressEventType.Saving_EntryBytesRead And e.TotalBytesToTransfer > 0 Then
            BackgroundWorker1.ReportProgress(CInt(e.BytesTransferred * 100 / e.TotalBytesToTransfer))
        End If
        ' Setting e.Cancel stops the current save. The flag makes DoWork skip the remaining
        ' target.
        If BackgroundWorker1.CancellationPending Then
            _saveCanceled = True
            e.Cancel = True
        End If
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' Setting Value above Maximum throws, so the reported percentage is clamped to Maximum.
        ToolStripProgressBar1.Value = Math.Min(e.ProgressPercentage, ToolStripProgressBar1.Maximum)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ToolStripProgressBar1.Value = 0
        Dim zapsano As List(Of String) = e.Result
        ' An empty list means neither target was written, either because both failed or because
        ' cancellation came before any save finished.
        If zapsano.Count = 0 Then
            MessageBox.Show("Záloha se nezdařila.")
            Exit Sub
        End If
        ' Only the paths that were written are logged.
        ZapsatZalohy(zapsano)
        MessageBox.Show("Záloha uložena:" & vbCrLf & String.Join(vbCrLf, zapsano.ToArray))
    End Sub

    ''' <summary>
    ''' Logs each written backup in PrehratDatabazi (path, date, size in kB).
    ''' </summary>
    Public Sub ZapsatZalohy(ByVal zapsano As List(Of String))
        Me.PrehratDatabaziTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        ' The table is refilled so that the highest ID is taken from the stored rows.
        Me.PrehratDatabaziTableAdapter.Fill(Me._MyDatabase_1DataSet.PrehratDatabazi)
        ' IDs are assigned here as one above the current maximum. With an empty table the first
        ' backup gets 1; with a maximum of 7, two new backups get 8 and 9.
        Dim id As Integer = 0
        For Each radek As DataRow In Me._MyDatabase_1DataSet.PrehratDatabazi.Rows
            id = Math.Max(id, CInt(radek("ID-Data")))
        Next
        For Each cil As String In zapsano
            id += 1
            Dim radek As DataRow = Me._MyDatabase_1DataSet.PrehratDatabazi.NewRow
            radek("ID-Data") = id
            radek("CestaZalohy") = cil
            radek("DatumZalohy") = Now
            ' The size is the byte length divided by 1024 and rounded to two decimals, e.g.
            ' 1,500,000 bytes gives 1464.84.
            radek("VelikostZalohy") = Math.Round(New FileInfo(cil).Length / 1024, 2)
            Me._MyDatabase_1DataSet.PrehratDatabazi.Rows.Add(radek)
        Next
        ' Update writes the added rows back to the database file.
        Me.PrehratDatabaziTableAdapter.Update(Me._MyDatabase_1DataSet.PrehratDatabazi)
    End Sub

    ''' <summary>
    ''' Restores the chosen logged backup over Data.sdf (latest first in the list).
    ''' </summary>
    Private Sub MNahratData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MNahratData.Click
        Me.PrehratDatabazi1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.PrehratDatabazi1TableAdapter.Fill(Me._MyDatabase_1DataSet.PrehratDatabazi1)
        Dim volba As New OpenFileDialog
        volba.Filter = "Záloha (*.zip)|*.zip"
        ' With no logged backups, the dialog opens at its default location with no file suggested.
        If PrehratDatabazi1BindingSource.Count > 0 Then
            Dim posledni As String = PrehratDatabazi1BindingSource.Current("CestaZalohy").ToString
            volba.InitialDirectory = Path.GetDirectoryName(posledni)
            volba.FileName = Path.GetFileName(posledni)
        End If
        If volba.ShowDialog() <> DialogResult.OK Then Exit Sub
        If MessageBox.Show("Nahrát databázi ze zálohy " & volba.FileName & "?", "Nahrát databázi", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Using zip As ZipFile = ZipFile.Read(volba.FileName)
            ' The restore takes only the Data.sdf entry and extracts it into the folder of
            ' CestaDatabaze, silently overwriting the live database file.
            zip("Data.sdf").Extract(Path.GetDirectoryName(CestaDatabaze()), ExtractExistingFileAction.OverwriteSilently)
        End Using
        MessageBox.Show("Databáze nahrána.")
        NahrejNastaveni()
        ' The lists are reloaded so they show the contents of the restored file.
        ObnovitSeznamy()
    End Sub

End Class
