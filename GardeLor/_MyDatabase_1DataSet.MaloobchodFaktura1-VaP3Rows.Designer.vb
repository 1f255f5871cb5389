Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MaloobchodFaktura1Row
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodFaktura1 As MaloobchodFaktura1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodFaktura1 = CType(Me.Table,MaloobchodFaktura1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalBezDPHc1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura1.ProdejMalBezDPHc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalBezDPHc1Null()
            Me(Me.tableMaloobchodFaktura1.ProdejMalBezDPHc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalDPHc1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura1.ProdejMalDPHc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalDPHc1Null()
            Me(Me.tableMaloobchodFaktura1.ProdejMalDPHc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalSDPHc1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodFaktura1.ProdejMalSDPHc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalSDPHc1Null()
            Me(Me.tableMaloobchodFaktura1.ProdejMalSDPHc1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ZastavarnaSmlTypRow
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaSmlTyp As ZastavarnaSmlTypDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaSmlTyp = CType(Me.Table,ZastavarnaSmlTypDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_SmlTyp() As Integer
            Get
                Return CType(Me(Me.tableZastavarnaSmlTyp._ID_SmlTypColumn),Integer)
            End Get
            Set
                Me(Me.tableZastavarnaSmlTyp._ID_SmlTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaSmlTyp.SmlTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlTyp' in table 'ZastavarnaSmlTyp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaSmlTyp.SmlTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSmlTypNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaSmlTyp.SmlTypColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSmlTypNull()
            Me(Me.tableZastavarnaSmlTyp.SmlTypColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MaloobchodSkladRow
        Inherits Global.System.Data.DataRow
        
        Private tableMaloobchodSklad As MaloobchodSkladDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodSklad = CType(Me.Table,MaloobchodSkladDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSklad.PredmetMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'MaloobchodSklad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSklad.PredmetMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KusuMal1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSklad.KusuMal1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal1' in table 'MaloobchodSklad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSklad.KusuMal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSklad.NakupMalBezDPH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPH1' in table 'MaloobchodSklad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSklad.NakupMalBezDPH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalBezDPHc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSklad.NakupMalBezDPHc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc1' in table 'MaloobchodSklad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSklad.NakupMalBezDPHc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalDPHc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSklad.NakupMalDPHc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc1' in table 'MaloobchodSklad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSklad.NakupMalDPHc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NakupMalSDPHc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSklad.NakupMalSDPHc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc1' in table 'MaloobchodSklad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSklad.NakupMalSDPHc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejMalSPDH1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaloobchodSklad.ProdejMalSPDH1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH1' in table 'MaloobchodSklad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaloobchodSklad.ProdejMalSPDH1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSklad.PredmetMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchodSklad.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKusuMal1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSklad.KusuMal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKusuMal1Null()
            Me(Me.tableMaloobchodSklad.KusuMal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalBezDPH1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSklad.NakupMalBezDPH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalBezDPH1Null()
            Me(Me.tableMaloobchodSklad.NakupMalBezDPH1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalBezDPHc1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSklad.NakupMalBezDPHc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalBezDPHc1Null()
            Me(Me.tableMaloobchodSklad.NakupMalBezDPHc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalDPHc1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSklad.NakupMalDPHc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalDPHc1Null()
            Me(Me.tableMaloobchodSklad.NakupMalDPHc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNakupMalSDPHc1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSklad.NakupMalSDPHc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNakupMalSDPHc1Null()
            Me(Me.tableMaloobchodSklad.NakupMalSDPHc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdejMalSPDH1Null() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSklad.ProdejMalSPDH1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdejMalSPDH1Null()
            Me(Me.tableMaloobchodSklad.ProdejMalSPDH1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ZastvarnaVysledky11Row
        Inherits Global.System.Data.DataRow
        
        Private tableZastvarnaVysledky11 As ZastvarnaVysledky11DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastvarnaVysledky11 = CType(Me.Table,ZastvarnaVysledky11DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavenoZaZastavarna1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastvarnaVysledky11.ZastavenoZaZastavarna1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZastavenoZaZastavarna1' in table 'ZastvarnaVysledky11' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastvarnaVysledky11.ZastavenoZaZastavarna1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VracenoZastavarna3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastvarnaVysledky11.VracenoZastavarna3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VracenoZastavarna3' in table 'ZastvarnaVysledky11' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastvarnaVysledky11.VracenoZastavarna3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZastavenoZaZastavarna1Null() As Boolean
            Return Me.IsNull(Me.tableZastvarnaVysledky11.ZastavenoZaZastavarna1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZastavenoZaZastavarna1Null()
            Me(Me.tableZastvarnaVysledky11.ZastavenoZaZastavarna1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVracenoZastavarna3Null() As Boolean
            Return Me.IsNull(Me.tableZastvarnaVysledky11.VracenoZastavarna3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVracenoZastavarna3Null()
            Me(Me.tableZastvarnaVysledky11.VracenoZastavarna3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VaP3Row
        Inherits Global.System.Data.DataRow
        
        Private tableVaP3 As VaP3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVaP3 = CType(Me.Table,VaP3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_VaP() As Integer
            Get
                Return CType(Me(Me.tableVaP3._ID_VaPColumn),Integer)
            End Get
            Set
                Me(Me.tableVaP3._ID_VaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.SmlouvaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.SmlouvaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.DokladVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.DokladVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVykupuVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.DatumVykupuVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVykupuVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.DatumVykupuVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumProdejeVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.DatumProdejeVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.DatumProdejeVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaPrevodVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.SmlouvaPrevodVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaPrevodVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.SmlouvaPrevodVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniVaP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.DatumZruseniVaPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.DatumZruseniVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.KodSkupinyVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.KodSkupinyVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareVaP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.KodAdresareVaPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.KodAdresareVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.PredmetVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.PredmetVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaVaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.PoznamkaVaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaVaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.PoznamkaVaPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2VaP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVaP3.Poznamka2VaPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2VaP' in table 'VaP3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVaP3.Poznamka2VaPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
