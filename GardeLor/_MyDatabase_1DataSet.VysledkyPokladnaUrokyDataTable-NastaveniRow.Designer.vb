Option Strict Off
Option Explicit On

Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VysledkyPokladnaUrokyDataTable
        Inherits Global.System.Data.TypedTableBase(Of VysledkyPokladnaUrokyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VysledkyPokladnaUrokyRowDeleted(Me, New VysledkyPokladnaUrokyRowChangeEvent(CType(e.Row,VysledkyPokladnaUrokyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VysledkyPokladnaUrokyRowDeleting(Me, New VysledkyPokladnaUrokyRowChangeEvent(CType(e.Row,VysledkyPokladnaUrokyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVysledkyPokladnaUrokyRow(ByVal row As VysledkyPokladnaUrokyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _MyDatabase_1DataSet = New _MyDatabase_1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VysledkyPokladnaUrokyDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OpravneniRow
        Inherits Global.System.Data.DataRow
        
        Private tableOpravneni As OpravneniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOpravneni = CType(Me.Table,OpravneniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Opravneni() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpravneni.OpravneniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opravneni' in table 'Opravneni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpravneni.OpravneniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jmeno() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpravneni.JmenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jmeno' in table 'Opravneni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpravneni.JmenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Heslo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpravneni.HesloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Heslo' in table 'Opravneni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpravneni.HesloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aktivace() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOpravneni.AktivaceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aktivace' in table 'Opravneni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpravneni.AktivaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOpravneni.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOpravneni.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpravneniNull() As Boolean
            Return Me.IsNull(Me.tableOpravneni.OpravneniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpravneniNull()
            Me(Me.tableOpravneni.OpravneniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJmenoNull() As Boolean
            Return Me.IsNull(Me.tableOpravneni.JmenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJmenoNull()
            Me(Me.tableOpravneni.JmenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHesloNull() As Boolean
            Return Me.IsNull(Me.tableOpravneni.HesloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHesloNull()
            Me(Me.tableOpravneni.HesloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAktivaceNull() As Boolean
            Return Me.IsNull(Me.tableOpravneni.AktivaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAktivaceNull()
            Me(Me.tableOpravneni.AktivaceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NastaveniRow
        Inherits Global.System.Data.DataRow
        
        Private tableNastaveni As NastaveniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNastaveni = CType(Me.Table,NastaveniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _ID_Nastaveni() As Integer
            Get
                Return CType(Me(Me.tableNastaveni._ID_NastaveniColumn),Integer)
            End Get
            Set
                Me(Me.tableNastaveni._ID_NastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZSmlouvaNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZSmlouvaNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZSmlouvaNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZSmlouvaNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZDokladNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZDokladNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDokladNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZDokladNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZPoplatekNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZPoplatekNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZPoplatekNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZPoplatekNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZPoplatekPrNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZPoplatekPrNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZPoplatekPrNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZPoplatekPrNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZPoplatekDenNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZPoplatekDenNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZPoplatekDenNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZPoplatekDenNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZZlatoNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZZlatoNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZZlatoNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZZlatoNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZZlatoZlokyNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZZlatoZlokyNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZZlatoZlokyNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZZlatoZlokyNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZStribroNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZStribroNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZStribroNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZStribroNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZStribroZlomkyNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZStribroZlomkyNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZStribroZlomkyNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZStribroZlomkyNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZPropadnutiNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZPropadnutiNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZPropadnutiNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZPropadnutiNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZPrevodDoVaPNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZPrevodDoVaPNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZPrevodDoVaPNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZPrevodDoVaPNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZUrokZUrokuNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZUrokZUrokuNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZUrokZUrokuNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZUrokZUrokuNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZVIPNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZVIPNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZVIPNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZVIPNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZOstatniNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZOstatniNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOstatniNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZOstatniNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZOstatni2Nastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZOstatni2NastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOstatni2Nastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZOstatni2NastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZZlatoMaxNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ZZlatoMaxNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZZlatoMaxNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ZZlatoMaxNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VSmlouvaNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.VSmlouvaNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VSmlouvaNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.VSmlouvaNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VDokladNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.VDokladNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VDokladNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.VDokladNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VZlatoVykupNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.VZlatoVykupNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VZlatoVykupNastaveni' in table 'Nastaveni' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.VZlatoVykupNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VStribroVykupNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.VStribroVykupNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VStribroVykupNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.VStribroVykupNastaveniColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
