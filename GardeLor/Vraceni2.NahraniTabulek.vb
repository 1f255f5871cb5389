' Loads the form's data from the SQL Server Compact file Data.sdf in the application data
' directory into the typed dataset _MyDatabase_1DataSet, one table adapter per table, each given
' its own new connection. Contract-specific tables are filtered by SmlouvaZastavarnaForm and the
' address book by RC, while lookup tables and settings load unfiltered. NacteniNastaveni then
' validates the current settings row and copies each required value into fields, closing the form
' at the first missing value. Most loaders catch fill errors and show the message in a box instead
' of letting them propagate.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Partial Public Class Vraceni2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The conStr parameter is never read: the method always overwrites the conStr1 field and
    ''' returns it, so callers depend on that side effect rather than on the argument or the return
    ''' value.
    ''' </summary>
    Function SpojeniCon(conStr As String) As String
        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD;Persist Security Info=True"
        Return conStr1
    End Function
    ''' <summary>
    ''' Opens the connection stored in the connection field and returns a live reader over every
    ''' Nastaveni row. The reader and connection are still open when it returns, so the caller owns
    ''' reading and closing them. With no As clause the return type is Object.
    ''' </summary>
    Function NahrejNastaveni_02()
        Dim strDotaz As String
        Dim red As System.Data.SqlServerCe.SqlCeDataReader
        strDotaz = ""
        ' The return value is discarded; the call matters only because it fills conStr1 before the
        ' connection below is built from it.
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)
        red = command.ExecuteReader()

        Return red
    End Function

    Sub NahrejIDZastavarny()
        ' This connection is left closed. A table adapter's Fill opens a closed connection itself
        ' and closes it again afterwards, so nothing here needs to be disposed or closed. Unlike
        ' the loaders below, this one has no Try, so an error reaches the caller.
        Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDZastavarna1TableAdapter.Connection = con
        Me.IDZastavarna1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDZastavarna1)
    End Sub

    Sub NahrejIDPokladny()
        Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDPokladny1TableAdapter.Connection = con
        Me.IDPokladny1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDPokladny1)
    End Sub

    Sub NahratSmlouvu()
        Try
            Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.Zastavarna2TableAdapter.Connection = con
            ' The second argument limits the rows to the contract in SmlouvaZastavarnaForm, so
            ' that field must be set before this is called. ZastavarnaSoucet and ZastavarnaKopie
            ' are filtered the same way.
            Me.Zastavarna2TableAdapter.Fill(Me._MyDatabase_1DataSet.Zastavarna2, SmlouvaZastavarnaForm)

        Catch ex As Exception
            ' The error is only shown, not rethrown, so the caller carries on and the table keeps
            ' whatever rows it held before.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub NahrejSoucet()
        Try
            Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.ZastavarnaSoucetTableAdapter.Connection = con
            Me.ZastavarnaSoucetTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaSoucet, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub NahrejDny()
        Try
            Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.DnuZastavyTableAdapter.Connection = con
            Me.DnuZastavyTableAdapter.Fill(Me._MyDatabase_1DataSet.DnuZastavy)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub NahrejNastaveni()
        Try
            Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.NastaveniTableAdapter.Connection = con
            Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Reads the row NastaveniBindingSource currently points at. It checks each required setting in
    ''' a fixed order and stores it in its own field. Each numeric setting is tested for DBNull
    ''' first, so the &lt;= 0 comparison only ever sees a real value. The first missing or
    ''' non-positive value shows a warning, closes the form and stops.
    ''' </summary>
    Sub NacteniNastaveni()
        If NastaveniBindingSource.Current("ZPoplatekNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            ' Close does not leave this method, so Exit Sub follows it and the remaining checks
            ' do not run.
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("ZPoplatekNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniMinimalniPoplatek = NastaveniBindingSource.Current("ZPoplatekNastaveni")
        End If
        ' Example: if ZZlatoMaxNastaveni is 0 but the two earlier values are positive,
        ' NastaveniMinimalniPoplatek and NastaveniZlatoZlomky are already assigned, the form
        ' closes, and every later field keeps its previous value.
        If NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniZlatoZlomky = NastaveniBindingSource.Current("ZZlatoZlokyNastaveni")
        End If
        If NastaveniBindingSource.Current("ZZlatoMaxNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou maximální částku za zlato.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("ZZlatoMaxNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou maximální částku za zlato.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniMaxZaZlato = NastaveniBindingSource.Current("ZZlatoMaxNastaveni")
        End If
        If NastaveniBindingSource.Current("ZStribroNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za stříbro.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("ZStribroNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za stříbro.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniZaStribro = NastaveniBindingSource.Current("ZStribroNastaveni")
        End If
        If NastaveniBindingSource.Current("ZZlatoNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("ZZlatoNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniZaZlato = NastaveniBindingSource.Current("ZZlatoNastaveni")
        End If
        If NastaveniBindingSource.Current("VZlatoProdejNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("VZlatoProdejNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniZlatoProdej = NastaveniBindingSource.Current("VZlatoProdejNastaveni")
        End If
        If NastaveniBindingSource.Current("VZlatoVykupNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup zlata ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("VZlatoVykupNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup zlata ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniZlatoVaP = NastaveniBindingSource.Current("VZlatoVykupNastaveni")
        End If

        ' VStribroProdejNastaveni is stored in NastaveniStribroVaP under the same null and
        ' positive-value rule as the settings before it.
        If NastaveniBindingSource.Current("VStribroProdejNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("VStribroProdejNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniStribroVaP = NastaveniBindingSource.Current("VStribroProdejNastaveni")
        End If
        'OZtrataSmlNastaveni
        If NastaveniBindingSource.Current("OZtrataSmlNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("OZtrataSmlNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            ' ZtrataSmluvy is filled from the settings table like the Nastaveni fields, so a zero
            ' or missing value here also closes the form.
            ZtrataSmluvy = NastaveniBindingSource.Current("OZtrataSmlNastaveni")
        End If

        ' This setting is validated as text, not as a number: DBNull or an empty string rejects
        ' it, and any other value is accepted and stored unchanged in NastaveniUzU.
        If NastaveniBindingSource.Current("ZUrokZUrokuNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadane placeni úroku z úroků.", "Upozornění")
            Me.Close()
            Exit Sub
        ElseIf NastaveniBindingSource.Current("ZUrokZUrokuNastaveni") = "" Then
            MessageBox.Show("Nemáte v nastavení zadane placeni úroku z úroků.", "Upozornění")
            Me.Close()
            Exit Sub
        Else
            NastaveniUzU = NastaveniBindingSource.Current("ZUrokZUrokuNastaveni")
        End If

    End Sub
    Sub NahratKopii()
        Try
            Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.ZastavarnaKopieTableAdapter.Connection = con
            ' Fills ZastavarnaKopie for the same contract filter as NahratSmlouvu, each with its
            ' own connection.
            Me.ZastavarnaKopieTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaKopie, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub NahratInfoFy()
        Try
            Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.InfoFyTableAdapter.Connection = con
            ' InfoFy is filled without a filter, so it takes every row the adapter's query
            ' returns.
            Me.InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the two parameters for the address-book fill: RC is taken from the form's
    ''' RCZastavarnaForm, and Prijmeni is the SQL LIKE wildcard "%".
    ''' </summary>
    Sub PromenneAdresare()
        RC = RCZastavarnaForm
        Prijmeni = "%"
    End Sub
    Sub NahrejAdresar()
        ' Must run before Fill, because the Fill call reads RC and Prijmeni as its filter
        ' arguments.
        PromenneAdresare()
        Try
            Dim con As New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.AdresarTableAdapter.Connection = con
            ' On failure the message is shown and Exit Sub leaves the method, so ZakaznikAdresar
            ' is reached only when the Adresar table has just been refilled.
            Me.AdresarTableAdapter.Fill(Me._MyDatabase_1DataSet.Adresar, RC, Prijmeni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' This runs only when the fill above succeeded.
        ZakaznikAdresar()
    End Sub
End Class
