Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SluzbySoupis3Row
        Inherits Global.System.Data.DataRow
        
        Private tableSluzbySoupis3 As SluzbySoupis3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSluzbySoupis3 = CType(Me.Table,SluzbySoupis3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Produkt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSluzbySoupis3.ProduktColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Produkt' in table 'SluzbySoupis3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSluzbySoupis3.ProduktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nazev() As String
            Get
                Try 
                    Return CType(Me(Me.tableSluzbySoupis3.NazevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nazev' in table 'SluzbySoupis3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSluzbySoupis3.NazevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_SluzbyS() As Integer
            Get
                Return CType(Me(Me.tableSluzbySoupis3._ID_SluzbySColumn),Integer)
            End Get
            Set
                Me(Me.tableSluzbySoupis3._ID_SluzbySColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCena_za_ksNull() As Boolean
            Return Me.IsNull(Me.tableSluzbySoupis3.Cena_za_ksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCena_za_ksNull()
            Me(Me.tableSluzbySoupis3.Cena_za_ksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProduktNull() As Boolean
            Return Me.IsNull(Me.tableSluzbySoupis3.ProduktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProduktNull()
            Me(Me.tableSluzbySoupis3.ProduktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNazevNull() As Boolean
            Return Me.IsNull(Me.tableSluzbySoupis3.NazevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNazevNull()
            Me(Me.tableSluzbySoupis3.NazevColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Pokladna1Row
        Inherits Global.System.Data.DataRow
        
        Private tablePokladna1 As Pokladna1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePokladna1 = CType(Me.Table,Pokladna1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Pokladny() As Integer
            Get
                Return CType(Me(Me.tablePokladna1._ID_PokladnyColumn),Integer)
            End Get
            Set
                Me(Me.tablePokladna1._ID_PokladnyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypPlatbyPokladna() As String
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.TypPlatbyPokladnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypPlatbyPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.TypPlatbyPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloDokladuPokladna() As String
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.CisloDokladuPokladnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloDokladuPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.CisloDokladuPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CisloSmluvPokladna() As String
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.CisloSmluvPokladnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CisloSmluvPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.CisloSmluvPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZaplaceniPokladna() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.DatumZaplaceniPokladnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZaplaceniPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.DatumZaplaceniPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CastkaPokladna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.CastkaPokladnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CastkaPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.CastkaPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NaPokladnePokladna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.NaPokladnePokladnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaPokladnePokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.NaPokladnePokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaPokladna() As String
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.PoznamkaPokladnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.PoznamkaPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalPokladna() As String
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.UctovalPokladnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.UctovalPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavPokladna() As String
            Get
                Try 
                    Return CType(Me(Me.tablePokladna1.StavPokladnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavPokladna' in table 'Pokladna1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePokladna1.StavPokladnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypPlatbyPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.TypPlatbyPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypPlatbyPokladnaNull()
            Me(Me.tablePokladna1.TypPlatbyPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloDokladuPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.CisloDokladuPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloDokladuPokladnaNull()
            Me(Me.tablePokladna1.CisloDokladuPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCisloSmluvPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.CisloSmluvPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCisloSmluvPokladnaNull()
            Me(Me.tablePokladna1.CisloSmluvPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZaplaceniPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.DatumZaplaceniPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZaplaceniPokladnaNull()
            Me(Me.tablePokladna1.DatumZaplaceniPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCastkaPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.CastkaPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCastkaPokladnaNull()
            Me(Me.tablePokladna1.CastkaPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaPokladnePokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.NaPokladnePokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaPokladnePokladnaNull()
            Me(Me.tablePokladna1.NaPokladnePokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.PoznamkaPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaPokladnaNull()
            Me(Me.tablePokladna1.PoznamkaPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUctovalPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.UctovalPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUctovalPokladnaNull()
            Me(Me.tablePokladna1.UctovalPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavPokladnaNull() As Boolean
            Return Me.IsNull(Me.tablePokladna1.StavPokladnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavPokladnaNull()
            Me(Me.tablePokladna1.StavPokladnaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ZastavarnaImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableZastavarnaImport As ZastavarnaImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableZastavarnaImport = CType(Me.Table,ZastavarnaImportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Zastavarna() As Integer
            Get
                Return CType(Me(Me.tableZastavarnaImport._ID_ZastavarnaColumn),Integer)
            End Get
            Set
                Me(Me.tableZastavarnaImport._ID_ZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokladZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.DokladZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladZastavarna' in table 'ZastavarnaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.DokladZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZastavyZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.DatumZastavyZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZastavyZastavarna' in table 'ZastavarnaImport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.DatumZastavyZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumVyplaceniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.DatumVyplaceniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumVyplaceniZastavarna' in table 'ZastavarnaImport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.DatumVyplaceniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumZruseniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.DatumZruseniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniZastavarna' in table 'ZastavarnaImport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.DatumZruseniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumPrevedeniZastavarna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.DatumPrevedeniZastavarnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumPrevedeniZastavarna' in table 'ZastavarnaImport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.DatumPrevedeniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PredmetZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.PredmetZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetZastavarna' in table 'ZastavarnaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.PredmetZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.KodSkupinyZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyZastavarna' in table 'ZastavarnaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.KodSkupinyZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.SerioveCisloZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloZastavarna' in table 'ZastavarnaImport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.SerioveCisloZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.PrislusenstviZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviZastavarna' in table 'ZastavarnaImport' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.PrislusenstviZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.PoznamkaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaZastavarna' in table 'ZastavarnaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.PoznamkaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Zastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.Poznamka2ZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Zastavarna' in table 'ZastavarnaImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.Poznamka2ZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaImport.KodAdresareZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareZastavarna' in table 'ZastavarnaImport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaImport.KodAdresareZastavarnaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
