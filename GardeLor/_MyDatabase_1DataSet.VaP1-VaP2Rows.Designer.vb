Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VaP1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVaP1 As VaP1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaP1 = CType(Me.Table,VaP1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupVaP1Null() As Boolean
            Return Me.IsNull(Me.tableVaP1.NakupVaP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupVaP1Null()
            Me(Me.tableVaP1.NakupVaP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRabatVaP2Null() As Boolean
            Return Me.IsNull(Me.tableVaP1.RabatVaP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRabatVaP2Null()
            Me(Me.tableVaP1.RabatVaP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejVaP3Null() As Boolean
            Return Me.IsNull(Me.tableVaP1.ProdejVaP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejVaP3Null()
            Me(Me.tableVaP1.ProdejVaP3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDoporucenyVaP4Null() As Boolean
            Return Me.IsNull(Me.tableVaP1.DoporucenyVaP4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDoporucenyVaP4Null()
            Me(Me.tableVaP1.DoporucenyVaP4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VaP2Row
        Inherits Global.System.Data.DataRow
        
        Private tableVaP2 As VaP2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaP2 = CType(Me.Table,VaP2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_VaP() As Integer
            Get
                Return CType(Me(Me.tableVaP2._ID_VaPColumn),Integer)
            End Get
            Set
                Me(Me.tableVaP2._ID_VaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.SmlouvaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.SmlouvaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.DokladVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.DokladVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVykupuVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.DatumVykupuVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVykupuVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.DatumVykupuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.DatumProdejeVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.DatumProdejeVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaPrevodVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.SmlouvaPrevodVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaPrevodVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.SmlouvaPrevodVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.DatumZruseniVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.DatumZruseniVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.KodSkupinyVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.KodSkupinyVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.KodAdresareVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.KodAdresareVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.PredmetVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.PredmetVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.PoznamkaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.PoznamkaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2VaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.Poznamka2VaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2VaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.Poznamka2VaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.PrislusenstviVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.PrislusenstviVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.SerioveCisloVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.SerioveCisloVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.StavVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.StavVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.NakupVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.NakupVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.RabatVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.RabatVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.ProdejVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.ProdejVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoporucenyVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.DoporucenyVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoporucenyVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.DoporucenyVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.GramuVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.GramuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaGramVaP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.KcZaGramVaPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaGramVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.KcZaGramVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyzostVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.RyzostVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RyzostVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.RyzostVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.OstatniVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.OstatniVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIPVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.VIPVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIPVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.VIPVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.UctovalVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.UctovalVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetKovuVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.PocetKovuVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetKovuVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.PocetKovuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevoduVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.DatumPrevoduVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevoduVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.DatumPrevoduVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumReklamaceVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP2.DatumReklamaceVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumReklamaceVaP' in table 'VaP2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP2.DatumReklamaceVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSmlouvaVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaP2.SmlouvaVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSmlouvaVaPNull()
            Me(Me.tableVaP2.SmlouvaVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaP2.DokladVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladVaPNull()
            Me(Me.tableVaP2.DokladVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumVykupuVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaP2.DatumVykupuVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumVykupuVaPNull()
            Me(Me.tableVaP2.DatumVykupuVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumProdejeVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaP2.DatumProdejeVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumProdejeVaPNull()
            Me(Me.tableVaP2.DatumProdejeVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSmlouvaPrevodVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaP2.SmlouvaPrevodVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSmlouvaPrevodVaPNull()
            Me(Me.tableVaP2.SmlouvaPrevodVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaP2.DatumZruseniVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniVaPNull()
            Me(Me.tableVaP2.DatumZruseniVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodSkupinyVaPNull() As Boolean
            Return Me.IsNull(Me.tableVaP2.KodSkupinyVaPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodSkupinyVaPNull()
            Me(Me.tableVaP2.KodSkupinyVaPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
