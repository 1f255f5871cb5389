Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MaloobchodSkladem1Row
        Inherits Global.System.Data.DataRow

        Private tableMaloobchodSkladem1 As MaloobchodSkladem1DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodSkladem1 = CType(Me.Table,MaloobchodSkladem1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetProdejMalDPHcXNull()
            Me(Me.tableMaloobchodSkladem1.ProdejMalDPHcXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsProdejMalSDPHcXNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodSkladem1.ProdejMalSDPHcXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetProdejMalSDPHcXNull()
            Me(Me.tableMaloobchodSkladem1.ProdejMalSDPHcXColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MaloobchodProdejRow
        Inherits Global.System.Data.DataRow

        Private tableMaloobchodProdej As MaloobchodProdejDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaloobchodProdej = CType(Me.Table, MaloobchodProdejDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property _ID_Mal() As Integer
            Get
                Return CType(Me(Me.tableMaloobchodProdej._ID_MalColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMaloobchodProdej._ID_MalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DatumNakupuMal() As Date
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.DatumNakupuMalColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumNakupuMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableMaloobchodProdej.DatumNakupuMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DatumProdejeMal() As Date
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.DatumProdejeMalColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumProdejeMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableMaloobchodProdej.DatumProdejeMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DatumZruseniMal() As Date
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.DatumZruseniMalColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatumZruseniMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableMaloobchodProdej.DatumZruseniMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PredmetMal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.PredmetMalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PredmetMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.PredmetMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PoznamkaMal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.PoznamkaMalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoznamkaMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.PoznamkaMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Poznamka2Mal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.Poznamka2MalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznamka2Mal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.Poznamka2MalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property StavMal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.StavMalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StavMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.StavMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FaCisloMal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.FaCisloMalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaCisloMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.FaCisloMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UctovalMal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.UctovalMalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UctovalMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.UctovalMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DokladMal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.DokladMalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DokladMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.DokladMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NakupMalBezDPH() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.NakupMalBezDPHColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPH' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.NakupMalBezDPHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NakupMalDPH() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.NakupMalDPHColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPH' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.NakupMalDPHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NakupMalSDPH() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.NakupMalSDPHColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPH' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.NakupMalSDPHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NakupMalBezDPHc() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.NakupMalBezDPHcColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalBezDPHc' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.NakupMalBezDPHcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NakupMalDPHc() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.NakupMalDPHcColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalDPHc' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.NakupMalDPHcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NakupMalSDPHc() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.NakupMalSDPHcColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NakupMalSDPHc' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.NakupMalSDPHcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property KusuMal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.KusuMalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KusuMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.KusuMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProdejMalBezDPH() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.ProdejMalBezDPHColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPH' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.ProdejMalBezDPHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProdejMalDPH() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.ProdejMalDPHColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPH' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.ProdejMalDPHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProdejMalSPDH() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.ProdejMalSPDHColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSPDH' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.ProdejMalSPDHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProdejMalBezDPHc() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.ProdejMalBezDPHcColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalBezDPHc' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.ProdejMalBezDPHcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProdejMalDPHc() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.ProdejMalDPHcColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalDPHc' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.ProdejMalDPHcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ProdejMalSDPHc() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.ProdejMalSDPHcColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdejMalSDPHc' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableMaloobchodProdej.ProdejMalSDPHcColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EanMal() As String
            Get
                Try
                    Return CType(Me(Me.tableMaloobchodProdej.EanMalColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EanMal' in table 'MaloobchodProdej' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableMaloobchodProdej.EanMalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDatumNakupuMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.DatumNakupuMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDatumNakupuMalNull()
            Me(Me.tableMaloobchodProdej.DatumNakupuMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDatumProdejeMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.DatumProdejeMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDatumProdejeMalNull()
            Me(Me.tableMaloobchodProdej.DatumProdejeMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDatumZruseniMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.DatumZruseniMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDatumZruseniMalNull()
            Me(Me.tableMaloobchodProdej.DatumZruseniMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPredmetMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.PredmetMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPredmetMalNull()
            Me(Me.tableMaloobchodProdej.PredmetMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPoznamkaMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.PoznamkaMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPoznamkaMalNull()
            Me(Me.tableMaloobchodProdej.PoznamkaMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPoznamka2MalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.Poznamka2MalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPoznamka2MalNull()
            Me(Me.tableMaloobchodProdej.Poznamka2MalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsStavMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.StavMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetStavMalNull()
            Me(Me.tableMaloobchodProdej.StavMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFaCisloMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.FaCisloMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFaCisloMalNull()
            Me(Me.tableMaloobchodProdej.FaCisloMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUctovalMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.UctovalMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUctovalMalNull()
            Me(Me.tableMaloobchodProdej.UctovalMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDokladMalNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.DokladMalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDokladMalNull()
            Me(Me.tableMaloobchodProdej.DokladMalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNakupMalBezDPHNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.NakupMalBezDPHColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetNakupMalBezDPHNull()
            Me(Me.tableMaloobchodProdej.NakupMalBezDPHColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsNakupMalDPHNull() As Boolean
            Return Me.IsNull(Me.tableMaloobchodProdej.NakupMalDPHColumn)
        End Function

    End Class

End Class
