Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KomiseSoucetRow
        Inherits Global.System.Data.DataRow
        
        Private tableKomiseSoucet As KomiseSoucetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomiseSoucet = CType(Me.Table,KomiseSoucetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatKomise2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseSoucet.RabatKomise2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatKomise2' in table 'KomiseSoucet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseSoucet.RabatKomise2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseSoucet.ProdejKomise3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise3' in table 'KomiseSoucet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseSoucet.ProdejKomise3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoporucenyKomise4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseSoucet.DoporucenyKomise4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoporucenyKomise4' in table 'KomiseSoucet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseSoucet.DoporucenyKomise4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupKomise1Null() As Boolean
            Return Me.IsNull(Me.tableKomiseSoucet.NakupKomise1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupKomise1Null()
            Me(Me.tableKomiseSoucet.NakupKomise1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRabatKomise2Null() As Boolean
            Return Me.IsNull(Me.tableKomiseSoucet.RabatKomise2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRabatKomise2Null()
            Me(Me.tableKomiseSoucet.RabatKomise2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejKomise3Null() As Boolean
            Return Me.IsNull(Me.tableKomiseSoucet.ProdejKomise3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejKomise3Null()
            Me(Me.tableKomiseSoucet.ProdejKomise3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDoporucenyKomise4Null() As Boolean
            Return Me.IsNull(Me.tableKomiseSoucet.DoporucenyKomise4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDoporucenyKomise4Null()
            Me(Me.tableKomiseSoucet.DoporucenyKomise4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KomiseDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableKomiseDetail As KomiseDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomiseDetail = CType(Me.Table,KomiseDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyKomise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.KodSkupinyKomiseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.KodSkupinyKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareKomise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.KodAdresareKomiseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.KodAdresareKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.PredmetKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.PredmetKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.PoznamkaKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.PoznamkaKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Komise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.Poznamka2KomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Komise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.Poznamka2KomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.PrislusenstviKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.PrislusenstviKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.SerioveCisloKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.SerioveCisloKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.NakupKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.NakupKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RabatKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.RabatKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RabatKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.RabatKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.ProdejKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.ProdejKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DoporucenyKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.DoporucenyKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoporucenyKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.DoporucenyKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.GramuKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.GramuKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaGramKomise() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.KcZaGramKomiseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaGramKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.KcZaGramKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyzostKomise() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.RyzostKomiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RyzostKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.RyzostKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetKovuKomise() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.PocetKovuKomiseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetKovuKomise' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.PocetKovuKomiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skupiny() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.SkupinyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skupiny' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.SkupinyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCAdresar() As String
            Get
                Try 
                    Return CType(Me(Me.tableKomiseDetail.RCAdresarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCAdresar' in table 'KomiseDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseDetail.RCAdresarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodSkupinyKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.KodSkupinyKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodSkupinyKomiseNull()
            Me(Me.tableKomiseDetail.KodSkupinyKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodAdresareKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.KodAdresareKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodAdresareKomiseNull()
            Me(Me.tableKomiseDetail.KodAdresareKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.PredmetKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetKomiseNull()
            Me(Me.tableKomiseDetail.PredmetKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.PoznamkaKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaKomiseNull()
            Me(Me.tableKomiseDetail.PoznamkaKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2KomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.Poznamka2KomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2KomiseNull()
            Me(Me.tableKomiseDetail.Poznamka2KomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrislusenstviKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.PrislusenstviKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrislusenstviKomiseNull()
            Me(Me.tableKomiseDetail.PrislusenstviKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerioveCisloKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.SerioveCisloKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerioveCisloKomiseNull()
            Me(Me.tableKomiseDetail.SerioveCisloKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.NakupKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupKomiseNull()
            Me(Me.tableKomiseDetail.NakupKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRabatKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.RabatKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRabatKomiseNull()
            Me(Me.tableKomiseDetail.RabatKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.ProdejKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejKomiseNull()
            Me(Me.tableKomiseDetail.ProdejKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDoporucenyKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.DoporucenyKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDoporucenyKomiseNull()
            Me(Me.tableKomiseDetail.DoporucenyKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.GramuKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuKomiseNull()
            Me(Me.tableKomiseDetail.GramuKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKcZaGramKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.KcZaGramKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKcZaGramKomiseNull()
            Me(Me.tableKomiseDetail.KcZaGramKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRyzostKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.RyzostKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRyzostKomiseNull()
            Me(Me.tableKomiseDetail.RyzostKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetKovuKomiseNull() As Boolean
            Return Me.IsNull(Me.tableKomiseDetail.PocetKovuKomiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetKovuKomiseNull()
            Me(Me.tableKomiseDetail.PocetKovuKomiseColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
