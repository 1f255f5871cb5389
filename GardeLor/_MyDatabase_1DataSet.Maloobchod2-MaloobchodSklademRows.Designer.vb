Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Maloobchod2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalSDPHcNull()
            Me(Me.tableMaloobchod2.ProdejMalSDPHcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladMalNakupNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchod2.DokladMalNakupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladMalNakupNull()
            Me(Me.tableMaloobchod2.DokladMalNakupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEanMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchod2.EanMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEanMalNull()
            Me(Me.tableMaloobchod2.EanMalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MaloobchodSklademRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodSkladem As MaloobchodSklademDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodSkladem = CType(Me.Table,MaloobchodSklademDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Mal() As Integer
            Get
                Return CType(Me(Me.tableMaloobchodSkladem._ID_MalColumn),Integer)
            End Get
            Set
                Me(Me.tableMaloobchodSkladem._ID_MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumNakupuMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.DatumNakupuMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumNakupuMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.DatumNakupuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.DatumProdejeMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeMal' in table 'MaloobchodSkladem' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.DatumProdejeMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.DatumZruseniMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniMal' in table 'MaloobchodSkladem' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.DatumZruseniMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.PoznamkaMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.PoznamkaMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Mal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.Poznamka2MalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Mal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.Poznamka2MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.StavMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.StavMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaCisloMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.FaCisloMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaCisloMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.FaCisloMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.UctovalMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.UctovalMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.DokladMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.DokladMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.NakupMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPH' in table 'MaloobchodSkladem' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.NakupMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.NakupMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPH' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.NakupMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.NakupMalSDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPH' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.NakupMalSDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.NakupMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc' in table 'MaloobchodSkladem' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.NakupMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.NakupMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.NakupMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.NakupMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.NakupMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KusuMal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.KusuMalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.KusuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.ProdejMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPH' in table 'MaloobchodSkladem' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.ProdejMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.ProdejMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPH' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.ProdejMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSPDH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.ProdejMalSPDHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.ProdejMalSPDHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.ProdejMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPHc' in table 'MaloobchodSkladem' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.ProdejMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.ProdejMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPHc' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.ProdejMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.ProdejMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSDPHc' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.ProdejMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EanMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSkladem.EanMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EanMal' in table 'MaloobchodSkladem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSkladem.EanMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNakupuMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.DatumNakupuMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumNakupuMalNull()
            Me(Me.tableMaloobchodSkladem.DatumNakupuMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumProdejeMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.DatumProdejeMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumProdejeMalNull()
            Me(Me.tableMaloobchodSkladem.DatumProdejeMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.DatumZruseniMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniMalNull()
            Me(Me.tableMaloobchodSkladem.DatumZruseniMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.PredmetMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchodSkladem.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.PoznamkaMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaMalNull()
            Me(Me.tableMaloobchodSkladem.PoznamkaMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2MalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.Poznamka2MalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2MalNull()
            Me(Me.tableMaloobchodSkladem.Poznamka2MalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.StavMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavMalNull()
            Me(Me.tableMaloobchodSkladem.StavMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaCisloMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.FaCisloMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaCisloMalNull()
            Me(Me.tableMaloobchodSkladem.FaCisloMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUctovalMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.UctovalMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUctovalMalNull()
            Me(Me.tableMaloobchodSkladem.UctovalMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.DokladMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladMalNull()
            Me(Me.tableMaloobchodSkladem.DokladMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalBezDPHNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem.NakupMalBezDPHColumn)
        End Function
        
    End Class
    
End Class
