' Loads data for this form from the local SQL Server Compact database file Data.sdf. SpojeniCon
' sets the shared field conStr1. NahrejNastaveni_02 then uses that field to open the shared
' connection and command fields and returns a reader over the Nastaveni table. Each other method
' points a designer table adapter at a new connection to the same file and fills one table of
' _MyDatabase_1DataSet. Three of these fills are filtered by form fields that must be set before
' the call.
Imports System.Data.SqlServerCe

Partial Public Class Zastavarna
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The argument does not affect the result. The fixed string is stored in conStr1, so later
    ''' code that reads that field sees it, and the same string is returned.
    ''' </summary>
    Function SpojeniCon(ByVal conStr As String) As String

        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD;Persist Security Info=True"
        SpojeniCon = conStr1
    End Function


    Public Function NahrejNastaveni_02()

        Dim Cislo As String = ""

        ' ************************************ připojení k databázi ***************************************************
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)
        ' The reader can only be read while the connection is open, so the connection is left open
        ' in the shared connection field after this method returns.
        Dim readerId As SqlCeDataReader = command.ExecuteReader


        ' With no As clause on the function, the reader is returned typed as Object, so callers
        ' must cast it to SqlCeDataReader.
        Return readerId

    End Function


    Public Sub NahrejIDZastavarny()
        ' nahrání databáze ****************************************************
        Me.IDZastavarna1TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        ' The adapter's connection is replaced before each Fill, so the table is always read from
        ' Data.sdf in the application's data directory.
        Me.IDZastavarna1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDZastavarna1)
        ' *********************************************************************
    End Sub


    Public Sub NahrejIDPokladny()
        ' nahrání databáze ****************************************************
        Me.IDPokladny1TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDPokladny1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDPokladny1)
        ' *********************************************************************
    End Sub

    Public Sub NahrejIDAdresare()
        ' nahrání databáze ****************************************************
        Me.IDAdresar1TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
        Me.IDAdresar1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDAdresar1)
        ' *********************************************************************
    End Sub

    Public Sub NahratZastavu()
        ' nahrání databáze ****************************************************
        Try
            Me.Zastavarna2TableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' SmlouvaZastavarnaForm is passed as the query parameter, so it must hold the wanted
            ' value first. Exceptions are only shown in a message box and not rethrown, so callers
            ' cannot tell that the fill failed.
            Me.Zastavarna2TableAdapter.Fill(Me._MyDatabase_1DataSet.Zastavarna2, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' *********************************************************************
    End Sub

    Public Sub NahrejSoucet()
        ' nahrání databáze ****************************************************
        Try
            Me.ZastavarnaSoucetTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' Uses the same filter and error handling as NahratZastavu, but fills the
            ' ZastavarnaSoucet table.
            Me.ZastavarnaSoucetTableAdapter.Fill(Me._MyDatabase_1DataSet.ZastavarnaSoucet, SmlouvaZastavarnaForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' *********************************************************************
    End Sub

    Public Sub NahrajZastavaruSoucet()
        ' nahrání databáze ****************************************************
        Try
            Me.ZakaznikSouctyTableAdapter.Connection = New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            ' Filtered by two values, stav and then RodneCisloVyhodnoceni, in the order the
            ' adapter's Fill takes them.
            Me.ZakaznikSouctyTableAdapter.Fill(Me._MyDatabase_1DataSet.ZakaznikSoucty, stav, RodneCisloVyhodnoceni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' *********************************************************************
    End Sub

End Class
