' Reads, inserts, updates and deletes rows of the SQL Server Compact table Komise through the
' typed Komise2 table of _MyDatabase_1DataSet. One lazily created SqlCeDataAdapter holds the
' INSERT, UPDATE and DELETE commands and a mapping from the default source table to Komise2. A
' one-element command array holds the filtered SELECT, which Fill and GetData install as the
' adapter's SelectCommand before each read. Setting Connection or Transaction pushes the value
' onto every command the adapter and the array hold. The batch Update overloads let the adapter
' pick a command from each row's state, while the typed Insert, Update and Delete methods fill
' parameters by position and run one command themselves.
Namespace _MyDatabase_1DataSetTableAdapters
    
    ''' <summary>
    ''' The attributes make the class a component that a designer can place in the toolbox and that
    ''' data-binding tools can find as a data object source. Callers either fill a Komise2DataTable,
    ''' edit it and hand it back to one of the batch Update overloads, or call the typed Insert,
    ''' Update and Delete methods to change one database row directly. Every command is built on
    ''' first use, not in the constructor, so creating an instance does not touch the database or
    ''' read the connection string.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Komise2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of the Adapter property by InitAdapter. It carries the table
        ''' mapping and the INSERT, UPDATE and DELETE commands for the whole life of the instance.
        ''' Its SelectCommand stays Nothing until Fill or GetData assigns the first entry of the
        ''' command array to it.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        ''' <summary>
        ''' Holds the connection that every command shares. It is Nothing until the Connection
        ''' getter builds one from the application settings, or until a caller assigns one through
        ''' the Connection setter. It is never opened when it is created.
        ''' </summary>
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        ''' <summary>
        ''' Holds the transaction last given to the Transaction setter. It has no lazy creation, so
        ''' it stays Nothing unless a caller assigns one, and then every command runs outside any
        ''' explicit transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        ''' <summary>
        ''' Array of query commands, built by InitCommandCollection on first read of
        ''' CommandCollection. Its only entry is the filtered SELECT at index 0 that Fill and
        ''' GetData rely on. Code that adds queries must keep that entry at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' Decides whether Fill empties the caller's table before loading. The constructor sets it
        ''' to True, so by default a table holds only the rows of the last Fill.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so that repeated Fill calls with different filters replace the
            ' table's rows rather than piling new rows on top of the old ones.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                ' Lazy creation: the first read of Adapter runs InitAdapter, which itself reads
                ' Connection, so the shared connection also comes into being at that point if it
                ' did not exist yet.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                ' The first read builds a connection from the DataConnectionString setting. A
                ' connection assigned earlier through the setter is returned as it stands and is
                ' never replaced.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before the adapter is touched. When the adapter does not
                ' exist yet, the Adapter getter runs InitAdapter, which reads Connection and so
                ' already picks up the new value for the commands it creates.
                Me._connection = value
                ' Each adapter command is checked for Nothing before its connection is replaced.
                ' The SelectCommand is not set here; it is the first entry of the command array,
                ' which the loop below covers.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the array if needed, so after the setter every
                ' query command, built or not, points at the new connection. Without this loop
                ' Fill would still read through the old connection while the writes went through
                ' the new one.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The value goes to the array commands first and then to the three adapter
                ' commands, so reads and writes share one transaction. Assigning Nothing detaches
                ' every command from the transaction it held.
                Me._transaction = value
                Dim i As Integer = 0
                ' Unlike the Connection setter, this loop does not check entries for Nothing;
                ' InitCommandCollection fills every slot of the array, so each entry has a command
                ' to take the value.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The Adapter getter builds the adapter when it is missing, so the first test
                ' always passes. The real condition is whether each command exists, which the
                ' second half of the test checks.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                ' Builds the query array on first use, so only callers that read or change the
                ' connection or transaction pay for it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter and its three write commands. The parameter order added here is a
            ' contract: the typed Insert, Update and Delete methods set values by index, so moving
            ' or inserting a parameter shifts every later value into the wrong column.
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' A DataAdapter names the first result set "Table" when it fills without an explicit
            ' table name. This mapping sends those rows into the data set table Komise2 instead.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Komise2"
            ' Each column maps to a data set column of the same name, so the mapping only tells
            ' the adapter which columns to carry. A source column missing from this list would be
            ' handled by the adapter's default rule for missing mappings.
            tableMapping.ColumnMappings.Add("ID-Komise", "ID-Komise")
            tableMapping.ColumnMappings.Add("SmlouvaKomise", "SmlouvaKomise")
            tableMapping.ColumnMappings.Add("DokladKomise", "DokladKomise")
            tableMapping.ColumnMappings.Add("DatumKomise", "DatumKomise")
            tableMapping.ColumnMappings.Add("DatumProdejeKomise", "DatumProdejeKomise")
            tableMapping.ColumnMappings.Add("DatumVyplaceniKomise", "DatumVyplaceniKomise")
            tableMapping.ColumnMappings.Add("DadumZruseniKomise", "DadumZruseniKomise")
            tableMapping.ColumnMappings.Add("DatumReklamaceKomise", "DatumReklamaceKomise")
            tableMapping.ColumnMappings.Add("DatumPrevoduKomise", "DatumPrevoduKomise")
            tableMapping.ColumnMappings.Add("KodSkupinyKomise", "KodSkupinyKomise")
            tableMapping.ColumnMappings.Add("KodAdresareKomise", "KodAdresareKomise")
            tableMapping.ColumnMappings.Add("PredmetKomise", "PredmetKomise")
            tableMapping.ColumnMappings.Add("PoznamkaKomise", "PoznamkaKomise")
            tableMapping.ColumnMappings.Add("Poznamka2Komise", "Poznamka2Komise")
            tableMapping.ColumnMappings.Add("PrislusenstviKomise", "PrislusenstviKomise")
            tableMapping.ColumnMappings.Add("SerioveCisloKomise", "SerioveCisloKomise")
            tableMapping.ColumnMappings.Add("StavKomise", "StavKomise")
            tableMapping.ColumnMappings.Add("NakupKomise", "NakupKomise")
            tableMapping.ColumnMappings.Add("RabatKomise", "RabatKomise")
            tableMapping.ColumnMappings.Add("ProdejKomise", "ProdejKomise")
            tableMapping.ColumnMappings.Add("DoporucenyKomise", "DoporucenyKomise")
            tableMapping.ColumnMappings.Add("GramuKomise", "GramuKomise")
            tableMapping.ColumnMappings.Add("KcZaGramKomise", "KcZaGramKomise")
            tableMapping.ColumnMappings.Add("RyzostKomise", "RyzostKomise")
            tableMapping.ColumnMappings.Add("OstatniKomise", "OstatniKomise")
            tableMapping.ColumnMappings.Add("PocetKovuKomise", "PocetKovuKomise")
            tableMapping.ColumnMappings.Add("UctovalKomise", "UctovalKomise")
            tableMapping.ColumnMappings.Add("DnuKomise", "DnuKomise")
            tableMapping.ColumnMappings.Add("VIPKomise", "VIPKomise")
            ' The mapping has to be registered before any Fill or Update; without it the rows
            ' would be loaded into, or read from, a table called "Table".
            Me._adapter.TableMappings.Add(tableMapping)
            ' The DELETE matches on the key column alone. A row is removed whatever its other
            ' columns hold, so no check is made for changes another user may have saved after the
            ' row was read.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Komise] WHERE (([ID-Komise] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The parameter reads the Original version of ID-Komise. When a loaded row's key was
            ' changed in memory and the row was then deleted, the command still targets the key
            ' the database holds. For example, a row loaded with ID 5, edited to 7 and then
            ' deleted issues a DELETE for ID 5.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ID-Komise", Global.System.Data.DataRowVersion.Original, Nothing))
            ' The INSERT writes all 29 columns, including ID-Komise. The caller must therefore
            ' supply the key value; nothing here reads it back from the database.
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The placeholders @p1 to @p29 follow the column order of the mapping. Each one is
            ' bound below to its source column, so a batch Update reads the value from the row and
            ' the typed Insert sets it by position.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Komise] ([ID-Komise], [SmlouvaKomise], [DokladKomise], [DatumKomise]"& _ 
                ", [DatumProdejeKomise], [DatumVyplaceniKomise], [DadumZruseniKomise], [DatumReklam"& _ 
                "aceKomise], [DatumPrevoduKomise], [KodSkupinyKomise], [KodAdresareKomise], [Predm"& _ 
                "etKomise], [PoznamkaKomise], [Poznamka2Komise], [PrislusenstviKomise], [SerioveCi"& _ 
                "sloKomise], [StavKomise], [NakupKomise], [RabatKomise], [ProdejKomise], [Doporuce"& _ 
                "nyKomise], [GramuKomise], [KcZaGramKomise], [RyzostKomise], [OstatniKomise], [Poc"& _ 
                "etKovuKomise], [UctovalKomise], [DnuKomise], [VIPKomise]) VALUES (@p1, @p2, @p3, "& _ 
                "@p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p1"& _ 
                "8, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Every INSERT parameter reads the Current version of its source column, which is the
            ' value a new row holds when the adapter saves it. Size 0 lets the provider infer the
            ' length from the value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ID-Komise", Global.System.Data.DataRowVersion.Current, Nothing))
            ' Text columns are bound as NVarChar, so strings are passed as Unicode. The true
            ' argument marks the parameter as nullable, which matches the typed Insert sending
            ' DBNull for Nothing.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SmlouvaKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DokladKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumProdejeKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumVyplaceniKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DadumZruseniKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumReklamaceKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumPrevoduKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            ' Integer columns are bound as Int. The typed Insert receives them as Nullable(Of
            ' Integer) and sends DBNull when no value is given.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KodSkupinyKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KodAdresareKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PredmetKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PoznamkaKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Poznamka2Komise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PrislusenstviKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SerioveCisloKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StavKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            ' These six columns, from NakupKomise to KcZaGramKomise, are bound as Money. The typed
            ' Insert and Update receive them as Nullable(Of Decimal), so any value with more
            ' decimal places than the column stores is rounded on the database side.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NakupKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RabatKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProdejKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DoporucenyKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GramuKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KcZaGramKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RyzostKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OstatniKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            ' PocetKovuKomise and DnuKomise are the integer columns in this tail block. The text
            ' columns around them follow the same null rule as the other strings.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PocetKovuKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UctovalKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DnuKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "VIPKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            ' The UPDATE sets every column, including the key, and finds the row by the key's
            ' original value. This lets a row's ID be changed and saved in one statement.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The 29 SET placeholders come in the same order as the INSERT. The extra @p30 in the
            ' WHERE clause is the 30th parameter added below.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Komise] SET [ID-Komise] = @p1, [SmlouvaKomise] = @p2, [DokladKomise] = @p3"& _ 
                ", [DatumKomise] = @p4, [DatumProdejeKomise] = @p5, [DatumVyplaceniKomise] = @p6, "& _ 
                "[DadumZruseniKomise] = @p7, [DatumReklamaceKomise] = @p8, [DatumPrevoduKomise] = "& _ 
                "@p9, [KodSkupinyKomise] = @p10, [KodAdresareKomise] = @p11, [PredmetKomise] = @p1"& _ 
                "2, [PoznamkaKomise] = @p13, [Poznamka2Komise] = @p14, [PrislusenstviKomise] = @p"& _ 
                "15, [SerioveCisloKomise] = @p16, [StavKomise] = @p17, [NakupKomise] = @p18, [Raba"& _ 
                "tKomise] = @p19, [ProdejKomise] = @p20, [DoporucenyKomise] = @p21, [GramuKomise]"& _ 
                " = @p22, [KcZaGramKomise] = @p23, [RyzostKomise] = @p24, [OstatniKomise] = @p25, "& _ 
                "[PocetKovuKomise] = @p26, [UctovalKomise] = @p27, [DnuKomise] = @p28, [VIPKomise]"& _ 
                " = @p29 WHERE (([ID-Komise] = @p30))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The SET parameters read the Current version, so a batch Update writes the edited
            ' values. Only the WHERE parameter at the end reads the Original version.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ID-Komise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SmlouvaKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DokladKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumProdejeKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumVyplaceniKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DadumZruseniKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumReklamaceKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DatumPrevoduKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KodSkupinyKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KodAdresareKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PredmetKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PoznamkaKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Poznamka2Komise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PrislusenstviKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SerioveCisloKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "StavKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NakupKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RabatKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ProdejKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DoporucenyKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GramuKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p23", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KcZaGramKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "RyzostKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OstatniKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PocetKovuKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UctovalKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p28", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DnuKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "VIPKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            ' @p30 reads the Original ID-Komise. For a row loaded with ID 5 and edited to 7, @p1
            ' carries 7 and @p30 carries 5, so the row stored under 5 is found and renumbered to
            ' 7. With both versions equal, the key stays unchanged.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p30", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ID-Komise", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is only created and given its connection string here. It is opened
            ' later, either by the adapter during Fill and batch Update or by the typed methods.
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            ' The connection string comes from the application's settings. Changing that setting
            ' after the first Connection read has no effect on this instance, because the
            ' connection is built only once.
            Me._connection.ConnectionString = Global.GardeLor.My.MySettings.Default.DataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' The upper bound 0 gives an array of exactly one command, which is why Fill and
            ' GetData can use index 0 without any further check.
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The embedded carriage return and line feed pairs are only whitespace to SQL. The
            ' query returns the same columns as the mapping, filtered by two LIKE patterns. Every
            ' selected column is also in GROUP BY, so rows that match in all columns come back as
            ' a single row, while rows that differ in any column are returned one by one.
            Me._commandCollection(0).CommandText = "SELECT        [ID-Komise], SmlouvaKomise, DokladKomise, DatumKomise, DatumProde"& _ 
                "jeKomise, DatumVyplaceniKomise, DadumZruseniKomise, DatumReklamaceKomise, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DatumPrevoduKomise, KodSkupinyKomise, KodAdresareKomise, PredmetKomise"& _ 
                ", PoznamkaKomise, Poznamka2Komise, PrislusenstviKomise, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SerioveCisloKomise, StavKomise, NakupKomise, Rab"& _ 
                "atKomise, ProdejKomise, DoporucenyKomise, GramuKomise, KcZaGramKomise, RyzostKomi"& _ 
                "se, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         OstatniKomise, PocetKovuKomise, UctovalKomise, DnuKomise, VIPKomise"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Komise"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SmlouvaKomise LIKE @Param3) AND (DokladKomise"& _ 
                " LIKE @Param4)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY [ID-Komise], SmlouvaKomise, "& _ 
                "DokladKomise, DatumKomise, DatumProdejeKomise, DatumVyplaceniKomise, DadumZruseni"& _ 
                "Komise, DatumReklamaceKomise, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DatumPrevoduKomise, KodS"& _ 
                "kupinyKomise, KodAdresareKomise, PredmetKomise, PoznamkaKomise, Poznamka2Komise, "& _ 
                "PrislusenstviKomise, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SerioveCisloKomise, Stav"& _ 
                "Komise, NakupKomise, RabatKomise, ProdejKomise, DoporucenyKomise, GramuKomise, Kc"& _ 
                "ZaGramKomise, RyzostKomise, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         OstatniKomise, PocetKo"& _ 
                "vuKomise, UctovalKomise, DnuKomise, VIPKomise"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' @Param3 is bound to SmlouvaKomise and @Param4 to DokladKomise, each declared as
            ' NVarChar of size 100. Fill and GetData set them by index, 0 and 1, so this order
            ' must stay as it is.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param3", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SmlouvaKomise", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param4", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DokladKomise", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _MyDatabase_1DataSet.Komise2DataTable, ByVal Param3 As String, ByVal Param4 As String) As Integer
            ' Installing the query as SelectCommand on every call keeps the adapter reading
            ' through the current filter command, even if another query was assigned to the
            ' adapter in the meantime.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing becomes DBNull. Under SQL rules, LIKE against NULL is never true, so a
            ' Nothing filter returns no rows at all. To match everything, pass "%" instead; for
            ' example, Param3 "AB%" with Param4 "%" returns the rows whose SmlouvaKomise starts
            ' with AB and whose DokladKomise is not NULL.
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param3,String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4,String)
            End If
            ' With ClearBeforeFill True, a table holding 10 rows whose query returns 3 ends with 3
            ' rows. With it False, the 3 rows are added to the 10, or, where the table defines a
            ' primary key, rows with matching keys are refreshed instead of being added twice.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection itself when it is closed and closes it again
            ' afterwards. The returned count is the number of rows the adapter added or refreshed
            ' in the table, which is 0 when nothing matched.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal Param3 As String, ByVal Param4 As String) As _MyDatabase_1DataSet.Komise2DataTable
            ' Sets the same two filters in the same order as Fill, so both methods return the same
            ' rows for the same arguments. The null rule is also the same.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param3,String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4,String)
            End If
            ' A new table is filled each time, so ClearBeforeFill has no effect here. When nothing
            ' matches, the result is an empty table, not Nothing. The row count from the adapter
            ' is discarded.
            Dim dataTable As _MyDatabase_1DataSet.Komise2DataTable = New _MyDatabase_1DataSet.Komise2DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As _MyDatabase_1DataSet.Komise2DataTable) As Integer
            ' The adapter goes through the table's changed rows and runs the INSERT, UPDATE or
            ' DELETE command that matches each row's state. It returns the total number of rows
            ' affected. Unchanged rows cost nothing.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As _MyDatabase_1DataSet) As Integer
            ' Saves the changes of the data set's Komise2 table with the same three commands. The
            ' other tables of the data set are left untouched.
            Return Me.Adapter.Update(dataSet, "Komise2")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array so that the adapter's row-array overload handles
            ' it. The row's state decides which command runs, and a row without changes returns 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the given rows are saved, in the order of the array. This lets a caller save
            ' part of a table, for example just the deleted rows, before it saves the others.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal p1 As Integer) As Integer
            ' Writes the value straight into the parameter. The Original-version binding applies
            ' only when the adapter saves rows, so here p1 alone picks the row to delete.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Integer)
            ' The state is saved before the call so that the Finally block can restore it. A
            ' connection the caller opened, for example to run several calls in one transaction,
            ' must stay open after this method.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Tests only the Open flag. A closed connection (Closed has no flags set, so the And
            ' gives Closed) is opened here, while one already open is used as it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' Returns the number of rows the DELETE removed, which is 0 when no row has that ID. A
            ' database error propagates to the caller after the Finally block has run.
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only when this method opened it. Each call therefore
                ' leaves the connection in the state it found it in, even when the command throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal p1 As Integer, ByVal p2 As String, ByVal p3 As String, ByVal p4 As System.Nullable(Of Date), ByVal p5 As System.Nullable(Of Date), ByVal p6 As System.Nullable(Of Date), ByVal p7 As System.Nullable(Of Date), ByVal p8 As System.Nullable(Of Date), ByVal p9 As System.Nullable(Of Date), ByVal p10 As System.Nullable(Of Integer), ByVal p11 As System.Nullable(Of Integer), ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As System.Nullable(Of Decimal), ByVal p19 As System.Nullable(Of Decimal), ByVal p20 As System.Nullable(Of Decimal), ByVal p21 As System.Nullable(Of Decimal), ByVal p22 As System.Nullable(Of Decimal), ByVal p23 As System.Nullable(Of Decimal), ByVal p24 As String, ByVal p25 As String, ByVal p26 As System.Nullable(Of Integer), ByVal p27 As String, ByVal p28 As System.Nullable(Of Integer), ByVal p29 As String) As Integer
            ' p1 is a plain Integer, so the key is always sent. Each of the other 28 values is set
            ' at the index that matches the placeholder order built in InitAdapter, at one less
            ' than the placeholder number.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,Integer)
            ' Strings that are Nothing become DBNull, so the column is stored as NULL. An empty
            ' string is not treated the same way and is sent as it is.
            If (p2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,String)
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3,String)
            End If
            ' Nullable values without a value are sent as DBNull. With a value, the CType only
            ' unwraps it to the column's type, so a given date is stored as it is.
            If (p4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (p6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (p8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (p9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (p10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (p11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (p12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12,String)
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15,String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16,String)
            End If
            If (p17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17,String)
            End If
            ' The money columns follow the same rule: an empty Nullable(Of Decimal) stores NULL,
            ' and a given value is sent as a Decimal for the Money parameter.
            If (p18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(p22.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (p23.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(p23.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (p24 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(p24,String)
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(p25,String)
            End If
            ' The remaining parameters keep the type pattern of the INSERT: integers from
            ' Nullable(Of Integer), the others from strings, each with DBNull when missing.
            If (p26.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(p26.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(p27,String)
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(p28.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(p29,String)
            End If
            ' Connection handling is the same as in Delete. The connection is opened only when it
            ' is closed, and it is closed again only when it was closed before the call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows inserted, 1 on success. A key that already exists, or
                ' any other database error, surfaces as an exception from ExecuteNonQuery.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Restoring the earlier state in Finally means a failed insert does not leave a
                ' connection open that this method opened.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p1 As Integer, ByVal p2 As String, ByVal p3 As String, ByVal p4 As System.Nullable(Of Date), ByVal p5 As System.Nullable(Of Date), ByVal p6 As System.Nullable(Of Date), ByVal p7 As System.Nullable(Of Date), ByVal p8 As System.Nullable(Of Date), ByVal p9 As System.Nullable(Of Date), ByVal p10 As System.Nullable(Of Integer), ByVal p11 As System.Nullable(Of Integer), ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As System.Nullable(Of Decimal), ByVal p19 As System.Nullable(Of Decimal), ByVal p20 As System.Nullable(Of Decimal), ByVal p21 As System.Nullable(Of Decimal), ByVal p22 As System.Nullable(Of Decimal), ByVal p23 As System.Nullable(Of Decimal), ByVal p24 As String, ByVal p25 As String, ByVal p26 As System.Nullable(Of Integer), ByVal p27 As String, ByVal p28 As System.Nullable(Of Integer), ByVal p29 As String, ByVal p30 As Integer) As Integer
            ' p1 becomes the new ID in SET, and p30 at index 29 picks the row in WHERE. Passing
            ' the same number for both updates the row in place, while different numbers renumber
            ' it; for example, p1 = 7 and p30 = 5 moves the row from ID 5 to ID 7.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,Integer)
            ' Strings and nullable values are converted exactly as in Insert: Nothing or an empty
            ' Nullable sends DBNull, so the column is set to NULL rather than left as it was.
            If (p2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2,String)
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (p4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (p5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (p6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (p7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (p8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (p9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (p10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (p11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (p12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12,String)
            End If
            If (p13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,String)
            End If
            If (p14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14,String)
            End If
            If (p15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15,String)
            End If
            If (p16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16,String)
            End If
            If (p17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17,String)
            End If
            If (p18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (p19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (p20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (p21.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (p22.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (p23.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(p23.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (p24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(p24,String)
            End If
            If (p25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(p25,String)
            End If
            If (p26.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(p26.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (p27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(p27,String)
            End If
            If (p28.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(p28.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (p29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(p29,String)
            End If
            ' The key for WHERE is a plain Integer and so is always sent. The method returns 0
            ' when no row has that ID, and no exception is raised in that case.
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(p30,Integer)
            ' Same open and close rule as Delete and Insert. The caller's connection state is
            ' restored in Finally whether the update succeeds or throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p2 As String, ByVal p3 As String, ByVal p4 As System.Nullable(Of Date), ByVal p5 As System.Nullable(Of Date), ByVal p6 As System.Nullable(Of Date), ByVal p7 As System.Nullable(Of Date), ByVal p8 As System.Nullable(Of Date), ByVal p9 As System.Nullable(Of Date), ByVal p10 As System.Nullable(Of Integer), ByVal p11 As System.Nullable(Of Integer), ByVal p12 As String, ByVal p13 As String, ByVal p14 As String, ByVal p15 As String, ByVal p16 As String, ByVal p17 As String, ByVal p18 As System.Nullable(Of Decimal), ByVal p19 As System.Nullable(Of Decimal), ByVal p20 As System.Nullable(Of Decimal), ByVal p21 As System.Nullable(Of Decimal), ByVal p22 As System.Nullable(Of Decimal), ByVal p23 As System.Nullable(Of Decimal), ByVal p24 As String, ByVal p25 As String, ByVal p26 As System.Nullable(Of Integer), ByVal p27 As String, ByVal p28 As System.Nullable(Of Integer), ByVal p29 As String, ByVal p30 As Integer) As Integer
            ' Forwards p30 as both the new ID and the row key, so the ID never changes through
            ' this overload. The call has thirty arguments and therefore resolves to the
            ' thirty-parameter overload, not to this one, which takes twenty-nine.
            Return Me.Update(p30, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22, p23, p24, p25, p26, p27, p28, p29, p30)
        End Function
    End Class
    
End Namespace
