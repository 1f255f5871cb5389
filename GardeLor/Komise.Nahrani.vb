' Loads commission records, their totals, the address book, item lists, groups and settings from
' the SQL Server Compact file Data.sdf in the data directory into tables of the form's typed
' dataset. Each loader gives its table adapter a new connection right before calling Fill. The RC
' and Prijmeni fields and the form's contract and document values are passed as filter arguments.
' Every loader except the three ID loaders catches exceptions and shows them in a message box.
Imports System.Data.SqlServerCe

Partial Public Class Komise
    Inherits System.Windows.Forms.Form

    Public Function SpojeniCon(ByVal conStr As String) As String 'Spojeni s databazi
        ' Writes the fixed connection string into the shared conStr1 field, which
        ' NahrejNastaveni_02 reads next, and returns the same string.
        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD;Persist Security Info=True"
        Return conStr1
    End Function

    Public Function NahrejNastaveni_02()
        Dim strz As String = ""
        Dim dr As SqlCeDataReader
        ' Called for its side effect: conStr1 must hold the connection string before the
        ' connection is built from it.
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)
        ' The open reader is returned while the connection in the shared field stays open, so the
        ' caller reads rows from it and is the one to close it.
        dr = command.ExecuteReader()
        Return dr
    End Function

    Public Sub NahrejIDKomise()
        ' The three ID loaders have no Try block, so a failure to open or fill reaches the caller
        ' instead of a message box.
        IDKomise1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
        IDKomise1TableAdapter.Fill(_MyDatabase_1DataSet.IDKomise1)
    End Sub

    Public Sub NahrejIDPokladny()
        IDPokladny1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
        IDPokladny1TableAdapter.Fill(_MyDatabase_1DataSet.IDPokladny1)
    End Sub

    Public Sub NahrejIDAdresare()
        IDAdresar1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
        IDAdresar1TableAdapter.Fill(_MyDatabase_1DataSet.IDAdresar1)
    End Sub

    Public Sub NahratKomise()
        Try
            Komise2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            ' Filters by the contract and document values in SmlouvaKomiseForm and
            ' DokladKomiseForm.
            Komise2TableAdapter.Fill(_MyDatabase_1DataSet.Komise2, SmlouvaKomiseForm, DokladKomiseForm)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejSoucet()
        Try
            KomiseSoucetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            ' Uses the same two filter values as NahratKomise.
            KomiseSoucetTableAdapter.Fill(_MyDatabase_1DataSet.KomiseSoucet, SmlouvaKomiseForm, DokladKomiseForm)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub PromenneAdresare()
        ' NahrejAdresar, NahrejPredmet and NahrejPredmetDetail read RC, so this must run first for
        ' them to use the form's value.
        RC = RCKomiseForm
        Prijmeni = "%"
    End Sub

    Public Sub NahrejAdresar()
        Try
            AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            ' Filters by RC and Prijmeni as last set, for example "%" after PromenneAdresare.
            AdresarTableAdapter.Fill(_MyDatabase_1DataSet.Adresar, RC, Prijmeni)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    Public Sub NahrejPredmet()
        Try
            KomisePredmetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            ' Filters by RC only.
            KomisePredmetTableAdapter.Fill(_MyDatabase_1DataSet.KomisePredmet, RC)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejPredmetDetail()
        Try
            KomiseDetailTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            KomiseDetailTableAdapter.Fill(_MyDatabase_1DataSet.KomiseDetail, RC)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejSkupiny()
        Try
            SkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            ' Takes no filter, so it loads the whole Skupiny table.
            SkupinyTableAdapter.Fill(_MyDatabase_1DataSet.Skupiny)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD")
            NastaveniTableAdapter.Fill(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
