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
        Public Sub New()
            MyBase.New
            Me.TableName = "Opravneni"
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
        Public ReadOnly Property OpravneniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpravneni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JmenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJmeno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HesloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeslo
            End Get
        End Property
        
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
            Me.columnID.AutoIncrementStep = -1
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VStribroVykupNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVStribroVykupNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VZlatoProdejNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVZlatoProdejNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VZlatoZlomkyProdejNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVZlatoZlomkyProdejNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VStribroProdejNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVStribroProdejNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KSmlouvaNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKSmlouvaNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KDokladNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDokladNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KProvizeNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKProvizeNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KMinPoplatekNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKMinPoplatekNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KPrevodDoVaPNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKPrevodDoVaPNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KSkladneNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKSkladneNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KSkladeVPrNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKSkladeVPrNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KReklamaceNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKReklamaceNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KOstatniNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOstatniNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KOstatni2NastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOstatni2Nastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MSmlouvaNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSmlouvaNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MDokladNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDokladNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MOstatniNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOstatniNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MOstatni2NastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOstatni2Nastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OVydajovyNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVydajovyNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPrijmovyNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPrijmovyNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ONaPokladneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnONaPokladne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OZtrataSmlNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOZtrataSmlNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ODPHMensiNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnODPHMensiNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ODPHVetsiNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnODPHVetsiNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OCestaZalozyNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCestaZalozyNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OCestaZalohy2NastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCestaZalohy2Nastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OOstatniNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOOstatniNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OOstatni2NastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOOstatni2Nastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPrevodDoVaPNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPrevodDoVaPNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OOstatni3NastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOOstatni3Nastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OOPVydalNastaveniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOOPVydalNastaveni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OReklamacniLhutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOReklamacniLhuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MProvizeProdejColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMProvizeProdej
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OInternet1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOInternet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OInternet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOInternet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OVIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVIP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OVIPMinCastkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVIPMinCastka
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowChanging As NastaveniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowChanged As NastaveniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowDeleting As NastaveniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NastaveniRowDeleted As NastaveniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NastaveniDataTable = CType(MyBase.Clone,NastaveniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NastaveniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._columnID_Nastaveni = MyBase.Columns("ID-Nastaveni")
            Me.columnZSmlouvaNastaveni = MyBase.Columns("ZSmlouvaNastaveni")
            Me.columnZDokladNastaveni = MyBase.Columns("ZDokladNastaveni")
            Me.columnZPoplatekNastaveni = MyBase.Columns("ZPoplatekNastaveni")
            Me.columnZPoplatekPrNastaveni = MyBase.Columns("ZPoplatekPrNastaveni")
            Me.columnZPoplatekDenNastaveni = MyBase.Columns("ZPoplatekDenNastaveni")
            Me.columnZZlatoNastaveni = MyBase.Columns("ZZlatoNastaveni")
            Me.columnZZlatoZlokyNastaveni = MyBase.Columns("ZZlatoZlokyNastaveni")
            Me.columnZStribroNastaveni = MyBase.Columns("ZStribroNastaveni")
            Me.columnZStribroZlomkyNastaveni = MyBase.Columns("ZStribroZlomkyNastaveni")
            Me.columnZPropadnutiNastaveni = MyBase.Columns("ZPropadnutiNastaveni")
            Me.columnZPrevodDoVaPNastaveni = MyBase.Columns("ZPrevodDoVaPNastaveni")
            Me.columnZUrokZUrokuNastaveni = MyBase.Columns("ZUrokZUrokuNastaveni")
            Me.columnZVIPNastaveni = MyBase.Columns("ZVIPNastaveni")
            Me.columnZOstatniNastaveni = MyBase.Columns("ZOstatniNastaveni")
            Me.columnZOstatni2Nastaveni = MyBase.Columns("ZOstatni2Nastaveni")
            Me.columnZZlatoMaxNastaveni = MyBase.Columns("ZZlatoMaxNastaveni")
            Me.columnVSmlouvaNastaveni = MyBase.Columns("VSmlouvaNastaveni")
            Me.columnVDokladNastaveni = MyBase.Columns("VDokladNastaveni")
            Me.columnVZlatoVykupNastaveni = MyBase.Columns("VZlatoVykupNastaveni")
            Me.columnVStribroVykupNastaveni = MyBase.Columns("VStribroVykupNastaveni")
            Me.columnVZlatoProdejNastaveni = MyBase.Columns("VZlatoProdejNastaveni")
            Me.columnVZlatoZlomkyProdejNastaveni = MyBase.Columns("VZlatoZlomkyProdejNastaveni")
            Me.columnVStribroProdejNastaveni = MyBase.Columns("VStribroProdejNastaveni")
            Me.columnKSmlouvaNastaveni = MyBase.Columns("KSmlouvaNastaveni")
            Me.columnKDokladNastaveni = MyBase.Columns("KDokladNastaveni")
            Me.columnKProvizeNastaveni = MyBase.Columns("KProvizeNastaveni")
            Me.columnKMinPoplatekNastaveni = MyBase.Columns("KMinPoplatekNastaveni")
            Me.columnKPrevodDoVaPNastaveni = MyBase.Columns("KPrevodDoVaPNastaveni")
            Me.columnKSkladneNastaveni = MyBase.Columns("KSkladneNastaveni")
            Me.columnKSkladeVPrNastaveni = MyBase.Columns("KSkladeVPrNastaveni")
            Me.columnKReklamaceNastaveni = MyBase.Columns("KReklamaceNastaveni")
            Me.columnKOstatniNastaveni = MyBase.Columns("KOstatniNastaveni")
            Me.columnKOstatni2Nastaveni = MyBase.Columns("KOstatni2Nastaveni")
            Me.columnMSmlouvaNastaveni = MyBase.Columns("MSmlouvaNastaveni")
            Me.columnMDokladNastaveni = MyBase.Columns("MDokladNastaveni")
            Me.columnMOstatniNastaveni = MyBase.Columns("MOstatniNastaveni")
            Me.columnMOstatni2Nastaveni = MyBase.Columns("MOstatni2Nastaveni")
            Me.columnOVydajovyNastaveni = MyBase.Columns("OVydajovyNastaveni")
            Me.columnOPrijmovyNastaveni = MyBase.Columns("OPrijmovyNastaveni")
            Me.columnONaPokladne = MyBase.Columns("ONaPokladne")
            Me.columnOZtrataSmlNastaveni = MyBase.Columns("OZtrataSmlNastaveni")
            Me.columnODPHMensiNastaveni = MyBase.Columns("ODPHMensiNastaveni")
            Me.columnODPHVetsiNastaveni = MyBase.Columns("ODPHVetsiNastaveni")
            Me.columnOCestaZalozyNastaveni = MyBase.Columns("OCestaZalozyNastaveni")
            Me.columnOCestaZalohy2Nastaveni = MyBase.Columns("OCestaZalohy2Nastaveni")
            Me.columnOOstatniNastaveni = MyBase.Columns("OOstatniNastaveni")
            Me.columnOOstatni2Nastaveni = MyBase.Columns("OOstatni2Nastaveni")
            Me.columnOPrevodDoVaPNastaveni = MyBase.Columns("OPrevodDoVaPNastaveni")
            Me.columnOOstatni3Nastaveni = MyBase.Columns("OOstatni3Nastaveni")
            Me.columnOOPVydalNastaveni = MyBase.Columns("OOPVydalNastaveni")
            Me.columnOReklamacniLhuta = MyBase.Columns("OReklamacniLhuta")
            Me.columnMProvizeProdej = MyBase.Columns("MProvizeProdej")
            Me.columnOInternet1 = MyBase.Columns("OInternet1")
            Me.columnOInternet2 = MyBase.Columns("OInternet2")
            Me.columnOVIP = MyBase.Columns("OVIP")
            Me.columnOVIPMinCastka = MyBase.Columns("OVIPMinCastka")
            Me.columnOVIPSkupina = MyBase.Columns("OVIPSkupina")
            Me.columnOVIPPocetSmluv = MyBase.Columns("OVIPPocetSmluv")
            Me.columnODatumPoslednihoO = MyBase.Columns("ODatumPoslednihoO")
            Me.columndleZakona = MyBase.Columns("dleZakona")
        End Sub
        
    End Class
    
End Class
