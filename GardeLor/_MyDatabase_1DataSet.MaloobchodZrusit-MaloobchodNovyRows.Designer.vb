Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodZrusitRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodZrusit As MaloobchodZrusitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodZrusit = CType(Me.Table,MaloobchodZrusitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavMalNull()
            Me(Me.tableMaloobchodZrusit.StavMalColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MaloobchodNovyRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodNovy As MaloobchodNovyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodNovy = CType(Me.Table,MaloobchodNovyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Mal() As Integer
            Get
                Return CType(Me(Me.tableMaloobchodNovy._ID_MalColumn),Integer)
            End Get
            Set
                Me(Me.tableMaloobchodNovy._ID_MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumNakupuMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.DatumNakupuMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumNakupuMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.DatumNakupuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.DatumProdejeMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.DatumProdejeMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.DatumZruseniMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.DatumZruseniMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.PoznamkaMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.PoznamkaMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Mal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.Poznamka2MalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Mal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.Poznamka2MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.StavMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.StavMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyMal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.KodSkupinyMalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.KodSkupinyMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDodavateleMal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.KodDodavateleMalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodDodavateleMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.KodDodavateleMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaCisloMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.FaCisloMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaCisloMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.FaCisloMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.UctovalMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.UctovalMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.DokladMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.DokladMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.NakupMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPH' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.NakupMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.NakupMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPH' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.NakupMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.NakupMalSDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPH' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.NakupMalSDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.NakupMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.NakupMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.NakupMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.NakupMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.NakupMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.NakupMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KusuMal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.KusuMalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.KusuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.ProdejMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPH' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.ProdejMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.ProdejMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPH' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.ProdejMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSPDH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.ProdejMalSPDHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.ProdejMalSPDHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.ProdejMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPHc' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.ProdejMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.ProdejMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPHc' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.ProdejMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.ProdejMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSDPHc' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.ProdejMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladMalNakup() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNovy.DokladMalNakupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladMalNakup' in table 'MaloobchodNovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNovy.DokladMalNakupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNakupuMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.DatumNakupuMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumNakupuMalNull()
            Me(Me.tableMaloobchodNovy.DatumNakupuMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumProdejeMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.DatumProdejeMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumProdejeMalNull()
            Me(Me.tableMaloobchodNovy.DatumProdejeMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.DatumZruseniMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniMalNull()
            Me(Me.tableMaloobchodNovy.DatumZruseniMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.PredmetMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchodNovy.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.PoznamkaMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaMalNull()
            Me(Me.tableMaloobchodNovy.PoznamkaMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2MalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.Poznamka2MalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2MalNull()
            Me(Me.tableMaloobchodNovy.Poznamka2MalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.StavMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavMalNull()
            Me(Me.tableMaloobchodNovy.StavMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodSkupinyMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.KodSkupinyMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodSkupinyMalNull()
            Me(Me.tableMaloobchodNovy.KodSkupinyMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodDodavateleMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.KodDodavateleMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodDodavateleMalNull()
            Me(Me.tableMaloobchodNovy.KodDodavateleMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaCisloMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNovy.FaCisloMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaCisloMalNull()
            Me(Me.tableMaloobchodNovy.FaCisloMalColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
