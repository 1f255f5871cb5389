Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodNovySumRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodNovySum As MaloobchodNovySumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodNovySum = CType(Me.Table,MaloobchodNovySumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalSPDH10Null()
            Me(Me.tableMaloobchodNovySum.ProdejMalSPDH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalBezDPHc11Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovySum.ProdejMalBezDPHc11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalBezDPHc11Null()
            Me(Me.tableMaloobchodNovySum.ProdejMalBezDPHc11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalDPHc12Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovySum.ProdejMalDPHc12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalDPHc12Null()
            Me(Me.tableMaloobchodNovySum.ProdejMalDPHc12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalSDPHc13Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovySum.ProdejMalSDPHc13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalSDPHc13Null()
            Me(Me.tableMaloobchodNovySum.ProdejMalSDPHc13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodDodavateleRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodDodavatele As MaloobchodDodavateleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodDodavatele = CType(Me.Table,MaloobchodDodavateleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Dod() As Integer
            Get
                Return CType(Me(Me.tableMaloobchodDodavatele._ID_DodColumn),Integer)
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele._ID_DodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazevDod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele.NazevDodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazevDod' in table 'MaloobchodDodavatele' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele.NazevDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdresaDod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele.AdresaDodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdresaDod' in table 'MaloobchodDodavatele' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele.AdresaDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ICODod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele.ICODodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ICODod' in table 'MaloobchodDodavatele' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele.ICODodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DICDod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele.DICDodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DICDod' in table 'MaloobchodDodavatele' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele.DICDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloUctuDod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele.CisloUctuDodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloUctuDod' in table 'MaloobchodDodavatele' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele.CisloUctuDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodBankyDod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele.KodBankyDodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodBankyDod' in table 'MaloobchodDodavatele' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele.KodBankyDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankaDod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodDodavatele.BankaDodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankaDod' in table 'MaloobchodDodavatele' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodDodavatele.BankaDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNazevDodNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele.NazevDodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNazevDodNull()
            Me(Me.tableMaloobchodDodavatele.NazevDodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdresaDodNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele.AdresaDodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdresaDodNull()
            Me(Me.tableMaloobchodDodavatele.AdresaDodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsICODodNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele.ICODodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetICODodNull()
            Me(Me.tableMaloobchodDodavatele.ICODodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDICDodNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele.DICDodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDICDodNull()
            Me(Me.tableMaloobchodDodavatele.DICDodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloUctuDodNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele.CisloUctuDodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloUctuDodNull()
            Me(Me.tableMaloobchodDodavatele.CisloUctuDodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodBankyDodNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele.KodBankyDodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodBankyDodNull()
            Me(Me.tableMaloobchodDodavatele.KodBankyDodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBankaDodNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodDodavatele.BankaDodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBankaDodNull()
            Me(Me.tableMaloobchodDodavatele.BankaDodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodSkupiny1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodSkupiny1 As MaloobchodSkupiny1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodSkupiny1 = CType(Me.Table,MaloobchodSkupiny1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Skupin() As Integer
            Get
                Return CType(Me(Me.tableMaloobchodSkupiny1._ID_SkupinColumn),Integer)
            End Get
            Set
                Me(Me.tableMaloobchodSkupiny1._ID_SkupinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skupiny() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkupiny1.SkupinyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skupiny' in table 'MaloobchodSkupiny1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkupiny1.SkupinyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkupinyNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkupiny1.SkupinyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkupinyNull()
            Me(Me.tableMaloobchodSkupiny1.SkupinyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodPredmet2Row
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodPredmet2 As MaloobchodPredmet2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodPredmet2 = CType(Me.Table,MaloobchodPredmet2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodPredmet2.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'MaloobchodPredmet2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodPredmet2.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodPredmet2.PredmetMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchodPredmet2.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ZastavarnaPropadRow
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaPropad As ZastavarnaPropadDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaPropad = CType(Me.Table,ZastavarnaPropadDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPropad.StavZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavZastavarna' in table 'ZastavarnaPropad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPropad.StavZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVyplaceniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPropad.DatumVyplaceniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVyplaceniZastavarna' in table 'ZastavarnaPropad' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPropad.DatumVyplaceniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Zastavarna() As Integer
            Get
                Return CType(Me(Me.tableZastavarnaPropad._ID_ZastavarnaColumn),Integer)
            End Get
            Set
                Me(Me.tableZastavarnaPropad._ID_ZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPropad.StavZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavZastavarnaNull()
            Me(Me.tableZastavarnaPropad.StavZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumVyplaceniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPropad.DatumVyplaceniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumVyplaceniZastavarnaNull()
            Me(Me.tableZastavarnaPropad.DatumVyplaceniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZastavarnaPrevodVaPRow
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaPrevodVaP As ZastavarnaPrevodVaPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaPrevodVaP = CType(Me.Table,ZastavarnaPrevodVaPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Zastavarna() As Integer
            Get
                Return CType(Me(Me.tableZastavarnaPrevodVaP._ID_ZastavarnaColumn),Integer)
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP._ID_ZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.DokladZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.DokladZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZastavyZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.DatumZastavyZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZastavyZastavarna' in table 'ZastavarnaPrevodVaP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.DatumZastavyZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVyplaceniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.DatumVyplaceniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVyplaceniZastavarna' in table 'ZastavarnaPrevodVaP' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.DatumVyplaceniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.DatumZruseniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniZastavarna' in table 'ZastavarnaPrevodVaP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.DatumZruseniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevedeniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.DatumPrevedeniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevedeniZastavarna' in table 'ZastavarnaPrevodVaP' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.DatumPrevedeniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.PredmetZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.PredmetZastavarnaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
