Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OpravneniDataTable
        Inherits Global.System.Data.TypedTableBase(Of OpravneniRow)
        
        Private columnOpravneni As Global.System.Data.DataColumn
        
        Private columnJmeno As Global.System.Data.DataColumn
        
        Private columnHeslo As Global.System.Data.DataColumn
        
        Private columnAktivace As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AktivaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAktivace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OpravneniRow
            Get
                Return CType(Me.Rows(index),OpravneniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OpravneniRowChanging As OpravneniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OpravneniRowChanged As OpravneniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OpravneniRowDeleting As OpravneniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OpravneniRowDeleted As OpravneniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOpravneniRow(ByVal row As OpravneniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOpravneniRow(ByVal Opravneni As String, ByVal Jmeno As String, ByVal Heslo As String, ByVal Aktivace As Date) As OpravneniRow
            Dim rowOpravneniRow As OpravneniRow = CType(Me.NewRow,OpravneniRow)
            Dim columnValuesArray() As Object = New Object() {Opravneni, Jmeno, Heslo, Aktivace, Nothing}
            rowOpravneniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOpravneniRow)
            Return rowOpravneniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As OpravneniRow
            Return CType(Me.Rows.Find(New Object() {ID}),OpravneniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OpravneniDataTable = CType(MyBase.Clone,OpravneniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OpravneniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOpravneni = MyBase.Columns("Opravneni")
            Me.columnJmeno = MyBase.Columns("Jmeno")
            Me.columnHeslo = MyBase.Columns("Heslo")
            Me.columnAktivace = MyBase.Columns("Aktivace")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOpravneni = New Global.System.Data.DataColumn("Opravneni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpravneni)
            Me.columnJmeno = New Global.System.Data.DataColumn("Jmeno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJmeno)
            Me.columnHeslo = New Global.System.Data.DataColumn("Heslo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeslo)
            Me.columnAktivace = New Global.System.Data.DataColumn("Aktivace", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktivace)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnOpravneni.MaxLength = 100
            Me.columnJmeno.MaxLength = 100
            Me.columnHeslo.MaxLength = 100
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOpravneniRow() As OpravneniRow
            Return CType(Me.NewRow,OpravneniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OpravneniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OpravneniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OpravneniRowChanged(Me, New OpravneniRowChangeEvent(CType(e.Row,OpravneniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OpravneniRowChanging(Me, New OpravneniRowChangeEvent(CType(e.Row,OpravneniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OpravneniRowDeleted(Me, New OpravneniRowChangeEvent(CType(e.Row,OpravneniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OpravneniRowDeleting(Me, New OpravneniRowChangeEvent(CType(e.Row,OpravneniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOpravneniRow(ByVal row As OpravneniRow)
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
            attribute2.FixedValue = "OpravneniDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NastaveniDataTable
        Inherits Global.System.Data.TypedTableBase(Of NastaveniRow)
        
        Private _columnID_Nastaveni As Global.System.Data.DataColumn
        
        Private columnZSmlouvaNastaveni As Global.System.Data.DataColumn
        
        Private columnZDokladNastaveni As Global.System.Data.DataColumn
        
        Private columnZPoplatekNastaveni As Global.System.Data.DataColumn
        
        Private columnZPoplatekPrNastaveni As Global.System.Data.DataColumn
        
        Private columnZPoplatekDenNastaveni As Global.System.Data.DataColumn
        
        Private columnZZlatoNastaveni As Global.System.Data.DataColumn
        
        Private columnZZlatoZlokyNastaveni As Global.System.Data.DataColumn
        
        Private columnZStribroNastaveni As Global.System.Data.DataColumn
        
        Private columnZStribroZlomkyNastaveni As Global.System.Data.DataColumn
        
        Private columnZPropadnutiNastaveni As Global.System.Data.DataColumn
        
        Private columnZPrevodDoVaPNastaveni As Global.System.Data.DataColumn
        
        Private columnZUrokZUrokuNastaveni As Global.System.Data.DataColumn
        
        Private columnZVIPNastaveni As Global.System.Data.DataColumn
        
        Private columnZOstatniNastaveni As Global.System.Data.DataColumn
        
        Private columnZOstatni2Nastaveni As Global.System.Data.DataColumn
        
        Private columnZZlatoMaxNastaveni As Global.System.Data.DataColumn
        
        Private columnVSmlouvaNastaveni As Global.System.Data.DataColumn
        
        Private columnVDokladNastaveni As Global.System.Data.DataColumn
        
        Private columnVZlatoVykupNastaveni As Global.System.Data.DataColumn
        
        Private columnVStribroVykupNastaveni As Global.System.Data.DataColumn
        
        Private columnVZlatoProdejNastaveni As Global.System.Data.DataColumn
        
        Private columnVZlatoZlomkyProdejNastaveni As Global.System.Data.DataColumn
        
        Private columnVStribroProdejNastaveni As Global.System.Data.DataColumn
        
        Private columnKSmlouvaNastaveni As Global.System.Data.DataColumn
        
        Private columnKDokladNastaveni As Global.System.Data.DataColumn
        
        Private columnKProvizeNastaveni As Global.System.Data.DataColumn
        
        Private columnKMinPoplatekNastaveni As Global.System.Data.DataColumn
        
        Private columnKPrevodDoVaPNastaveni As Global.System.Data.DataColumn
        
        Private columnKSkladneNastaveni As Global.System.Data.DataColumn
        
        Private columnKSkladeVPrNastaveni As Global.System.Data.DataColumn
        
        Private columnKReklamaceNastaveni As Global.System.Data.DataColumn
        
        Private columnKOstatniNastaveni As Global.System.Data.DataColumn
        
        Private columnKOstatni2Nastaveni As Global.System.Data.DataColumn
        
        Private columnMSmlouvaNastaveni As Global.System.Data.DataColumn
        
        Private columnMDokladNastaveni As Global.System.Data.DataColumn
        
        Private columnMOstatniNastaveni As Global.System.Data.DataColumn
        
        Private columnMOstatni2Nastaveni As Global.System.Data.DataColumn
        
        Private columnOVydajovyNastaveni As Global.System.Data.DataColumn
        
        Private columnOPrijmovyNastaveni As Global.System.Data.DataColumn
        
        Private columnONaPokladne As Global.System.Data.DataColumn
        
        Private columnOZtrataSmlNastaveni As Global.System.Data.DataColumn
        
        Private columnODPHMensiNastaveni As Global.System.Data.DataColumn
        
        Private columnODPHVetsiNastaveni As Global.System.Data.DataColumn
        
        Private columnOCestaZalozyNastaveni As Global.System.Data.DataColumn
        
        Private columnOCestaZalohy2Nastaveni As Global.System.Data.DataColumn
        
        Private columnOOstatniNastaveni As Global.System.Data.DataColumn
        
        Private columnOOstatni2Nastaveni As Global.System.Data.DataColumn
        
        Private columnOPrevodDoVaPNastaveni As Global.System.Data.DataColumn
        
        Private columnOOstatni3Nastaveni As Global.System.Data.DataColumn
        
        Private columnOOPVydalNastaveni As Global.System.Data.DataColumn
        
        Private columnOReklamacniLhuta As Global.System.Data.DataColumn
        
        Private columnMProvizeProdej As Global.System.Data.DataColumn
        
        Private columnOInternet1 As Global.System.Data.DataColumn
        
        Private columnOInternet2 As Global.System.Data.DataColumn
        
        Private columnOVIP As Global.System.Data.DataColumn
        
        Private columnOVIPMinCastka As Global.System.Data.DataColumn
        
        Private columnOVIPSkupina As Global.System.Data.DataColumn
        
        Private columnOVIPPocetSmluv As Global.System.Data.DataColumn
        
        Private columnODatumPoslednihoO As Global.System.Data.DataColumn
        
        Private columndleZakona As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nastaveni"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _ID_NastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnID_Nastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZSmlouvaNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZSmlouvaNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZDokladNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDokladNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZPoplatekNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZPoplatekNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZPoplatekPrNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZPoplatekPrNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZPoplatekDenNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZPoplatekDenNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZZlatoNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZZlatoNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZZlatoZlokyNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZZlatoZlokyNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZStribroNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZStribroNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZStribroZlomkyNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZStribroZlomkyNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZPropadnutiNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZPropadnutiNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZPrevodDoVaPNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZPrevodDoVaPNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZUrokZUrokuNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZUrokZUrokuNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZVIPNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZVIPNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZOstatniNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZOstatniNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZOstatni2NastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZOstatni2Nastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZZlatoMaxNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZZlatoMaxNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VSmlouvaNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVSmlouvaNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VDokladNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDokladNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VZlatoVykupNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVZlatoVykupNastaveni
            End Get
        End Property
        
    End Class
    
End Class
