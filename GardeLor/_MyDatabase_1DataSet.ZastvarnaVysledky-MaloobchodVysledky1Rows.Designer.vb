Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastvarnaVysledkyRow
        Inherits Global.System.Data.DataRow
        
        Private tableZastvarnaVysledky As ZastvarnaVysledkyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastvarnaVysledky = CType(Me.Table,ZastvarnaVysledkyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVracenoZastavarna3Null()
            Me(Me.tableZastvarnaVysledky.VracenoZastavarna3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ZastvarnaVysledky1Row
        Inherits Global.System.Data.DataRow
        
        Private tableZastvarnaVysledky1 As ZastvarnaVysledky1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastvarnaVysledky1 = CType(Me.Table,ZastvarnaVysledky1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavenoZaZastavarna1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastvarnaVysledky1.ZastavenoZaZastavarna1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZastavenoZaZastavarna1' in table 'ZastvarnaVysledky1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastvarnaVysledky1.ZastavenoZaZastavarna1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VracenoZastavarna3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastvarnaVysledky1.VracenoZastavarna3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VracenoZastavarna3' in table 'ZastvarnaVysledky1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastvarnaVysledky1.VracenoZastavarna3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZastavenoZaZastavarna1Null() As Boolean
            Return Me.IsNull(Me.tableZastvarnaVysledky1.ZastavenoZaZastavarna1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZastavenoZaZastavarna1Null()
            Me(Me.tableZastvarnaVysledky1.ZastavenoZaZastavarna1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVracenoZastavarna3Null() As Boolean
            Return Me.IsNull(Me.tableZastvarnaVysledky1.VracenoZastavarna3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVracenoZastavarna3Null()
            Me(Me.tableZastvarnaVysledky1.VracenoZastavarna3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VaPVysledkyRow
        Inherits Global.System.Data.DataRow
        
        Private tableVaPVysledky As VaPVysledkyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaPVysledky = CType(Me.Table,VaPVysledkyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPVysledky.NakupVaP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP1' in table 'VaPVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPVysledky.NakupVaP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPVysledky.ProdejVaP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP2' in table 'VaPVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPVysledky.ProdejVaP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupVaP1Null() As Boolean
            Return Me.IsNull(Me.tableVaPVysledky.NakupVaP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupVaP1Null()
            Me(Me.tableVaPVysledky.NakupVaP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejVaP2Null() As Boolean
            Return Me.IsNull(Me.tableVaPVysledky.ProdejVaP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejVaP2Null()
            Me(Me.tableVaPVysledky.ProdejVaP2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class VaPVysledky1Row
        Inherits Global.System.Data.DataRow
        
        Private tableVaPVysledky1 As VaPVysledky1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaPVysledky1 = CType(Me.Table,VaPVysledky1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupVaP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPVysledky1.NakupVaP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupVaP1' in table 'VaPVysledky1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPVysledky1.NakupVaP1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejVaP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVaPVysledky1.ProdejVaP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejVaP2' in table 'VaPVysledky1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaPVysledky1.ProdejVaP2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupVaP1Null() As Boolean
            Return Me.IsNull(Me.tableVaPVysledky1.NakupVaP1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupVaP1Null()
            Me(Me.tableVaPVysledky1.NakupVaP1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejVaP2Null() As Boolean
            Return Me.IsNull(Me.tableVaPVysledky1.ProdejVaP2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejVaP2Null()
            Me(Me.tableVaPVysledky1.ProdejVaP2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KomiseVysledkyRow
        Inherits Global.System.Data.DataRow
        
        Private tableKomiseVysledky As KomiseVysledkyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomiseVysledky = CType(Me.Table,KomiseVysledkyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupKomise1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseVysledky.NakupKomise1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupKomise1' in table 'KomiseVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseVysledky.NakupKomise1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseVysledky.ProdejKomise2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise2' in table 'KomiseVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseVysledky.ProdejKomise2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupKomise1Null() As Boolean
            Return Me.IsNull(Me.tableKomiseVysledky.NakupKomise1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupKomise1Null()
            Me(Me.tableKomiseVysledky.NakupKomise1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejKomise2Null() As Boolean
            Return Me.IsNull(Me.tableKomiseVysledky.ProdejKomise2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejKomise2Null()
            Me(Me.tableKomiseVysledky.ProdejKomise2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KomiseVysledky1Row
        Inherits Global.System.Data.DataRow
        
        Private tableKomiseVysledky1 As KomiseVysledky1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKomiseVysledky1 = CType(Me.Table,KomiseVysledky1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupKomise1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseVysledky1.NakupKomise1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupKomise1' in table 'KomiseVysledky1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseVysledky1.NakupKomise1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejKomise2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableKomiseVysledky1.ProdejKomise2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejKomise2' in table 'KomiseVysledky1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKomiseVysledky1.ProdejKomise2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupKomise1Null() As Boolean
            Return Me.IsNull(Me.tableKomiseVysledky1.NakupKomise1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupKomise1Null()
            Me(Me.tableKomiseVysledky1.NakupKomise1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejKomise2Null() As Boolean
            Return Me.IsNull(Me.tableKomiseVysledky1.ProdejKomise2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejKomise2Null()
            Me(Me.tableKomiseVysledky1.ProdejKomise2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodVysledkyRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodVysledky As MaloobchodVysledkyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodVysledky = CType(Me.Table,MaloobchodVysledkyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodVysledky.NakupMalBezDPHc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc1' in table 'MaloobchodVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodVysledky.NakupMalBezDPHc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPHc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodVysledky.NakupMalSDPHc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc2' in table 'MaloobchodVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodVysledky.NakupMalSDPHc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalBezDPHc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodVysledky.ProdejMalBezDPHc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPHc3' in table 'MaloobchodVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodVysledky.ProdejMalBezDPHc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSDPHc4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodVysledky.ProdejMalSDPHc4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSDPHc4' in table 'MaloobchodVysledky' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodVysledky.ProdejMalSDPHc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalDPHc5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodVysledky.ProdejMalDPHc5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPHc5' in table 'MaloobchodVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodVysledky.ProdejMalDPHc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPHc6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodVysledky.NakupMalDPHc6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc6' in table 'MaloobchodVysledky' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodVysledky.NakupMalDPHc6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalBezDPHc1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodVysledky.NakupMalBezDPHc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalBezDPHc1Null()
            Me(Me.tableMaloobchodVysledky.NakupMalBezDPHc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalSDPHc2Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodVysledky.NakupMalSDPHc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalSDPHc2Null()
            Me(Me.tableMaloobchodVysledky.NakupMalSDPHc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalBezDPHc3Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodVysledky.ProdejMalBezDPHc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalBezDPHc3Null()
            Me(Me.tableMaloobchodVysledky.ProdejMalBezDPHc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalSDPHc4Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodVysledky.ProdejMalSDPHc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalSDPHc4Null()
            Me(Me.tableMaloobchodVysledky.ProdejMalSDPHc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalDPHc5Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodVysledky.ProdejMalDPHc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalDPHc5Null()
            Me(Me.tableMaloobchodVysledky.ProdejMalDPHc5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalDPHc6Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodVysledky.NakupMalDPHc6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalDPHc6Null()
            Me(Me.tableMaloobchodVysledky.NakupMalDPHc6Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MaloobchodVysledky1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodVysledky1 As MaloobchodVysledky1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodVysledky1 = CType(Me.Table,MaloobchodVysledky1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodVysledky1.NakupMalBezDPHc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc1' in table 'MaloobchodVysledky1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodVysledky1.NakupMalBezDPHc1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
