' Loads data from the encrypted local SQL Server Compact file Data.sdf into the form's typed
' dataset and into form-level variables for returning a pawn contract. Most loaders give their
' table adapter a new connection and then call Fill, some filtered by the contract number in
' SmlouvaZastavarnaForm. NahrejNastaveni must run before NacteniNastaveni, because the second
' method reads the current row that the first one binds. It then checks that each setting is
' present and copies it into a field. Errors from Fill are shown in a message box, and the form
' stays open with the table left unfilled.
Imports System.Data.SqlServerCe
Partial Public Class Vraceni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the connection string in the field conStr1 and returns it. Callers such as
    ''' NahrejNastaveni_02 use the field, not the return value.
    ''' </summary>
    Function SpojeniCon(ByVal conStr As String) As String
        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER;Persist Security Info=True"
        Return conStr1
    End Function
    ''' <summary>
    ''' Opens the connection held in the shared field and returns a live reader over the whole
    ''' Nastaveni table, typed as Object. The caller must read it and close it. The connection in
    ''' the field stays open after this method returns.
    ''' </summary>
    Function NahrejNastaveni_02() As Object
        Dim myreader As SqlCeDataReader
        ' Must run before the connection is built, because conStr1 is the string that the
        ' following line opens.
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)
        myreader = command.ExecuteReader()
        Return myreader
    End Function
#Region " Nahrávám info o pobočce "
    ''' <summary>
    ''' Fills the branch identifier table with no filter. NahrejIDPokladny below does the same for
    ''' the cash register table. Neither has a Try block, so any database error reaches the caller.
    ''' </summary>
    Sub NahrejIDZastavarny()
        Me.IDZastavarna1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        Me.IDZastavarna1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDZastavarna1)
    End Sub
    Sub NahrejIDPokladny()
        Me.IDPokladny1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
        Me.IDPokladny1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDPokladny1)
    End Sub

#End Region


#Region " Funkce na nahrání smlouvy "
    ''' <summary>
    ''' Loads the contract rows for the contract number held in SmlouvaZastavarnaForm. If that value
    ''' matches no contract, the table is simply left empty.
    ''' </summary>
    Sub NahratSmlouvu()
        Try
            Me.Zastavarna2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            Me.Zastavarna2TableAdapter.Fill(Me._MyDatabase_1DataSet.Zastavarna2, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the summary table for the same contract number as NahratSmlouvu, so both show the same
    ''' contract.
    ''' </summary>
    Sub NahrejSoucet()
        Try
            Me.ZastavarnaSoucetTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            Me.ZastavarnaSoucetTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaSoucet, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Loads the days table without a contract filter.
    ''' </summary>
    Sub NahrejDny()
        Try
            Me.DnuZastavyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            Me.DnuZastavyTableAdapter.Fill(Me._MyDatabase_1DataSet.DnuZastavy)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
#End Region


#Region " Funkce na nahrání nastavení "

    ''' <summary>
    ''' Only fills the Nastaveni table. NacteniNastaveni then reads its values through
    ''' NastaveniBindingSource.Current, so this call has to come first.
    ''' </summary>
    Sub NahrejNastaveni()
        Try
            Me.NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            Me.NastaveniTableAdapter.Fill(Me._MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Takes each setting from the row the binding source is on. Each numeric setting must be
    ''' non-null and greater than zero. A failing value shows a warning and calls Me.Close, and its
    ''' target field is not assigned. A passing value is copied into a form-level field.
    ''' </summary>
    Sub NacteniNastaveni()

        ' The DBNull test comes first in every chain. A late-bound <= comparison against
        ' DBNull.Value would throw an exception, so it only runs once the value is known to be
        ' present.
        If NastaveniBindingSource.Current("ZPoplatekNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZPoplatekNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        Else
            NastaveniMinimalniPoplatek = NastaveniBindingSource.Current("ZPoplatekNastaveni")
        End If

        If NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZZlatoZlokyNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato zlomky.", "Upozornění")
            Me.Close()
        Else
            NastaveniZlatoZlomky = NastaveniBindingSource.Current("ZZlatoZlokyNastaveni")
        End If

        If NastaveniBindingSource.Current("ZZlatoMaxNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou maximální částku za zlato.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZZlatoMaxNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou maximální částku za zlato.", "Upozornění")
            Me.Close()
        Else
            ' For example, if ZZlatoMaxNastaveni holds 0, it fails the <= 0 test, the warning is
            ' shown and NastaveniMaxZaZlato keeps its previous value. If it holds 1500,
            ' NastaveniMaxZaZlato becomes 1500.
            NastaveniMaxZaZlato = NastaveniBindingSource.Current("ZZlatoMaxNastaveni")
        End If

        If NastaveniBindingSource.Current("ZStribroNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za stříbro.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZStribroNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za stříbro.", "Upozornění")
            Me.Close()
        Else
            NastaveniZaStribro = NastaveniBindingSource.Current("ZStribroNastaveni")
        End If

        If NastaveniBindingSource.Current("ZZlatoNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZZlatoNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato.", "Upozornění")
            Me.Close()
        Else
            NastaveniZaZlato = NastaveniBindingSource.Current("ZZlatoNastaveni")
        End If

        If NastaveniBindingSource.Current("VZlatoProdejNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato ve VaP.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("VZlatoProdejNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za zlato ve VaP.", "Upozornění")
            Me.Close()
        Else
            NastaveniZlatoProdej = NastaveniBindingSource.Current("VZlatoProdejNastaveni")
        End If

        If NastaveniBindingSource.Current("VZlatoVykupNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup zlata ve VaP.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("VZlatoVykupNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup zlata ve VaP.", "Upozornění")
            Me.Close()
        Else
            NastaveniZlatoVaP = NastaveniBindingSource.Current("VZlatoVykupNastaveni")
        End If

        If NastaveniBindingSource.Current("VStribroProdejNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("VStribroProdejNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
        Else
            NastaveniStribroVaP = NastaveniBindingSource.Current("VStribroProdejNastaveni")
        End If

        If NastaveniBindingSource.Current("OZtrataSmlNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("OZtrataSmlNastaveni") <= 0 Then
            MessageBox.Show("Nemáte v nastavení zadanou částku za výkup stříbra ve VaP.", "Upozornění")
            Me.Close()
        Else
            ' This is the same pattern, applied to the amount charged for a lost contract, which
            ' is stored in ZtrataSmluvy.
            ZtrataSmluvy = NastaveniBindingSource.Current("OZtrataSmlNastaveni")
        End If

        ' This setting is compared as text, not as a number. It must be neither null nor an empty
        ' string before it is copied into NastaveniUzU.
        If NastaveniBindingSource.Current("ZUrokZUrokuNastaveni") Is DBNull.Value Then
            MessageBox.Show("Nemáte v nastavení zadane placeni úroku z úroků.", "Upozornění")
            Me.Close()
        ElseIf NastaveniBindingSource.Current("ZUrokZUrokuNastaveni") = "" Then
            MessageBox.Show("Nemáte v nastavení zadane placeni úroku z úroků.", "Upozornění")
            Me.Close()
        Else
            NastaveniUzU = NastaveniBindingSource.Current("ZUrokZUrokuNastaveni")
        End If

    End Sub

#End Region

#Region " Funkce na nahrání aktuální kopie smlouvy "
    ''' <summary>
    ''' Loads the contract copy rows for SmlouvaZastavarnaForm, the same contract number used by
    ''' NahratSmlouvu.
    ''' </summary>
    Sub NahratKopii()
        Try
            Me.ZastavarnaKopieTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            Me.ZastavarnaKopieTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaKopie, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region " Funkce na nahrání zákazníka "


    ''' <summary>
    ''' Fills the InfoFy table without a filter.
    ''' </summary>
    Sub NahratInfoFy()
        Try
            Me.InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            Me.InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the two parameters used by NahrejAdresar. RC comes from RCZastavarnaForm, and the
    ''' surname is "%", the SQL LIKE wildcard that matches any text.
    ''' </summary>
    Sub PromenneAdresare()
        RC = RCZastavarnaForm
        Prijmeni = "%"
    End Sub
    ''' <summary>
    ''' Filters the address book by the contract's RC while putting no limit on the surname, then
    ''' hands over to ZakaznikAdresar.
    ''' </summary>
    Sub NahrejAdresar()
        PromenneAdresare()
        Try
            Me.AdresarTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=DB_PASSWORD_PLACEHOLDER")
            ' The Fill receives RC and Prijmeni through the fields that PromenneAdresare has just
            ' set, so calling this without that step would reuse older values.
            Me.AdresarTableAdapter.Fill(Me._MyDatabase_1DataSet.Adresar, RC, Prijmeni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This runs outside the Try block, so it executes even when the Fill failed. In that case
        ' it works on whatever rows Adresar already holds.
        ZakaznikAdresar()
    End Sub
#End Region


End Class
