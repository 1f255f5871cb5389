Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KomiseRow
        Inherits Global.System.Data.DataRow
        
        Private tableKomise As KomiseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomise = CType(Me.Table,KomiseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKcZaGramKomiseNull()
            Me(Me.tableKomise.KcZaGramKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRyzostKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomise.RyzostKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRyzostKomiseNull()
            Me(Me.tableKomise.RyzostKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOstatniKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomise.OstatniKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOstatniKomiseNull()
            Me(Me.tableKomise.OstatniKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetKovuKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomise.PocetKovuKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetKovuKomiseNull()
            Me(Me.tableKomise.PocetKovuKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUctovalKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomise.UctovalKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUctovalKomiseNull()
            Me(Me.tableKomise.UctovalKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDnuKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomise.DnuKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDnuKomiseNull()
            Me(Me.tableKomise.DnuKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVIPKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomise.VIPKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVIPKomiseNull()
            Me(Me.tableKomise.VIPKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJmenoAdresarNull() As Boolean
            Return Me.IsNull(Me.tableKomise.JmenoAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJmenoAdresarNull()
            Me(Me.tableKomise.JmenoAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrijmeniAdresarNull() As Boolean
            Return Me.IsNull(Me.tableKomise.PrijmeniAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrijmeniAdresarNull()
            Me(Me.tableKomise.PrijmeniAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRCAdresarNull() As Boolean
            Return Me.IsNull(Me.tableKomise.RCAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRCAdresarNull()
            Me(Me.tableKomise.RCAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkupinyNull() As Boolean
            Return Me.IsNull(Me.tableKomise.SkupinyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkupinyNull()
            Me(Me.tableKomise.SkupinyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Komise1Row
        Inherits Global.System.Data.DataRow
        
        Private tableKomise1 As Komise1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomise1 = CType(Me.Table,Komise1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupKomise1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomise1.NakupKomise1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupKomise1' in table 'Komise1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise1.NakupKomise1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatKomise2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomise1.RabatKomise2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatKomise2' in table 'Komise1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise1.RabatKomise2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomise1.ProdejKomise3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise3' in table 'Komise1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise1.ProdejKomise3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoporucenyKomise4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomise1.DoporucenyKomise4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoporucenyKomise4' in table 'Komise1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise1.DoporucenyKomise4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupKomise1Null() As Boolean
            Return Me.IsNull(Me.tableKomise1.NakupKomise1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupKomise1Null()
            Me(Me.tableKomise1.NakupKomise1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRabatKomise2Null() As Boolean
            Return Me.IsNull(Me.tableKomise1.RabatKomise2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRabatKomise2Null()
            Me(Me.tableKomise1.RabatKomise2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejKomise3Null() As Boolean
            Return Me.IsNull(Me.tableKomise1.ProdejKomise3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejKomise3Null()
            Me(Me.tableKomise1.ProdejKomise3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDoporucenyKomise4Null() As Boolean
            Return Me.IsNull(Me.tableKomise1.DoporucenyKomise4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDoporucenyKomise4Null()
            Me(Me.tableKomise1.DoporucenyKomise4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Komise2Row
        Inherits Global.System.Data.DataRow
        
        Private tableKomise2 As Komise2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomise2 = CType(Me.Table,Komise2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Komise() As Integer
            Get
                Return CType(Me(Me.tableKomise2._ID_KomiseColumn),Integer)
            End Get
            Set
                Me(Me.tableKomise2._ID_KomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.SmlouvaKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.SmlouvaKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.DokladKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.DokladKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.DatumKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.DatumKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.DatumProdejeKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.DatumProdejeKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVyplaceniKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.DatumVyplaceniKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVyplaceniKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.DatumVyplaceniKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DadumZruseniKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.DadumZruseniKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DadumZruseniKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.DadumZruseniKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumReklamaceKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.DatumReklamaceKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumReklamaceKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.DatumReklamaceKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevoduKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.DatumPrevoduKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevoduKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.DatumPrevoduKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyKomise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.KodSkupinyKomiseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.KodSkupinyKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareKomise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.KodAdresareKomiseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.KodAdresareKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.PredmetKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.PredmetKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.PoznamkaKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.PoznamkaKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Komise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.Poznamka2KomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Komise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.Poznamka2KomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.PrislusenstviKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.PrislusenstviKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.SerioveCisloKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.SerioveCisloKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.StavKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.StavKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.NakupKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.NakupKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.RabatKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.RabatKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomise2.ProdejKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise' in table 'Komise2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomise2.ProdejKomiseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
