Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Zastavarna2Row
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarna2 As Zastavarna2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarna2 = CType(Me.Table,Zastavarna2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVyplaceniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.DatumVyplaceniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVyplaceniZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.DatumVyplaceniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.DatumZruseniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.DatumZruseniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevedeniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.DatumPrevedeniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevedeniZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.DatumPrevedeniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.PredmetZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.PredmetZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.KodSkupinyZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.KodSkupinyZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.SerioveCisloZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.SerioveCisloZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.PrislusenstviZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.PrislusenstviZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.PoznamkaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.PoznamkaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Zastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.Poznamka2ZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Zastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.Poznamka2ZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.KodAdresareZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.KodAdresareZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.StavZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.StavZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdlouzeniZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.ProdlouzeniZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdlouzeniZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.ProdlouzeniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.GramuZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.GramuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaGramZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.KcZaGramZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaGramZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.KcZaGramZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyzostZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.RyzostZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RyzostZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.RyzostZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavenoZaZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.ZastavenoZaZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZastavenoZaZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.ZastavenoZaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoplatekZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.PoplatekZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoplatekZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.PoplatekZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VracenoZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.VracenoZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VracenoZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.VracenoZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.ProdejZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.ProdejZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnuZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.DnuZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DnuZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.DnuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.OstatniZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.OstatniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIPZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.VIPZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIPZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.VIPZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.SmlouvaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.SmlouvaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalZastavrna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.UctovalZastavrnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalZastavrna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.UctovalZastavrnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetKovuZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.PocetKovuZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetKovuZastavarna' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.PocetKovuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladZastavarna1() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.DokladZastavarna1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladZastavarna1' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.DokladZastavarna1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdlouzeni() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna2.DatumProdlouzeniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdlouzeni' in table 'Zastavarna2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna2.DatumProdlouzeniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.DokladZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladZastavarnaNull()
            Me(Me.tableZastavarna2.DokladZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZastavyZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.DatumZastavyZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZastavyZastavarnaNull()
            Me(Me.tableZastavarna2.DatumZastavyZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumVyplaceniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.DatumVyplaceniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumVyplaceniZastavarnaNull()
            Me(Me.tableZastavarna2.DatumVyplaceniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.DatumZruseniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniZastavarnaNull()
            Me(Me.tableZastavarna2.DatumZruseniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumPrevedeniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.DatumPrevedeniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumPrevedeniZastavarnaNull()
            Me(Me.tableZastavarna2.DatumPrevedeniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.PredmetZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetZastavarnaNull()
            Me(Me.tableZastavarna2.PredmetZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodSkupinyZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.KodSkupinyZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodSkupinyZastavarnaNull()
            Me(Me.tableZastavarna2.KodSkupinyZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerioveCisloZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.SerioveCisloZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerioveCisloZastavarnaNull()
            Me(Me.tableZastavarna2.SerioveCisloZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrislusenstviZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.PrislusenstviZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrislusenstviZastavarnaNull()
            Me(Me.tableZastavarna2.PrislusenstviZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.PoznamkaZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaZastavarnaNull()
            Me(Me.tableZastavarna2.PoznamkaZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2ZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarna2.Poznamka2ZastavarnaColumn)
        End Function
        
    End Class
    
End Class
