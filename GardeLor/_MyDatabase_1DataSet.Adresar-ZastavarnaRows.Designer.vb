Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AdresarRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdresar As AdresarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdresar = CType(Me.Table,AdresarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.DatumAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumAdresarNull()
            Me(Me.tableAdresar.DatumAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJmenoAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.JmenoAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJmenoAdresarNull()
            Me(Me.tableAdresar.JmenoAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrijmeniAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.PrijmeniAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrijmeniAdresarNull()
            Me(Me.tableAdresar.PrijmeniAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRCAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.RCAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRCAdresarNull()
            Me(Me.tableAdresar.RCAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.OPAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPAdresarNull()
            Me(Me.tableAdresar.OPAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUliceAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.UliceAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUliceAdresarNull()
            Me(Me.tableAdresar.UliceAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMestoAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.MestoAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMestoAdresarNull()
            Me(Me.tableAdresar.MestoAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPSCAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.PSCAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPSCAdresarNull()
            Me(Me.tableAdresar.PSCAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.PoznamkaAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaAdresarNull()
            Me(Me.tableAdresar.PoznamkaAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVIPAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.VIPAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVIPAdresarNull()
            Me(Me.tableAdresar.VIPAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2AdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.Poznamka2AdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2AdresarNull()
            Me(Me.tableAdresar.Poznamka2AdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPVydalAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.OPVydalAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPVydalAdresarNull()
            Me(Me.tableAdresar.OPVydalAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOPPlatnostDoAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.OPPlatnostDoAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOPPlatnostDoAdresarNull()
            Me(Me.tableAdresar.OPPlatnostDoAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMistoNarozeniAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.MistoNarozeniAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMistoNarozeniAdresarNull()
            Me(Me.tableAdresar.MistoNarozeniAdresarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPocetSmluvAdresarNull() As Boolean
            Return Me.IsNull(Me.tableAdresar.PocetSmluvAdresarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPocetSmluvAdresarNull()
            Me(Me.tableAdresar.PocetSmluvAdresarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZastavarnaRow
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarna As ZastavarnaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarna = CType(Me.Table,ZastavarnaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Zastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna._ID_ZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID-Zastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna._ID_ZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.SmlouvaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.SmlouvaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RCAdresar() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.RCAdresarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCAdresar' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.RCAdresarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrijmeniAdresar() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.PrijmeniAdresarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrijmeniAdresar' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.PrijmeniAdresarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZastavyZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.DatumZastavyZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZastavyZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.DatumZastavyZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.PredmetZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.PredmetZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.StavZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.StavZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalZastavrna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.UctovalZastavrnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalZastavrna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.UctovalZastavrnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIPZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.VIPZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIPZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.VIPZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Skupiny() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.SkupinyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skupiny' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.SkupinyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVyplaceniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.DatumVyplaceniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVyplaceniZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.DatumVyplaceniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.DatumZruseniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.DatumZruseniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevedeniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.DatumPrevedeniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevedeniZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.DatumPrevedeniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.PoznamkaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.PoznamkaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdlouzeniZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.ProdlouzeniZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdlouzeniZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.ProdlouzeniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavenoZaZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.ZastavenoZaZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZastavenoZaZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.ZastavenoZaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoplatekZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.PoplatekZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoplatekZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.PoplatekZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VracenoZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.VracenoZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VracenoZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.VracenoZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.ProdejZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.ProdejZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnuZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.DnuZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DnuZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.DnuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JmenoAdresar() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.JmenoAdresarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JmenoAdresar' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.JmenoAdresarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetKovuZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.PocetKovuZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetKovuZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.PocetKovuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarna.PrislusenstviZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviZastavarna' in table 'Zastavarna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarna.PrislusenstviZastavarnaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
