Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DochazkaImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableDochazkaImport As DochazkaImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDochazkaImport = CType(Me.Table,DochazkaImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zacatek() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDochazkaImport.ZacatekColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zacatek' in table 'DochazkaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDochazkaImport.ZacatekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Konec() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDochazkaImport.KonecColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Konec' in table 'DochazkaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDochazkaImport.KonecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Hodin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDochazkaImport.HodinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hodin' in table 'DochazkaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDochazkaImport.HodinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Minuty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDochazkaImport.MinutyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minuty' in table 'DochazkaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDochazkaImport.MinutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJmenoNull() As Boolean
            Return Me.IsNull(Me.tableDochazkaImport.JmenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJmenoNull()
            Me(Me.tableDochazkaImport.JmenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZacatekNull() As Boolean
            Return Me.IsNull(Me.tableDochazkaImport.ZacatekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZacatekNull()
            Me(Me.tableDochazkaImport.ZacatekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKonecNull() As Boolean
            Return Me.IsNull(Me.tableDochazkaImport.KonecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKonecNull()
            Me(Me.tableDochazkaImport.KonecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHodinNull() As Boolean
            Return Me.IsNull(Me.tableDochazkaImport.HodinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHodinNull()
            Me(Me.tableDochazkaImport.HodinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMinutyNull() As Boolean
            Return Me.IsNull(Me.tableDochazkaImport.MinutyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMinutyNull()
            Me(Me.tableDochazkaImport.MinutyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DochazkaImport2Row
        Inherits Global.System.Data.DataRow
        
        Private tableDochazkaImport2 As DochazkaImport2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDochazkaImport2 = CType(Me.Table,DochazkaImport2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Dochazky() As Integer
            Get
                Return CType(Me(Me.tableDochazkaImport2._ID_DochazkyColumn),Integer)
            End Get
            Set
                Me(Me.tableDochazkaImport2._ID_DochazkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zacatek() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDochazkaImport2.ZacatekColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zacatek' in table 'DochazkaImport2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDochazkaImport2.ZacatekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jmeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableDochazkaImport2.JmenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jmeno' in table 'DochazkaImport2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDochazkaImport2.JmenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZacatekNull() As Boolean
            Return Me.IsNull(Me.tableDochazkaImport2.ZacatekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZacatekNull()
            Me(Me.tableDochazkaImport2.ZacatekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJmenoNull() As Boolean
            Return Me.IsNull(Me.tableDochazkaImport2.JmenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJmenoNull()
            Me(Me.tableDochazkaImport2.JmenoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ZastavarnaImport2Row
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaImport2 As ZastavarnaImport2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaImport2 = CType(Me.Table,ZastavarnaImport2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport2.PredmetZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetZastavarna' in table 'ZastavarnaImport2' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport2.PredmetZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport2.KodAdresareZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareZastavarna' in table 'ZastavarnaImport2' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport2.KodAdresareZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport2.StavZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavZastavarna' in table 'ZastavarnaImport2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport2.StavZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport2.SmlouvaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaZastavarna' in table 'ZastavarnaImport2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport2.SmlouvaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaImport2.PredmetZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetZastavarnaNull()
            Me(Me.tableZastavarnaImport2.PredmetZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodAdresareZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaImport2.KodAdresareZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodAdresareZastavarnaNull()
            Me(Me.tableZastavarnaImport2.KodAdresareZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaImport2.StavZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavZastavarnaNull()
            Me(Me.tableZastavarnaImport2.StavZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSmlouvaZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaImport2.SmlouvaZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSmlouvaZastavarnaNull()
            Me(Me.tableZastavarnaImport2.SmlouvaZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class HodnoceniRow
        Inherits Global.System.Data.DataRow
        
        Private tableHodnoceni As HodnoceniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHodnoceni = CType(Me.Table,HodnoceniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Hodnoceni() As Integer
            Get
                Return CType(Me(Me.tableHodnoceni._ID_HodnoceniColumn),Integer)
            End Get
            Set
                Me(Me.tableHodnoceni._ID_HodnoceniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoziceHodnoceni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHodnoceni.PoziceHodnoceniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoziceHodnoceni' in table 'Hodnoceni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHodnoceni.PoziceHodnoceniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcentHodnoceni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHodnoceni.ProcentHodnoceniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcentHodnoceni' in table 'Hodnoceni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHodnoceni.ProcentHodnoceniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoziceHodnoceniNull() As Boolean
            Return Me.IsNull(Me.tableHodnoceni.PoziceHodnoceniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoziceHodnoceniNull()
            Me(Me.tableHodnoceni.PoziceHodnoceniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProcentHodnoceniNull() As Boolean
            Return Me.IsNull(Me.tableHodnoceni.ProcentHodnoceniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProcentHodnoceniNull()
            Me(Me.tableHodnoceni.ProcentHodnoceniColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodDodavatele1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodDodavatele1 As MaloobchodDodavatele1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodDodavatele1 = CType(Me.Table,MaloobchodDodavatele1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Dod1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele1._ID_Dod1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-Dod1' in table 'MaloobchodDodavatele1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele1._ID_Dod1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_ID_Dod1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele1._ID_Dod1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_ID_Dod1Null()
            Me(Me.tableMaloobchodDodavatele1._ID_Dod1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodSkupinyIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodSkupinyID As MaloobchodSkupinyIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodSkupinyID = CType(Me.Table,MaloobchodSkupinyIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Skupiny1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkupinyID._ID_Skupiny1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-Skupiny1' in table 'MaloobchodSkupinyID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkupinyID._ID_Skupiny1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_ID_Skupiny1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkupinyID._ID_Skupiny1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_ID_Skupiny1Null()
            Me(Me.tableMaloobchodSkupinyID._ID_Skupiny1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SluzbySoupisIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableSluzbySoupisID As SluzbySoupisIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSluzbySoupisID = CType(Me.Table,SluzbySoupisIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_SluzbyS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSluzbySoupisID._ID_SluzbySColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-SluzbyS' in table 'SluzbySoupisID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSluzbySoupisID._ID_SluzbySColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_ID_SluzbySNull() As Boolean
            Return Me.IsNull(Me.tableSluzbySoupisID._ID_SluzbySColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_ID_SluzbySNull()
            Me(Me.tableSluzbySoupisID._ID_SluzbySColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PrehratDatabaziRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrehratDatabazi As PrehratDatabaziDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrehratDatabazi = CType(Me.Table,PrehratDatabaziDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Data() As Integer
            Get
                Return CType(Me(Me.tablePrehratDatabazi._ID_DataColumn),Integer)
            End Get
            Set
                Me(Me.tablePrehratDatabazi._ID_DataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CestaZalohy() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrehratDatabazi.CestaZalohyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CestaZalohy' in table 'PrehratDatabazi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrehratDatabazi.CestaZalohyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZalohy() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrehratDatabazi.DatumZalohyColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZalohy' in table 'PrehratDatabazi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrehratDatabazi.DatumZalohyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
