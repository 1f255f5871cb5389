Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaKovyRow
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaKovy As ZastavarnaKovyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaKovy = CType(Me.Table,ZastavarnaKovyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejZastavarna3Null()
            Me(Me.tableZastavarnaKovy.ProdejZastavarna3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VaPKovyRow
        Inherits Global.System.Data.DataRow
        
        Private tableVaPKovy As VaPKovyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaPKovy = CType(Me.Table,VaPKovyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuVaP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy.GramuVaP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuVaP1' in table 'VaPKovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy.GramuVaP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy.NakupVaP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP2' in table 'VaPKovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy.NakupVaP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy.ProdejVaP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP3' in table 'VaPKovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy.ProdejVaP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuVaP1Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy.GramuVaP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuVaP1Null()
            Me(Me.tableVaPKovy.GramuVaP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupVaP2Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy.NakupVaP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupVaP2Null()
            Me(Me.tableVaPKovy.NakupVaP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejVaP3Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy.ProdejVaP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejVaP3Null()
            Me(Me.tableVaPKovy.ProdejVaP3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KomiseKovyRow
        Inherits Global.System.Data.DataRow
        
        Private tableKomiseKovy As KomiseKovyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomiseKovy = CType(Me.Table,KomiseKovyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuKomise1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseKovy.GramuKomise1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuKomise1' in table 'KomiseKovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseKovy.GramuKomise1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupKomise2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseKovy.NakupKomise2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupKomise2' in table 'KomiseKovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseKovy.NakupKomise2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseKovy.ProdejKomise3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise3' in table 'KomiseKovy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseKovy.ProdejKomise3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuKomise1Null() As Boolean
            Return Me.IsNull(Me.tableKomiseKovy.GramuKomise1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuKomise1Null()
            Me(Me.tableKomiseKovy.GramuKomise1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupKomise2Null() As Boolean
            Return Me.IsNull(Me.tableKomiseKovy.NakupKomise2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupKomise2Null()
            Me(Me.tableKomiseKovy.NakupKomise2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejKomise3Null() As Boolean
            Return Me.IsNull(Me.tableKomiseKovy.ProdejKomise3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejKomise3Null()
            Me(Me.tableKomiseKovy.ProdejKomise3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ZastavarnaKovy1Row
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaKovy1 As ZastavarnaKovy1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaKovy1 = CType(Me.Table,ZastavarnaKovy1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuZastavarna1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaKovy1.GramuZastavarna1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuZastavarna1' in table 'ZastavarnaKovy1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaKovy1.GramuZastavarna1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavenoZaZastavarna2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaKovy1.ZastavenoZaZastavarna2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZastavenoZaZastavarna2' in table 'ZastavarnaKovy1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaKovy1.ZastavenoZaZastavarna2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejZastavarna3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaKovy1.ProdejZastavarna3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejZastavarna3' in table 'ZastavarnaKovy1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaKovy1.ProdejZastavarna3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuZastavarna1Null() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKovy1.GramuZastavarna1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuZastavarna1Null()
            Me(Me.tableZastavarnaKovy1.GramuZastavarna1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZastavenoZaZastavarna2Null() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKovy1.ZastavenoZaZastavarna2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZastavenoZaZastavarna2Null()
            Me(Me.tableZastavarnaKovy1.ZastavenoZaZastavarna2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejZastavarna3Null() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKovy1.ProdejZastavarna3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejZastavarna3Null()
            Me(Me.tableZastavarnaKovy1.ProdejZastavarna3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ZastavarnaKovy2Row
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaKovy2 As ZastavarnaKovy2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaKovy2 = CType(Me.Table,ZastavarnaKovy2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuZastavarna1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaKovy2.GramuZastavarna1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuZastavarna1' in table 'ZastavarnaKovy2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaKovy2.GramuZastavarna1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavenoZaZastavarna2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaKovy2.ZastavenoZaZastavarna2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZastavenoZaZastavarna2' in table 'ZastavarnaKovy2' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaKovy2.ZastavenoZaZastavarna2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejZastavarna3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaKovy2.ProdejZastavarna3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejZastavarna3' in table 'ZastavarnaKovy2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaKovy2.ProdejZastavarna3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuZastavarna1Null() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKovy2.GramuZastavarna1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuZastavarna1Null()
            Me(Me.tableZastavarnaKovy2.GramuZastavarna1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZastavenoZaZastavarna2Null() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKovy2.ZastavenoZaZastavarna2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZastavenoZaZastavarna2Null()
            Me(Me.tableZastavarnaKovy2.ZastavenoZaZastavarna2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejZastavarna3Null() As Boolean
            Return Me.IsNull(Me.tableZastavarnaKovy2.ProdejZastavarna3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejZastavarna3Null()
            Me(Me.tableZastavarnaKovy2.ProdejZastavarna3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VaPKovy1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVaPKovy1 As VaPKovy1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaPKovy1 = CType(Me.Table,VaPKovy1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuVaP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy1.GramuVaP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuVaP1' in table 'VaPKovy1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy1.GramuVaP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy1.NakupVaP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP2' in table 'VaPKovy1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy1.NakupVaP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy1.ProdejVaP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP3' in table 'VaPKovy1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy1.ProdejVaP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuVaP1Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy1.GramuVaP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuVaP1Null()
            Me(Me.tableVaPKovy1.GramuVaP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupVaP2Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy1.NakupVaP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupVaP2Null()
            Me(Me.tableVaPKovy1.NakupVaP2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejVaP3Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy1.ProdejVaP3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejVaP3Null()
            Me(Me.tableVaPKovy1.ProdejVaP3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VaPKovy2Row
        Inherits Global.System.Data.DataRow
        
        Private tableVaPKovy2 As VaPKovy2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaPKovy2 = CType(Me.Table,VaPKovy2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuVaP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy2.GramuVaP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuVaP1' in table 'VaPKovy2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy2.GramuVaP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy2.NakupVaP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP2' in table 'VaPKovy2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy2.NakupVaP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPKovy2.ProdejVaP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP3' in table 'VaPKovy2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPKovy2.ProdejVaP3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuVaP1Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy2.GramuVaP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuVaP1Null()
            Me(Me.tableVaPKovy2.GramuVaP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupVaP2Null() As Boolean
            Return Me.IsNull(Me.tableVaPKovy2.NakupVaP2Column)
        End Function
    End Class
    
End Class
