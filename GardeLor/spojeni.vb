' Shared data-access routines for a SQL Server Compact database used by the application's forms.
' Each routine calls SpojeniCon to set the connection string, opens a new SqlCeConnection in the
' shared connection field, and runs one command. Read routines leave a data reader in one of the
' shared reader fields and do not close its connection, because the caller reads from it
' afterwards. Write routines close the connection once the command has run. Many values come from
' shared fields of promenne, so callers must set those fields before calling a routine.
Imports System.Data.SqlServerCe
Imports System.Globalization

Public Class spojeni
    ''' <summary>
    ''' Connection string. SpojeniCon sets it, and every routine reads it when creating a
    ''' connection; routines that skip SpojeniCon depend on an earlier call having set it.
    ''' </summary>
    Public Shared conStr1 As String
    ''' <summary>
    ''' Each routine assigns a new connection here, so the field holds only the most recent one.
    ''' Earlier connections are not closed by being replaced.
    ''' </summary>
    Public Shared connection As New SqlCeConnection
    Public Shared command As SqlCeCommand
    Public Shared read As SqlCeDataReader
    ''' <summary>
    ''' Each reader field is filled by one Nahrej... routine. It stays usable while its connection
    ''' remains open.
    ''' </summary>
    Public Shared pokladna_adapter As SqlCeDataReader
    Public Shared AdapterAdresar As SqlCeDataReader
    Public Shared Nastaveni_adapter As SqlCeDataReader
    Public Shared Dny_adapter As SqlCeDataReader
    Public Shared AdapterVaP As SqlCeDataReader
    ''' <summary>
    ''' Filled by NahrejZboziSklademVaP together with DataSetVaPSkladem, whose table is named
    ''' "MyTable".
    ''' </summary>
    Public Shared AdapterVaPSkladem As SqlCeDataAdapter
    Public Shared DataSetVaPSkladem As DataSet
    Public Shared Adapterzastavarny As SqlCeDataReader
    Public Shared AdapterIdZastavarny As SqlCeDataReader


    ''' <summary>
    ''' The conStr argument is ignored. The routine always stores the same fixed embedded-database
    ''' string in conStr1 and returns it. ADO.NET resolves |DataDirectory| to the application's data
    ''' directory.
    ''' </summary>
    Public Shared Function SpojeniCon(ByVal conStr As String) As String
        conStr1 = "Data Source=|DataDirectory|\Data.sdf;Password=DATABASE_PASSWORD;Persist Security Info=True"
        Return conStr1
    End Function
    ''' <summary>
    ''' Empties eleven tables, one connection per table, then overwrites the InfoFy and Nastaveni
    ''' rows with fixed default values. No transaction is used. If a step throws, the tables already
    ''' emptied stay empty, the later steps do not run, and the message is not shown.
    ''' </summary>
    Public Shared Sub Vymaz()
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Adresar", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Dochazka", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Komise", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Maloobchod", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM MaloobchodDodavatele", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Opravneni", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Pokladna", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Sluzby", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM SluzbySoupis", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM VaP", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("DELETE FROM Zastavarna", connection)
        command.ExecuteNonQuery()
        connection.Close()

        'Infofy
        SpojeniCon(conStr1)
        ' Updates the InfoFy row with ID-Fy '2' in place rather than deleting it, so code that
        ' loads company details still finds a row.
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update InfoFy Set Nazev='bralelix.example',Ulice='ulice',Mesto='město',PSC='111 11',ICO='12345678',DIC='CZ0000000000',Email='registrace@bralelix.example',Telefon='700 000 000',Banka='',Ucet='',KodBanky='',Web='',SpisovaZnacka='',Pobocka='',UliceP='',MestoP='',PSCP='',ICP='',Sidlo='' Where [ID-Fy]='2'", connection)
        command.ExecuteNonQuery()
        connection.Close()

        SpojeniCon(conStr1)
        ' The single Nastaveni row (ID 1) is kept and every listed column is reset to a fixed
        ' value.
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update Nastaveni Set ZSmlouvaNastaveni='10000000',ZUrokZUrokuNastaveni='NE',ZOstatniNastaveni='NE',ZOstatni2Nastaveni='ANO',VSmlouvaNastaveni='20000000',KSmlouvaNastaveni='30000000',MSmlouvaNastaveni='40000000',OVydajovyNastaveni='50000000',OPrijmovyNastaveni='60000000',ONaPokladne='10000',OZtrataSmlNastaveni='20',ODPHVetsiNastaveni='21',OCestaZalozyNastaveni='G:\GardeLor zalohy',OCestaZalohy2Nastaveni='d:\GardeLor zalohy',cestaCrt='C:\Program Files (x86)\bralelix\TELSALIA-Money\EET_CA1_Playground-CZ00000019.p12',oznaceniPr='11',hesloCrt='eet',rezimUcto='běžný',stavLicence='1',eet='1',platciDph='2',KOstatni2Nastaveni='35',OInternet1='https://search.seznam.cz/?q=',OInternet2='' Where [ID-Nastaveni]=1", connection)
        command.ExecuteNonQuery()
        connection.Close()

        MessageBox.Show("hotovo")
    End Sub
    ''' <summary>
    ''' Points the InfoFy table adapter on the Nastaveni form at a new connection, then fills the
    ''' form's dataset table. Fill opens and closes a closed connection by itself.
    ''' </summary>
    Public Shared Sub NahrejFirmu()
        SpojeniCon(conStr1)
        Nastaveni.InfoFyTableAdapter.Connection = New SqlCeConnection(conStr1)
        Nastaveni.InfoFyTableAdapter.Fill(Nastaveni._MyDatabase_1DataSet.InfoFy)
    End Sub

#Region "Zakaznik"

    ''' <summary>
    ''' The reader is stored in AdapterAdresar before promenne.ZakaznikAdresar is called, so it is
    ''' already in the shared field during that call. The connection is left open.
    ''' </summary>
    Public Shared Sub NahrejZakaznika(ByVal IdZakaznika As Integer)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Adresar WHERE [ID-Adresar]=" & IdZakaznika, connection)
        AdapterAdresar = command.ExecuteReader
        promenne.ZakaznikAdresar()
    End Sub

#End Region

#Region "NAstaveni"
    ''' <summary>
    ''' Leaves a reader over all Nastaveni rows in Nastaveni_adapter, with its connection still open
    ''' for the caller.
    ''' </summary>
    Public Shared Sub NahrejNastaveniEET()
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Nastaveni", connection)
        Nastaveni_adapter = command.ExecuteReader
    End Sub
    ''' <summary>
    ''' Fills the dataset table that the Nastaveni form binds to. UlozitNastaveni writes it back
    ''' later.
    ''' </summary>
    Public Shared Sub NahrejNastaveni()
        SpojeniCon(conStr1)
        Nastaveni.NastaveniTableAdapter.Connection = New SqlCeConnection(conStr1)
        Nastaveni.NastaveniTableAdapter.Fill(Nastaveni._MyDatabase_1DataSet.Nastaveni)
    End Sub
    ''' <summary>
    ''' Leaves a reader over DnuZastavy in Dny_adapter, with its connection open.
    ''' </summary>
    Public Shared Sub NahrejDny()
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM DnuZastavy", connection)
        Dim i As Integer = command.ExecuteNonQuery
        Dny_adapter = command.ExecuteReader
    End Sub
    ''' <summary>
    ''' Does not call SpojeniCon, so conStr1 must already be set. EndEdit pushes the value still
    ''' being edited in the bound control into the dataset row before Update writes changed rows;
    ''' without it that last edit would not be saved. Any exception is reduced to a message and is
    ''' not rethrown.
    ''' </summary>
    Public Shared Sub UlozitNastaveni()
        Try
            Nastaveni.NastaveniTableAdapter.Connection = New SqlCeConnection(conStr1)
            Nastaveni.NastaveniBindingSource.EndEdit()
            Nastaveni.NastaveniTableAdapter.Update(Nastaveni._MyDatabase_1DataSet.Nastaveni)

        Catch ex As Exception
            MessageBox.Show("Chyba uložení nastavení.")
        End Try
    End Sub


#Region "cisla smluv nastaveni"
    ''' <summary>
    ''' Writes cislo into the Nastaveni column named by jake in row 1. jake becomes part of the SQL
    ''' as a column name, so it must name an existing column. The number is written as quoted text.
    ''' For example, jake "ZSmlouvaNastaveni" and cislo 5 give Update Nastaveni Set
    ''' ZSmlouvaNastaveni='5' WHERE [ID-Nastaveni]=1.
    ''' </summary>
    Public Shared Sub UlozCisloSmlouvyNastaveni(ByVal jake As String, ByVal cislo As Integer)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update Nastaveni Set " & jake & "='" & cislo & "' WHERE [ID-Nastaveni]=1", connection)
        command.ExecuteNonQuery()
        connection.Close()
    End Sub
#End Region
#End Region

#Region "Pokladna"
    ''' <summary>
    ''' Leaves a reader over the Pokladna row with the given ID in pokladna_adapter, with its
    ''' connection open.
    ''' </summary>
    Public Shared Sub NahrejPokladnuDleId(ByVal id_pokladny As Integer)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Pokladna Where [ID-Pokladny]=" & id_pokladny, connection)
        pokladna_adapter = command.ExecuteReader
    End Sub
    ''' <summary>
    ''' Only gives the Pokladna form's table adapter a new connection. Fill and Update calls made
    ''' elsewhere then use it.
    ''' </summary>
    Public Shared Sub NahrejPokladnuaAuto()
        SpojeniCon(conStr1)
        Pokladna.PokladnaTableAdapter.Connection = New SqlCeConnection(conStr1)
    End Sub
    ''' <summary>
    ''' Fills the PokladnaPoznamky table on the PokladnaNova form through a fresh connection.
    ''' </summary>
    Public Shared Sub NahrejPoznamkyPokladny()
        SpojeniCon(conStr1)
        PokladnaNova.PokladnaPoznamkyTableAdapter.Connection = New SqlCeConnection(conStr1)
        PokladnaNova.PokladnaPoznamkyTableAdapter.Fill(PokladnaNova._MyDatabase_1DataSet.PokladnaPoznamky)
    End Sub
    ''' <summary>
    ''' EndEdit commits the current row before AddNew starts a new one. MoveLast then moves to the
    ''' new row, which AddNew places at the end. Errors are only shown as a message.
    ''' </summary>
    Public Shared Sub NovyZaznamPokl()
        Try
            Pokladna.PokladnaBindingSource.EndEdit()
            Pokladna.PokladnaBindingSource.AddNew()
            Pokladna.PokladnaBindingSource.MoveLast()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses conStr1 without calling SpojeniCon, so it relies on an earlier call having set it.
    ''' </summary>
    Public Shared Sub PosledniIdPokladny()
        PokladnaNova.IDPokladny1TableAdapter.Connection = New SqlCeConnection(conStr1)
        PokladnaNova.IDPokladny1TableAdapter.Fill(PokladnaNova._MyDatabase_1DataSet.IDPokladny1)
    End Sub
    ''' <summary>
    ''' Same pattern as UlozitNastaveni: new connection, EndEdit, then Update of changed rows, with
    ''' any error reduced to a message.
    ''' </summary>
    Public Shared Sub UlozitPokladnu()
        Try
            Pokladna.PokladnaTableAdapter.Connection = New SqlCeConnection(conStr1)
            Pokladna.PokladnaBindingSource.EndEdit()
            Pokladna.PokladnaTableAdapter.Update(Pokladna._MyDatabase_1DataSet.Pokladna)
        Catch ex As Exception
            MessageBox.Show("Chyba uložení pokladny.")
        End Try

    End Sub
#End Region

#Region "Vykup a Prodej"
    ''' <summary>
    ''' Finds stock items whose name contains nazev, whose contract contains SmlouvaVaP and whose
    ''' state starts with "Skladem", sorted by name. Wrapping the text in % makes a substring match.
    ''' For example, nazev "zlat" matches "Prsten zlatý", and an empty nazev gives "%%", which
    ''' matches every name. Results go both to the AdapterVaP reader and, through a data adapter, to
    ''' DataSetVaPSkladem.
    ''' </summary>
    Public Shared Sub NahrejZboziSklademVaP(ByVal nazev As String, ByVal SmlouvaVaP As String)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT [ID-VaP], PredmetVaP, ProdejVaP, PoznamkaVaP, PrislusenstviVaP, SerioveCisloVaP FROM VaP WHERE (PredmetVaP LIKE @nazev) AND  (SmlouvaVaP LIKE @SmlouvaVaP) AND (StavVaP LIKE @stav) ORDER BY PredmetVaP ASC", connection)
        command.Parameters.Add("@nazev", SqlDbType.NVarChar).Value = "%" & nazev & "%"
        command.Parameters.Add("@SmlouvaVaP", SqlDbType.NVarChar).Value = "%" & SmlouvaVaP & "%"
        command.Parameters.Add("@stav", SqlDbType.NVarChar).Value = "Skladem%"

        AdapterVaP = command.ExecuteReader
        AdapterVaPSkladem = New SqlCeDataAdapter(command)
        ' The command builder generates insert, update and delete commands for AdapterVaPSkladem
        ' from the select, so an Update call can write edits made in DataSetVaPSkladem back to the
        ' table.
        Dim mySqlCeCommandBuilder6 As New SqlCeCommandBuilder(AdapterVaPSkladem)
        DataSetVaPSkladem = New DataSet
        AdapterVaPSkladem.Fill(DataSetVaPSkladem, "MyTable")
    End Sub
    ''' <summary>
    ''' Records a sale of item id: state, price, discount, notes and accessories. The sale date
    ''' comes from GETDATE() on the database side. A Nothing state is stored as an empty string, and
    ''' the Double amounts are sent as Decimal parameters.
    ''' </summary>
    Public Shared Sub UlozZboziSklademVaP(ByVal id As Integer, ByVal stav As String, ByVal ProdejVaP As Double, ByVal RabatVaP As Double, ByVal PoznamkaVaP As String, ByVal PrislusenstviVaP As String)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update VaP Set StavVaP=@StavVaP, ProdejVaP=@ProdejVaP, RabatVaP=@RabatVaP, PoznamkaVaP=@PoznamkaVaP, PrislusenstviVaP=@PrislusenstviVaP, DatumProdejeVaP=GETDATE() Where [ID-VaP]=" & id, connection)
        command.Parameters.Add("@StavVaP", SqlDbType.NVarChar).Value = If(stav, "")
        command.Parameters.Add("@ProdejVaP", SqlDbType.Decimal).Value = ProdejVaP
        command.Parameters.Add("@RabatVaP", SqlDbType.Decimal).Value = RabatVaP
        command.Parameters.Add("@PoznamkaVaP", SqlDbType.NText).Value = PoznamkaVaP
        command.Parameters.Add("@PrislusenstviVaP", SqlDbType.NText).Value = PrislusenstviVaP

        command.ExecuteNonQuery()
        connection.Close()

    End Sub
    ''' <summary>
    ''' Leaves the VaP row with the given ID in the AdapterVaP reader; the connection stays open.
    ''' </summary>
    Public Shared Sub NahrejSmlouvuDleIdVaP(ByVal id As Integer)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM VaP WHERE [ID-VaP]=" & id, connection)
        AdapterVaP = command.ExecuteReader
    End Sub
    ''' <summary>
    ''' Same as above, but selects by contract number, so several rows may come back.
    ''' </summary>
    Public Shared Sub NahrejSmlouvuVaP(ByVal SmlouvaVaP As Integer)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM VaP WHERE [SmlouvaVaP]=" & SmlouvaVaP, connection)
        AdapterVaP = command.ExecuteReader
    End Sub
    ''' <summary>
    ''' Takes the contract number from promenne.ZCisloSmlouvy. AddWithValue infers the parameter
    ''' type from that value.
    ''' </summary>
    Public Shared Sub NahrejSmlouvuVaPDleZastavy()
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM VaP WHERE [SmlouvaPrevodVaP]=@SmlouvaPrevodVaP", connection)
        command.Parameters.AddWithValue("@SmlouvaPrevodVaP", promenne.ZCisloSmlouvy)
        AdapterVaP = command.ExecuteReader
    End Sub
    ''' <summary>
    ''' Uses promenne.vIdVaP and promenne.vStav, which must be set first. It stamps the transfer
    ''' date with the database time, and a Nothing state is stored as an empty string.
    ''' </summary>
    Public Shared Sub UlozSmlouvuVaPDleId()
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update VaP Set StavVaP=@StavVaP, DatumPrevoduVaP=GETDATE() Where [ID-VaP]=" & promenne.vIdVaP, connection)
        command.Parameters.Add("@StavVaP", SqlDbType.NVarChar).Value = If(promenne.vStav, "")
        command.ExecuteNonQuery()
        connection.Close()
    End Sub
#End Region

#Region "Zastavarna"
    ''' <summary>
    ''' Leaves the Zastavarna rows for the given contract number in the Adapterzastavarny reader,
    ''' with the connection open.
    ''' </summary>
    Public Shared Sub NahrejSmlouvuZastavarny(ByVal SmlouvaZastavarny As Integer)
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT * FROM Zastavarna WHERE [SmlouvaZastavarna]=" & SmlouvaZastavarny, connection)
        Adapterzastavarny = command.ExecuteReader
    End Sub
    ''' <summary>
    ''' MAX always returns exactly one row, so the loop body runs once. On an empty table MAX
    ''' returns NULL, which becomes 0. For example, with IDs 1 to 7 the field becomes 7, and
    ''' VlozitNovyZaznamZastavarny will then insert 8.
    ''' </summary>
    Public Shared Sub NahrejIdZastavarny()
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("SELECT MAX([ID-Zastavarna]) as ID FROM Zastavarna ", connection)
        AdapterIdZastavarny = command.ExecuteReader
        While AdapterIdZastavarny.Read
            promenne.zIdZastavyNove = If(IsDBNull(AdapterIdZastavarny.Item("ID")), 0, AdapterIdZastavarny.Item("ID"))

        End While
    End Sub

#Region "ulozeni"
    ''' <summary>
    ''' Closes a pledge: sets the payout date to now, the state, and the fee and returned amounts.
    ''' Math.Round with 0 digits rounds ties to even, so 1234.5 gives 1234 and 1235.5 gives 1236.
    ''' Formatting with en-US culture keeps '.' as the decimal separator whatever the machine
    ''' culture is.
    ''' </summary>
    Public Shared Sub UlozUkonceniSmlouvyZastavarny()
        Dim dc As New CultureInfo("en-US")
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update Zastavarna Set DatumVyplaceniZastavarna=GETDATE(),StavZastavarna=@StavZastavarna,PoplatekZastavarna='" & Math.Round(promenne.ZCelkemPoplatk, 0).ToString(dc) & "',VracenoZastavarna='" & Math.Round(promenne.ZCelkemVyplaceni, 0).ToString(dc) & "' Where [ID-Zastavarna]=" & promenne.zIdZastavy, connection)
        command.Parameters.Add("@StavZastavarna", SqlDbType.NVarChar).Value = If(promenne.ZStav, "")

        command.ExecuteNonQuery()
        connection.Close()
    End Sub
    ''' <summary>
    ''' Extends a pledge. The new due date, extension date, VIP flag and state go in as parameters.
    ''' The extension count, ZDnuProdlouzeni days and rounded amounts are placed into the SQL text.
    ''' The target row is promenne.zIdZastavy.
    ''' </summary>
    Public Shared Sub UlozProdlouzeniSmlouvyZastavarny()
        Dim dc As New CultureInfo("en-US")
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update Zastavarna Set DatumVyplaceniZastavarna=@DatumVyplaceniZastavarna,DatumProdlouzeni=@ZDatumProdlouzeni,ProdlouzeniZastavarna='" & promenne.ZPocetProdlouzeni & "',VIPZastavarna=@VIPZastavarna,DnuZastavarna='" & promenne.ZDnuProdlouzeni & "',StavZastavarna=@StavZastavarna,PoplatekZastavarna='" & Math.Round(promenne.ZCelkemPoplatk, 0).ToString(dc) & "',VracenoZastavarna='" & Math.Round(promenne.ZCelkemVyplaceni, 0).ToString(dc) & "' Where [ID-Zastavarna]=" & promenne.zIdZastavy, connection)
        With command
            .Parameters.Add("@VIPZastavarna", SqlDbType.NVarChar).Value = If(promenne.ZVip, "")
            .Parameters.Add("@StavZastavarna", SqlDbType.NVarChar).Value = If(promenne.ZStav, "")
            .Parameters.Add("@ZDatumProdlouzeni", SqlDbType.DateTime).Value = promenne.ZDatumProdlouzeni
            .Parameters.Add("@DatumVyplaceniZastavarna", SqlDbType.DateTime).Value = promenne.ZDatumSplatnostProdlouzeni
            .ExecuteNonQuery()
        End With
        connection.Close()
    End Sub
    ''' <summary>
    ''' Differs from UlozProdlouzeniSmlouvyZastavarny in two ways: DnuZastavarna gets ZDnuUctovano
    ''' instead of ZDnuProdlouzeni, and it also rewrites ZastavenoZaZastavarna from
    ''' ZCastkaZastaveni.
    ''' </summary>
    Public Shared Sub UlozProdlouzeniZastavarnyBezPoplatku()
        Dim dc As New CultureInfo("en-US")
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("Update Zastavarna Set DatumVyplaceniZastavarna=@DatumVyplaceniZastavarna,DatumProdlouzeni=@ZDatumProdlouzeni,ProdlouzeniZastavarna='" & promenne.ZPocetProdlouzeni & "',VIPZastavarna=@VIPZastavarna,DnuZastavarna='" & promenne.ZDnuUctovano & "',StavZastavarna=@StavZastavarna,ZastavenoZaZastavarna='" & Math.Round(promenne.ZCastkaZastaveni, 0).ToString(dc) & "',PoplatekZastavarna='" & Math.Round(promenne.ZCelkemPoplatk, 0).ToString(dc) & "',VracenoZastavarna='" & Math.Round(promenne.ZCelkemVyplaceni, 0).ToString(dc) & "' Where [ID-Zastavarna]=" & promenne.zIdZastavy, connection)
        With command
            .Parameters.Add("@VIPZastavarna", SqlDbType.NVarChar).Value = If(promenne.ZVip, "")
            .Parameters.Add("@StavZastavarna", SqlDbType.NVarChar).Value = If(promenne.ZStav, "")
            .Parameters.Add("@ZDatumProdlouzeni", SqlDbType.DateTime).Value = promenne.ZDatumProdlouzeni
            .Parameters.Add("@DatumVyplaceniZastavarna", SqlDbType.DateTime).Value = promenne.ZDatumSplatnostProdlouzeni
            .ExecuteNonQuery()
        End With
        connection.Close()
    End Sub
    ''' <summary>
    ''' Increments promenne.zIdZastavyNove first and uses the result as the explicit ID.
    ''' NahrejIdZastavarny must therefore run just before this. Calling this twice without reloading
    ''' moves the ID on by one each time. All other column values come from promenne.
    ''' </summary>
    Public Shared Sub VlozitNovyZaznamZastavarny()
        promenne.zIdZastavyNove = promenne.zIdZastavyNove + 1
        Dim dc As New CultureInfo("en-US")
        SpojeniCon(conStr1)
        connection = New SqlCeConnection(conStr1)
        connection.Open()
        command = New SqlCeCommand("INSERT INTO [Zastavarna] ([ID-Zastavarna],[DatumZastavyZastavarna],[DatumVyplaceniZastavarna],[PredmetZastavarna],[KodSkupinyZastavarna],[SerioveCisloZastavarna],[PrislusenstviZastavarna],[PoznamkaZastavarna],[Poznamka2Zastavarna],[KodAdresareZastavarna],[StavZastavarna],[ProdlouzeniZastavarna],[GramuZastavarna],[KcZaGramZastavarna],[RyzostZastavarna],[ZastavenoZaZastavarna],[PoplatekZastavarna],[VracenoZastavarna],[ProdejZastavarna],[DnuZastavarna],[VIPZastavarna],[SmlouvaZastavarna],[UctovalZastavrna],[PocetKovuZastavarna],[DatumProdlouzeni]) VALUES(@ID,@DatumZastavyZastavarna,@DatumVyplaceniZastavarna,@PredmetZastavarna,@KodSkupinyZastavarna,@SerioveCisloZastavarna,@PrislusenstviZastavarna,@PoznamkaZastavarna,@Poznamka2Zastavarna,@KodAdresareZastavarna,@StavZastavarna,@ProdlouzeniZastavarna,@GramuZastavarna,@KcZaGramZastavarna,@RyzostZastavarna,@ZastavenoZaZastavarna,@PoplatekZastavarna,@VracenoZastavarna,@ProdejZastavarna,@DnuZastavarna,@VIPZastavarna,@SmlouvaZastavarna,@UctovalZastavrna,@PocetKovuZastavarna,@DatumProdlouzeni)", connection)
        With command.Parameters
            .Add("@ID", SqlDbType.Int).Value = promenne.zIdZastavyNove
            .Add("@DatumZastavyZastavarna", SqlDbType.DateTime).Value = promenne.DnesniDatum
            .Add("@DatumVyplaceniZastavarna", SqlDbType.DateTime).Value = promenne.ZDatumSplatnostProdlouzeni
            .AddWithValue("@PredmetZastavarna", promenne.ZPredmet)
            .AddWithValue("@KodSkupinyZastavarna", promenne.ZSkupina)
            .AddWithValue("@SerioveCisloZastavarna", promenne.ZSerioveCislo)
            .AddWithValue("@PrislusenstviZastavarna", promenne.ZPrislusenstvi)
            .AddWithValue("@PoznamkaZastavarna", promenne.ZPoznamka)
            .AddWithValue("@Poznamka2Zastavarna", promenne.ZPoznamka2)
            .AddWithValue("@KodAdresareZastavarna", promenne.ZZakaznik)
            .AddWithValue("@StavZastavarna", promenne.ZStav)
            .AddWithValue("@ProdlouzeniZastavarna", promenne.ZPocetProdlouzeni)
            .Add("@GramuZastavarna", SqlDbType.Decimal).Value = promenne.ZGramu
            ' Math.Round without digits rounds to a whole number with ties to even, so 12.5 gives
            ' 12 and 13.5 gives 14. The same rounding applies to the other amounts below.
            .Add("@KcZaGramZastavarna", SqlDbType.Decimal).Value = Math.Round(promenne.ZKcZaGram)
            .AddWithValue("@RyzostZastavarna", promenne.ZRyzost)
            .Add("@ZastavenoZaZastavarna", SqlDbType.Decimal).Value = Math.Round(promenne.ZCastkaZastaveni)
            .Add("@PoplatekZastavarna", SqlDbType.Decimal).Value = Math.Round(promenne.ZCelkemPoplatk)
            .Add("@VracenoZastavarna", SqlDbType.Decimal).Value = Math.Round(promenne.ZCelkemVyplaceni)
            .Add("@ProdejZastavarna", SqlDbType.Decimal).Value = Math.Round(promenne.ZCastkaProdej)
            .AddWithValue("@DnuZastavarna", promenne.ZDnuProdlouzeni)
            .AddWithValue("@VIPZastavarna", promenne.ZVip)
            .AddWithValue("@SmlouvaZastavarna", promenne.nCisloZastavniSmlouvy)
            .AddWithValue("@UctovalZastavrna", promenne.ZUctoval)
            .AddWithValue("@PocetKovuZastavarna", promenne.ZPocetKovu)
            ' DatumProdlouzeni takes ZDatumZastaveniProdlouzeni, while DatumVyplaceniZastavarna
            ' above takes ZDatumSplatnostProdlouzeni; these are two separate promenne fields.
            .Add("@DatumProdlouzeni", SqlDbType.DateTime).Value = promenne.ZDatumZastaveniProdlouzeni
        End With

        command.ExecuteNonQuery()
        connection.Close()
    End Sub
#End Region

#End Region
End Class
