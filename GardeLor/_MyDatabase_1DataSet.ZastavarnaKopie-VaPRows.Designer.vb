Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaKopieRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.GramuZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuZastavarnaNull()
            Me(Me.tableZastavarnaKopie.GramuZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKcZaGramZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.KcZaGramZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKcZaGramZastavarnaNull()
            Me(Me.tableZastavarnaKopie.KcZaGramZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRyzostZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.RyzostZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRyzostZastavarnaNull()
            Me(Me.tableZastavarnaKopie.RyzostZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZastavenoZaZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.ZastavenoZaZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZastavenoZaZastavarnaNull()
            Me(Me.tableZastavarnaKopie.ZastavenoZaZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoplatekZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.PoplatekZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoplatekZastavarnaNull()
            Me(Me.tableZastavarnaKopie.PoplatekZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVracenoZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.VracenoZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVracenoZastavarnaNull()
            Me(Me.tableZastavarnaKopie.VracenoZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.ProdejZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejZastavarnaNull()
            Me(Me.tableZastavarnaKopie.ProdejZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOstatniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.OstatniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOstatniZastavarnaNull()
            Me(Me.tableZastavarnaKopie.OstatniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVIPZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.VIPZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVIPZastavarnaNull()
            Me(Me.tableZastavarnaKopie.VIPZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetKovuZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.PocetKovuZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetKovuZastavarnaNull()
            Me(Me.tableZastavarnaKopie.PocetKovuZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDnuZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.DnuZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDnuZastavarnaNull()
            Me(Me.tableZastavarnaKopie.DnuZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSmlouvaZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKopie.SmlouvaZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSmlouvaZastavarnaNull()
            Me(Me.tableZastavarnaKopie.SmlouvaZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VaPRow
        Inherits Global.System.Data.DataRow
        
        Private tableVaP As VaPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaP = CType(Me.Table,VaPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.SmlouvaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.SmlouvaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.DokladVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.DokladVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVykupuVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP.DatumVykupuVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVykupuVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.DatumVykupuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP.DatumProdejeVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.DatumProdejeVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaPrevodVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.SmlouvaPrevodVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaPrevodVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.SmlouvaPrevodVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP.DatumZruseniVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.DatumZruseniVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP.KodSkupinyVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.KodSkupinyVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP.KodAdresareVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.KodAdresareVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.PredmetVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.PredmetVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.PoznamkaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.PoznamkaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2VaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.Poznamka2VaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2VaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.Poznamka2VaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.PrislusenstviVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.PrislusenstviVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.SerioveCisloVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.SerioveCisloVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.StavVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.StavVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP.NakupVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.NakupVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP.RabatVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.RabatVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP.ProdejVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.ProdejVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoporucenyVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP.DoporucenyVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoporucenyVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.DoporucenyVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP.GramuVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.GramuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaGramVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP.KcZaGramVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaGramVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.KcZaGramVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyzostVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.RyzostVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RyzostVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.RyzostVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.OstatniVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.OstatniVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIPVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.VIPVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIPVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.VIPVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP.UctovalVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.UctovalVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetKovuVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP.PocetKovuVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetKovuVaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP.PocetKovuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_VaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP._ID_VaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-VaP' in table 'VaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP._ID_VaPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
