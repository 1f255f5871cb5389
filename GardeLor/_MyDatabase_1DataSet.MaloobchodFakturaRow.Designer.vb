Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodFakturaRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodFaktura As MaloobchodFakturaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodFaktura = CType(Me.Table,MaloobchodFakturaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Mal() As Integer
            Get
                Return CType(Me(Me.tableMaloobchodFaktura._ID_MalColumn),Integer)
            End Get
            Set
                Me(Me.tableMaloobchodFaktura._ID_MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumNakupuMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.DatumNakupuMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumNakupuMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.DatumNakupuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.PoznamkaMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.PoznamkaMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Mal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.Poznamka2MalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Mal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.Poznamka2MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.StavMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.StavMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyMal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.KodSkupinyMalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.KodSkupinyMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDodavateleMal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.KodDodavateleMalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodDodavateleMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.KodDodavateleMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.DatumProdejeMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.DatumProdejeMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.DatumZruseniMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.DatumZruseniMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaCisloMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.FaCisloMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaCisloMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.FaCisloMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.UctovalMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.UctovalMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.DokladMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.DokladMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.NakupMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPH' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.NakupMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.NakupMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPH' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.NakupMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.NakupMalSDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPH' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.NakupMalSDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.NakupMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.NakupMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.NakupMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.NakupMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.NakupMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.NakupMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KusuMal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.KusuMalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.KusuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.ProdejMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPH' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.ProdejMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.ProdejMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPH' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.ProdejMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSPDH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.ProdejMalSPDHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.ProdejMalSPDHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.ProdejMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPHc' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.ProdejMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.ProdejMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPHc' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.ProdejMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.ProdejMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSDPHc' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.ProdejMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EanMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodFaktura.EanMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EanMal' in table 'MaloobchodFaktura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodFaktura.EanMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumNakupuMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.DatumNakupuMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumNakupuMalNull()
            Me(Me.tableMaloobchodFaktura.DatumNakupuMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.PredmetMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchodFaktura.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.PoznamkaMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaMalNull()
            Me(Me.tableMaloobchodFaktura.PoznamkaMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2MalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.Poznamka2MalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2MalNull()
            Me(Me.tableMaloobchodFaktura.Poznamka2MalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.StavMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavMalNull()
            Me(Me.tableMaloobchodFaktura.StavMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodSkupinyMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.KodSkupinyMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodSkupinyMalNull()
            Me(Me.tableMaloobchodFaktura.KodSkupinyMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodDodavateleMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.KodDodavateleMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodDodavateleMalNull()
            Me(Me.tableMaloobchodFaktura.KodDodavateleMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumProdejeMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.DatumProdejeMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumProdejeMalNull()
            Me(Me.tableMaloobchodFaktura.DatumProdejeMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.DatumZruseniMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniMalNull()
            Me(Me.tableMaloobchodFaktura.DatumZruseniMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaCisloMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.FaCisloMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaCisloMalNull()
            Me(Me.tableMaloobchodFaktura.FaCisloMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUctovalMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura.UctovalMalColumn)
        End Function
        
    End Class
    
End Class
