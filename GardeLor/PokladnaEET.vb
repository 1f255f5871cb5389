' Shows cash-register (Pokladna) rows from a SQL Server Compact database, filtered by payment
' date, and offers a button that runs an EET send step. Loading the form and clicking the filter
' button both go through the shared NahrejPokladnuEET. That method replaces the shared connection,
' runs the date query and fills a new DataSet table named "MyTable". Because each call builds a
' new DataSet, the grid must be rebound afterwards, which both callers do.
Imports System.Data.SqlServerCe

Public Class PokladnaEET

    ''' <summary>
    ''' Shared by every instance; NahrejPokladnuEET disposes it and opens a replacement on each
    ''' load.
    ''' </summary>
    Public Shared connection As New SqlCeConnection()
    Public Shared conStr1 As String


    Public Shared command As SqlCeCommand
    Public Shared read As SqlCeDataReader
    Public Shared myDA As SqlCeDataAdapter
    Public Shared Pokladna_adapter As SqlCeDataReader
    Public Shared myDataSet As DataSet


    Private stav As Integer
    ''' <summary>
    ''' Range bounds are kept as text and handed to the query as DateTime parameters.
    ''' </summary>
    Private datum1 As String
    Private datum2 As String

    Private Sub PokladnaEET_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NahrejPokladnu()
    End Sub

    Private Sub NahrejPokladnu()

        ' The pickers are reset so that they show the range being queried: run on the 15th, they
        ' show the 5th to the 16th.
        ZDatumOd.Value = Now.AddDays(-10)
        ZDatumDo.Value = Now.AddDays(+1)

        ' Only the date is kept, so the lower bound is midnight ten days back.
        datum1 = Convert.ToDateTime(Now.AddDays(-10)).ToString("yyyy-MM-dd")
        datum2 = Convert.ToDateTime(Now.AddDays(+1)).ToString("yyyy-MM-dd")

        NahrejPokladnuEET(datum1, datum2)

        ' Captions are set by position, so they follow the column order that SELECT * returns,
        ' indices 0 to 15.
        DataGridP.DataSource = myDataSet.Tables("MyTable").DefaultView
        DataGridP.Columns(0).HeaderCell.Value = "ID"
        DataGridP.Columns(1).HeaderCell.Value = "Typ"
        DataGridP.Columns(2).HeaderCell.Value = "Doklad"
        DataGridP.Columns(3).HeaderCell.Value = "Smlouva"
        DataGridP.Columns(4).HeaderCell.Value = "Datum"
        DataGridP.Columns(5).HeaderCell.Value = "Částka"
        DataGridP.Columns(6).HeaderCell.Value = "Na pokladně"
        DataGridP.Columns(7).HeaderCell.Value = "Poznámka"
        DataGridP.Columns(8).HeaderCell.Value = "Účtoval"
        DataGridP.Columns(9).HeaderCell.Value = "Stav"
        DataGridP.Columns(10).HeaderCell.Value = "FIK"
        DataGridP.Columns(11).HeaderCell.Value = "BKP"
        DataGridP.Columns(12).HeaderCell.Value = "PKP"
        DataGridP.Columns(13).HeaderCell.Value = "DatumEET"
        DataGridP.Columns(14).HeaderCell.Value = "DatumEET"
        DataGridP.Columns(15).HeaderCell.Value = "Stav odeslání (1 odesláno)"


    End Sub

    Private Shared Function SpojeniCon(ByVal conStr As String) As String

        ' The argument is not read; the fixed string is stored in conStr1, which NahrejPokladnuEET
        ' opens.
        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=<database-password>;Persist Security Info=True"
        Return conStr1

    End Function

    Public Shared Sub NahrejPokladnuEET(ByVal datum1 As String, ByVal datum2 As String)
        SpojeniCon(conStr1)
        ' Disposing first closes the connection left open by the previous load.
        If connection IsNot Nothing Then connection.Dispose()
        connection = New SqlCeConnection(conStr1)
        connection.Open()

        ' BETWEEN includes both ends. A bound without a time means midnight; the filter's upper
        ' bound carries 23:59:59. With the default upper bound of tomorrow's date, every payment
        ' stamped today falls inside; newest payments come first.
        command = New SqlCeCommand("SELECT * FROM Pokladna WHERE (DatumZaplaceniPokladna BETWEEN @datum1 AND @datum2) ORDER BY DatumZaplaceniPokladna DESC", connection)
        command.Parameters.Add("@datum1", SqlDbType.DateTime).Value = datum1
        command.Parameters.Add("@datum2", SqlDbType.DateTime).Value = datum2

        Pokladna_adapter = command.ExecuteReader()

        ' create the data adapter to get the data from the query and fill the table
        myDA = New SqlCeDataAdapter(command)         ' Create Data Adapter
        Dim CB As New SqlCeCommandBuilder(myDA)
        myDataSet = New DataSet
        ' Fill runs the same parameterized command again and loads its rows into a new DataSet,
        ' which callers then bind.
        myDA.Fill(myDataSet, "MyTable")
    End Sub


    Private Sub ZDatumOd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZDatumOd.ValueChanged

    End Sub

    Private Sub ZasFiltrovat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZasFiltrovat.Click

        ' The pickers' time of day is dropped, so the end date is taken up to the end of that
        ' day.
        datum1 = Convert.ToDateTime(ZDatumOd.Value).ToString("yyyy-MM-dd")
        ' A To date of the 20th gives "...-20 23:59:59", so a payment stamped at 18:00 that day
        ' still matches.
        datum2 = Convert.ToDateTime(ZDatumDo.Value).ToString("yyyy-MM-dd") & " 23:59:59"

        NahrejPokladnuEET(datum1, datum2)

        ' Rebinding is needed because the load replaced myDataSet.
        DataGridP.DataSource = myDataSet.Tables("MyTable").DefaultView


    End Sub

    Private Sub odeslatNaEet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles odeslatNaEet.Click

        ' Reloading through NahrejPokladnu resets the pickers to the default range, so any custom
        ' filter is dropped.
        eet_class.KontrolaNeodeslanych()
        NahrejPokladnu()

    End Sub
End Class
