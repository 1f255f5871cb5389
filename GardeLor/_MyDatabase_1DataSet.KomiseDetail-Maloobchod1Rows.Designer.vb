Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KomiseDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSkupinyNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.SkupinyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSkupinyNull()
            Me(Me.tableKomiseDetail.SkupinyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRCAdresarNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.RCAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRCAdresarNull()
            Me(Me.tableKomiseDetail.RCAdresarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchod As MaloobchodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchod = CType(Me.Table,MaloobchodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'Maloobchod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod.StavMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavMal' in table 'Maloobchod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod.StavMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KusuMal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod.KusuMal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal1' in table 'Maloobchod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod.KusuMal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSPDH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod.ProdejMalSPDHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH' in table 'Maloobchod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod.ProdejMalSPDHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nazev() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod.NazevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nazev' in table 'Maloobchod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod.NazevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchod.PredmetMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchod.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchod.StavMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavMalNull()
            Me(Me.tableMaloobchod.StavMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKusuMal1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchod.KusuMal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKusuMal1Null()
            Me(Me.tableMaloobchod.KusuMal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalSPDHNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchod.ProdejMalSPDHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalSPDHNull()
            Me(Me.tableMaloobchod.ProdejMalSPDHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNazevNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchod.NazevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNazevNull()
            Me(Me.tableMaloobchod.NazevColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Maloobchod1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchod1 As Maloobchod1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchod1 = CType(Me.Table,Maloobchod1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Mal() As Integer
            Get
                Return CType(Me(Me.tableMaloobchod1._ID_MalColumn),Integer)
            End Get
            Set
                Me(Me.tableMaloobchod1._ID_MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumNakupuMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.DatumNakupuMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumNakupuMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.DatumNakupuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.DatumProdejeMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.DatumProdejeMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniMal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.DatumZruseniMalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.DatumZruseniMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.PoznamkaMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.PoznamkaMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Mal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.Poznamka2MalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Mal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.Poznamka2MalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.StavMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.StavMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyMal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.KodSkupinyMalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.KodSkupinyMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodDodavateleMal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.KodDodavateleMalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodDodavateleMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.KodDodavateleMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaCisloMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.FaCisloMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaCisloMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.FaCisloMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.UctovalMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.UctovalMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.DokladMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.DokladMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.NakupMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPH' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.NakupMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.NakupMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPH' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.NakupMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.NakupMalSDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPH' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.NakupMalSDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.NakupMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.NakupMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.NakupMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.NakupMalDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.NakupMalSDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.NakupMalSDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KusuMal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.KusuMalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.KusuMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.ProdejMalBezDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPH' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.ProdejMalBezDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.ProdejMalDPHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPH' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.ProdejMalDPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSPDH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.ProdejMalSPDHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.ProdejMalSPDHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.ProdejMalBezDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPHc' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.ProdejMalBezDPHcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPHc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchod1.ProdejMalDPHcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPHc' in table 'Maloobchod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchod1.ProdejMalDPHcColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
