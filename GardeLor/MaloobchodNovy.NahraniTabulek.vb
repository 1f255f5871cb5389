Imports System.Data.SqlServerCe
Partial Public Class MaloobchodNovy
    Inherits System.Windows.Forms.Form

#Region "Nahraje tabulky"
    ''' <summary>
    ''' Each loader gives its adapter a new connection to Data.sdf in the application data
    ''' directory, then fills one DataSet table. Any exception only shows its message and is not
    ''' rethrown, so callers carry on.
    ''' </summary>
    Public Sub NahrejIDMal()
        Try
            Me.IDMal1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.IDMal1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDMal1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' ZapsatPromenePokladna reads IDPokladny1 from this table and adds one to get the next cash
    ''' record ID, using 0 when the value is DBNull.
    ''' </summary>
    Public Sub NahrejIDPokladny()
        Try
            Me.IDPokladny1TableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            Me.IDPokladny1TableAdapter.Fill(Me._MyDatabase_1DataSet.IDPokladny1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The five filter arguments come from form fields. PokladnaZauctovani sets the first three to
    ''' "%" before calling this, and its NakupMalSDPHc6 sum becomes the withdrawal amount.
    ''' </summary>
    Public Sub NahratMalSum()
        Try
            MaloobchodNovySumTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodNovySumTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodNovySum, NovyPredmetMal, NovyFakturaMal, FilterStavMal, CisloFakturyDod, IDDOdavateleFiltr)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same first three filters as NahratMalSum but not the invoice and supplier filters.
    ''' </summary>
    Public Sub NahratMal()
        Try
            MaloobchodNovyTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodNovyTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodNovy, NovyPredmetMal, NovyFakturaMal, FilterStavMal)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The settings row supplies the cash balance, last receipt number and OOstatniNastaveni, which
    ''' the posting and item-writing methods read.
    ''' </summary>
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
    Public Sub NahrejDodavatele()
        Try
            MaloobchodDodavateleTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            MaloobchodDodavateleTableAdapter.Fill(_MyDatabase_1DataSet.MaloobchodDodavatele)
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
#End Region

#Region "Uloží Pokladnu a nastavení"
    ''' <summary>
    ''' Nothing is saved unless Form.Validate passes for the active control. EndEdit commits the
    ''' pending cash record before Update writes the changed rows. Any failure closes the form after
    ''' the message.
    ''' </summary>
    Public Sub UlozitPokladnu()
        If Validate() Then
            Try
                PokladnaTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
                PokladnaBindingSource.EndEdit()
                PokladnaTableAdapter.Update(_MyDatabase_1DataSet.Pokladna)
            Catch ex As Exception
                MessageBox.Show("Data budou resetována nevhodný zápis pro uložení.")
                Me.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Unlike UlozitPokladnu, there is no Validate call, and a failure leaves the form open.
    ''' UlozitVse runs this before UlozitPokladnu, so the new balance and receipt number are written
    ''' first.
    ''' </summary>
    Public Sub UlozitNastaveni()
        Try
            NastaveniTableAdapter.Connection = New SqlCeConnection("Data Source=|DataDirectory|\Data.sdf;Password=YOUR_DB_PASSWORD")
            NastaveniBindingSource.EndEdit()
            NastaveniTableAdapter.Update(_MyDatabase_1DataSet.Nastaveni)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub
#End Region

End Class
