Partial Public Class AktualizaceDatabaze
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads Adresar1 from Data.sdf. Every loader below follows the same pattern and holds its own
    ''' copy of the connection string, so a change of file name or password has to be made in every
    ''' method, or some tables will load from a different file than others.
    ''' </summary>
    Public Sub NahrejAdresar() 'nacte tabulku do formulare
        Try
            ' |DataDirectory| is replaced by the AppDomain's DataDirectory value, which is the
            ' application folder unless it is set elsewhere. A new connection is built on every
            ' call and replaces any connection set on the adapter earlier, so the adapter always
            ' reads the file named here.
            Me.Adresar1TableAdapter.Connection =
                New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            ' Fill opens the connection if it is closed and closes it again afterwards, so no
            ' explicit Open or Close is needed.
            Me.Adresar1TableAdapter.Fill(Me._MyDatabase_1DataSet.Adresar1) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            ' Any failure ends here, such as a missing file, a password that does not match the
            ' one the file was encrypted with, or a table the file does not contain. Only the
            ' message is shown. The caller gets no exception or return value, so it cannot tell
            ' that this table did not load.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each loader catches its own errors, so no exception ever leaves it. A failing table does not
    ''' stop the next loader the caller runs.
    ''' </summary>
    Public Sub NahrejDnuZastavy() 'nacte tabulku do formulare
        Try
            Me.DnuZastavyTableAdapter.Connection =
                New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.DnuZastavyTableAdapter.Fill(Me._MyDatabase_1DataSet.DnuZastavy) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejDochazka() 'nacte tabulku do formulare
        Try
            Me.DochazkaTableAdapter.Connection =
                New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.DochazkaTableAdapter.Fill(Me._MyDatabase_1DataSet.Dochazka) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejHodnoceni() 'nacte tabulku do formulare
        Try
            Me.HodnoceniTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.HodnoceniTableAdapter.Fill(Me._MyDatabase_1DataSet.Hodnoceni) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejInfoFy() 'nacte tabulku do formulare
        Try
            Me.InfoFyTableAdapter.Connection =
                New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills KomiseImport, not a table called Komise. It uses the KomiseImport adapter declared
    ''' above.
    ''' </summary>
    Public Sub NahrejKomise() 'nacte tabulku do formulare
        Try
            Me.KomiseImportTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.KomiseImportTableAdapter.Fill(Me._MyDatabase_1DataSet.KomiseImport) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills MaloobchodImport. Suppliers and groups for retail are loaded by
    ''' NahrejMaloobchodDodavatele and NahrejMaloobchodSkupiny.
    ''' </summary>
    Public Sub NahrejMaloobchod() 'nacte tabulku do formulare
        Try
            Me.MaloobchodImportTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.MaloobchodImportTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodImport) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejMaloobchodDodavatele() 'nacte tabulku do formulare
        Try
            Me.MaloobchodDodavateleTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.MaloobchodDodavateleTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodDodavatele) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejMaloobchodSkupiny() 'nacte tabulku do formulare
        Try
            Me.MaloobchodSkupinyTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.MaloobchodSkupinyTableAdapter.Fill(Me._MyDatabase_1DataSet.MaloobchodSkupiny) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Skupiny is a separate table from MaloobchodSkupiny. Changing one loader does not affect the
    ''' other.
    ''' </summary>
    Public Sub NahrejSkupiny() 'nacte tabulku do formulare
        Try
            Me.SkupinyTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.SkupinyTableAdapter.Fill(Me._MyDatabase_1DataSet.Skupiny) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejOpravneni() 'nacte tabulku do formulare
        Try
            Me.OpravneniTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.OpravneniTableAdapter.Fill(Me._MyDatabase_1DataSet.Opravneni) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills PokladnaImport. Cash desk notes are a separate table, loaded by
    ''' NahrejPokladnaPoznamky.
    ''' </summary>
    Public Sub NahrejPokladnaImport() 'nacte tabulku do formulare
        Try
            Me.PokladnaImportTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.PokladnaImportTableAdapter.Fill(Me._MyDatabase_1DataSet.PokladnaImport) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejNastaveni() 'nacte tabulku do formulare
        Try
            Me.NastaveniTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejPokladnaPoznamky() 'nacte tabulku do formulare
        Try
            Me.PokladnaPoznamkyTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.PokladnaPoznamkyTableAdapter.Fill(Me._MyDatabase_1DataSet.PokladnaPoznamky) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills Sluzby1, not a table called Sluzby. NahrejSluzbySoupis fills SluzbySoupis3 separately.
    ''' </summary>
    Public Sub NahrejSluzby() 'nacte tabulku do formulare
        Try
            Me.Sluzby1TableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.Sluzby1TableAdapter.Fill(Me._MyDatabase_1DataSet.Sluzby1) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejSluzbySoupis() 'nacte tabulku do formulare
        Try
            Me.SluzbySoupis3TableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.SluzbySoupis3TableAdapter.Fill(Me._MyDatabase_1DataSet.SluzbySoupis3) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills VaPImport through the VaPImport adapter declared above.
    ''' </summary>
    Public Sub NahrejVaP() 'nacte tabulku do formulare
        Try
            Me.VaPImportTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.VaPImportTableAdapter.Fill(Me._MyDatabase_1DataSet.VaPImport) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills ZastavarnaImport. This is a separate table from DnuZastavy, which NahrejDnuZastavy
    ''' loads.
    ''' </summary>
    Public Sub NahrejZastavarna() 'nacte tabulku do formulare
        Try
            Me.ZastavarnaImportTableAdapter.Connection =
                 New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD") 'nastavení připojovacího řetězce
            Me.ZastavarnaImportTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaImport) 'nahrátí dat do TabAdapter z DataSet z příslušné tabulky
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every table; each part's checkbox is ticked and the bar moves once it is loaded.
    ''' </summary>
    Private Sub AktualizaceDatabaze_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Refresh()
        ProgressBar1.Maximum = 9 * ProgressBar1.Step
        NahrejNastaveni() : NahrejInfoFy() : NahrejOpravneni() : NahrejSkupiny() : NahrejDnuZastavy() : NahrejHodnoceni()
        Nahrano(CheckBox1)
        NahrejAdresar()
        Nahrano(CheckBox2)
        NahrejDochazka()
        Nahrano(CheckBox3)
        NahrejKomise()
        Nahrano(CheckBox4)
        NahrejMaloobchod() : NahrejMaloobchodDodavatele() : NahrejMaloobchodSkupiny()
        Nahrano(CheckBox5)
        NahrejPokladnaImport() : NahrejPokladnaPoznamky()
        Nahrano(CheckBox6)
        NahrejSluzby() : NahrejSluzbySoupis()
        Nahrano(CheckBox7)
        NahrejVaP()
        Nahrano(CheckBox8)
        NahrejZastavarna()
        Nahrano(CheckBox9)
    End Sub

    Private Sub Nahrano(ByVal box As CheckBox)
        box.Checked = True
        ProgressBar1.PerformStep()
        Me.Refresh()
    End Sub

    Private Sub AktualizaceDatabaze_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        _saveCanceled = True
        HlavniOkno.Enabled = True
    End Sub

End Class
