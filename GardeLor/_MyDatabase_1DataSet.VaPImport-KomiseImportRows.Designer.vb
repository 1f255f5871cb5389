Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaPImportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerioveCisloVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.SerioveCisloVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerioveCisloVaPNull()
            Me(Me.tableVaPImport.SerioveCisloVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.StavVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavVaPNull()
            Me(Me.tableVaPImport.StavVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.NakupVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupVaPNull()
            Me(Me.tableVaPImport.NakupVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRabatVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.RabatVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRabatVaPNull()
            Me(Me.tableVaPImport.RabatVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.ProdejVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejVaPNull()
            Me(Me.tableVaPImport.ProdejVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDoporucenyVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.DoporucenyVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDoporucenyVaPNull()
            Me(Me.tableVaPImport.DoporucenyVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.GramuVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuVaPNull()
            Me(Me.tableVaPImport.GramuVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKcZaGramVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.KcZaGramVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKcZaGramVaPNull()
            Me(Me.tableVaPImport.KcZaGramVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRyzostVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.RyzostVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRyzostVaPNull()
            Me(Me.tableVaPImport.RyzostVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOstatniVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.OstatniVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOstatniVaPNull()
            Me(Me.tableVaPImport.OstatniVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVIPVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.VIPVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVIPVaPNull()
            Me(Me.tableVaPImport.VIPVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUctovalVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.UctovalVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUctovalVaPNull()
            Me(Me.tableVaPImport.UctovalVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetKovuVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.PocetKovuVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetKovuVaPNull()
            Me(Me.tableVaPImport.PocetKovuVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumPrevoduVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.DatumPrevoduVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumPrevoduVaPNull()
            Me(Me.tableVaPImport.DatumPrevoduVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumReklamaceVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.DatumReklamaceVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumReklamaceVaPNull()
            Me(Me.tableVaPImport.DatumReklamaceVaPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KomiseImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableKomiseImport As KomiseImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomiseImport = CType(Me.Table,KomiseImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Komise() As Integer
            Get
                Return CType(Me(Me.tableKomiseImport._ID_KomiseColumn),Integer)
            End Get
            Set
                Me(Me.tableKomiseImport._ID_KomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.SmlouvaKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.SmlouvaKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DokladKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DokladKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DatumKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DatumKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DatumProdejeKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DatumProdejeKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVyplaceniKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DatumVyplaceniKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVyplaceniKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DatumVyplaceniKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DadumZruseniKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DadumZruseniKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DadumZruseniKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DadumZruseniKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumReklamaceKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DatumReklamaceKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumReklamaceKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DatumReklamaceKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevoduKomise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DatumPrevoduKomiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevoduKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DatumPrevoduKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyKomise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.KodSkupinyKomiseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.KodSkupinyKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareKomise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.KodAdresareKomiseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.KodAdresareKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.PredmetKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.PredmetKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.PoznamkaKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.PoznamkaKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Komise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.Poznamka2KomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Komise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.Poznamka2KomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.PrislusenstviKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.PrislusenstviKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.SerioveCisloKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.SerioveCisloKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.StavKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.StavKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.NakupKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.NakupKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.RabatKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.RabatKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.ProdejKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.ProdejKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoporucenyKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.DoporucenyKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoporucenyKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.DoporucenyKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.GramuKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.GramuKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaGramKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.KcZaGramKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaGramKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.KcZaGramKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyzostKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseImport.RyzostKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RyzostKomise' in table 'KomiseImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseImport.RyzostKomiseColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
