Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodNahledRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.PoznamkaMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.PoznamkaMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Mal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.Poznamka2MalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Mal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.Poznamka2MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.StavMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.StavMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaCisloMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.FaCisloMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaCisloMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.FaCisloMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.UctovalMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.UctovalMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.DokladMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.DokladMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NakupMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPH' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NakupMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NakupMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPH' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NakupMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NakupMalSDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPH' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NakupMalSDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NakupMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NakupMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NakupMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NakupMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NakupMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NakupMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KusuMal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.KusuMalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.KusuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.ProdejMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPH' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.ProdejMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.ProdejMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPH' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.ProdejMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSPDH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.ProdejMalSPDHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.ProdejMalSPDHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.ProdejMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPHc' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.ProdejMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.ProdejMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPHc' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.ProdejMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.ProdejMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSDPHc' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.ProdejMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nazev() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NazevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nazev' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NazevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NazevDod() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.NazevDodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NazevDod' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.NazevDodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDodavateleMal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.KodDodavateleMalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodDodavateleMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.KodDodavateleMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EanMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodNahled.EanMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EanMal' in table 'MaloobchodNahled' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodNahled.EanMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_ID_MalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled._ID_MalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_ID_MalNull()
            Me(Me.tableMaloobchodNahled._ID_MalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNakupuMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.DatumNakupuMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumNakupuMalNull()
            Me(Me.tableMaloobchodNahled.DatumNakupuMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumProdejeMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.DatumProdejeMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumProdejeMalNull()
            Me(Me.tableMaloobchodNahled.DatumProdejeMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.DatumZruseniMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniMalNull()
            Me(Me.tableMaloobchodNahled.DatumZruseniMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.PredmetMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchodNahled.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.PoznamkaMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaMalNull()
            Me(Me.tableMaloobchodNahled.PoznamkaMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2MalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.Poznamka2MalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2MalNull()
            Me(Me.tableMaloobchodNahled.Poznamka2MalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.StavMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavMalNull()
            Me(Me.tableMaloobchodNahled.StavMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaCisloMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.FaCisloMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaCisloMalNull()
            Me(Me.tableMaloobchodNahled.FaCisloMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUctovalMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.UctovalMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUctovalMalNull()
            Me(Me.tableMaloobchodNahled.UctovalMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.DokladMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladMalNull()
            Me(Me.tableMaloobchodNahled.DokladMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalBezDPHNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.NakupMalBezDPHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalBezDPHNull()
            Me(Me.tableMaloobchodNahled.NakupMalBezDPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalDPHNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.NakupMalDPHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalDPHNull()
            Me(Me.tableMaloobchodNahled.NakupMalDPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalSDPHNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.NakupMalSDPHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalSDPHNull()
            Me(Me.tableMaloobchodNahled.NakupMalSDPHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalBezDPHcNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodNahled.NakupMalBezDPHcColumn)
        End Function
        
    End Class
    
End Class
