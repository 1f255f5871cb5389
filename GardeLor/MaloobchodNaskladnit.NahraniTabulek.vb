' Loads tables from the SQL Server Compact file Data.sdf in the application's data directory into
' the form's typed dataset `_MyDatabase_1DataSet`, and writes the Pokladna table back. Each loader
' gives one table adapter a new connection and then fills one table, so callers can refresh tables
' separately. Only NahratMalSum depends on other form state: it reads five form fields as query
' arguments. Every method catches all exceptions itself, shows a message and never rethrows, so
' callers cannot tell whether a load or save succeeded.
Imports System.Data.SqlServerCe
Partial Public Class MaloobchodNaskladnit
    Inherits System.Windows.Forms.Form

#Region "Nahraje tabulky"
    ''' <summary>
    ''' Each call replaces the adapter's connection with a new one built from the same connection
    ''' string, so any connection set on the adapter elsewhere is overwritten before the fill.
    ''' </summary>
    Public Sub NahrejIDMal()
        Try
            Me.IDMal1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.IDMal1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDMal1)
        Catch ex As Exception
            ' Only the exception text is shown. Execution then returns normally, and the table
            ' keeps whatever the failed fill left in it.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub NahrejInfoFy()
        Try
            Me.InfoFyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.InfoFyTableAdapter.Fill(Me._MyDatabase_1DataSet.InfoFy)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub NahrejIDPokladny()
        Try
            Me.IDPokladny1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.IDPokladny1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDPokladny1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other loaders, this fill is parameterised. NovyPredmetMal, NovyFakturaMal,
    ''' FilterStavMal, CisloFakturyDodJe and IDDOdavateleFiltr must already hold the wanted filter
    ''' values. They are read only at call time, so changing a filter has no effect until this is
    ''' called again.
    ''' </summary>
    Public Sub NahratMalSum()
        Try
            MaloobchodNovySumTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodNovySumTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodNovySum, NovyPredmetMal, NovyFakturaMal, FilterStavMal, CisloFakturyDodJe, IDDOdavateleFiltr)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahratMal()
        Try
            Maloobchod2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Maloobchod2TableAdapter.Fill(_MyDatabase_1DataSet.Maloobchod2)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            NastaveniTableAdapter.Fill(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Public Sub NahrejSkupiny()
        Try
            MaloobchodSkupinyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodSkupinyTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodSkupiny)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills MaloobchodSkupinyID, a different table from the one NahrejSkupiny fills, so the two
    ''' loaders are not interchangeable.
    ''' </summary>
    Public Sub nahrejSkupiny1()
        Try
            MaloobchodSkupinyIDTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodSkupinyIDTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodSkupinyID)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub NahrejDodavatele()
        Try
            MaloobchodDodavateleTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodDodavateleTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodDodavatele)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills MaloobchodDodavatele1 through its own adapter, separately from MaloobchodDodavatele.
    ''' </summary>
    Public Sub nahrejDodavatele1()
        Try
            MaloobchodDodavatele1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodDodavatele1TableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodDodavatele1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub NahrejPredmet2()
        Try
            MaloobchodPredmet2TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodPredmet2TableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodPredmet2)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub NahrejPredmet3()
        Try
            MaloobchodPredmet3TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodPredmet3TableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodPredmet3)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "Uloží Pokladnu"
    ''' <summary>
    ''' Nothing is saved when the form's Validate returns False.
    ''' </summary>
    Public Sub UlozitPokladnu()
        If Validate() Then
            Try
                PokladnaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                ' Commits the row currently being edited through the binding source into the
                ' table. Without this, that pending edit would not be included in the Update that
                ' follows.
                PokladnaBindingSource.EndEdit()
                ' Update sends the table's added, changed and deleted rows to the database through
                ' the new connection.
                PokladnaTableAdapter.Update(_MyDatabase_1DataSet.Pokladna)
            Catch ex As Exception
                ' Any failure during the save shows this fixed message in place of the exception
                ' text.
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")

                ' The form is then closed instead of being left open for the input to be
                ' corrected.
                Me.Close()
            End Try
        End If

    End Sub
#End Region

End Class
