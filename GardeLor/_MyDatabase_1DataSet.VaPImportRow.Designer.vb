Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VaPImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableVaPImport As VaPImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaPImport = CType(Me.Table,VaPImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.SmlouvaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.SmlouvaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.DokladVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.DokladVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVykupuVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.DatumVykupuVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVykupuVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.DatumVykupuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.DatumProdejeVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.DatumProdejeVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaPrevodVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.SmlouvaPrevodVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaPrevodVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.SmlouvaPrevodVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.DatumZruseniVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.DatumZruseniVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.KodSkupinyVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.KodSkupinyVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.KodAdresareVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.KodAdresareVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.PredmetVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.PredmetVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.PoznamkaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.PoznamkaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2VaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.Poznamka2VaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2VaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.Poznamka2VaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.PrislusenstviVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.PrislusenstviVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.SerioveCisloVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.SerioveCisloVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.StavVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.StavVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.NakupVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.NakupVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.RabatVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.RabatVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.ProdejVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.ProdejVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoporucenyVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.DoporucenyVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoporucenyVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.DoporucenyVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.GramuVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.GramuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaGramVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.KcZaGramVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaGramVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.KcZaGramVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyzostVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.RyzostVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RyzostVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.RyzostVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.OstatniVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.OstatniVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIPVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.VIPVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIPVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.VIPVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.UctovalVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.UctovalVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetKovuVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.PocetKovuVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetKovuVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.PocetKovuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevoduVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.DatumPrevoduVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevoduVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.DatumPrevoduVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumReklamaceVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaPImport.DatumReklamaceVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumReklamaceVaP' in table 'VaPImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPImport.DatumReklamaceVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSmlouvaVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.SmlouvaVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSmlouvaVaPNull()
            Me(Me.tableVaPImport.SmlouvaVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.DokladVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladVaPNull()
            Me(Me.tableVaPImport.DokladVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumVykupuVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.DatumVykupuVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumVykupuVaPNull()
            Me(Me.tableVaPImport.DatumVykupuVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumProdejeVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.DatumProdejeVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumProdejeVaPNull()
            Me(Me.tableVaPImport.DatumProdejeVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSmlouvaPrevodVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.SmlouvaPrevodVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSmlouvaPrevodVaPNull()
            Me(Me.tableVaPImport.SmlouvaPrevodVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.DatumZruseniVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniVaPNull()
            Me(Me.tableVaPImport.DatumZruseniVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodSkupinyVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.KodSkupinyVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodSkupinyVaPNull()
            Me(Me.tableVaPImport.KodSkupinyVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodAdresareVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.KodAdresareVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodAdresareVaPNull()
            Me(Me.tableVaPImport.KodAdresareVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.PredmetVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetVaPNull()
            Me(Me.tableVaPImport.PredmetVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.PoznamkaVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaVaPNull()
            Me(Me.tableVaPImport.PoznamkaVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2VaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.Poznamka2VaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2VaPNull()
            Me(Me.tableVaPImport.Poznamka2VaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrislusenstviVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaPImport.PrislusenstviVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrislusenstviVaPNull()
            Me(Me.tableVaPImport.PrislusenstviVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
