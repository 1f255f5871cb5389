Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZastavarnaPrevodVaPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodSkupinyZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.KodSkupinyZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodSkupinyZastavarna' in table 'ZastavarnaPrevodVaP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.KodSkupinyZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SerioveCisloZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.SerioveCisloZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerioveCisloZastavarna' in table 'ZastavarnaPrevodVaP' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.SerioveCisloZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrislusenstviZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.PrislusenstviZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrislusenstviZastavarna' in table 'ZastavarnaPrevodVaP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.PrislusenstviZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoznamkaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.PoznamkaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.PoznamkaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Poznamka2Zastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.Poznamka2ZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Zastavarna' in table 'ZastavarnaPrevodVaP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.Poznamka2ZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KodAdresareZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.KodAdresareZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KodAdresareZastavarna' in table 'ZastavarnaPrevodVaP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.KodAdresareZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StavZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.StavZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.StavZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdlouzeniZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.ProdlouzeniZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdlouzeniZastavarna' in table 'ZastavarnaPrevodVaP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.ProdlouzeniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GramuZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.GramuZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GramuZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.GramuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KcZaGramZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.KcZaGramZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KcZaGramZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.KcZaGramZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RyzostZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.RyzostZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RyzostZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.RyzostZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZastavenoZaZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.ZastavenoZaZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZastavenoZaZastavarna' in table 'ZastavarnaPrevodVaP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.ZastavenoZaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PoplatekZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.PoplatekZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoplatekZastavarna' in table 'ZastavarnaPrevodVaP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.PoplatekZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VracenoZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.VracenoZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VracenoZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.VracenoZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProdejZastavarna() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.ProdejZastavarnaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.ProdejZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DnuZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.DnuZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DnuZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.DnuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OstatniZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.OstatniZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OstatniZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.OstatniZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VIPZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.VIPZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIPZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.VIPZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SmlouvaZastavarna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.SmlouvaZastavarnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmlouvaZastavarna' in table 'ZastavarnaPrevodVaP' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.SmlouvaZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UctovalZastavrna() As String
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.UctovalZastavrnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalZastavrna' in table 'ZastavarnaPrevodVaP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.UctovalZastavrnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PocetKovuZastavarna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZastavarnaPrevodVaP.PocetKovuZastavarnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PocetKovuZastavarna' in table 'ZastavarnaPrevodVaP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZastavarnaPrevodVaP.PocetKovuZastavarnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDokladZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.DokladZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDokladZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.DokladZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZastavyZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.DatumZastavyZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZastavyZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.DatumZastavyZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumVyplaceniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.DatumVyplaceniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumVyplaceniZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.DatumVyplaceniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumZruseniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.DatumZruseniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumZruseniZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.DatumZruseniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumPrevedeniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.DatumPrevedeniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumPrevedeniZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.DatumPrevedeniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPredmetZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.PredmetZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPredmetZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.PredmetZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodSkupinyZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.KodSkupinyZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodSkupinyZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.KodSkupinyZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerioveCisloZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.SerioveCisloZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerioveCisloZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.SerioveCisloZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrislusenstviZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.PrislusenstviZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrislusenstviZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.PrislusenstviZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamkaZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.PoznamkaZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamkaZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.PoznamkaZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPoznamka2ZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.Poznamka2ZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPoznamka2ZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.Poznamka2ZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodAdresareZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.KodAdresareZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodAdresareZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.KodAdresareZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStavZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.StavZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStavZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.StavZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProdlouzeniZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.ProdlouzeniZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProdlouzeniZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.ProdlouzeniZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGramuZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.GramuZastavarnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGramuZastavarnaNull()
            Me(Me.tableZastavarnaPrevodVaP.GramuZastavarnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKcZaGramZastavarnaNull() As Boolean
            Return Me.IsNull(Me.tableZastavarnaPrevodVaP.KcZaGramZastavarnaColumn)
        End Function
        
    End Class
    
End Class
